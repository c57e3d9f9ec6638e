''' <summary>
''' Checks that each of the five charger tabs shows only its own panel and writes its name into
''' LabelPA, and that every tab click costs traffic.
''' </summary>
Public Class ChargerTests
    <Fact>
    Sub EachTabShowsItsPanelAndNamesIt()
        Run(Sub()
                Open(Main.ButtonCZCharger)
                Dim c = Main.charged
                Dim tabs = {c.ButtonAA, c.ButtonT1, c.ButtonT2, c.ButtonT3, c.ButtonSET}
                Dim panels As Control() = {c.PanelAA, c.PanelT1, c.PanelT2, c.PanelT3, c.PanelSET}
                Dim names = {"AA", "T1", "T2", "T3", "SET"}
                Main.traffic = 2000
                AssertTabs(tabs, panels, Sub(i) Assert.Equal(names(i), c.LabelPA.Text))
                ' Five tab clicks at 250 each take traffic from 2000 to 750.
                Assert.Equal(750.0, Main.traffic)
            End Sub)
    End Sub
End Class
