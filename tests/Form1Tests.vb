Public Class Form1Tests
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub StartThenPickShowsBallsInOrder()
        Using form As New Bingo.Form1()
            form.Show()
            Dim pick = CType(Find(form, "btnNumber"), Button)
            pick.PerformClick()
            Assert.Equal("B 1", Find(form, "txtBallPick").Text)
            pick.PerformClick()
            Assert.Equal("B 2", Find(form, "txtBallPick").Text)
        End Using
    End Sub
End Class
