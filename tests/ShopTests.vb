Public Class ShopTests
    <Fact>
    Sub Joker3Pack100IsEnabledExactlyAtItsPrice()
        Run(Sub()
                Open(Main.ButtonSHOP)
                Main.cz = 150000 : Main.czbassa()
                Assert.True(Main.shopi.ButtonJokerSt3p100.Enabled)
                Main.cz = 149999 : Main.czbassa()
                Assert.False(Main.shopi.ButtonJokerSt3p100.Enabled)
            End Sub)
    End Sub
End Class
