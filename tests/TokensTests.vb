''' <summary>
''' Tests the menu's keypad code. Without it the tokens button opens GetTokens; with it, the button
''' opens TheSecret, and Go opens FoundMario only after the code. EnterTheCode clears the keypad,
''' then presses the code's digits.
''' </summary>
Public Class TokensTests

    Private Shared Sub EnterTheCode(menu As Form1)
        menu.Show()
        For Each key In {menu.btnClear, menu.btn1, menu.btn1, menu.btn0, menu.btn8, menu.btn1, menu.btn1, menu.btn0, menu.btn8}
            key.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub GetTokensWithoutTheCodeAddsTen()
        OnUi(Sub()
                 Forms.Form1.Show()
                 ' Clearing the keypad first drops any code left by another test.
                 Forms.Form1.btnClear.PerformClick()
                 Forms.Form1.btnTokens.PerformClick()
                 Assert.True(Forms.GetTokens.Visible)
                 tokens = 5
                 Forms.GetTokens.btnGetTokens.PerformClick()
                 Assert.Equal(15, tokens)
                 Assert.Equal("15", Forms.GetTokens.lblTokens.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheCodeTurnsGetTokensIntoTheSecretThatAddsAHundred()
        OnUi(Sub()
                 EnterTheCode(Forms.Form1)
                 ' Hidden first, so the later check that it stays hidden shows that the code sent
                 ' the button elsewhere.
                 Forms.GetTokens.Hide()
                 Forms.Form1.btnTokens.PerformClick()
                 Assert.True(Forms.TheSecret.Visible)
                 Assert.False(Forms.GetTokens.Visible)
                 ' 5 plus the 100 from btnGet100 must give 105.
                 tokens = 5
                 Forms.TheSecret.btnGet100.PerformClick()
                 Assert.Equal(105, tokens)
                 Assert.Equal("105", Forms.TheSecret.lblTokens.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub GoShowsMarioOverTheMenuOnlyWithTheCode()
        OnUi(Sub()
                 ' Clearing the default instance makes the next check start with no FoundMario.
                 Forms.FoundMario = Nothing
                 Forms.Form1.Show()
                 Forms.Form1.btnClear.PerformClick()
                 Forms.Form1.Button2.PerformClick()
                 ' Checks OpenForms rather than Forms.FoundMario, since reading the default
                 ' instance would create one.
                 Assert.Empty(Application.OpenForms.OfType(Of FoundMario))
                 EnterTheCode(Forms.Form1)
                 Forms.Form1.Button2.PerformClick()
                 Assert.True(Forms.FoundMario.Visible)
                 Assert.True(Forms.Form1.Visible)
                 Forms.FoundMario.Close()
             End Sub)
    End Sub
End Class
