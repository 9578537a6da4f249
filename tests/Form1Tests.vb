''' <summary>
''' Drives Bingo.Form1 through its named controls by clicking buttons and reading back the ball box
''' and B-column labels. One test expects the first picks to show B 1 then B 2. The other expects a
''' new game to clear the ball box and deal five distinct B values from 1 to 75. It then expects all
''' 75 balls drawn once each, with the right letters.
''' </summary>
Public Class Form1Tests
    Private Shared Function Find(form As Form, name As String) As Control
        ' Searches nested containers too and takes the first match, so a missing name throws
        ' instead of returning Nothing.
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub StartThenPickShowsBallsInOrder()
        Using form As New Bingo.Form1()
            ' PerformClick raises Click only when the button can be selected, which needs the form
            ' shown.
            form.Show()
            Dim pick = CType(Find(form, "btnNumber"), Button)
            pick.PerformClick()
            Assert.Equal("B 1", Find(form, "txtBallPick").Text)
            pick.PerformClick()
            Assert.Equal("B 2", Find(form, "txtBallPick").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewGameDealsBColumnThenPicksEachBallOnce()
        Using form As New Bingo.Form1()
            form.Show()
            Find(form, "txtBallPick").Text = "B 1"
            CType(Find(form, "btnNewGame"), Button).PerformClick()
            Assert.Equal("", Find(form, "txtBallPick").Text)
            Dim card As New HashSet(Of Integer)
            For row = 1 To 5
                Dim value = CInt(Find(form, "lblB" & row).Text)
                Assert.InRange(value, 1, 75)
                card.Add(value)
            Next
            Assert.Equal(5, card.Count)
            Dim pick = CType(Find(form, "btnNumber"), Button)
            Dim seen As New HashSet(Of Integer)
            For i = 1 To 75
                pick.PerformClick()
                Dim ball = Find(form, "txtBallPick").Text.Split(" "c)
                Dim number = CInt(ball(1))
                ' Each letter covers 15 numbers, so 47 gives (47-1)\15 = 3, which is "G".
                Assert.Equal("BINGO".Substring((number - 1) \ 15, 1), ball(0))
                seen.Add(number)
            Next
            Assert.Equal(75, seen.Count)
            Dim last = Find(form, "txtBallPick").Text
            pick.PerformClick()
            Assert.Equal(last, Find(form, "txtBallPick").Text)
        End Using
    End Sub
End Class
