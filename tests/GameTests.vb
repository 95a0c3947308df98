Imports System.Reflection

Public Class GameTests

    ''' <summary>
    ''' Reads a private instance field of a game form by name via reflection and returns it as
    ''' Integer, so tests can see the hidden values they must match.
    ''' </summary>
    Private Shared Function Field(form As Form, name As String) As Integer
        Return form.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    <Fact>
    Public Sub Make36SpendsATokenRollsSixDiceAndKeepsTheHighScore()
        OnUi(Sub()
                 ' Clearing the default instance makes the next Forms.Make36 a new form, so the
                 ' high score starts without earlier tests' plays.
                 Forms.Make36 = Nothing
                 Dim game = Forms.Make36
                 game.Show()
                 Dim dieLabels = {game.lblNum1, game.lblNum2, game.lblNum3, game.lblNum4, game.lblNum5, game.lblNum6}
                 Dim scores As New List(Of Integer)
                 ' Two paid plays, each with exactly one token, so each must leave 0 tokens and
                 ' report the sum of the six dice.
                 For play = 1 To 2
                     Said.Clear()
                     tokens = 1
                     game.btnPlay.PerformClick()
                     Dim dice = dieLabels.Select(Function(die) CInt(die.Text)).ToArray()
                     Assert.All(dice, Sub(die) Assert.InRange(die, 1, 6))
                     scores.Add(dice.Sum())
                     Assert.Equal({"Your score was " & dice.Sum()}, Said)
                     Assert.Equal(0, tokens)
                     Assert.Equal("0", game.lblTokens.Text)
                 Next
                 ' The high score label must hold the larger of the two sums.
                 Assert.Equal(CStr(scores.Max()), game.lblHighScore.Text)
                 ' Every launch starts the generator from the same seed, as Rnd(-1) does here; the
                 ' game seeds it from the clock, so two launches roll differently.
                 Dim rolls As New List(Of String)
                 For launch = 1 To 2
                     Rnd(-1)
                     tokens = 1
                     game.btnPlay.PerformClick()
                     rolls.Add(String.Join(",", dieLabels.Select(Function(die) die.Text)))
                 Next
                 Assert.NotEqual(rolls(0), rolls(1))
             End Sub)
    End Sub

    <Fact>
    Public Sub GamesWithoutTokensSayNotEnoughAndSpendNone()
        OnUi(Sub()
                 ' FindForm gives the form each play button sits on, so both games are shown
                 ' before their buttons are clicked with no tokens.
                 For Each play In {Forms.Make36.btnPlay, Forms.Lucky7.Button1}
                     play.FindForm().Show()
                     Said.Clear()
                     tokens = 0
                     play.PerformClick()
                     Assert.Equal({"Not enough tokens!"}, Said)
                     Assert.Equal(0, tokens)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Make36CheatMakes36AndShowsForm2OverTheGame()
        OnUi(Sub()
                 Dim game = Forms.Make36
                 game.Show()
                 tokens = 4
                 ' Button1 must report 36 with 4 tokens, spend none, and open Form2 while the game
                 ' stays shown.
                 game.Button1.PerformClick()
                 Assert.Equal({"Your score was 36"}, Said)
                 Assert.True(Forms.Form2.Visible)
                 Assert.True(game.Visible)
                 Assert.Equal(4, tokens)
                 ' Closing Form2 keeps it from staying open over later tests.
                 Forms.Form2.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub Lucky7SpendsATokenAndASevenWinsAPoint()
        OnUi(Sub()
                 ' A fresh Lucky7, so the points label counts only this test's win.
                 Forms.Lucky7 = Nothing
                 Dim game = Forms.Lucky7
                 game.Show()
                 Dim numbers As Integer() = {}
                 ' Up to 200 one-token plays, stopping at the first play that shows any 7; each
                 ' number must be 1 to 7, and plays without a 7 say nothing.
                 For play = 1 To 200
                     Said.Clear()
                     tokens = 1
                     game.Button1.PerformClick()
                     numbers = {CInt(game.LblNumber1.Text), CInt(game.LblNumber2.Text), CInt(game.LblNumber3.Text)}
                     Assert.All(numbers, Sub(number) Assert.InRange(number, 1, 7))
                     Assert.Equal(0, tokens)
                     If numbers.Contains(7) Then Exit For
                     Assert.Empty(Said)
                 Next
                 Assert.Contains(7, numbers)
                 Assert.Equal("Well done, you win!", Said(0))
                 ' One or two sevens give 1 point and three sevens give 11; for example, 7,3,7
                 ' must show 1 points.
                 Assert.Equal(If(numbers.All(Function(number) number = 7), "11 points", "1 points"), game.lbl7s.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub RockPaperScissorsShowsBothPicturesAndJudgesEveryPair()
        OnUi(Sub()
                 Dim game = Forms.RockPaperScissors
                 game.Show()
                 Dim weapons = {game.btnRock, game.btnPaper, game.btnScissors}
                 ' Ordered so that (user - computer + 3) Mod 3 indexes the result, with rock 0,
                 ' paper 1 and scissors 2.
                 Dim results = {"Draw!", "You Win!", "Computer Wins!"}
                 Dim pairs As New HashSet(Of Integer)
                 For play = 0 To 299
                     ' Cycles rock, paper and scissors over 300 plays, so each choice is played
                     ' 100 times.
                     Dim user = play Mod 3
                     weapons(user).Checked = True
                     game.picUser.BackgroundImage = Nothing
                     game.picComputer.BackgroundImage = Nothing
                     Said.Clear()
                     tokens = 1
                     game.btnPlay.PerformClick()
                     ' The test takes the stored computer weapon as 1 to 3, so subtracting 1 puts
                     ' it on the same 0 to 2 numbering as user.
                     Dim computer = Field(game, "cpuWeaponStore") - 1
                     ' Example: user paper 1 and computer rock 0 give (1-0+3) Mod 3 = 1, You Win!;
                     ' user rock 0 and computer paper 1 give 2, Computer Wins!.
                     Assert.Equal({results((user - computer + 3) Mod 3)}, Said)
                     Assert.Equal(0, tokens)
                     Assert.NotNull(game.picUser.BackgroundImage)
                     Assert.NotNull(game.picComputer.BackgroundImage)
                     ' user * 3 + computer gives each of the nine pairs its own number from 0 to
                     ' 8, so a count of 9 means every pair came up.
                     pairs.Add(user * 3 + computer)
                 Next
                 Assert.Equal(9, pairs.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub RockPaperScissorsWithNoWeaponGivesTheTokenBack()
        OnUi(Sub()
                 Dim game = Forms.RockPaperScissors
                 game.Show()
                 For Each weapon In {game.btnRock, game.btnPaper, game.btnScissors}
                     ' With no weapon checked, the token and its label must stay at 1 and the game
                     ' must ask for a weapon.
                     weapon.Checked = False
                 Next
                 tokens = 1
                 game.btnPlay.PerformClick()
                 Assert.Equal({"Please select a weapon"}, Said)
                 Assert.Equal(1, tokens)
                 Assert.Equal("1", game.lblTokens.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub GuessMyNumberCountsPaidGuessesHintsAndReturnsToTheMenuWhenRight()
        OnUi(Sub()
                 Forms.Form1.Show()
                 Forms.GuessMyNumber = Nothing
                 Dim game = Forms.GuessMyNumber
                 game.Show()
                 ' The hidden number is read so the guesses can be one above, one below and exact.
                 Dim number = Field(game, "randomNumber")
                 Dim guesses = {number + 1, number - 1, number}
                 Dim hints = {"Wrong, try and guess again. It is lower", "Wrong, try and guess again. It is higher"}
                 For guess = 0 To 2
                     Said.Clear()
                     tokens = 1
                     ' Queued before the click, so the Dialogs timer types it into the InputBox
                     ' the click opens.
                     Answers.Enqueue(CStr(guesses(guess)))
                     game.btnGuess.PerformClick()
                     Assert.Equal(0, tokens)
                     Assert.Equal(CStr(guess + 1), game.lblGuesses.Text)
                     ' One above the number hints lower and one below hints higher; the third,
                     ' right guess has its two messages checked after the loop.
                     If guess < 2 Then Assert.Equal({hints(guess)}, Said)
                 Next
                 Assert.Equal({"Well done you guessed my number", "You guessed my number in 3 guesses"}, Said)
                 ' A right guess hides the game and shows the menu.
                 Assert.False(game.Visible)
                 Assert.True(Forms.Form1.Visible)
                 ' Opened again after a win, the game starts over; Cancel or a word is no guess.
                 Forms.Form1.btnGuess.PerformClick()
                 ' Re-read after the menu button, since the default instance may be a new form;
                 ' its guess count must be back at 0.
                 game = Forms.GuessMyNumber
                 Assert.Equal("0", game.lblGuesses.Text)
                 ' An empty answer, as Cancel gives, and a word must say nothing, spend no token
                 ' and count no guess.
                 For Each answer In {"", "seven"}
                     Said.Clear()
                     tokens = 1
                     Answers.Enqueue(answer)
                     game.btnGuess.PerformClick()
                     Assert.Empty(Said)
                     Assert.Equal(1, tokens)
                     Assert.Equal("1", game.lblTokens.Text)
                     Assert.Equal("0", game.lblGuesses.Text)
                 Next
                 ' Reads the number again because a game that started over may hold a new one; a
                 ' right first guess reports 1 guesses.
                 Answers.Enqueue(CStr(Field(game, "randomNumber")))
                 game.btnGuess.PerformClick()
                 Assert.Equal("You guessed my number in 1 guesses", Said.Last())
             End Sub)
    End Sub
End Class
