' Runs a trading screen that turns one counter on Form1 into another: cz into macht, macht into
' endd, cz into seller, and cz to or from the cs1 to cs5 holdings. Every click handler follows the
' same sequence. It takes 250 from Form1.traffic, shows the new value in LabelTraffic1 and calls
' Form1.upatcha.uppa. It then changes the counters, refreshes the affected labels through the
' matching bassa routine, calls Form1.bar and puts focus back on Form1.ButtonSelect. The three tab
' buttons swap which of three panels is shown. Keep that sequence when adding a handler, since the
' labels on the other forms for these counters are updated through those bassa calls.
Option Explicit On  


''' <summary>
''' Holds no balances of its own; every counter it changes (traffic, cz, macht, endd, seller, cs1 to
''' cs5) lives on the default instance of Form1 and is read and written there directly.
''' </summary>
Public Class BANK
    Public bigsell100 As Integer
    Private Sub BANK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Tab switch that also costs 250 traffic, like every other action on this screen.
    ''' </summary>
    Private Sub ButtonMACHT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMACHT.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonMACHT.Enabled = False
        ButtonCSPORT.Enabled = True
        ButtonBIGSELL.Enabled = True
        ' Each tab handler sets all three panels explicitly, so exactly one is visible afterwards
        ' whichever tab was open before.
        PanelMACHT.Visible = True
        PanelCSPORT.Visible = False
        PanelBigSell.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same as the MACHT tab but for PanelCSPORT; only the clicked tab's button is disabled, so the
    ''' open tab cannot be clicked again.
    ''' </summary>
    Private Sub ButtonCSPORT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCSPORT.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonMACHT.Enabled = True
        ButtonCSPORT.Enabled = False
        ButtonBIGSELL.Enabled = True
        PanelMACHT.Visible = False
        PanelCSPORT.Visible = True
        PanelBigSell.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Same pattern for PanelBigSell.
    ''' </summary>
    Private Sub ButtonBIGSELL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBIGSELL.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonMACHT.Enabled = True
        ButtonCSPORT.Enabled = True
        ButtonBIGSELL.Enabled = False
        PanelMACHT.Visible = False
        PanelCSPORT.Visible = False
        PanelBigSell.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Shows the END balance here and on the welretrotransfer screen. ButtonENDEU there is enabled
    ''' only while endd is at least 10000. Call this after every change to endd so that button stays
    ''' in step.
    ''' </summary>
    Public Sub endbassa()
        LabelEND.Text = Form1.endd
        Form1.welretrotransfer.LabelEND.Text = Form1.endd

        If Form1.endd >= 10000 Then
            Form1.welretrotransfer.ButtonENDEU.Enabled = True
        Else
            Form1.welretrotransfer.ButtonENDEU.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes both macht labels here and the copies on Form1.charged and Form1.civs. It also
    ''' gates the two macht-to-END buttons: ButtonME needs at least 1000 and ButtonME2 at least
    ''' 10000, matching what each subtracts. With macht = 9500, for example, only ButtonME is
    ''' enabled. Call it after every change to macht.
    ''' </summary>
    Public Sub machtbassa()
        LabelMacht.Text = Form1.macht
        Labelmacht2.Text = Form1.macht

        If Form1.macht >= 1000 Then
            ButtonME.Enabled = True
        Else
            ButtonME.Enabled = False
        End If
        If Form1.macht >= 10000 Then
            ButtonME2.Enabled = True
        Else
            ButtonME2.Enabled = False
        End If

        Form1.charged.LabelChargerMacht.Text = Form1.macht
        Form1.civs.LabelMACHTCIV.Text = Form1.macht

    End Sub

    ''' <summary>
    ''' Copies seller into this form's label and the ones on Form1.spiel and Form1.civs, then calls
    ''' OPZXT.opzxtopener, so that call runs after each seller change with the labels already
    ''' current.
    ''' </summary>
    Public Sub bigsellbassa()
        Labelbigsell.Text = Form1.seller
        Form1.spiel.LabelZXPINS.Text = Form1.seller
        Form1.civs.Labelbigsellciv.Text = Form1.seller

        OPZXT.opzxtopener()
    End Sub


    ''' <summary>
    ''' Moves 1000 from macht to endd at 1:1. Example: macht 1500 and endd 9500 become 500 and
    ''' 10500. endbassa then enables welretrotransfer.ButtonENDEU (at least 10000), and machtbassa
    ''' disables ButtonME (below 1000). The two refresh calls touch separate controls, so their
    ''' order does not matter.
    ''' </summary>
    Private Sub ButtonME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonME.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.macht = Form1.macht - 1000
        Form1.endd = Form1.endd + 1000
        endbassa()
        machtbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tenfold version of ButtonME; machtbassa enables it at the same 10000 it subtracts.
    ''' </summary>
    Private Sub ButtonME2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonME2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.macht = Form1.macht - 10000
        Form1.endd = Form1.endd + 10000
        endbassa()
        machtbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Buys macht with cz at 1:1. machtbassa re-evaluates ButtonME and ButtonME2 because macht
    ''' grew, and Form1.czbassa refreshes the cz display.
    ''' </summary>
    Private Sub ButtonCZM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZM.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 1000
        Form1.macht = Form1.macht + 1000
        machtbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Tenfold version of ButtonCZM: 10000 cz for 10000 macht.
    ''' </summary>
    Private Sub ButtonCZM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZM2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 10000
        Form1.macht = Form1.macht + 10000
        machtbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Bound by its Handles clause to Buttonbigsell1, whatever the method name says. Seller gets
    ''' cheaper per unit with volume: 350 cz for 1000 (0.35 each), 3200 for 10000 (0.32), 30000 for
    ''' 100000 (0.30).
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonbigsell1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 350
        Form1.seller = Form1.seller + 1000
        ' seller changes first and cz is refreshed after it, so both displays show the post-trade
        ' values before Form1.bar runs.
        bigsellbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Buttonbigsell2 tier: 10000 seller for 3200 cz.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonbigsell2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 3200
        Form1.seller = Form1.seller + 10000
        bigsellbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Buttonbigsell3 tier: 100000 seller for 30000 cz, the lowest rate per unit.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonbigsell3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 30000
        Form1.seller = Form1.seller + 100000
        bigsellbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' All cs buy buttons share one price rule: each unit of csN costs N×100 cz whether bought
    ''' singly, by 10 or by 100, so unlike seller there is no bulk rate. Afterwards czbassa
    ''' refreshes cz and Form1.cydatos.cydatobassa refreshes the holdings.
    ''' </summary>
    Private Sub ButtonCS1Kaufen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1Kaufen1.Click
        'CS1 1
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs1 += 1
        Form1.cz -= 100
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS1Kaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1Kaufen10.Click
        'CS1 10
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs1 += 10
        Form1.cz -= 1000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS1Kaufen100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1Kaufen100.Click
        'CS1 100
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs1 += 100
        Form1.cz -= 10000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Sells 10 cs1 for 300 cz, that is 30 each, or 30 percent of the 100 buy price. Every
    ''' VKaufen10 handler keeps that 30 percent ratio: cs2 60, cs3 90, cs4 120 and cs5 150 per unit.
    ''' </summary>
    Private Sub ButtonCS1VKaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1VKaufen10.Click
        'CS Verkaufen 1
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs1 -= 10
        Form1.cz += 300
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub


    ''' <summary>
    ''' cs2 at 200 per unit: 200, 2000 or 20000 cz for 1, 10 or 100.
    ''' </summary>
    Private Sub ButtonCS2Kaufen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2Kaufen1.Click
        'CS2 1
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs2 += 1
        Form1.cz -= 200
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS2Kaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2Kaufen10.Click
        'CS2 10
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs2 += 10
        Form1.cz -= 2000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS2Kaufen100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2Kaufen100.Click
        'CS2 100
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs2 += 100
        Form1.cz -= 20000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' 10 cs2 back for 600 cz.
    ''' </summary>
    Private Sub ButtonCS2VKaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2VKaufen10.Click
        'CS Verkaufen 2
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs2 -= 10
        Form1.cz += 600
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' cs3 at 300 per unit.
    ''' </summary>
    Private Sub ButtonCS3Kaufen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3Kaufen1.Click
        'CS3 1
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs3 += 1
        Form1.cz -= 300
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS3Kaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3Kaufen10.Click
        'CS3 10
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs3 += 10
        Form1.cz -= 3000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS3Kaufen100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3Kaufen100.Click
        'CS3 100
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs3 += 100
        Form1.cz -= 30000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' 10 cs3 back for 900 cz.
    ''' </summary>
    Private Sub ButtonCS3VKaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3VKaufen10.Click
        'CS Verkaufen 3
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs3 -= 10
        Form1.cz += 900
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' cs4 at 400 per unit.
    ''' </summary>
    Private Sub ButtonCS4Kaufen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4Kaufen1.Click
        'CS4 1
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs4 += 1
        Form1.cz -= 400
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS4Kaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4Kaufen10.Click
        'CS4 10
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs4 += 10
        Form1.cz -= 4000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS4Kaufen100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4Kaufen100.Click
        'CS4 100
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs4 += 100
        Form1.cz -= 40000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' 10 cs4 back for 1200 cz.
    ''' </summary>
    Private Sub ButtonCS4VKaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4VKaufen10.Click
        'CS Verkaufen 4
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs4 -= 10
        Form1.cz += 1200
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' cs5 at 500 per unit: 500, 5000 or 50000 cz.
    ''' </summary>
    Private Sub ButtonCS5Kaufen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5Kaufen1.Click
        'CS5 1
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs5 += 1
        Form1.cz -= 500
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS5Kaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5Kaufen10.Click
        'CS5 10
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs5 += 10
        Form1.cz -= 5000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonCS5Kaufen100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5Kaufen100.Click
        'CS5 100
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs5 += 100
        Form1.cz -= 50000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' 10 cs5 back for 1500 cz. Like every sell button it lowers the holding by exactly 10 and
    ''' refreshes through cydatobassa so the cs counts shown on that form follow.
    ''' </summary>
    Private Sub ButtonCS5VKaufen10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5VKaufen10.Click
        'CS Verkaufen 5
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cs5 -= 10
        Form1.cz += 1500
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

End Class
