''' <summary>
''' Checks that each of the three LABOR label tabs shows one panel and colors the chosen tab gold,
''' and that each ZEIT timer tick advances its counter by one.
''' </summary>
Public Class LaborZeitTests
    <Fact>
    Sub LaborTabsShowOnePanelEach()
        Run(Sub()
                Open(Main.ButtonLABOR)
                Dim l = Main.laborys
                Dim panels = {l.PanelL1, l.PanelL2, l.PanelL3}
                Dim tabs = {l.LabelL1, l.LabelL2, l.LabelL3}
                Main.traffic = 1000
                ' Labels have no PerformClick, so their Click handlers are raised by name, from
                ' tab 3 down to tab 1.
                For Each i In {2, 1, 0}
                    Raise(l, "LabelL" & (i + 1) & "_Click")
                    For j = 0 To 2
                        Assert.Equal(i = j, panels(j).Visible)
                        Assert.Equal(If(i = j, Drawing.Color.Gold, Drawing.Color.Black), tabs(j).ForeColor)
                    Next
                Next
                ' Three raised clicks at 250 each take traffic from 1000 to 250.
                Assert.Equal(250.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub ZeitTimersAdvanceTheirCounters()
        Run(Sub()
                Open(Main.ButtonZEIT)
                Dim z = Main.zeiti
                ' The counters are read before the ticks because earlier tests may have left them
                ' nonzero.
                Dim s = z.sekunden, n = z.intervall240
                Raise(z, "Timer1_Tick")
                Raise(z, "Timer2_Tick")
                Assert.Equal("Konsole läuft seit " & (s + 1) & " Sekunden", z.Label2.Text)
                Assert.Equal("Konsole läuft seit " & (n + 1) & " (Zeiteinheit Intervall 240)", z.Label5.Text)
            End Sub)
    End Sub
End Class
