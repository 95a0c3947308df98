''' <summary>
''' Tests sign-in and the bank screen by clicking their buttons on the UI thread, then checking the
''' messages recorded in Said, the shared tokens and the labels. The bank's balance is shared and
''' outlives each form. The deposit tests therefore read it from the label first and assert changes
''' relative to it.
''' </summary>
Public Class BankTests

    <Fact>
    Public Sub SignInTakesOnlyTheNameGivenAtTheStart()
        OnUi(Sub()
                 name1 = "Sam"
                 Dim signIn = Forms.SignIn
                 signIn.Show()
                 ' Hiding the bank first means its visibility at the end can only come from the
                 ' right name.
                 Forms.Bank.Hide()
                 For Each attempt In {"", "Max"}
                     Said.Clear()
                     signIn.txtName.Text = attempt
                     signIn.btnSignIn.PerformClick()
                     ' An empty name asks for one, and any name other than name1 is wrong; both
                     ' keep the sign-in form shown.
                     Assert.Equal({If(attempt = "", "Please enter your name", "Wrong name")}, Said)
                     Assert.True(signIn.Visible)
                 Next
                 Said.Clear()
                 signIn.txtName.Text = "Sam"
                 signIn.btnSignIn.PerformClick()
                 Assert.Empty(Said)
                 Assert.False(signIn.Visible)
                 Assert.True(Forms.Bank.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub DepositAndWithdrawMoveTokensBothWays()
        OnUi(Sub()
                 Dim bank = Forms.Bank
                 bank.Show()
                 Dim saved = CInt(bank.lblBank.Text)
                 tokens = 20
                 bank.txtAmount.Text = "5"
                 bank.btnDeposit.PerformClick()
                 Assert.Equal(15, tokens)
                 Assert.Equal("15", bank.lblTokens.Text)
                 ' 20 tokens less 5 is 15 and the bank gains 5; withdrawing 3 then gives 18 and
                 ' leaves the bank 2 above where it began.
                 Assert.Equal(CStr(saved + 5), bank.lblBank.Text)
                 bank.txtAmount.Text = "3"
                 bank.btnWithdraw.PerformClick()
                 Assert.Equal(18, tokens)
                 Assert.Equal("18", bank.lblTokens.Text)
                 Assert.Equal(CStr(saved + 2), bank.lblBank.Text)
                 Assert.Empty(Said)
             End Sub)
    End Sub

    <Fact>
    Public Sub AnAmountTooLargeOrNotANumberMovesNothing()
        OnUi(Sub()
                 Dim bank = Forms.Bank
                 bank.Show()
                 Dim saved = bank.lblBank.Text
                 tokens = 4
                 ' Each try pairs an amount and a button with the one message expected: 5 is more
                 ' than the 4 tokens, one above the bank balance is more than it holds, and abc
                 ' and 0 are not whole numbers above 0.
                 Dim tries As New List(Of Tuple(Of String, Button, String)) From {
                     Tuple.Create("5", bank.btnDeposit, "Not enough tokens!"),
                     Tuple.Create(CStr(CInt(saved) + 1), bank.btnWithdraw, "Not enough tokens!"),
                     Tuple.Create("abc", bank.btnDeposit, "Please enter a number"),
                     Tuple.Create("0", bank.btnWithdraw, "Please enter a number")}
                 For Each attempt In tries
                     Said.Clear()
                     bank.txtAmount.Text = attempt.Item1
                     attempt.Item2.PerformClick()
                     Assert.Equal({attempt.Item3}, Said)
                     Assert.Equal(4, tokens)
                     ' A refused amount moves 0, so the tokens and the bank label keep their
                     ' values.
                     Assert.Equal(saved, bank.lblBank.Text)
                 Next
             End Sub)
    End Sub
End Class
