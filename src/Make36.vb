' Runs a dice-style game: each play spends one token from the shared GlobalVariables count, rolls
' six values from 1 to 6, shows them and adds them up as the score. The best score is kept only
' while this form instance lives and is reset on Load. A total of 36 opens Form2. Button1 sets all
' six values to 6 and opens Form2 without spending a token.
Option Strict On
Option Explicit On
Option Infer Off

Public Class Make36

    Private num1 As Integer
    Private num2 As Integer
    Private num3 As Integer
    Private num4 As Integer
    Private num5 As Integer
    Private num6 As Integer
    Private Score As Integer
    Private highScore As Integer

    Private Sub btnPlay_Click(sender As Object, e As EventArgs) Handles btnPlay.Click

        'generates a random number

        If GlobalVariables.tokens >= 1 Then

            Randomize()
            ' Rnd gives [0,1), so Int(Rnd*6) is 0 to 5 and adding 1 gives 1 to 6; for example
            ' 0.74*6=4.44, which floors to 4 and becomes 5.
            num1 = CType(Int(Rnd() * 6) + 1, Integer)
            num2 = CType(Int(Rnd() * 6) + 1, Integer)
            num3 = CType(Int(Rnd() * 6) + 1, Integer)
            num4 = CType(Int(Rnd() * 6) + 1, Integer)
            num5 = CType(Int(Rnd() * 6) + 1, Integer)
            num6 = CType(Int(Rnd() * 6) + 1, Integer)
            'display the numbers 

            lblNum1.Text = CStr(num1)
            lblNum2.Text = CStr(num2)
            lblNum3.Text = CStr(num3)
            lblNum4.Text = CStr(num4)
            lblNum5.Text = CStr(num5)
            lblNum6.Text = CStr(num6)

            'calculates the score
            Score = num1 + num2 + num3 + num4 + num5 + num6

            MessageBox.Show("Your score was " & CStr(Score))

            ' The token is spent only after a roll; with fewer than 1 token the roll is skipped.
            GlobalVariables.tokens -= 1
            lblTokens.Text = CStr(GlobalVariables.tokens)

            ' A tie with the best score leaves the label unchanged.
            If Score > highScore Then
                highScore = Score
                lblHighScore.Text = CStr(highScore)
            End If

            ' 36 is the highest possible total, reached only when all six values are 6.
            If Score = 36 Then

                Form2.Show()
            End If

        Else
            MessageBox.Show("Not enough tokens!")
        End If
    End Sub

    Private Sub Make36_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'When the form opens show the tokens and set the scores to 0
        lblTokens.Text = CStr(GlobalVariables.tokens)
        Score = 0
        highScore = 0
        lblHighScore.Text = CStr(highScore)

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        'hides the form
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        'Cheat code
        num1 = 6
        num2 = 6
        num3 = 6
        num4 = 6
        num5 = 6
        num6 = 6

        lblNum1.Text = CStr(num1)
        lblNum2.Text = CStr(num2)
        lblNum3.Text = CStr(num3)
        lblNum4.Text = CStr(num4)
        lblNum5.Text = CStr(num5)
        lblNum6.Text = CStr(num6)

        Score = num1 + num2 + num3 + num4 + num5 + num6

        MessageBox.Show("Your score was " & CStr(Score))
        ' Form2 opens without touching tokens or highScore.
        Form2.Show()
    End Sub
End Class
