Public Class MenuTests

    <Fact>
    Public Sub LoadAsksForTheNameGreetsAndGivesTenTokens()
        OnUi(Sub()
                 Forms.Form1 = Nothing
                 tokens = 3
                 Answers.Enqueue("Sam")
                 Forms.Form1.Show()
                 Assert.Equal("Sam", name1)
                 Assert.Equal({"Hello Sam, welcome to Games Hub, a platform built for many simple games, all in one place!"}, Said)
                 Assert.Equal(10, tokens)
                 Assert.Equal("10", Forms.Form1.lblTokens.Text)
             End Sub)
    End Sub
End Class
