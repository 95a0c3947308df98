Public Class Bank
    ' Shared, so the bank keeps its tokens while the program runs even if the form is closed.
    Shared bankTokens As Integer

    Private Sub btnDeposit_Click(sender As Object, e As EventArgs) Handles btnDeposit.Click
        MoveToBank(ReadAmount(tokens))
    End Sub

    Private Sub btnWithdraw_Click(sender As Object, e As EventArgs) Handles btnWithdraw.Click
        MoveToBank(-ReadAmount(bankTokens))
    End Sub

    ''' <summary>
    ''' The amount typed in, or 0 when it is not a whole number above 0 or more than is held.
    ''' </summary>
    Private Function ReadAmount(held As Integer) As Integer
        Dim amount As Integer
        If Not Integer.TryParse(txtAmount.Text, amount) OrElse amount < 1 Then
            MessageBox.Show("Please enter a number")
            Return 0
        ElseIf amount > held Then
            MessageBox.Show("Not enough tokens!")
            Return 0
        End If
        Return amount
    End Function

    Private Sub MoveToBank(amount As Integer)
        tokens = tokens - amount
        bankTokens = bankTokens + amount
        lblTokens.Text = (tokens)
        lblBank.Text = (bankTokens)
    End Sub

    Private Sub Bank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Moving nothing shows both figures.
        MoveToBank(0)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
