Imports ZaltaZo._5._1._2

''' <summary>
''' Drives the CORE SERO slot screen: paying for symbol-set switches, autoplay spins funded by CS1
''' at a 2x stake, and paging through the help panels. Random draws are fixed by replacing
''' luckymachine21.lmr and lmrt with FixedRandom queues, so each spin's payout is known in advance.
''' Timer ticks are raised directly through Ticks instead of waiting for TimerLM21AP to fire.
''' </summary>
Public Class CydatoTests
    ''' <summary>Opens CORE SERO and picks CS1 with the 2x stake.</summary>
    Private Shared Sub PickCs1Times2()
        Open(Main.ButtonCYDATO)
        Dim c = Main.cydatos
        c.RadioButtonlmCS1.Checked = True
        ' The 2x button is clicked only when enabled, since the stake already chosen is disabled.
        If c.Buttonlm2.Enabled Then c.Buttonlm2.PerformClick()
    End Sub

    Private Shared Sub Ticks(count As Integer)
        For i = 1 To count
            Raise(Main.cydatos, "TimerLM21AP_Tick")
        Next
    End Sub

    <Fact>
    Sub AutoplayChargesRollsAndPaysThenStopsWhenTheStakeRunsOut()
        Run(Sub()
                ' A balance of 3 funds one 2x spin and leaves 1, which is below the stake, so
                ' autoplay has to stop by itself.
                Main.cs1 = 3
                PickCs1Times2()
                Dim c = Main.cydatos
                Assert.Equal("GEWINNANZEIGE 2x CS1", c.Labelgewian.Text)
                ' Each switch of symbol set costs 250 once, not again for the button it clears.
                Main.traffic = 500
                c.RadioButtonlmCS2.Checked = True
                c.RadioButtonlmCS1.Checked = True
                Assert.Equal(0.0, Main.traffic)
                Assert.True(c.ButtonLMautoplay.Enabled)
                ' 12 cells of 1 CZ point, then bonus, scatter and a currency cell that draws CS2.
                luckymachine21.lmr = New FixedRandom(1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 931, 934, 939)
                luckymachine21.lmrt = New FixedRandom(2, 2, 2)
                Main.cz = 0 : Main.macht = 0 : Main.cs2 = 0 : Main.traffic = 50000
                c.ButtonLMautoplay.PerformClick()
                ' Eight raised ticks are enough for the one affordable spin to pay out and for
                ' autoplay to shut down.
                Ticks(8)
                Assert.Equal(40000.0, Main.traffic)
                ' 3 − 2 = 1 CS1 left, not enough for a second 2x spin.
                Assert.Equal(1, Main.cs1)
                ' (12 + 20 scatter) * bonus 2 * stake 2 * CS1, the scatter's 20 for macht too.
                Assert.Equal(128, Main.cz)
                Assert.Equal(80, Main.macht)
                Assert.Equal(4, Main.cs2)
                Assert.Equal("2x", c.Labelgabonus.Text)
                Assert.Equal("128", c.Labelgacz.Text)
                ' With 1 CS1 against a 2x stake, both the autoplay button and its timer end up
                ' off.
                Assert.False(c.ButtonLMautoplay.Enabled)
                Assert.False(c.TimerLM21AP.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub SecondPressStopsAutoplayAfterTheSpin()
        Run(Sub()
                Main.cs1 = 100
                PickCs1Times2()
                Dim c = Main.cydatos
                c.cydatobassa()
                ' The queue holds fifteen values, the same count the spin in the test above draws,
                ' so a second spin would find it empty and throw.
                luckymachine21.lmr = New FixedRandom(1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)
                c.ButtonLMautoplay.PerformClick()
                Ticks(3)
                ' A press during a running spin does not stop the timer at once; the timer stays
                ' on until that spin completes.
                c.ButtonLMautoplay.PerformClick()
                Assert.True(c.TimerLM21AP.Enabled)
                Ticks(5)
                Assert.False(c.TimerLM21AP.Enabled)
                ' Exactly one 2x spin ran, taking 100 down to 98.
                Assert.Equal(98, Main.cs1)
            End Sub)
    End Sub

    <Fact>
    Sub HelpPagesPageFrom1To7AndBack()
        Run(Sub()
                Open(Main.ButtonCYDATO)
                Dim c = Main.cydatos
                Main.traffic = 3500
                c.Buttonlminfo.PerformClick()
                Assert.True(c.PanelLMIM.Visible)
                Dim pages = {c.PanelLMI1, c.PanelLMI2, c.PanelLMI3, c.PanelLMI4, c.PanelLMI5, c.PanelLMI6, c.PanelLMI7}
                ' lminfoswitcher starts at 1 and each forward click raises it by one; at page 7
                ' ButtonLMIV is disabled, and at page 1 ButtonLMIR is.
                For i = 1 To 6
                    c.ButtonLMIV.PerformClick()
                    Assert.Equal(i + 1, c.lminfoswitcher)
                    Assert.True(pages(i).Visible And Not pages(i - 1).Visible)
                Next
                Assert.False(c.ButtonLMIV.Enabled)
                For i = 5 To 0 Step -1
                    c.ButtonLMIR.PerformClick()
                    Assert.True(pages(i).Visible And Not pages(i + 1).Visible)
                Next
                Assert.False(c.ButtonLMIR.Enabled)
                c.Buttonlminfo.PerformClick()
                Assert.False(c.PanelLMIM.Visible)
                ' Fourteen clicks at 250 each spend exactly 3500: the two info toggles plus six
                ' clicks in each direction.
                Assert.Equal(0.0, Main.traffic)
            End Sub)
    End Sub
End Class
