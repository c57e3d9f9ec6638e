Public Class CivTests
    <Fact>
    Sub Seller70Pack1000000IsEnabledExactlyAtItsPrice()
        Run(Sub()
                Open(Main.ButtonCIV)
                Dim c = Main.civs
                c.sell70p1000000 = 1
                Main.cz = 200000 : c.civscivbassa()
                Assert.True(c.ButtonSECIV701000000.Enabled)
                Main.cz = 199999 : c.civscivbassa()
                Assert.False(c.ButtonSECIV701000000.Enabled)
            End Sub)
    End Sub
End Class
