Public Class SignIn

    Private Sub btnSignIn_Click(sender As Object, e As EventArgs) Handles btnSignIn.Click
        ' The player signs in with the name given at the start.
        If txtName.Text = "" Then
            MessageBox.Show("Please enter your name")
        ElseIf txtName.Text <> name1 Then
            MessageBox.Show("Wrong name")
        Else
            Me.Hide()
            Bank.Show()
        End If
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
