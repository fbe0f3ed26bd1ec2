''' <summary>
''' Starts the application on this form, which at load places each AddAttackArray text box on itself
''' in a vertical column.
''' </summary>
Public Class MainForm
    Inherits Form
    Public _AddAttack_0, _AddAttack_1, _AddAttack_2, _AddAttack_3, _AddAttack_4, _AddAttack_5, _AddAttack_6, _AddAttack_7, _AddAttack_8, _AddAttack_9, _AddAttack_10, _AddAttack_11 As New TextBox
    Public AddAttack As AddAttackArray
    Private Sub MainForm_Load() Handles Me.Load
        AddAttack = New AddAttackArray
        For Each Box As TextBox In AddAttack
            ' Tag times height stacks the boxes without overlap: a box tagged 3 with height 20
            ' gets Top 60.
            Box.Top = Box.Tag * Box.Height
            Controls.Add(Box)
        Next
    End Sub
    Shared Sub Main()
        Application.Run(MainForm)
    End Sub
End Class
