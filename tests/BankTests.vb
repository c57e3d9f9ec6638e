''' <summary>
''' Drives the bank screen through its buttons and checks that balances move between Main's fields
''' and that labels on other screens show the result. Each test opens the screen with Open and
''' clicks a tab only if its button is still enabled, because a selected tab's button is disabled.
''' It then sets balances directly on Main and calls the refresh methods, so that button enablement
''' matches the new values before any click. Btn looks up buttons whose names are built from a loop
''' index.
''' </summary>
Public Class BankTests
    Private Shared Function Btn(name As String) As Button
        Return Child(Main.banka, name)
    End Function

    <Fact>
    Sub MachtGoesToEndAndCzToMacht()
        Run(Sub()
                Open(Main.ButtonBANK)
                Dim b = Main.banka
                If b.ButtonMACHT.Enabled Then b.ButtonMACHT.PerformClick()
                Main.cz = 11000 : Main.macht = 0 : Main.endd = 0 : Main.traffic = 10000
                ' Setting the fields does not update the screen, so czbassa and machtbassa run to
                ' recompute which buttons are enabled.
                Main.czbassa() : b.machtbassa()
                ' With macht at 0 there is nothing to move, so ButtonME starts disabled.
                Assert.False(b.ButtonME.Enabled)
                b.ButtonCZM.PerformClick()
                b.ButtonCZM2.PerformClick()
                ' The two CZM buttons together move exactly 11000, the whole cz balance, into
                ' macht.
                Assert.Equal(0, Main.cz)
                Assert.Equal(11000, Main.macht)
                Assert.Equal("11000", Main.charged.LabelChargerMacht.Text)
                Assert.Equal("11000", Main.civs.LabelMACHTCIV.Text)
                b.ButtonME.PerformClick()
                b.ButtonME2.PerformClick()
                Assert.Equal(0, Main.macht)
                Assert.Equal(11000, Main.endd)
                Assert.Equal("0", b.LabelMacht.Text)
                Assert.Equal("11000", b.LabelEND.Text)
                Assert.Equal("11000", Main.welretrotransfer.LabelEND.Text)
                Assert.False(b.ButtonME.Enabled Or b.ButtonCZM.Enabled)
                ' Four clicks since traffic was set to 10000, at 250 each, leave 9000; the tab
                ' click above happened before traffic was set and is not counted.
                Assert.Equal(9000.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub BigSellBuysSellerForCz()
        Run(Sub()
                Open(Main.ButtonBANK)
                Dim b = Main.banka
                If b.ButtonBIGSELL.Enabled Then b.ButtonBIGSELL.PerformClick()
                Main.cz = 33550 : Main.seller = 0 : Main.czbassa()
                b.Buttonbigsell1.PerformClick()
                b.Buttonbigsell2.PerformClick()
                b.Buttonbigsell3.PerformClick()
                Assert.Equal(0, Main.cz)
                ' The three bigsell buttons together use exactly the 33550 cz given, leaving 0,
                ' and raise seller to 111000.
                Assert.Equal(111000, Main.seller)
                Assert.Equal("111000", b.Labelbigsell.Text)
                Assert.Equal("111000", Main.spiel.LabelZXPINS.Text)
                Assert.Equal("111000", Main.civs.Labelbigsellciv.Text)
                Assert.False(b.Buttonbigsell1.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' Runs the same buy-then-sell cycle for each of the five CS tiers, with all five counts reset
    ''' first so each one ends at 101.
    ''' </summary>
    <Fact>
    Sub CsIsBoughtBy1_10_100AndSoldBy10()
        Run(Sub()
                Open(Main.ButtonBANK)
                Dim b = Main.banka
                If b.ButtonCSPORT.Enabled Then b.ButtonCSPORT.PerformClick()
                Main.cs1 = 0 : Main.cs2 = 0 : Main.cs3 = 0 : Main.cs4 = 0 : Main.cs5 = 0
                For i = 1 To 5
                    ' Tier i is funded for exactly 1 + 10 + 100 units at 100 × i cz each, so i = 3
                    ' gives 33300; cydatobassa refreshes the same counts on the CORE screen.
                    Main.cz = 11100 * i : Main.czbassa() : Main.cydatos.cydatobassa()
                    Assert.False(Btn("ButtonCS" & i & "VKaufen10").Enabled)
                    Btn("ButtonCS" & i & "Kaufen1").PerformClick()
                    Btn("ButtonCS" & i & "Kaufen10").PerformClick()
                    Btn("ButtonCS" & i & "Kaufen100").PerformClick()
                    Assert.Equal(0, Main.cz)
                    Assert.False(Btn("ButtonCS" & i & "Kaufen1").Enabled)
                    Btn("ButtonCS" & i & "VKaufen10").PerformClick()
                    ' Selling 10 returns 30 × i per unit, so i = 3 leaves cz at 900 and 101 units
                    ' in stock.
                    Assert.Equal(300 * i, Main.cz)
                    Assert.Equal("101", Child(Main.banka, "LabelBankCS" & i).Text)
                    Assert.Equal("101", Child(Main.civs, "LabelCS" & i & "CIV").Text)
                    Assert.Equal("101", Child(Main.cydatos, "LabellmCS" & i & "T").Text)
                Next
                Assert.Equal({101, 101, 101, 101, 101}, {Main.cs1, Main.cs2, Main.cs3, Main.cs4, Main.cs5})
            End Sub)
    End Sub
End Class
