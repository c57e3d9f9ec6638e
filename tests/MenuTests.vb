''' <summary>
''' Checks the main window's section menu, the CHAT and WI side panels, the traffic floor applied by
''' uppa, and the radio. Every test first runs FinishWizard so that the menu buttons are usable. The
''' section test pairs each menu button with the screen it should place as the only child of
''' MiddleScreen; RANG, VIP and EMAIL all expect the starter screen.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub EachSectionButtonShowsItsScreenAndDisablesOnlyItself()
        Run(Sub()
                FinishWizard()
                Dim m = Main
                Dim sections As New List(Of Tuple(Of Button, Control)) From {
                    Tuple.Create(m.ButtonStart, CType(m.starter, Control)), Tuple.Create(m.ButtonNEWS, CType(m.neuigkeiten, Control)),
                    Tuple.Create(m.ButtonWEB, CType(m.webbi1, Control)), Tuple.Create(m.ButtonBANK, CType(m.banka, Control)),
                    Tuple.Create(m.ButtonCYDATO, CType(m.cydatos, Control)), Tuple.Create(m.ButtonFORUM, CType(m.forums, Control)),
                    Tuple.Create(m.ButtonSPIELE, CType(m.spiel, Control)), Tuple.Create(m.ButtonSHOP, CType(m.shopi, Control)),
                    Tuple.Create(m.ButtonCIV, CType(m.civs, Control)), Tuple.Create(m.ButtonLABOR, CType(m.laborys, Control)),
                    Tuple.Create(m.ButtonZEIT, CType(m.zeiti, Control)), Tuple.Create(m.ButtonRANG, CType(m.starter, Control)),
                    Tuple.Create(m.ButtonVIP, CType(m.starter, Control)), Tuple.Create(m.ButtonEMAIL, CType(m.starter, Control)),
                    Tuple.Create(m.ButtonCZFL, CType(m.czfls, Control)), Tuple.Create(m.ButtonBBU, CType(m.bbus, Control)),
                    Tuple.Create(m.ButtonPORN, CType(m.porno, Control)), Tuple.Create(m.ButtonALIEN, CType(m.alienei, Control)),
                    Tuple.Create(m.ButtonUP, CType(m.upatcha, Control)), Tuple.Create(m.ButtonCZCharger, CType(m.charged, Control)),
                    Tuple.Create(m.ButtonCTE, CType(m.welretrotransfer, Control)), Tuple.Create(m.ButtonMODE, CType(m.moddd, Control))}
                ' PerformClick does nothing on a disabled button, so MODE is shown first to leave
                ' ButtonStart and every other button enabled before the loop. MODE is enabled
                ' again by the time its turn comes, last in the list.
                m.ButtonMODE.PerformClick()
                m.traffic = 1000000
                For Each s In sections
                    s.Item1.PerformClick()
                    ' Each screen replaces the previous one instead of stacking on it, so
                    ' MiddleScreen holds exactly one control.
                    Assert.Same(s.Item2, m.MiddleScreen.Controls(0))
                    Assert.Equal(1, m.MiddleScreen.Controls.Count)
                    For Each other In sections
                        ' Only the clicked section button is disabled; all the others stay
                        ' enabled.
                        Assert.Equal(other.Item1 IsNot s.Item1, other.Item1.Enabled)
                    Next
                    Assert.True(m.ButtonCHAT.Enabled And m.ButtonWI.Enabled)
                Next
                ' Each of the 22 section clicks costs 250, so traffic falls by 5500; the MODE
                ' click before traffic was set is not counted.
                Assert.Equal(1000000.0 - 250 * sections.Count, m.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub ChatAndWiToggleTheirPanelsAndCloseTheOthers()
        Run(Sub()
                FinishWizard()
                Dim m = Main
                ' Both panels are hidden first so that each toggle starts from a known state.
                m.PanelCHAT.Visible = False : m.PanelWI.Visible = False
                m.ButtonCHAT.PerformClick()
                Assert.True(m.PanelCHAT.Visible)
                m.ButtonWI.PerformClick()
                Assert.True(m.PanelWI.Visible)
                ' Opening WI hides CHAT, so the two never show together.
                Assert.False(m.PanelCHAT.Visible)
                Dim pages As Control() = {m.PanelWI1, m.PanelWI2, m.PanelWI3, m.PanelWI4, m.PanelWI5, m.PanelWI6}
                Dim buttons = {m.ButtonWI1, m.ButtonWI2, m.ButtonWI3, m.ButtonWI4, m.ButtonWI5, m.ButtonWI6}
                AssertTabs(buttons, pages)
                m.ButtonWI.PerformClick()
                Assert.False(m.PanelWI.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub TrafficBelowMinusOneMillionIsRaisedToMinus500000()
        Run(Sub()
                FinishWizard()
                Main.traffic = -1000000 : Main.upatcha.uppa()
                ' Exactly −1000000 is left alone; only values below it are changed.
                Assert.Equal(-1000000.0, Main.traffic)
                Main.traffic = -1000001 : Main.upatcha.uppa()
                ' One below the limit is reset to −500000, not to the limit itself.
                Assert.Equal(-500000.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub RadioPlaysTheChosenChannelAndItsTimerCostsTraffic()
        Run(Sub()
                FinishWizard()
                Dim m = Main
                m.ButtonRadiochannels.PerformClick()
                Assert.True(m.Panelradiochannels.Visible)
                m.Radiochannel3.PerformClick()
                Assert.Equal(3, m.radiochannela1)
                Assert.Equal("Coretime 3", m.Labelradiotext.Text)
                m.ButtonRadioSS.PerformClick()
                Assert.True(m.radioswitcher)
                Assert.True(m.TimerRadio.Enabled)
                m.traffic = 1000
                Raise(m, "TimerRadio_Tick")
                ' A single radio tick costs 7 traffic.
                Assert.Equal(993.0, m.traffic)
                m.ButtonRadioSS.PerformClick()
                Assert.False(m.radioswitcher)
                ' The second press sets radioswitcher back to false and stops the timer.
                Assert.False(m.TimerRadio.Enabled)
            End Sub)
    End Sub
End Class
