''' <summary>
''' Checks trading lives for cz on the CZFL screen, and the bet buttons that take lives and pay out
''' a roll whose values are fixed by FixedRandom.
''' </summary>
Public Class CzflTests
    <Fact>
    Sub LivesAreBoughtAndSoldBy1_10_100()
        Run(Sub()
                Open(Main.ButtonCZFL)
                Dim f = Main.czfls
                If f.ButtonLife.Enabled Then f.ButtonLife.PerformClick()
                ' 111000 cz buys exactly 1 + 10 + 100 lives at 1000 each; with 0 lives the sell-1
                ' button starts disabled.
                Main.lifes = 0 : Main.cz = 111000 : Main.traffic = 2000 : Main.czbassa() : f.lifebassa()
                Assert.False(f.Buttonlifevk1.Enabled)
                f.Buttonlifek1.PerformClick()
                f.Buttonlifek10.PerformClick()
                f.Buttonlifek100.PerformClick()
                Assert.Equal(0, Main.cz)
                Assert.Equal(111, Main.lifes)
                Assert.False(f.Buttonlifek1.Enabled)
                f.Buttonlifevk100.PerformClick()
                f.Buttonlifevk10.PerformClick()
                ' After selling 100 and then 10, one life is left, too few for the sell-10 button.
                Assert.False(f.Buttonlifevk10.Enabled)
                f.Buttonlifevk1.PerformClick()
                Assert.Equal(0, Main.lifes)
                ' Selling every life returns the full 111000, so lives sell at the same 1000 they
                ' cost.
                Assert.Equal(111000, Main.cz)
                Assert.Equal("0", f.LabelLife.Text)
                ' Six trade clicks at 250 each take traffic from 2000 to 500.
                Assert.Equal(500.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub BetTakes10LivesAndPaysTheRoll()
        Run(Sub()
                Open(Main.ButtonCZFL)
                Dim f = Main.czfls
                If f.ButtonWetten.Enabled Then f.ButtonWetten.PerformClick()
                Main.lifes = 10 : f.lifebassa()
                ' The bet takes 10 lives and the test expects 14 afterwards, which is 10 − 10 +
                ' 14.
                f.one = New FixedRandom(5, 5, 14)
                f.ButtonWetten3.PerformClick()
                Assert.Equal(14, Main.lifes)
                Assert.Equal("Du hast 14 Life Gewonnen!", f.Label4.Text)
                ' A plain Random replaces the queue before the next bet, so the queue cannot run
                ' dry.
                Main.traffic = 500 : f.one = New Random
                f.ButtonWetten0.PerformClick()
                Assert.Equal(250.0, Main.traffic)
                Main.lifes = 9 : f.lifebassa()
                ' With 9 lives, fewer than the 10 a bet takes, both the 0 and 9 bet buttons are
                ' disabled.
                Assert.False(f.ButtonWetten0.Enabled Or f.ButtonWetten9.Enabled)
            End Sub)
    End Sub
End Class
