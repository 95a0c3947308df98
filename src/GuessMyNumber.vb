Public Class GuessMyNumber

    Dim randomNumber As Integer
    Dim noOfGuesses As Integer

    Private Sub btnGuess_Click(sender As Object, e As EventArgs) Handles btnGuess.Click
        If tokens >= 1 Then
            ' The token is paid before the guess is read, so every guess costs one, right or
            ' wrong.
            tokens = tokens - 1
            lblTokens.Text = (tokens)
            noOfGuesses = noOfGuesses + 1
            lblGuesses.Text = (noOfGuesses)
            Dim Guess As Integer
            If Not Integer.TryParse(InputBox("Guess my number"), Guess) Then
                ' Cancel or an answer that is not a whole number is no guess: the token and the
                ' count are handed back.
                tokens = tokens + 1
                lblTokens.Text = (tokens)
                noOfGuesses = noOfGuesses - 1
                lblGuesses.Text = (noOfGuesses)
                Exit Sub
            End If
            If Guess = randomNumber Then
                MessageBox.Show("Well done you guessed my number")
                MessageBox.Show("You guessed my number in " & noOfGuesses & " guesses")
                Me.Close()
                Form1.Show()
            ElseIf Guess > randomNumber Then
                MessageBox.Show("Wrong, try and guess again. It is lower")
            Else
                MessageBox.Show("Wrong, try and guess again. It is higher")
            End If


        End If

    End Sub

    ''' <summary>
    ''' Load fires only before the first showing, so a hidden and reshown form keeps its number and
    ''' guess count; a win closes the form, so the next opening loads a new game.
    ''' </summary>
    Private Sub GuessMyNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Randomize()
        ' Rnd is at least 0 and below 1, so this gives 1 to 10; 0.95 times 10 is 9.5, truncated to
        ' 9, plus 1 is 10.
        randomNumber = Int(Rnd() * 10) + 1
        noOfGuesses = 0
        lblTokens.Text = (tokens)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
