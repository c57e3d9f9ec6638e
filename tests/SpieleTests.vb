' Checks the games screen in two ways: each game tab must show only its own panel, and each ZX
' game button must set OPZXT.gameOPZXT and the tickets-per-game label.
Imports ZaltaZo._5._1._2

Public Class SpieleTests
    <Fact>
    Sub EachGameTabShowsOnlyItsPanel()
        Run(Sub()
                Open(Main.ButtonSPIELE)
                Dim s = Main.spiel
                ' The button and panel arrays are passed as parallel lists, matched by position,
                ' so a new game needs its button and its panel at the same index in both.
                Dim tabs = {s.ButtonPVPM, s.ButtonC923, s.ButtonHog, s.ButtonDH, s.ButtonZX, s.ButtonWC, s.ButtonXF, s.Buttonhum, s.ButtonRA, s.ButtonAnd, s.ButtonGE}
                Dim panels As Control() = {s.PanelPVPM, s.PanelC923, s.Panelhog, s.PanelDH, s.PanelZX, s.PanelWC, s.PanelXF, s.Panelhum, s.PanelRA, s.PanelAnd, s.PanelGE}
                AssertTabs(tabs, panels)
            End Sub)
    End Sub

    <Fact>
    Sub ZxGameButtonsPickTheGameAndItsTicketPrice()
        Run(Sub()
                Open(Main.ButtonSPIELE)
                Dim s = Main.spiel
                If s.ButtonZX.Enabled Then s.ButtonZX.PerformClick()
                ' Traffic starts at 1000 and must be 0.0 after the four selections, so together
                ' they use all of it.
                Main.traffic = 1000
                s.ButtonZXcards.PerformClick()
                ' The values traced here are ZXcards 2 with 15 tickets, ZXKar 4 with 10, ZXKS 3,
                ' and ZXPin 1 with 5.
                Assert.Equal(2, OPZXT.gameOPZXT)
                Assert.Equal("15 x Tickets pro Spiel", s.Labelopzxtt.Text)
                s.ButtonZXKar.PerformClick()
                Assert.Equal(4, OPZXT.gameOPZXT)
                Assert.Equal("10 x Tickets pro Spiel", s.Labelopzxtt.Text)
                s.ButtonZXKS.PerformClick()
                Assert.Equal(3, OPZXT.gameOPZXT)
                s.ButtonZXPin.PerformClick()
                Assert.Equal(1, OPZXT.gameOPZXT)
                Assert.Equal("5 x Tickets pro Spiel", s.Labelopzxtt.Text)
                Assert.Equal(0.0, Main.traffic)
            End Sub)
    End Sub
End Class
