''' <summary>
''' Buys each of the twelve BBU offers with euryp and checks that an offer is gated by its price,
''' can be bought only once, and credits the matching stock field on the CIV screen. Each offer
''' string splits into the offer number, the price, the civs field read through CallByName, and the
''' amount that field should grow by.
''' </summary>
Public Class BbuTests
    <Fact>
    Sub EachOfferIsBoughtOnceForItsPriceAndStocksCiv()
        ' offer, EURYP price, CIV stock field, amount
        Dim offers = {"1 2000 cs530l 11", "2 500 cs330l 8", "3 1500 J5C30 5", "4 1000 cs250l 30", "5 1000 sell30p1000000 1", "6 500 cs470l 40",
                      "7 200 J1C50 3", "8 400 J2C50 3", "9 600 J3C50 3", "10 800 J4C50 3", "11 1000 J5C50 3", "12 200 OPZXT30 10"}
        Run(Sub()
                Open(Main.ButtonBBU)
                Dim u = Main.bbus
                ' Only one value is queued, so a second roll through bbur would dequeue from an
                ' empty queue and throw.
                u.bbur = New FixedRandom(11)
                Main.traffic = 0
                For Each offer In offers
                    Dim o = offer.Split(" "c)
                    ' Offers 1 to 6 are reached through the first header label and offers 7 to 12
                    ' through the second.
                    Raise(u, If(CInt(o(0)) <= 6, "LabelCIVHEAD1_Click", "LabelCIVHEAD2_Click"))
                    Dim b As Button = Child(u, "ButtonBBUCIV" & o(0))
                    Main.euryp = CInt(o(1)) - 1 : u.eurypbbubassa()
                    Assert.False(b.Enabled, "offer " & o(0) & " below its price")
                    Main.euryp = CInt(o(1)) : u.eurypbbubassa()
                    Dim before = CInt(CallByName(Main.civs, o(2), CallType.Get))
                    b.PerformClick()
                    Assert.Equal(0, Main.euryp)
                    Assert.Equal(before + CInt(o(3)), CInt(CallByName(Main.civs, o(2), CallType.Get)))
                    Main.euryp = 100000 : u.eurypbbubassa()
                    Assert.False(b.Enabled, "offer " & o(0) & " bought already")
                Next
                Assert.Equal("100000", Main.welretrotransfer.LabelEURYP.Text)
                ' Each offer costs one raised header click and one purchase click at 250 each, so
                ' 12 offers make 24 charges.
                Assert.Equal(-250.0 * 24, Main.traffic)
            End Sub)
    End Sub
End Class
