''' <summary>
''' Checks trading ei for cz on the PORN screen and spending ei on its shop items. Balances are set
''' first, then czbassa and eibass refresh the screen so the buttons match them.
''' </summary>
Public Class PornTests
    <Fact>
    Sub EiIsBoughtAndSoldFor1000And10000Cz()
        Run(Sub()
                Open(Main.ButtonPORN)
                Dim p = Main.porno
                If p.ButtonDROPS.Enabled Then p.ButtonDROPS.PerformClick()
                ' 11000 cz covers both buy buttons, 1000 and 10000 by the test's name, so ei
                ' should reach 11000 and cz fall to 0.
                Main.ei = 0 : Main.cz = 11000 : Main.traffic = 2000 : Main.czbassa() : p.eibass()
                Assert.False(p.ButtonEIVERKAUFEN.Enabled)
                p.ButtonEIKAUFEN.PerformClick()
                p.ButtonEIKAUFEN2.PerformClick()
                Assert.Equal(0, Main.cz)
                Assert.Equal(11000, Main.ei)
                Assert.False(p.ButtonEIKAUFEN.Enabled)
                ' The ei balance also appears on the CIV screen.
                Assert.Equal("11000", Main.civs.LabelEICIV.Text)
                p.ButtonEIVERKAUFEN2.PerformClick()
                ' After the 10000 sale, 1000 ei remain, which is below that button's amount.
                Assert.False(p.ButtonEIVERKAUFEN2.Enabled)
                p.ButtonEIVERKAUFEN.PerformClick()
                Assert.Equal(0, Main.ei)
                Assert.Equal(11000, Main.cz)
                ' Four clicks at 250 each take traffic from 2000 to 1000.
                Assert.Equal(1000.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub ShopItemsSpendEi()
        Run(Sub()
                Open(Main.ButtonPORN)
                Dim p = Main.porno
                If p.ButtonSHOP.Enabled Then p.ButtonSHOP.PerformClick()
                Main.ei = 25800 : p.eibass()
                ' The five items, bought from 5 down to 1, together cost exactly the 25800 ei
                ' given; reaching 0 disables item 1.
                p.ButtonShop5.PerformClick()
                p.ButtonShop4.PerformClick()
                p.ButtonShop3.PerformClick()
                p.ButtonShop2.PerformClick()
                p.ButtonShop1.PerformClick()
                Assert.Equal(0, Main.ei)
                Assert.Equal("0", p.LabelEI2.Text)
                Assert.False(p.ButtonShop1.Enabled)
            End Sub)
    End Sub
End Class
