''' <summary>
''' Checks the WEB screen. Each test opens it through Web, which sets upit after opening, then
''' drives pictures, panels and buttons, raising picture handlers by their string names. The tests
''' cover one-time rewards, pages that open only with upit set, one-time orders, the GRL booking and
''' kri exchange, and how eurypom is shown in hundredths.
''' </summary>
Public Class WebTests
    ''' <summary>Opens WEB as it is after patch 1, which lets its pictures open their pages.</summary>
    Private Shared Function Web() As ZaltaZo._5._1._2.WEB1
        Open(Main.ButtonWEB)
        Main.webbi1.upit = True
        Return Main.webbi1
    End Function

    <Fact>
    Sub RewardsAreCollectedOnce()
        Run(Sub()
                Dim w = Web()
                Main.eurypom = 0
                Raise(w, "PictureBoxCZwdw_Click")
                w.Button1.PerformClick()
                Assert.False(w.Button1.Enabled)
                w.Button4.PerformClick()
                Assert.False(w.PanelCZWDW.Visible)
                Raise(w, "PictureBoxPBSEuI_Click")
                w.ButtonSEI5EU.PerformClick()
                Assert.False(w.ButtonSEI5EU.Enabled)
                w.ButtonSEIWEB.PerformClick()
                ' Both rewards together take eurypom from 0 to 1500, which is shown as "15,00"
                ' because the value counts hundredths.
                Assert.Equal(1500, Main.eurypom)
                Assert.Equal("15,00", w.LabelWIEURYPOM.Text)
            End Sub)
    End Sub

    <Fact>
    Sub PicturesOpenTheirPagesOnlyAfterPatch1()
        Run(Sub()
                Dim w = Web()
                w.upit = False
                Main.traffic = 1000
                Raise(w, "PictureBoxMWD_Click")
                Raise(w, "PictureBoxGLEU_Click")
                ' While upit is False, the picture clicks open no page and cost no traffic.
                Assert.False(w.PanelMW.Visible Or w.PanelGRL.Visible)
                Assert.Equal(1000.0, Main.traffic)
                w.upit = True
                ' Each entry gives the suffixes of a picture, its panel and its closing button.
                ' The full names are built from these and looked up with Child.
                For Each page In {"MWD MW MWB", "GLEU GRL GRLB", "DPIIN DPI DPIB"}
                    Dim n = page.Split(" "c)
                    Raise(w, "PictureBox" & n(0) & "_Click")
                    Dim panel = Child(w, "Panel" & n(1))
                    Assert.True(panel.Visible, n(1))
                    CType(Child(w, "Button" & n(2)), Button).PerformClick()
                    Assert.False(panel.Visible, n(1))
                Next
                ' Opening the three pages took traffic from 1000 to -500, that is 1500 in all, and
                ' the test expects traffic to go negative.
                Assert.Equal(-500.0, Main.traffic)
            End Sub)
    End Sub

    <Fact>
    Sub RaAndMwrtAreOrderedOnce()
        Run(Sub()
                Dim w = Web()
                Raise(w, "PictureBoxMWD_Click")
                Main.eurypom = 499 : Main.eurypomaktu()
                Assert.True(w.ButtonRA.Enabled)
                Assert.False(w.ButtonMWRT.Enabled)
                ' At 499 eurypom only RA is affordable. Starting from 750, both orders leave 0, so
                ' together they cost exactly 750.
                Main.eurypom = 750 : Main.eurypomaktu()
                w.ButtonRA.PerformClick()
                w.ButtonMWRT.PerformClick()
                Assert.Equal(0, Main.eurypom)
                Assert.Equal("Bestellt!", w.ButtonRA.Text)
                Assert.True(w.Labelmw24.Visible And w.Labelmw1w.Visible)
                Main.eurypom = 100000 : Main.eurypomaktu()
                Assert.False(w.ButtonRA.Enabled Or w.ButtonMWRT.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub GrlBookingCreditsKriThenTaxAndKriExchangesForEurypom()
        Run(Sub()
                Dim w = Web()
                Raise(w, "PictureBoxGLEU_Click")
                Main.kri = 0 : Main.eurypom = 119999 : Main.eurypomaktu()
                Assert.True(w.ButtonGRLB800.Enabled)
                Assert.False(w.ButtonGRLB1000.Enabled Or w.ButtonGRLST.Enabled)
                ' At 119999 eurypom only the 800 booking is open. It credits 80000000 kri.
                w.ButtonGRLB800.PerformClick()
                Assert.Equal(80000000, Main.kri)
                Assert.False(w.ButtonGRLB800.Enabled Or w.ButtonGRLB1000.Enabled)
                Assert.True(w.ButtonGRLST.Enabled)
                w.ButtonGRLST.PerformClick()
                Assert.Equal(100000000, Main.kri)
                ' GRLST raises kri to 100000000. Between the booking and GRLST, eurypom falls by
                ' 100000, from 119999 to 19999.
                Assert.Equal(19999, Main.eurypom)
                Assert.False(w.ButtonGRLST.Enabled)
                w.ButtonGRLKRI.PerformClick()
                Assert.Equal(90000000, Main.kri)
                ' One exchange turns 10000000 kri into 9000 eurypom: 19999 becomes 28999, shown as
                ' "289,99".
                Assert.Equal(28999, Main.eurypom)
                Assert.Equal("289,99", w.LabelWIEURYPOM.Text)
                ' 9999999 kri is one short of the exchange amount, so GRLKRI must be disabled.
                Main.kri = 9999999 : w.grlkribassa()
                Assert.False(w.ButtonGRLKRI.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub EurypomIsShownInHundredths()
        Run(Sub()
                FinishWizard()
                ' Each entry is a raw value and its expected text, for example 123456 as
                ' "1.234,56". Both labels must show the same text.
                For Each shown In {"5 0,05", "42 0,42", "123456 1.234,56", "12345678 123.456,78"}
                    Dim s = shown.Split(" "c)
                    Main.eurypom = CInt(s(0)) : Main.eurypomaktu()
                    Assert.Equal(s(1), Main.LabelWIEURYPOM.Text)
                    Assert.Equal(s(1), Main.welretrotransfer.LabelQEURYPOM.Text)
                Next
            End Sub)
    End Sub
End Class
