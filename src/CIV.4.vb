' Handles clicks on a user control that spends shared values held on the default Form1 instance.
' Every handler first takes 250 from Form1.traffic, shows the new value in LabelTraffic1 and calls
' upatcha.uppa. The LMACHT, LEI and CS buttons then subtract a cost from Form1.cz, decrement one
' of this class's per-button counters, add to a Form1 total and call the matching Form1 routines.
' The three BCSCIV labels instead switch which CSCIV panel is visible. All handlers end by calling
' Form1.bar and moving focus to Form1.ButtonSelect, after every value has been changed.
Partial Public Class CIV
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The 30/50/70 suffix sets the cost taken from Form1.cz: 3000, 5000 or 7000 in the LMACHT and
    ''' LEI handlers, while the amount added to the total stays at 10000. Here cz drops by 7000 and
    ''' macht rises by 10000, so a cz of 20000 becomes 13000.
    ''' </summary>
    Private Sub ButtonLMACHTCIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLMACHTCIV70.Click
        ' Traffic is reduced before anything else, so LabelTraffic1 and uppa below work from the
        ' new value; for example 1000 becomes 750.
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz -= 7000
        machtciv70l -= 1
        ' czbassa runs after both cz and the counter have changed and before macht is raised, the
        ' same order the LEI handlers use.
        Form1.czbassa()
        Form1.macht += 10000
        ' banka.machtbassa runs only after macht is raised, so it sees the added 10000.
        Form1.banka.machtbassa()
        Form1.bar()
        ' Focus is moved to ButtonSelect after each click, so the clicked button does not keep it.
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the LMACHT handler, but the 10000 goes to Form1.ei and
    ''' porno.eibass is called afterwards; this tier costs 3000.
    ''' </summary>
    Private Sub ButtonLEICIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEICIV30.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz -= 3000
        eiciv30l -= 1
        Form1.czbassa()
        Form1.ei += 10000
        Form1.porno.eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same ei gain at the 5000 tier.
    ''' </summary>
    Private Sub ButtonLEICIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEICIV50.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz -= 5000
        eiciv50l -= 1
        Form1.czbassa()
        Form1.ei += 10000
        Form1.porno.eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' At the 7000 tier ei still gains only 10000, as in the other two tiers.
    ''' </summary>
    Private Sub ButtonLEICIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLEICIV70.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz -= 7000
        eiciv70l -= 1
        Form1.czbassa()
        Form1.ei += 10000
        Form1.porno.eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The three BCSCIV labels act as tabs: the chosen one turns gold and gets the default cursor,
    ''' the others turn black with a hand cursor, and only the matching CSCIV panel is shown.
    ''' Switching tabs also costs 250 traffic, the same as a purchase.
    ''' </summary>
    Private Sub LabelBCSCIV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBCSCIV1.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelBCSCIV1.ForeColor = Color.Gold
        LabelBCSCIV2.ForeColor = Color.Black
        LabelBCSCIV3.ForeColor = Color.Black
        LabelBCSCIV1.Cursor = Cursors.Default
        LabelBCSCIV2.Cursor = Cursors.Hand
        LabelBCSCIV3.Cursor = Cursors.Hand
        PanelCSCIV1.Visible = True
        PanelCSCIV2.Visible = False
        PanelCSCIV3.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The same tab switch, selecting the second label and PanelCSCIV2.
    ''' </summary>
    Private Sub LabelBCSCIV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBCSCIV2.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelBCSCIV1.ForeColor = Color.Black
        LabelBCSCIV2.ForeColor = Color.Gold
        LabelBCSCIV3.ForeColor = Color.Black
        LabelBCSCIV1.Cursor = Cursors.Hand
        LabelBCSCIV2.Cursor = Cursors.Default
        LabelBCSCIV3.Cursor = Cursors.Hand
        PanelCSCIV1.Visible = False
        PanelCSCIV2.Visible = True
        PanelCSCIV3.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Each tab handler sets all nine properties, so the result does not depend on which tab was
    ''' shown before.
    ''' </summary>
    Private Sub LabelBCSCIV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBCSCIV3.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelBCSCIV1.ForeColor = Color.Black
        LabelBCSCIV2.ForeColor = Color.Black
        LabelBCSCIV3.ForeColor = Color.Gold
        LabelBCSCIV1.Cursor = Cursors.Hand
        LabelBCSCIV2.Cursor = Cursors.Hand
        LabelBCSCIV3.Cursor = Cursors.Default
        PanelCSCIV1.Visible = False
        PanelCSCIV2.Visible = False
        PanelCSCIV3.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The CS handlers share one price rule: the CSn row costs n times 3000, 5000 or 7000 for the
    ''' 30, 50 or 70 button, and each adds 100 to Form1.csn. For example, ButtonCS4CIV50 takes 4 ×
    ''' 5000 = 20000 from cz.
    ''' </summary>
    Private Sub ButtonCS1CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1CIV30.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs130l -= 1
        ' The gain is fixed at 100 whichever tier is clicked; only the cz cost changes.
        Form1.cs1 += 100
        Form1.cz -= 3000
        ' In every cs handler, czbassa runs only after cz changes, and cydatobassa runs after
        ' czbassa.
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS1CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1CIV50.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs150l -= 1
        Form1.cs1 += 100
        Form1.cz -= 5000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    Private Sub ButtonCS1CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS1CIV70.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs170l -= 1
        Form1.cs1 += 100
        Form1.cz -= 7000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The CS2 row charges 6000, 10000 and 14000, twice the CS1 prices.
    ''' </summary>
    Private Sub ButtonCS2CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2CIV30.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs230l -= 1
        Form1.cs2 += 100
        Form1.cz -= 6000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS2CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2CIV50.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs250l -= 1
        Form1.cs2 += 100
        Form1.cz -= 10000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS2CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS2CIV70.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs270l -= 1
        Form1.cs2 += 100
        Form1.cz -= 14000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The CS3 row charges three times the CS1 prices: 9000, 15000 and 21000.
    ''' </summary>
    Private Sub ButtonCS3CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3CIV30.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs330l -= 1
        Form1.cs3 += 100
        Form1.cz -= 9000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS3CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3CIV50.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs350l -= 1
        Form1.cs3 += 100
        Form1.cz -= 15000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS3CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS3CIV70.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs370l -= 1
        Form1.cs3 += 100
        Form1.cz -= 21000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The CS4 row charges 12000, 20000 and 28000, four times the CS1 prices.
    ''' </summary>
    Private Sub ButtonCS4CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4CIV30.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs430l -= 1
        Form1.cs4 += 100
        Form1.cz -= 12000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS4CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4CIV50.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs450l -= 1
        Form1.cs4 += 100
        Form1.cz -= 20000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS4CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS4CIV70.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs470l -= 1
        Form1.cs4 += 100
        Form1.cz -= 28000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The CS5 row charges five times the CS1 prices: 15000 for this button and 25000 for the 50
    ''' button.
    ''' </summary>
    Private Sub ButtonCS5CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5CIV30.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs530l -= 1
        Form1.cs5 += 100
        Form1.cz -= 15000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonCS5CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5CIV50.Click
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        cs550l -= 1
        Form1.cs5 += 100
        Form1.cz -= 25000
        Form1.czbassa()
        Form1.cydatos.cydatobassa()
        ' bar is the last Form1 routine called in every handler, after all values and the tab
        ' state have changed.
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
End Class
