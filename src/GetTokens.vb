''' <summary>
''' Adds 10 to the shared tokens balance on each click and shows it; loading shows the balance, and
''' Back returns to the menu.
''' </summary>
Public Class GetTokens

    Private Sub btnGetTokens_Click(sender As Object, e As EventArgs) Handles btnGetTokens.Click
        tokens = tokens + 10
        lblTokens.Text = (tokens)
    End Sub

    Private Sub GetTokens_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTokens.Text = (tokens)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
