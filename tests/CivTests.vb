''' <summary>
''' Exercises the CIV screen: which tab and sub-page panels are visible, and buying stocked items
''' for cz. Reach brings the screen to a given tab and optional sub-page. It clicks only enabled
''' buttons, because a tab already selected is disabled, and it raises sub-page label handlers
''' directly. The offer test builds a table of button, stock field, price and target balance, then
''' checks two disabled cases for each row before making one purchase.
''' </summary>
Public Class CivTests
    ''' <summary>Opens CIV, one of its tabs and, where given, the sub-page label within it.</summary>
    Private Shared Sub Reach(tab As String, Optional page As String = Nothing)
        Open(Main.ButtonCIV)
        Dim c = Main.civs
        ' Switches to the CIV panel rather than SCIV before a tab is picked, since the two are
        ' never shown together.
        If c.ButtonCIV.Enabled Then c.ButtonCIV.PerformClick()
        Dim t As Button = Child(c, tab)
        If t.Enabled Then t.PerformClick()
        ' Sub-pages are labels, not buttons, so their Click handler is raised by name.
        If page IsNot Nothing Then Raise(c, page & "_Click")
    End Sub

    <Fact>
    Sub TabsAndSubPagesShowOnePanelEach()
        Run(Sub()
                Open(Main.ButtonCIV)
                Dim c = Main.civs
                c.ButtonSCIV.PerformClick()
                Assert.True(c.PanelSCIV.Visible And Not c.PanelCIV.Visible)
                c.ButtonCIV.PerformClick()
                Assert.True(c.PanelCIV.Visible And Not c.PanelSCIV.Visible)
                Dim tabs = {c.ButtonCZMACHTEICIV, c.ButtonCSPORTCIV, c.ButtonGTCIV, c.ButtonJOKERCIV, c.ButtonSELLER}
                Dim panels As Control() = {c.PanelCZMACHTEICIV, c.PanelCSPORTCIV, c.PanelGTCIV, c.PanelJokerCIV, c.PanelSeller}
                AssertTabs(tabs, panels)
                ' Each group's tab is selected first, then its three sub-pages are raised in
                ' reverse order, giving handler names such as LabelBJCIV2_Click.
                For Each group In {"BCSCIV", "BJCIV"}
                    Dim pages = If(group = "BCSCIV", {c.PanelCSCIV1, c.PanelCSCIV2, c.PanelCSCIV3}, {c.PanelJCIV1, c.PanelJCIV2, c.PanelJCIV3})
                    If group = "BCSCIV" Then c.ButtonCSPORTCIV.PerformClick() Else c.ButtonJOKERCIV.PerformClick()
                    For Each i In {2, 1, 0}
                        Raise(c, "Label" & group & (i + 1) & "_Click")
                        For j = 0 To 2
                            Assert.Equal(i = j, pages(j).Visible)
                        Next
                    Next
                Next
            End Sub)
    End Sub

    <Fact>
    Sub LczItemIsSoldForCzOnlyWhileInStock()
        Run(Sub()
                Reach("ButtonCZMACHTEICIV")
                Dim c = Main.civs
                ' One unit in stock and no cz; selling it should yield 5000 cz and empty the
                ' stock, which disables the button.
                c.czciv50l = 1 : Main.cz = 0 : Main.traffic = 1000 : Main.czbassa()
                c.ButtonLCZCIV50.PerformClick()
                Assert.Equal(5000, Main.cz)
                Assert.Equal(0, c.czciv50l)
                Assert.Equal("0", c.LabelLCZCIV50.Text)
                Assert.False(c.ButtonLCZCIV50.Enabled)
                ' One click at 250 takes traffic from 1000 to 750.
                Assert.Equal(750.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub EachOfferIsBoughtOnlyWhileStockAndCzSuffice()
        ' button, stock field, price, balance that grows, by how much, tab, sub-page
        Dim offers As New List(Of String) From {
            "ButtonLMACHTCIV30 machtciv30l 3000 macht 10000 ButtonCZMACHTEICIV", "ButtonLMACHTCIV70 machtciv70l 7000 macht 10000 ButtonCZMACHTEICIV",
            "ButtonLEICIV50 eiciv50l 5000 ei 10000 ButtonCZMACHTEICIV",
            "ButtonOPZXT30CIV OPZXT30 3000 OPZXT 1000 ButtonGTCIV", "ButtonOPZXT70CIV OPZXT70 7000 OPZXT 1000 ButtonGTCIV",
            "ButtonSECIV30100000 sell30p100000 10000 seller 100000 ButtonSELLER", "ButtonSECIV50100000 sell50p100000 15000 seller 100000 ButtonSELLER",
            "ButtonSECIV70100000 sell70p100000 20000 seller 100000 ButtonSELLER", "ButtonSECIV301000000 sell30p1000000 100000 seller 1000000 ButtonSELLER",
            "ButtonSECIV501000000 sell50p1000000 150000 seller 1000000 ButtonSELLER", "ButtonSECIV701000000 sell70p1000000 200000 seller 1000000 ButtonSELLER"}
        ' The CS and joker rows are generated. The price is i × 100 × t for CS and i × 500 × t for
        ' jokers, and the sub-page is (i + 1) \ 2, so tiers 1–2 are on page 1, 3–4 on page 2 and 5
        ' on page 3. For i = 3 and t = 50 the CS row reads ButtonCS3CIV50 cs350l 15000 cs3 100
        ' ButtonCSPORTCIV LabelBCSCIV2.
        For i = 1 To 5
            For Each t In {30, 50, 70}
                offers.Add("ButtonCS" & i & "CIV" & t & " cs" & i & t & "l " & (i * 100 * t) & " cs" & i & " 100 ButtonCSPORTCIV LabelBCSCIV" & ((i + 1) \ 2))
                offers.Add("ButtonJ" & i & "CIV" & t & " J" & i & "C" & t & " " & (i * 500 * t) & " joker" & i & " 100 ButtonJOKERCIV LabelBJCIV" & ((i + 1) \ 2))
            Next
        Next
        Run(Sub()
                Dim c = Main.civs
                For Each offer In offers
                    Dim o = offer.Split(" "c)
                    ' Only the generated rows have a seventh field naming the sub-page.
                    Reach(o(5), If(o.Length > 6, o(6), Nothing))
                    Dim b As Button = Child(c, o(0))
                    Dim price = CInt(o(2))
                    ' Stock and cz each gate the button: zero stock at the full price, then one
                    ' unit at one cz short, must both leave it disabled.
                    CallByName(c, o(1), CallType.Let, 0) : Main.cz = price : Main.czbassa()
                    Assert.False(b.Enabled, o(0) & " without stock")
                    CallByName(c, o(1), CallType.Let, 1) : Main.cz = price - 1 : Main.czbassa()
                    Assert.False(b.Enabled, o(0) & " below its price")
                    Main.cz = price : Main.czbassa()
                    Assert.True(b.Enabled, o(0) & " at its price")
                    ' The balance that grows is read from Main, while the stock field is read from
                    ' civs, both by the names in the row.
                    Dim before = CLng(CallByName(Main, o(3), CallType.Get))
                    b.PerformClick()
                    Assert.Equal(0, Main.cz)
                    Assert.Equal(0, CInt(CallByName(c, o(1), CallType.Get)))
                    ' Because cz was set to exactly the price, one purchase leaves it at 0,
                    ' empties the single stocked unit, and raises the balance by the row's amount.
                    Assert.Equal(before + CLng(o(4)), CLng(CallByName(Main, o(3), CallType.Get)))
                    Assert.False(b.Enabled, o(0) & " after the last one")
                Next
            End Sub)
    End Sub
End Class
