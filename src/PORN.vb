''' <summary>
''' Handles every click on this form by first taking 250 from Form1.traffic, showing the new value
''' in Form1.LabelTraffic1 and calling Form1.upatcha.uppa(), then doing the click's own work and
''' ending with Form1.bar(). The top buttons switch among three panels, and the four tab labels
''' switch among four model panels. The other buttons move amounts between the shared counters
''' Form1.cz and Form1.ei, or spend ei. Both counters live on Form1, so after any change to ei the
''' form calls eibass, which redraws the ei labels and enables only the shop and sell buttons the
''' current ei can cover.
''' </summary>
Public Class PORN
    Private Sub ButtonDROPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDROPS.Click
        ' Each view change costs 250 traffic. The label is rewritten at once, so the shown value
        ' matches the field before uppa and bar run.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The button for the panel being opened is disabled, so it can't be clicked again and
        ' charged 250 for no change. The other two buttons are re-enabled, which keeps exactly one
        ' of the three top buttons disabled.
        ButtonDROPS.Enabled = False
        ButtonSHOP.Enabled = True
        ButtonMODEL.Enabled = True
        PanelDrops.Visible = True
        PanelSHOP.Visible = False
        PanelMODEL.Visible = False
        Form1.bar()
        ' Focus is moved to ButtonSelect rather than left on the button that was just disabled.
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonSHOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSHOP.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' Same pattern as ButtonDROPS_Click, with the Shop panel as the open one.
        ButtonDROPS.Enabled = True
        ButtonSHOP.Enabled = False
        ButtonMODEL.Enabled = True
        PanelDrops.Visible = False
        PanelSHOP.Visible = True
        PanelMODEL.Visible = False
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonMODEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMODEL.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' Same pattern again, with the Model panel as the open one.
        ButtonDROPS.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonMODEL.Enabled = False
        PanelDrops.Visible = False
        PanelSHOP.Visible = False
        PanelMODEL.Visible = True
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    Private Sub Labeltab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltab1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The selected tab is shown in gold with the default cursor, and the others in black with
        ' a hand cursor. Unlike the top buttons, the tabs are labels and are never disabled, so
        ' clicking the tab already open still charges 250.
        Labeltab1.ForeColor = Color.Gold
        Labeltab2.ForeColor = Color.Black
        Labeltab3.ForeColor = Color.Black
        Labeltab4.ForeColor = Color.Black
        PanelModel1.Visible = True
        PanelModel2.Visible = False
        PanelModel3.Visible = False
        Panelmodel4.Visible = False
        Labeltab1.Cursor = Cursors.Default
        Labeltab2.Cursor = Cursors.Hand
        Labeltab3.Cursor = Cursors.Hand
        Labeltab4.Cursor = Cursors.Hand
        Form1.bar()
    End Sub

    Private Sub Labeltab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltab2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Labeltab1.ForeColor = Color.Black
        Labeltab2.ForeColor = Color.Gold
        Labeltab3.ForeColor = Color.Black
        Labeltab4.ForeColor = Color.Black
        PanelModel1.Visible = False
        PanelModel2.Visible = True
        PanelModel3.Visible = False
        Panelmodel4.Visible = False
        Labeltab1.Cursor = Cursors.Hand
        Labeltab2.Cursor = Cursors.Default
        Labeltab3.Cursor = Cursors.Hand
        Labeltab4.Cursor = Cursors.Hand
        Form1.bar()
    End Sub

    Private Sub Labeltab3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltab3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Labeltab1.ForeColor = Color.Black
        Labeltab2.ForeColor = Color.Black
        Labeltab3.ForeColor = Color.Gold
        Labeltab4.ForeColor = Color.Black
        PanelModel1.Visible = False
        PanelModel2.Visible = False
        PanelModel3.Visible = True
        Panelmodel4.Visible = False
        Labeltab1.Cursor = Cursors.Hand
        Labeltab2.Cursor = Cursors.Hand
        Labeltab3.Cursor = Cursors.Default
        Labeltab4.Cursor = Cursors.Hand
        Form1.bar()
    End Sub

    Private Sub Labeltab4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltab4.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Labeltab1.ForeColor = Color.Black
        Labeltab2.ForeColor = Color.Black
        Labeltab3.ForeColor = Color.Black
        Labeltab4.ForeColor = Color.Gold
        PanelModel1.Visible = False
        PanelModel2.Visible = False
        PanelModel3.Visible = False
        Panelmodel4.Visible = True
        Labeltab1.Cursor = Cursors.Hand
        Labeltab2.Cursor = Cursors.Hand
        Labeltab3.Cursor = Cursors.Hand
        Labeltab4.Cursor = Cursors.Default
        Form1.bar()
    End Sub

    ''' <summary>
    ''' Refreshes the ei displays and enables each spend button only when ei covers that button's
    ''' cost, since every threshold here equals the amount its handler subtracts. For example, ei =
    ''' 1500 enables Shop1, Shop2, Shop3 and the 1000 sell button, but not Shop4, Shop5 or the 10000
    ''' sell button.
    ''' </summary>
    Sub eibass()
        LabelEI1.Text = Form1.ei
        LabelEI2.Text = Form1.ei
        If Form1.ei >= 200 Then ButtonShop1.Enabled = True Else ButtonShop1.Enabled = False
        If Form1.ei >= 400 Then ButtonShop2.Enabled = True Else ButtonShop2.Enabled = False
        If Form1.ei >= 1200 Then ButtonShop3.Enabled = True Else ButtonShop3.Enabled = False
        If Form1.ei >= 4000 Then ButtonShop4.Enabled = True Else ButtonShop4.Enabled = False
        If Form1.ei >= 20000 Then ButtonShop5.Enabled = True Else ButtonShop5.Enabled = False
        If Form1.ei >= 1000 Then ButtonEIVERKAUFEN.Enabled = True Else ButtonEIVERKAUFEN.Enabled = False

        If Form1.ei >= 10000 Then ButtonEIVERKAUFEN2.Enabled = True Else ButtonEIVERKAUFEN2.Enabled = False

        ' The ei value is also mirrored on the civs form, so that label changes together with this
        ' form's own labels.
        Form1.civs.LabelEICIV.Text = Form1.ei
    End Sub


    ''' <summary>
    ''' Converts cz to ei one for one, so 1000 cz becomes 1000 ei and the sum of cz and ei is
    ''' unchanged. czbassa and then eibass are called only after both values have changed.
    ''' </summary>
    Private Sub ButtonEIKAUFEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEIKAUFEN.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 1000
        Form1.ei = Form1.ei + 1000
        Form1.czbassa()
        eibass()
        Form1.bar()
        ' Focus goes to Form1's ButtonSelect here, not to this form's own ButtonSelect as in the
        ' view handlers.
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Same trade in steps of 10000. For example, cz 25000 and ei 0 become cz 15000 and ei 10000,
    ''' which lets eibass enable ButtonShop1 to ButtonShop4 and both sell buttons.
    ''' </summary>
    Private Sub ButtonEIKAUFEN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEIKAUFEN2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 10000
        Form1.ei = Form1.ei + 10000
        Form1.czbassa()
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Reverse trade. eibass enables this button only when ei is at least 1000, which keeps this
    ''' subtraction from taking ei below zero.
    ''' </summary>
    Private Sub ButtonEIVERKAUFEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEIVERKAUFEN.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 1000
        Form1.ei = Form1.ei - 1000
        Form1.czbassa()
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Reverse trade in steps of 10000, gated by eibass at ei of at least 10000.
    ''' </summary>
    Private Sub ButtonEIVERKAUFEN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEIVERKAUFEN2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 10000
        Form1.ei = Form1.ei - 10000
        Form1.czbassa()
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Spends 200 ei and leaves cz alone, so only eibass is called, not czbassa.
    ''' </summary>
    Private Sub ButtonShop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShop1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.ei = Form1.ei - 200
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same as ButtonShop1_Click at a cost of 400, matching the 400 threshold in eibass.
    ''' </summary>
    Private Sub ButtonShop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShop2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.ei = Form1.ei - 400
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Cost 1200, matching the 1200 threshold in eibass.
    ''' </summary>
    Private Sub ButtonShop3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShop3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.ei = Form1.ei - 1200
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub


    ''' <summary>
    ''' Cost 4000, matching the 4000 threshold in eibass.
    ''' </summary>
    Private Sub ButtonShop4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShop4.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.ei = Form1.ei - 4000
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Largest purchase. At exactly ei = 20000 it leaves 0, which makes eibass disable every shop
    ''' and sell button it controls.
    ''' </summary>
    Private Sub ButtonShop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShop5.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.ei = Form1.ei - 20000
        eibass()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
End Class
