''' <summary>
''' Tests the menu form: loading, the keypad, refresh, and the buttons that move between the menu
''' and the other forms. Each test drives buttons with PerformClick inside OnUi. Dialogs answers any
''' InputBox from Answers and records MessageBox text in Said.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub LoadAsksForTheNameGreetsAndGivesTenTokens()
        OnUi(Sub()
                 ' Clearing the default instance makes Show build a new Form1, so its Load runs
                 ' again and asks for a name.
                 Forms.Form1 = Nothing
                 ' Starting at 3 shows that loading sets the balance to 10 rather than adding to
                 ' it.
                 tokens = 3
                 Answers.Enqueue("Sam")
                 Forms.Form1.Show()
                 Assert.Equal("Sam", name1)
                 Assert.Equal({"Hello Sam, welcome to Games Hub, a platform built for many simple games, all in one place!"}, Said)
                 Assert.Equal(10, tokens)
                 Assert.Equal("10", Forms.Form1.lblTokens.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub KeypadAppendsDigitsAndClearEmptiesIt()
        OnUi(Sub()
                 Dim menu = Forms.Form1
                 menu.Show()
                 ' Clears digits left by earlier tests, so the label holds only the ten pressed
                 ' here.
                 menu.btnClear.PerformClick()
                 For Each digit In {menu.btn1, menu.btn2, menu.btn3, menu.btn4, menu.btn5, menu.btn6, menu.btn7, menu.btn8, menu.btn9, menu.btn0}
                     digit.PerformClick()
                 Next
                 Assert.Equal("1234567890", menu.lblCode.Text)
                 menu.btnClear.PerformClick()
                 Assert.Equal("", menu.lblCode.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub RefreshCopiesTokensIntoTheLabel()
        OnUi(Sub()
                 Forms.Form1.Show()
                 tokens = 42
                 Forms.Form1.btnRefresh.PerformClick()
                 Assert.Equal("42", Forms.Form1.lblTokens.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EachGameButtonHidesTheMenuAndShowsItsForm()
        OnUi(Sub()
                 Dim menu = Forms.Form1
                 menu.Show()
                 ' An empty keypad keeps btnTokens on GetTokens; the code sends it to TheSecret
                 ' instead.
                 menu.btnClear.PerformClick()
                 Dim games As New Dictionary(Of Button, Form) From {
                     {menu.btnTokens, Forms.GetTokens}, {menu.btnMake36, Forms.Make36}, {menu.btn7s, Forms.Lucky7},
                     {menu.btnRPS, Forms.RockPaperScissors}, {menu.btnGuess, Forms.GuessMyNumber},
                     {menu.Button1, Forms.Noughts_Crosses}, {menu.btnFace, Forms.MakeAFace}, {menu.btnBank, Forms.SignIn}}
                 For Each game In games
                     ' Each click hides the menu, so it is shown again before every button.
                     menu.Show()
                     game.Key.PerformClick()
                     Assert.False(menu.Visible)
                     Assert.True(game.Value.Visible, game.Value.Name)
                     game.Value.Hide()
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub BackHidesEachFormAndShowsTheMenu()
        OnUi(Sub()
                 For Each screen As Form In {Forms.Make36, Forms.Lucky7, Forms.RockPaperScissors, Forms.GuessMyNumber, Forms.MakeAFace,
                                             Forms.GetTokens, Forms.TheSecret, Forms.Noughts_Crosses, Forms.SignIn, Forms.Bank}
                     ' Hiding the menu first makes its visibility afterwards depend on Back.
                     Forms.Form1.Hide()
                     screen.Show()
                     ' Controls("btnBack") finds the button by name among the form's direct
                     ' children only.
                     CType(screen.Controls("btnBack"), Button).PerformClick()
                     Assert.False(screen.Visible, screen.Name)
                     Assert.True(Forms.Form1.Visible)
                 Next
             End Sub)
    End Sub
End Class
