''' <summary>
''' Runs a shop of twelve offers paid from Form1.euryp. eurypbbubassa enables each offer button only
''' while its cibbu flag is False and the balance reaches that offer's price, then shows the balance
''' here and on Form1.welretrotransfer. Every purchase handler, and each of the two header labels,
''' first takes 250 from Form1.traffic and calls Form1.upatcha.uppa. A purchase then sets its flag,
''' adds packages to a counter on Form1.civs, subtracts the price, rewrites its button text, and
''' re-runs eurypbbubassa and Form1.civs.civscivbassa before Form1.bar and focusing
''' Form1.ButtonSelect.
''' </summary>
Public Class BBU
    ''' <summary>
    ''' Recomputes every button's Enabled state from scratch, so it must run after any change to
    ''' Form1.euryp or to a cibbu flag. VB's And evaluates both operands. Example: with euryp = 700,
    ''' unbought offers 2, 6, 7, 8, 9 and 12 (prices 500, 500, 200, 400, 600, 200) enable, while 1,
    ''' 3, 4, 5, 10 and 11 stay disabled.
    ''' </summary>
    Sub eurypbbubassa()
        ' The comparison is >=, so a balance of exactly the price is enough: euryp = 2000 enables
        ' offer 1.
        If cibbu1 = False And Form1.euryp >= 2000 Then
            ButtonBBUCIV1.Enabled = True
        Else
            ButtonBBUCIV1.Enabled = False
        End If
        If cibbu2 = False And Form1.euryp >= 500 Then
            ButtonBBUCIV2.Enabled = True
        Else
            ButtonBBUCIV2.Enabled = False
        End If




        If cibbu3 = False And Form1.euryp >= 1500 Then
            ButtonBBUCIV3.Enabled = True
        Else
            ButtonBBUCIV3.Enabled = False
        End If


        If cibbu4 = False And Form1.euryp >= 1000 Then
            ButtonBBUCIV4.Enabled = True
        Else
            ButtonBBUCIV4.Enabled = False
        End If

        If cibbu5 = False And Form1.euryp >= 1000 Then
            ButtonBBUCIV5.Enabled = True
        Else
            ButtonBBUCIV5.Enabled = False
        End If

        If cibbu6 = False And Form1.euryp >= 500 Then
            ButtonBBUCIV6.Enabled = True
        Else
            ButtonBBUCIV6.Enabled = False
        End If
        If cibbu7 = False And Form1.euryp >= 200 Then
            ButtonBBUCIV7.Enabled = True
        Else
            ButtonBBUCIV7.Enabled = False
        End If

        If cibbu8 = False And Form1.euryp >= 400 Then
            ButtonBBUCIV8.Enabled = True
        Else
            ButtonBBUCIV8.Enabled = False
        End If
        If cibbu9 = False And Form1.euryp >= 600 Then
            ButtonBBUCIV9.Enabled = True
        Else
            ButtonBBUCIV9.Enabled = False
        End If
        If cibbu10 = False And Form1.euryp >= 800 Then
            ButtonBBUCIV10.Enabled = True
        Else
            ButtonBBUCIV10.Enabled = False
        End If
        If cibbu11 = False And Form1.euryp >= 1000 Then
            ButtonBBUCIV11.Enabled = True
        Else
            ButtonBBUCIV11.Enabled = False
        End If

        If cibbu12 = False And Form1.euryp >= 200 Then
            ButtonBBUCIV12.Enabled = True
        Else
            ButtonBBUCIV12.Enabled = False
        End If
        ' The second assignment keeps the balance shown on Form1.welretrotransfer in step with
        ' this form's label.
        LabelEURYP.Text = Form1.euryp
        Form1.welretrotransfer.LabelEURYP.Text = Form1.euryp
    End Sub
    ''' <summary>
    ''' Only offer 1 draws from this generator; every other offer grants a fixed count.
    ''' </summary>
    Public bbur As New Random()
    ''' <summary>
    ''' Each of cibbu1 to cibbu12 is set True by its offer's handler, after which eurypbbubassa
    ''' keeps that button disabled whatever the balance.
    ''' </summary>
    Public cibbu1 As Boolean = False
    ''' <summary>
    ''' Holds the count granted by the latest purchase; each handler overwrites it before adding it
    ''' to a Form1.civs counter.
    ''' </summary>
    Public bbuciva As Integer
    Public cibbu2 As Boolean = False
    Public cibbu3 As Boolean = False
    Public cibbu4 As Boolean = False
    Public cibbu5 As Boolean = False
    Public cibbu6 As Boolean = False
    Public cibbu7 As Boolean = False
    Public cibbu8 As Boolean = False
    Public cibbu9 As Boolean = False
    Public cibbu10 As Boolean = False
    Public cibbu11 As Boolean = False
    Public cibbu12 As Boolean = False


    ''' <summary>
    ''' Header 1 shows PanelCIV1 and hides PanelCIV2, turns itself gold with a default cursor and
    ''' gives header 2 the hand cursor. The 250 traffic is charged even when panel 1 is already
    ''' showing.
    ''' </summary>
    Private Sub LabelCIVHEAD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCIVHEAD1.Click
        ' Subtract first, then display the new value and call uppa; every handler in this class
        ' follows this order.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelCIVHEAD1.ForeColor = Color.Gold
        LabelCIVHEAD2.ForeColor = Color.Black
        LabelCIVHEAD1.Cursor = Cursors.Default
        LabelCIVHEAD2.Cursor = Cursors.Hand
        PanelCIV1.Visible = True
        PanelCIV2.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()


    End Sub

    ''' <summary>
    ''' Same as the header 1 handler with the two labels and panels swapped.
    ''' </summary>
    Private Sub LabelCIVHEAD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCIVHEAD2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelCIVHEAD1.ForeColor = Color.Black
        LabelCIVHEAD2.ForeColor = Color.Gold
        LabelCIVHEAD1.Cursor = Cursors.Hand
        LabelCIVHEAD2.Cursor = Cursors.Default
        PanelCIV1.Visible = False
        PanelCIV2.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Offer 1, priced 2000, is the only offer with a random quantity.
    ''' </summary>
    Private Sub ButtonBBUCIV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The flag is set before eurypbbubassa runs below, so that call disables this button.
        cibbu1 = True
        ' Random.Next excludes its upper bound, so this yields 9 to 13; a draw of 11 adds 11 to
        ' cs530l and the message reports 11.
        bbuciva = bbur.Next(9, 14)
        Form1.civs.cs530l = Form1.civs.cs530l + bbuciva
        ' This price must match the 2000 threshold in eurypbbubassa; changing one without the
        ' other makes the button enable at a balance different from the amount it charges.
        Form1.euryp = Form1.euryp - 2000
        ButtonBBUCIV1.Text = "Du hast dein Starterpaket " + vbNewLine + "für 2000 EURYP gekauft und" + vbNewLine + " hast " & bbuciva & " CIV CS5 30% Pakete erhalten!"
        ' Runs after both the flag and the balance have changed, because eurypbbubassa reads both.
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Offer 2 grants a fixed 8 to cs330l for 500.
    ''' </summary>
    Private Sub ButtonBBUCIV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 8
        cibbu2 = True
        Form1.civs.cs330l = Form1.civs.cs330l + bbuciva
        Form1.euryp = Form1.euryp - 500
        ' The count 8 is written literally here rather than read from bbuciva, so both must be
        ' edited together.
        ButtonBBUCIV2.Text = "Du hast dein Sonderpaket " + vbNewLine + "für 500 EURYP gekauft und" + vbNewLine + " hast " & 8 & " CIV CS3 30% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub


    ''' <summary>
    ''' Offer 4 grants 30 to cs250l for 1000; it appears before offer 3 in this class.
    ''' </summary>
    Private Sub ButtonBBUCIV4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV4.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 30
        cibbu4 = True
        Form1.civs.cs250l = Form1.civs.cs250l + bbuciva
        Form1.euryp = Form1.euryp - 1000
        ButtonBBUCIV4.Text = "Du hast dein Sonderpaket " + vbNewLine + "für 1000 EURYP gekauft und" + vbNewLine + " hast " & 30 & " CIV CS2 50% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Offer 5 grants a single package to sell30p1000000 for 1000.
    ''' </summary>
    Private Sub ButtonBBUCIV5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV5.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 1
        cibbu5 = True
        Form1.civs.sell30p1000000 = Form1.civs.sell30p1000000 + bbuciva
        Form1.euryp = Form1.euryp - 1000
        ButtonBBUCIV5.Text = "Du hast das Big Buisnes MEGA 1000000" + vbNewLine + "für 1000 EURYP gekauft und" + vbNewLine + " hast " & 1 & " CIV SELLER1000000 30% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Offer 6 grants 40 to cs470l for 500, the same price as offer 2.
    ''' </summary>
    Private Sub ButtonBBUCIV6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV6.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 40
        cibbu6 = True
        Form1.civs.cs470l = Form1.civs.cs470l + bbuciva
        Form1.euryp = Form1.euryp - 500
        ButtonBBUCIV6.Text = "Du hast dein Sonderpaket " + vbNewLine + "für 500 EURYP gekauft und" + vbNewLine + " hast " & 40 & " CIV CS4 70% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Offer 3 grants 5 to J5C30 for 1500.
    ''' </summary>
    Private Sub ButtonBBUCIV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 5
        cibbu3 = True
        Form1.civs.J5C30 = Form1.civs.J5C30 + bbuciva
        Form1.euryp = Form1.euryp - 1500
        ButtonBBUCIV3.Text = "Du hast dein JOKER Big Pack " + vbNewLine + "für 1500 EURYP gekauft und" + vbNewLine + " hast " & 5 & " CIV JOKER5 30% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

#Region "BBUCIV7-10"
    ''' <summary>
    ''' Offers 7 to 10 each grant 3 packages, to J1C50 through J4C50 in turn, at prices rising by
    ''' 200 from 200 to 800.
    ''' </summary>
    Private Sub ButtonBBUCIV7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV7.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 3
        cibbu7 = True
        Form1.civs.J1C50 = Form1.civs.J1C50 + bbuciva
        Form1.euryp = Form1.euryp - 200
        ' Unlike offers 2 to 6, offers 7 to 11 build their message from bbuciva, so the count is
        ' written only once.
        ButtonBBUCIV7.Text = "Du hast Das ERBE 1 " + vbNewLine + "für 200 EURYP gekauft und" + vbNewLine + " hast " & bbuciva & " CIV JOKER1 50% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonBBUCIV8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV8.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 3
        cibbu8 = True
        Form1.civs.J2C50 = Form1.civs.J2C50 + bbuciva
        Form1.euryp = Form1.euryp - 400
        ButtonBBUCIV8.Text = "Du hast Das ERBE 2 " + vbNewLine + "für 400 EURYP gekauft und" + vbNewLine + " hast " & bbuciva & " CIV JOKER2 50% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonBBUCIV9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV9.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 3
        cibbu9 = True
        Form1.civs.J3C50 = Form1.civs.J3C50 + bbuciva
        Form1.euryp = Form1.euryp - 600
        ButtonBBUCIV9.Text = "Du hast Das ERBE 3 " + vbNewLine + "für 600 EURYP gekauft und" + vbNewLine + " hast " & bbuciva & " CIV JOKER3 50% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonBBUCIV10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 3
        cibbu10 = True
        Form1.civs.J4C50 = Form1.civs.J4C50 + bbuciva
        Form1.euryp = Form1.euryp - 800
        ButtonBBUCIV10.Text = "Du hast Das ERBE 4 " + vbNewLine + "für 800 EURYP gekauft und" + vbNewLine + " hast " & bbuciva & " CIV JOKER4 50% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
#End Region


    ''' <summary>
    ''' Offer 11 grants 3 to J5C50 for 1000, a counter separate from J5C30 used by offer 3.
    ''' </summary>
    Private Sub ButtonBBUCIV11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV11.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 3
        cibbu11 = True
        Form1.civs.J5C50 = Form1.civs.J5C50 + bbuciva
        Form1.euryp = Form1.euryp - 1000
        ButtonBBUCIV11.Text = "Du hast Das ERBE 5 " + vbNewLine + "für 1000 EURYP gekauft und" + vbNewLine + " hast " & bbuciva & " CIV JOKER5 50% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Offer 12 grants 10 to OPZXT30 for 200, the same price as offer 7.
    ''' </summary>
    Private Sub ButtonBBUCIV12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBBUCIV12.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        bbuciva = 10
        cibbu12 = True
        Form1.civs.OPZXT30 = Form1.civs.OPZXT30 + bbuciva
        Form1.euryp = Form1.euryp - 200
        ' The count 10 is written literally here as well as in bbuciva above.
        ButtonBBUCIV12.Text = "Du hast das GAMING " + vbNewLine + "SPECIAL OPZXT Package " + vbNewLine + "für 200 EURYP gekauft und" + vbNewLine + " hast " & 10 & "x CIV OPZXT 30% Pakete erhalten!"
        eurypbbubassa()
        Form1.civs.civscivbassa()
        Form1.bar()
        ' Every handler ends by moving focus to Form1.ButtonSelect, so focus does not stay on a
        ' button that eurypbbubassa has just disabled.
        Form1.ButtonSelect.Select()
    End Sub
End Class
