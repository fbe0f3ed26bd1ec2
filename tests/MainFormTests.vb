''' <summary>
''' Checks that loading adds exactly the twelve boxes, in index order and descending down the form,
''' and that each index returns its matching form field.
''' </summary>
Public Class MainFormTests
    <Fact> Sub LoadShowsTwelveBoxesInIndexOrder()
        Dim Form = WindXX修改器.My.Forms.MainForm
        Form.Show()
        ' Comparing whole sequences also fails if any other control was added.
        Assert.Equal(Form.AddAttack.Cast(Of Object), Form.Controls.Cast(Of Object))
        For i = 1 To 11
            Assert.True(Form.AddAttack(i).Top > Form.AddAttack(i - 1).Top)
        Next
    End Sub

    <Fact> Sub IndexGivesItsBoxAndShortTag()
        Dim Boxes As New AddAttackArray
        For i = 0 To 11
            Assert.Same(CallByName(WindXX修改器.My.Forms.MainForm, "_AddAttack_" & i, CallType.Get), Boxes(i))
            Assert.Equal(i, Assert.IsType(Of Short)(Boxes(i).Tag))
        Next
        ' Index 12 lies one past the last box.
        Assert.Throws(Of ArgumentOutOfRangeException)(Function() Boxes(12))
    End Sub
End Class
