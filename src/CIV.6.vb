' Click handlers for seven purchase buttons on a user control, each changing shared values on
' Form1's default instance. Every handler follows the same path: deduct traffic and refresh its
' label, run upatcha.uppa, lower the clicked button's own class-level counter, deduct a fee from
' cz, credit either joker5 or seller, then call the Form1 refresh routines. Six handlers credit
' seller and refresh through banka.bigsellbassa; the J5C70 one credits joker5 and refreshes
' through shopi.jokerbassa.
Option Strict On
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.ComponentModel 'Needed for Designer
Imports System
Imports System.Windows.Forms
Imports System.Windows.Forms.ComboBox


Partial Public Class CIV
    Inherits System.Windows.Forms.UserControl

    Private Sub ButtonJ5CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ5CIV70.Click
        ' Every button in this panel costs 250 traffic; the label is set here, before uppa runs.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        ' This buy costs 175000 of Form1.cz and adds 100 to Form1.joker5.
        Form1.cz = Form1.cz - 175000
        ' J5C70 is this button's own counter, lowered by one per click; each seller button has a
        ' separate sell counter instead.
        J5C70 = J5C70 - 1
        Form1.joker5 = Form1.joker5 + 100
        ' jokerbassa is called only in this handler, right after joker5 changes, and czbassa after
        ' cz, so both routines see the new values before bar runs.
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        ' Each handler ends by moving focus to ButtonSelect.
        Form1.ButtonSelect.Select()
    End Sub


    Private Sub ButtonSECIV30100000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSECIV30100000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        ' Each seller button lowers only the counter named by its rate and amount, here
        ' sell30p100000 for the 30 rate and a 100000 offer.
        sell30p100000 = sell30p100000 - 1
        ' The fee grows with the rate: 10000, 15000 and 20000 for the 30, 50 and 70 buttons, each
        ' adding a 100000 offer.
        Form1.cz = Form1.cz - 10000
        Form1.seller = Form1.seller + 100000
        Form1.czbassa()
        ' bigsellbassa runs after seller has been raised, so it sees the added 100000.
        Form1.banka.bigsellbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonSECIV50100000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSECIV50100000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        sell50p100000 = sell50p100000 - 1
        Form1.cz = Form1.cz - 15000
        Form1.seller = Form1.seller + 100000
        Form1.czbassa()
        Form1.banka.bigsellbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonSECIV70100000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSECIV70100000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        sell70p100000 = sell70p100000 - 1
        ' At the 70 rate a 100000 offer costs 20000, one fifth of the amount credited to seller.
        Form1.cz = Form1.cz - 20000
        Form1.seller = Form1.seller + 100000
        Form1.czbassa()
        Form1.banka.bigsellbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    Private Sub ButtonSECIV301000000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSECIV301000000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        sell30p1000000 = sell30p1000000 - 1
        ' A 1000000 offer costs ten times the 100000 one at the same rate, e.g. 100000 here
        ' against 10000.
        Form1.cz = Form1.cz - 100000
        Form1.seller = Form1.seller + 1000000
        ' The refresh calls come after every counter change in the handler.
        Form1.czbassa()
        Form1.banka.bigsellbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonSECIV501000000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSECIV501000000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        sell50p1000000 = sell50p1000000 - 1
        ' Worked example: at the 50 rate cz falls by 150000 while seller rises by 1000000, a fee
        ' of 15 percent of the credited amount.
        Form1.cz = Form1.cz - 150000
        Form1.seller = Form1.seller + 1000000
        Form1.czbassa()
        Form1.banka.bigsellbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonSECIV701000000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSECIV701000000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = CStr(Form1.traffic)
        Form1.upatcha.uppa()
        sell70p1000000 = sell70p1000000 - 1
        ' The 70 rate with a 1000000 offer is the costliest button in this panel: cz drops 200000
        ' for a 1000000 credit to seller.
        Form1.cz = Form1.cz - 200000
        Form1.seller = Form1.seller + 1000000
        Form1.czbassa()
        Form1.banka.bigsellbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

End Class
