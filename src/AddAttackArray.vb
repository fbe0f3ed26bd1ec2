Public Class AddAttackArray
    Inherits System.Collections.CollectionBase
    ''' <summary>
    ''' Indexer over the twelve boxes: valid indexes run 0 to 11, and any other index throws from
    ''' the underlying list.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Index As Integer) As TextBox
        Get
            Return CType(List(Index), TextBox)
        End Get
    End Property
    Sub New()
        ' The order of the adds fixes each box's index, so index n is always _AddAttack_n.
        List.Add(MainForm._AddAttack_0)
        List.Add(MainForm._AddAttack_1)
        List.Add(MainForm._AddAttack_2)
        List.Add(MainForm._AddAttack_3)
        List.Add(MainForm._AddAttack_4)
        List.Add(MainForm._AddAttack_5)
        List.Add(MainForm._AddAttack_6)
        List.Add(MainForm._AddAttack_7)
        List.Add(MainForm._AddAttack_8)
        List.Add(MainForm._AddAttack_9)
        List.Add(MainForm._AddAttack_10)
        List.Add(MainForm._AddAttack_11)
        Dim i As Int16
        For i = 0 To 11
            ' Tag receives the position as a boxed Int16, so readers of Tag get a Short.
            Me.Item(i).Tag = i
        Next
    End Sub
End Class
