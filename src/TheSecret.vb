''' <summary>
''' Adds 100 to the shared tokens balance on each click and shows it; loading shows the balance, and
''' Back returns to the menu.
''' </summary>
Public Class TheSecret

    Private Sub btnGet100_Click(sender As Object, e As EventArgs) Handles btnGet100.Click
        tokens = tokens + 100
        lblTokens.Text = (tokens)
    End Sub

    Private Sub TheSecret_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTokens.Text = (tokens)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
