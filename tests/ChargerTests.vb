Public Class ChargerTests
    <Fact>
    Sub EachTabShowsItsPanelAndNamesIt()
        Run(Sub()
                Open(Main.ButtonCZCharger)
                Dim c = Main.charged
                Dim tabs = {c.ButtonAA, c.ButtonT1, c.ButtonT2, c.ButtonT3, c.ButtonSET}
                Dim panels = {c.PanelAA, c.PanelT1, c.PanelT2, c.PanelT3, c.PanelSET}
                Dim names = {"AA", "T1", "T2", "T3", "SET"}
                Main.traffic = 2000
                For Each i In {1, 0, 2, 3, 4}
                    tabs(i).PerformClick()
                    Assert.Equal(names(i), c.LabelPA.Text)
                    For j = 0 To 4
                        Assert.Equal(i = j, panels(j).Visible)
                        Assert.Equal(i <> j, tabs(j).Enabled)
                    Next
                Next
                Assert.Equal(750.0, Main.traffic)
            End Sub)
    End Sub
End Class
