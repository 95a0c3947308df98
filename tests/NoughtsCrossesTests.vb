''' <summary>
''' Plays noughts and crosses through button clicks and checks the message, the cleared board and
''' the turn label.
''' </summary>
Public Class NoughtsCrossesTests

    ''' <summary>A new board, then clicks on the squares numbered 1 to 9, row by row.</summary>
    Private Shared Function Play(ParamArray squares As Integer()) As Noughts_Crosses
        ' A new instance on each call, so no marks or turn carry over.
        Forms.Noughts_Crosses = Nothing
        Dim game = Forms.Noughts_Crosses
        game.Show()
        For Each square In squares
            CType(game.Controls("btn" & square), Button).PerformClick()
        Next
        Return game
    End Function

    Private Shared Sub AssertNewGame(game As Noughts_Crosses)
        For square = 1 To 9
            Assert.Equal("", game.Controls("btn" & square).Text)
        Next
        Assert.Equal("X's turn", game.lblTurn.Text)
    End Sub

    <Fact>
    Public Sub XWinsOnARowAndTheBoardIsCleared()
        OnUi(Sub()
                 ' X takes 1, 2 and 3 across the top row while O takes 4 and 5; the fifth click
                 ' wins.
                 Dim game = Play(1, 4, 2, 5, 3)
                 Assert.Equal({"X wins!"}, Said)
                 AssertNewGame(game)
             End Sub)
    End Sub

    <Fact>
    Public Sub OWinsOnADiagonal()
        OnUi(Sub()
                 ' X takes 2, 3 and 4; O takes 1, 5 and 9, the diagonal, on the sixth click.
                 Dim game = Play(2, 1, 3, 5, 4, 9)
                 Assert.Equal({"O wins!"}, Said)
                 AssertNewGame(game)
             End Sub)
    End Sub

    <Fact>
    Public Sub AFullBoardWithNoLineIsADraw()
        OnUi(Sub()
                 ' X ends on 1, 3, 4, 8 and 9 and O on 2, 5, 6 and 7; neither holds a line, so the
                 ' ninth click is a draw.
                 Dim game = Play(1, 2, 3, 5, 4, 6, 8, 7, 9)
                 Assert.Equal({"Draw!"}, Said)
                 AssertNewGame(game)
             End Sub)
    End Sub

    <Fact>
    Public Sub ATakenSquareKeepsItsMarkAndTheTurn()
        OnUi(Sub()
                 ' The second click on 5 is ignored: X stays and it remains O's turn.
                 Dim game = Play(5, 5)
                 Assert.Equal("X", game.btn5.Text)
                 Assert.Equal("O's turn", game.lblTurn.Text)
                 game.btn1.PerformClick()
                 Assert.Equal("O", game.btn1.Text)
                 Assert.Equal("X's turn", game.lblTurn.Text)
             End Sub)
    End Sub
End Class
