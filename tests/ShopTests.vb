''' <summary>
''' Checks buying and selling tickets and the five joker tiers on the SHOP screen, including the
''' matching counts on the spiel and CIV screens, and that the 100-pack of tier-3 jokers is enabled
''' exactly at its price. Btn finds buttons whose names are built from the tier index.
''' </summary>
Public Class ShopTests
    Private Shared Function Btn(name As String) As Button
        Return Child(Main.shopi, name)
    End Function

    <Fact>
    Sub TicketsAreBoughtFor10CzEachAndSoldBy10For30()
        Run(Sub()
                Open(Main.ButtonSHOP)
                Dim s = Main.shopi
                If s.ButtonGAME.Enabled Then s.ButtonGAME.PerformClick()
                ' 1110 cz buys 1 + 10 + 100 tickets at 10 each; with no tickets held, the sell-10
                ' button starts disabled.
                Main.OPZXT = 0 : Main.cz = 1110 : Main.traffic = 1000 : Main.czbassa() : Main.spiel.Ticketsbassa()
                Assert.False(s.ButtongameOPZXT10V.Enabled)
                s.ButtongameOPZXT1.PerformClick()
                s.ButtongameOPZXT10.PerformClick()
                s.ButtongameOPZXT100.PerformClick()
                Assert.Equal(0, Main.cz)
                Assert.False(s.ButtongameOPZXT1.Enabled)
                s.ButtongameOPZXT10V.PerformClick()
                ' Selling 10 returns 30, or 3 cz per ticket, leaving 101 tickets.
                Assert.Equal(30, Main.cz)
                Assert.Equal(101, Main.OPZXT)
                Assert.Equal("101", s.LabelgameOPZXT.Text)
                Assert.Equal("101", Main.spiel.LabelZXPINT.Text)
                Assert.Equal("101", Main.civs.LabelGOPZXT.Text)
                ' Four clicks at 250 each spend all 1000 traffic.
                Assert.Equal(0.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub JokersOfEachTierAreBoughtBy1_10_100AndSoldBy10()
        Run(Sub()
                Open(Main.ButtonSHOP)
                If Main.shopi.ButtonJoker.Enabled Then Main.shopi.ButtonJoker.PerformClick()
                Main.joker1 = 0 : Main.joker2 = 0 : Main.joker3 = 0 : Main.joker4 = 0 : Main.joker5 = 0
                Main.shopi.jokerbassa()
                For i = 1 To 5
                    ' Tier i jokers cost 500 × i each, so 55500 × i buys exactly 111; tier 2, for
                    ' example, costs 1000 each and 111000 in all.
                    Main.cz = 55500 * i : Main.czbassa()
                    Assert.False(Btn("ButtonJokerSt" & i & "p10V").Enabled)
                    Btn("ButtonJokerSt" & i & "p1").PerformClick()
                    Btn("ButtonJokerSt" & i & "p10").PerformClick()
                    Btn("ButtonJokerSt" & i & "p100").PerformClick()
                    Assert.Equal(0, Main.cz)
                    Assert.False(Btn("ButtonJokerSt" & i & "p1").Enabled)
                    Btn("ButtonJokerSt" & i & "p10V").PerformClick()
                    ' Selling 10 returns 150 × i per joker, 1500 × i in all, so tier 2 leaves 3000
                    ' cz.
                    Assert.Equal(1500 * i, Main.cz)
                    Assert.Equal("101", Child(Main.shopi, "LabelSHOPJST" & i).Text)
                    Assert.Equal("101", Child(Main.spiel, "LabelZXPINJ" & i).Text)
                    Assert.Equal("101", Child(Main.civs, "LabelJ" & i & "CIV").Text)
                Next
                Assert.Equal({101, 101, 101, 101, 101}, {Main.joker1, Main.joker2, Main.joker3, Main.joker4, Main.joker5})
            End Sub)
    End Sub

    <Fact>
    Sub Joker3Pack100IsEnabledExactlyAtItsPrice()
        Run(Sub()
                Open(Main.ButtonSHOP)
                ' 150000 is 100 tier-3 jokers at 1500 each; one cz less must disable the button.
                Main.cz = 150000 : Main.czbassa()
                Assert.True(Main.shopi.ButtonJokerSt3p100.Enabled)
                Main.cz = 149999 : Main.czbassa()
                Assert.False(Main.shopi.ButtonJokerSt3p100.Enabled)
            End Sub)
    End Sub
End Class
