''' <summary>
''' Serves as the hub menu: on load it sets the shared token count to 10, asks for the player's name
''' and greets them, and each game button hides this form and shows that game's form. Digit buttons
''' append to lblCode, which the tokens button and Button2 compare against a fixed code to open
''' other forms. The token label only shows the shared count at load or when Refresh is clicked, so
''' changes made elsewhere appear only then.
''' </summary>
Public Class Form1

    Private Sub btnTokens_Click(sender As Object, e As EventArgs) Handles btnTokens.Click
        ' Only an exact match opens TheSecret; any other entry, including an empty code or one
        ' with extra digits, goes to GetTokens.
        If lblCode.Text = "11081108" Then
            Me.Hide()
            TheSecret.Show()
        Else
            Me.Hide()
            GetTokens.Show()
        End If
    End Sub

    Private Sub btnMake36_Click(sender As Object, e As EventArgs) Handles btnMake36.Click
        Me.Hide()
        Make36.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each time this form loads, tokens is reset to 10, overwriting any earlier count.
        tokens = 10
        lblTokens.Text = tokens

        ' If the prompt is cancelled, InputBox returns an empty string, so the greeting shows no
        ' name.
        name1 = (InputBox("What is your name?"))

        MessageBox.Show("Hello " & name1 & ", welcome to Games Hub, a platform built for many simple games, all in one place!")
    End Sub

    Private Sub btn7s_Click(sender As Object, e As EventArgs) Handles btn7s.Click
        Me.Hide()
        Lucky7.Show()
    End Sub

    Private Sub btnRPS_Click(sender As Object, e As EventArgs) Handles btnRPS.Click
        Me.Hide()
        RockPaperScissors.Show()
    End Sub

    Private Sub btnGuess_Click(sender As Object, e As EventArgs) Handles btnGuess.Click
        Me.Hide()
        GuessMyNumber.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Noughts_Crosses.Show()
    End Sub

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' Digits are appended with no length limit, so once the entry runs past the code's length
        ' it cannot match until Clear is pressed.
        lblCode.Text = lblCode.Text & "1"
    End Sub

    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        lblCode.Text = lblCode.Text & "2"
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        lblCode.Text = ""
    End Sub

    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        lblCode.Text = lblCode.Text & "3"
    End Sub

    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        lblCode.Text = lblCode.Text & "4"
    End Sub

    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        lblCode.Text = lblCode.Text & "5"
    End Sub

    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        lblCode.Text = lblCode.Text & "6"
    End Sub

    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        lblCode.Text = lblCode.Text & "7"
    End Sub

    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        lblCode.Text = lblCode.Text & "8"
    End Sub

    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        lblCode.Text = lblCode.Text & "9"
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        lblCode.Text = lblCode.Text & "0"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Unlike the tokens button, this leaves the menu visible and does nothing when the code
        ' doesn't match.
        If lblCode.Text = "11081108" Then
            FoundMario.Show()
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Re-reads the shared count so changes made by other forms show here.
        lblTokens.Text = tokens
    End Sub


    Private Sub btnFace_Click(sender As Object, e As EventArgs) Handles btnFace.Click
        Me.Hide()
        MakeAFace.Show()
    End Sub

    Private Sub btnBank_Click(sender As Object, e As EventArgs) Handles btnBank.Click
        Me.Hide()
        SignIn.Show()
    End Sub
End Class
