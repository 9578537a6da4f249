Namespace Bingo
Public Class Form1
    ''' <summary>
    ''' Holds 76 slots, but balls live only in 1 to 75 and slot 0 stays unused, so every loop and
    ''' Random range starts at 1.
    ''' </summary>
    Dim rarray(75) As String
    Dim count As Integer
    Dim number As Integer

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub btnNumber_Click(sender As Object, e As EventArgs) Handles btnNumber.Click
        ' Increment first, so after a new game sets count to 0 the first click shows slot 1;
        ' stop at slot 75, so clicks after the last ball keep showing it.
        If count < 75 Then count += 1
        txtBallPick.Text = rarray(count)
    End Sub

    Private Sub txtBallPick_TextChanged(sender As Object, e As EventArgs) Handles txtBallPick.TextChanged

    End Sub

    Private Sub btnShuffle_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For number As Integer = 1 To 75
            ' Each letter covers 15 numbers, e.g. 16 becomes "I 16".
            Select Case number
                Case 1 To 15
                    rarray(number) = "B " & number
                Case 16 To 30
                    rarray(number) = "I " & number
                Case 31 To 45
                    rarray(number) = "N " & number
                Case 46 To 60
                    rarray(number) = "G " & number
                Case 61 To 75
                    rarray(number) = "O " & number
            End Select
        Next
    End Sub

    Private Sub btnNewGame_Click(sender As Object, e As EventArgs) Handles btnNewGame.Click
        ' Shuffle Array of Ball Pick Values
        Dim randomNumber As New Random
        Dim x, y, pick As Integer
        Dim temp As String
        For x = 1 To 75
            ' Next excludes its upper bound, so y runs 1 to 75 and never touches slot 0.
            y = randomNumber.Next(1, 76)
            temp = rarray(y)
            rarray(y) = rarray(x)
            rarray(x) = temp
        Next
        ' Remove Ball Pick Values from Screen and Reset Array Pointer
        count = 0
        txtBallPick.Clear()
        ' Pick Shuffled Bingo Values
        Dim list As New List(Of Integer)
        For x = 1 To 15
            ' Redraw until the value is new, so the list holds 15 distinct numbers.
            Do
                pick = randomNumber.Next(1, 76)
            Loop Until Not (list.Contains(pick))
            list.Add(pick)
        Next
        lblB1.Text = list(0)
        lblB2.Text = list(2)
        lblB3.Text = list(11)
        lblB4.Text = list(13)
        lblB5.Text = list(14)
    End Sub
End Class
End Namespace
