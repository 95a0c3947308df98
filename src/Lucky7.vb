''' <summary>
''' Spends one token per press to roll three numbers from 1 to 7, adding points for sevens; the
''' token count is shared with the other games, while points belong to this form.
''' </summary>
Public Class Lucky7
    Dim points As String = "0"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If tokens >= 1 Then
            Dim Number1, Number2, Number3 As Integer
            Randomize()
            ' Int(Rnd() * 7) + 1 spans 1 to 7; for example, Rnd 0.9 gives 6.3, then 6, then 7.
            Number1 = Int(Rnd() * 7) + 1
            Number2 = Int(Rnd() * 7) + 1
            Number3 = Int(Rnd() * 7) + 1
            LblNumber1.Text = (Number1)
            LblNumber2.Text = (Number2)
            LblNumber3.Text = (Number3)
            tokens = tokens - 1
            lblTokens.Text = (tokens)
            If Number1 = 7 Or Number2 = 7 Or Number3 = 7 Then
                MessageBox.Show("Well done, you win!")
                points = points + 1
            End If
            ' Three sevens also pass the check above, so this win adds 1 + 10 = 11 points.
            If Number1 = 7 And Number2 = 7 And Number3 = 7 Then
                MessageBox.Show("Well done! You got the ultimate win!")
                points = points + 10
            End If
        Else
            MessageBox.Show("Not enough tokens!")
        End If
        ' This runs even without tokens, so the label still shows the current points.
        lbl7s.Text = (points + " points")
    End Sub

    Private Sub Lucky7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTokens.Text = (tokens)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
