''' <summary>
''' Runs a two-player noughts and crosses game on nine buttons that share one click handler. A click
''' marks the square with the current turn. Line then checks the eight rows, columns and diagonals
''' for that mark. A win or a full board reports the result and calls NewGame; otherwise the turn
''' passes to the other player.
''' </summary>
Public Class Noughts_Crosses
    ''' <summary>
    ''' Holds the mark of the player to move; Line compares squares against it, so it must still
    ''' name the player who just moved while lines are checked.
    ''' </summary>
    Dim turn As String = "X"

    Private Sub Square_Click(sender As Object, e As EventArgs) Handles btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click
        ' A taken square keeps its mark and the turn.
        If sender.Text <> "" Then
            Exit Sub
        End If
        sender.Text = turn

        If Line(btn1, btn2, btn3) Or Line(btn4, btn5, btn6) Or Line(btn7, btn8, btn9) Or
           Line(btn1, btn4, btn7) Or Line(btn2, btn5, btn8) Or Line(btn3, btn6, btn9) Or
           Line(btn1, btn5, btn9) Or Line(btn3, btn5, btn7) Then
            MessageBox.Show(turn & " wins!")
            NewGame()
        ElseIf Squares().All(Function(square) square.Text <> "") Then
            MessageBox.Show("Draw!")
            NewGame()
        ElseIf turn = "X" Then
            turn = "O"
        Else
            turn = "X"
        End If
        lblTurn.Text = turn & "'s turn"
    End Sub

    Private Function Line(a As Button, b As Button, c As Button) As Boolean
        Return a.Text = turn And b.Text = turn And c.Text = turn
    End Function

    Private Function Squares() As Button()
        Return {btn1, btn2, btn3, btn4, btn5, btn6, btn7, btn8, btn9}
    End Function

    Private Sub NewGame()
        For Each square In Squares()
            square.Text = ""
        Next
        ' The label update after the If then shows "X's turn" for the new board.
        turn = "X"
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
