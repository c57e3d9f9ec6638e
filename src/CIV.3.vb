' Keeps a set of tiered buttons and count labels in step with per-item counters and Form1.cz, and
' handles clicks that either switch among five panels or use up one item. Every click handler here
' subtracts 250 from Form1.traffic, shows it on Form1.LabelTraffic1, calls Form1.upatcha.uppa, and
' finishes with Form1.bar and focus on Form1.ButtonSelect. Tab handlers show one panel and disable
' only that panel's own button. Item handlers decrement their counter, change Form1.cz (and
' Form1.macht for the MACHT buttons), then call the matching Form1 refresh routine. None of the
' click handlers here calls civscivbassa directly, so the button states it sets change only when
' it is next run.
Partial Public Class CIV
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' For each item, the button is enabled only when its counter is at least 1 and Form1.cz is at
    ''' least the tier's threshold; the label beside it then shows the raw counter. Buttons are only
    ''' switched on or off, so an item is clickable exactly as long as the last run of this method
    ''' found both conditions true.
    ''' </summary>
    Sub civscivbassa()
        ' The LCZ group is the only one with no Form1.cz condition: czciv30l = 1 enables its
        ' button even when Form1.cz is 0, and czciv30l = 0 disables it however large Form1.cz is.
        If czciv30l >= 1 Then
            ButtonLCZCIV30.Enabled = True
        Else
            ButtonLCZCIV30.Enabled = False
        End If

        If czciv50l >= 1 Then
            ButtonLCZCIV50.Enabled = True
        Else
            ButtonLCZCIV50.Enabled = False
        End If

        If czciv70l >= 1 Then
            ButtonLCZCIV70.Enabled = True
        Else
            ButtonLCZCIV70.Enabled = False
        End If
        LabelLCZCIV30.Text = czciv30l
        LabelLCZCIV50.Text = czciv50l
        LabelLCZCIV70.Text = czciv70l

        ' The MACHT thresholds 3000 and 5000 equal what the 30 and 50 clicks below subtract from
        ' Form1.cz. While the enabled state is current, a click therefore never takes Form1.cz
        ' below zero: for example, 3000 becomes 0 after one 30 click.
        If machtciv30l >= 1 And Form1.cz >= 3000 Then
            ButtonLMACHTCIV30.Enabled = True
        Else
            ButtonLMACHTCIV30.Enabled = False
        End If

        If machtciv50l >= 1 And Form1.cz >= 5000 Then
            ButtonLMACHTCIV50.Enabled = True
        Else
            ButtonLMACHTCIV50.Enabled = False
        End If

        If machtciv70l >= 1 And Form1.cz >= 7000 Then
            ButtonLMACHTCIV70.Enabled = True
        Else
            ButtonLMACHTCIV70.Enabled = False
        End If
        LabelLMACHTCIV30.Text = machtciv30l
        LabelLMACHTCIV50.Text = machtciv50l
        LabelLMACHTCIV70.Text = machtciv70l

        ' The EI group uses the same 3000/5000/7000 thresholds as MACHT, with its own counters.
        If eiciv30l >= 1 And Form1.cz >= 3000 Then
            ButtonLEICIV30.Enabled = True
        Else
            ButtonLEICIV30.Enabled = False
        End If

        If eiciv50l >= 1 And Form1.cz >= 5000 Then
            ButtonLEICIV50.Enabled = True
        Else
            ButtonLEICIV50.Enabled = False
        End If

        If eiciv70l >= 1 And Form1.cz >= 7000 Then
            ButtonLEICIV70.Enabled = True
        Else
            ButtonLEICIV70.Enabled = False
        End If
        LabelLEICIV30.Text = eiciv30l
        LabelLEICIV50.Text = eiciv50l
        LabelLEICIV70.Text = eiciv70l

        ' The CS groups scale by their digit: CSn needs n×3000, n×5000 and n×7000 for the 30, 50
        ' and 70 tiers. For example, CS4 at 50 needs 4×5000 = 20000, and CS5 at 70 needs 5×7000 =
        ' 35000.
        If cs130l >= 1 And Form1.cz >= 3000 Then
            ButtonCS1CIV30.Enabled = True
        Else
            ButtonCS1CIV30.Enabled = False
        End If

        If cs150l >= 1 And Form1.cz >= 5000 Then
            ButtonCS1CIV50.Enabled = True
        Else
            ButtonCS1CIV50.Enabled = False
        End If

        If cs170l >= 1 And Form1.cz >= 7000 Then
            ButtonCS1CIV70.Enabled = True
        Else
            ButtonCS1CIV70.Enabled = False
        End If
        LabelCS1CIV30.Text = cs130l
        LabelCS1CIV50.Text = cs150l
        LabelCS1CIV70.Text = cs170l

        ' CS2 thresholds are double those of CS1 (6000/10000/14000).
        If cs230l >= 1 And Form1.cz >= 6000 Then
            ButtonCS2CIV30.Enabled = True
        Else
            ButtonCS2CIV30.Enabled = False
        End If

        If cs250l >= 1 And Form1.cz >= 10000 Then
            ButtonCS2CIV50.Enabled = True
        Else
            ButtonCS2CIV50.Enabled = False
        End If

        If cs270l >= 1 And Form1.cz >= 14000 Then
            ButtonCS2CIV70.Enabled = True
        Else
            ButtonCS2CIV70.Enabled = False
        End If
        LabelCS2CIV30.Text = cs230l
        LabelCS2CIV50.Text = cs250l
        LabelCS2CIV70.Text = cs270l

        If cs330l >= 1 And Form1.cz >= 9000 Then
            ButtonCS3CIV30.Enabled = True
        Else
            ButtonCS3CIV30.Enabled = False
        End If

        If cs350l >= 1 And Form1.cz >= 15000 Then
            ButtonCS3CIV50.Enabled = True
        Else
            ButtonCS3CIV50.Enabled = False
        End If

        If cs370l >= 1 And Form1.cz >= 21000 Then
            ButtonCS3CIV70.Enabled = True
        Else
            ButtonCS3CIV70.Enabled = False
        End If
        LabelCS3CIV30.Text = cs330l
        LabelCS3CIV50.Text = cs350l
        LabelCS3CIV70.Text = cs370l

        If cs430l >= 1 And Form1.cz >= 12000 Then
            ButtonCS4CIV30.Enabled = True
        Else
            ButtonCS4CIV30.Enabled = False
        End If

        If cs450l >= 1 And Form1.cz >= 20000 Then
            ButtonCS4CIV50.Enabled = True
        Else
            ButtonCS4CIV50.Enabled = False
        End If

        If cs470l >= 1 And Form1.cz >= 28000 Then
            ButtonCS4CIV70.Enabled = True
        Else
            ButtonCS4CIV70.Enabled = False
        End If
        LabelCS4CIV30.Text = cs430l
        LabelCS4CIV50.Text = cs450l
        LabelCS4CIV70.Text = cs470l

        If cs530l >= 1 And Form1.cz >= 15000 Then
            ButtonCS5CIV30.Enabled = True
        Else
            ButtonCS5CIV30.Enabled = False
        End If

        If cs550l >= 1 And Form1.cz >= 25000 Then
            ButtonCS5CIV50.Enabled = True
        Else
            ButtonCS5CIV50.Enabled = False
        End If

        If cs570l >= 1 And Form1.cz >= 35000 Then
            ButtonCS5CIV70.Enabled = True
        Else
            ButtonCS5CIV70.Enabled = False
        End If
        LabelCS5CIV30.Text = cs530l
        LabelCS5CIV50.Text = cs550l
        LabelCS5CIV70.Text = cs570l

        ' Each seller tier has two buttons, each with its own threshold: 10000 and 100000 for 30,
        ' 15000 and 150000 for 50, 20000 and 200000 for 70. These don't follow the multiples used
        ' by the other groups.
        If sell30p100000 >= 1 And Form1.cz >= 10000 Then
            ButtonSECIV30100000.Enabled = True
        Else
            ButtonSECIV30100000.Enabled = False
        End If

        If sell30p1000000 >= 1 And Form1.cz >= 100000 Then
            ButtonSECIV301000000.Enabled = True
        Else
            ButtonSECIV301000000.Enabled = False
        End If

        If sell50p100000 >= 1 And Form1.cz >= 15000 Then
            ButtonSECIV50100000.Enabled = True
        Else
            ButtonSECIV50100000.Enabled = False
        End If

        If sell50p1000000 >= 1 And Form1.cz >= 150000 Then
            ButtonSECIV501000000.Enabled = True
        Else
            ButtonSECIV501000000.Enabled = False
        End If

        If sell70p100000 >= 1 And Form1.cz >= 20000 Then
            ButtonSECIV70100000.Enabled = True
        Else
            ButtonSECIV70100000.Enabled = False
        End If

        If sell70p1000000 >= 1 And Form1.cz >= 200000 Then
            ButtonSECIV701000000.Enabled = True
        Else
            ButtonSECIV701000000.Enabled = False
        End If
        LabelSECIV30100000.Text = sell30p100000
        LabelSECIV301000000.Text = sell30p1000000
        LabelSECIV50100000.Text = sell50p100000
        LabelSECIV501000000.Text = sell50p1000000
        LabelSECIV70100000.Text = sell70p100000
        LabelSECIV701000000.Text = sell70p1000000

        ' The J groups follow 15000×n, 25000×n and 35000×n for Jn. For example, J3 at 70 needs
        ' 3×35000 = 105000, and J5 at 30 needs 5×15000 = 75000. Each label is set right after its
        ' button here, not after the three, which gives the same result.
        If J1C30 >= 1 And Form1.cz >= 15000 Then
            ButtonJ1CIV30.Enabled = True
        Else
            ButtonJ1CIV30.Enabled = False
        End If
        LabelCIV30J1.Text = J1C30
        If J1C50 >= 1 And Form1.cz >= 25000 Then
            ButtonJ1CIV50.Enabled = True
        Else
            ButtonJ1CIV50.Enabled = False
        End If
        LabelCIV50J1.Text = J1C50
        If J1C70 >= 1 And Form1.cz >= 35000 Then
            ButtonJ1CIV70.Enabled = True
        Else
            ButtonJ1CIV70.Enabled = False
        End If
        LabelCIV70J1.Text = J1C70

        If J2C30 >= 1 And Form1.cz >= 30000 Then
            ButtonJ2CIV30.Enabled = True
        Else
            ButtonJ2CIV30.Enabled = False
        End If
        LabelCIV30J2.Text = J2C30
        If J2C50 >= 1 And Form1.cz >= 50000 Then
            ButtonJ2CIV50.Enabled = True
        Else
            ButtonJ2CIV50.Enabled = False
        End If
        LabelCIV50J2.Text = J2C50
        If J2C70 >= 1 And Form1.cz >= 70000 Then
            ButtonJ2CIV70.Enabled = True
        Else
            ButtonJ2CIV70.Enabled = False
        End If
        LabelCIV70J2.Text = J2C70

        If J3C30 >= 1 And Form1.cz >= 45000 Then
            ButtonJ3CIV30.Enabled = True
        Else
            ButtonJ3CIV30.Enabled = False
        End If
        LabelCIV30J3.Text = J3C30
        If J3C50 >= 1 And Form1.cz >= 75000 Then
            ButtonJ3CIV50.Enabled = True
        Else
            ButtonJ3CIV50.Enabled = False
        End If
        LabelCIV50J3.Text = J3C50
        If J3C70 >= 1 And Form1.cz >= 105000 Then
            ButtonJ3CIV70.Enabled = True
        Else
            ButtonJ3CIV70.Enabled = False
        End If
        LabelCIV70J3.Text = J3C70

        If J4C30 >= 1 And Form1.cz >= 60000 Then
            ButtonJ4CIV30.Enabled = True
        Else
            ButtonJ4CIV30.Enabled = False
        End If
        LabelCIV30J4.Text = J4C30
        If J4C50 >= 1 And Form1.cz >= 100000 Then
            ButtonJ4CIV50.Enabled = True
        Else
            ButtonJ4CIV50.Enabled = False
        End If
        LabelCIV50J4.Text = J4C50
        If J4C70 >= 1 And Form1.cz >= 140000 Then
            ButtonJ4CIV70.Enabled = True
        Else
            ButtonJ4CIV70.Enabled = False
        End If
        LabelCIV70J4.Text = J4C70

        If J5C30 >= 1 And Form1.cz >= 75000 Then
            ButtonJ5CIV30.Enabled = True
        Else
            ButtonJ5CIV30.Enabled = False
        End If
        LabelCIV30J5.Text = J5C30
        If J5C50 >= 1 And Form1.cz >= 125000 Then
            ButtonJ5CIV50.Enabled = True
        Else
            ButtonJ5CIV50.Enabled = False
        End If
        LabelCIV50J5.Text = J5C50
        If J5C70 >= 1 And Form1.cz >= 175000 Then
            ButtonJ5CIV70.Enabled = True
        Else
            ButtonJ5CIV70.Enabled = False
        End If
        LabelCIV70J5.Text = J5C70

        ' OPZXT reuses the 3000/5000/7000 thresholds of MACHT, EI and CS1.
        If OPZXT30 >= 1 And Form1.cz >= 3000 Then
            ButtonOPZXT30CIV.Enabled = True
        Else
            ButtonOPZXT30CIV.Enabled = False
        End If
        LabelCIV30OPZXT.Text = OPZXT30
        If OPZXT50 >= 1 And Form1.cz >= 5000 Then
            ButtonOPZXT50CIV.Enabled = True
        Else
            ButtonOPZXT50CIV.Enabled = False
        End If
        LabelCIV50OPZXT.Text = OPZXT50
        If OPZXT70 >= 1 And Form1.cz >= 7000 Then
            ButtonOPZXT70CIV.Enabled = True
        Else
            ButtonOPZXT70CIV.Enabled = False
        End If
        LabelCIV70OPZXT.Text = OPZXT70
    End Sub

    ''' <summary>
    ''' The five tab handlers share one shape and differ only in which button is disabled and which
    ''' panel is shown. After any of them, exactly one of the five panels is visible.
    ''' </summary>
    Private Sub ButtonCZMACHTEICIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZMACHTEICIV.Click
        ' Switching tabs costs the same 250 as using an item. The label is rewritten at once so
        ' the shown value matches the field.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' uppa is called right after every traffic change in this class, before any other state is
        ' touched.
        Form1.upatcha.uppa()
        ' Disabling the button of the panel now shown means a second click on it cannot charge
        ' another 250 for a panel that is already visible. The other four are re-enabled so any of
        ' them can be chosen next.
        ButtonCZMACHTEICIV.Enabled = False
        ButtonCSPORTCIV.Enabled = True
        ButtonGTCIV.Enabled = True
        ButtonJOKERCIV.Enabled = True
        ButtonSELLER.Enabled = True
        ' All five panels are set on each click rather than just toggling two, so the result does
        ' not depend on which panel was visible before.
        PanelCSPORTCIV.Visible = False
        PanelCZMACHTEICIV.Visible = True
        PanelGTCIV.Visible = False
        PanelJokerCIV.Visible = False
        PanelSeller.Visible = False
        Form1.bar()
        ' Focus goes back to Form1.ButtonSelect after every handler, tab or item alike.
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Shows the CSPORT panel and disables its own button.
    ''' </summary>
    Private Sub ButtonCSPORTCIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCSPORTCIV.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonCZMACHTEICIV.Enabled = True
        ButtonCSPORTCIV.Enabled = False
        ButtonGTCIV.Enabled = True
        ButtonJOKERCIV.Enabled = True
        ButtonSELLER.Enabled = True

        PanelCSPORTCIV.Visible = True
        PanelCZMACHTEICIV.Visible = False
        PanelGTCIV.Visible = False
        PanelJokerCIV.Visible = False
        PanelSeller.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Shows the GT panel, following the same pattern as the other tab handlers.
    ''' </summary>
    Private Sub ButtonGTCIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGTCIV.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonCZMACHTEICIV.Enabled = True
        ButtonCSPORTCIV.Enabled = True
        ButtonGTCIV.Enabled = False
        ButtonJOKERCIV.Enabled = True
        ButtonSELLER.Enabled = True

        PanelCSPORTCIV.Visible = False
        PanelCZMACHTEICIV.Visible = False
        PanelGTCIV.Visible = True
        PanelJokerCIV.Visible = False
        PanelSeller.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Shows the Joker panel and disables only ButtonJOKERCIV.
    ''' </summary>
    Private Sub ButtonJOKERCIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJOKERCIV.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonCZMACHTEICIV.Enabled = True
        ButtonCSPORTCIV.Enabled = True
        ButtonGTCIV.Enabled = True
        ButtonJOKERCIV.Enabled = False
        ButtonSELLER.Enabled = True

        PanelCSPORTCIV.Visible = False
        PanelCZMACHTEICIV.Visible = False
        PanelGTCIV.Visible = False
        PanelJokerCIV.Visible = True
        PanelSeller.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Shows the Seller panel, whose buttons civscivbassa enables through the sell counters.
    ''' </summary>
    Private Sub ButtonSELLER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSELLER.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonCZMACHTEICIV.Enabled = True
        ButtonCSPORTCIV.Enabled = True
        ButtonGTCIV.Enabled = True
        ButtonJOKERCIV.Enabled = True
        ButtonSELLER.Enabled = False

        PanelCSPORTCIV.Visible = False
        PanelCZMACHTEICIV.Visible = False
        PanelGTCIV.Visible = False
        PanelJokerCIV.Visible = False
        PanelSeller.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' The LCZ buttons add to Form1.cz in inverse order of their tier: 30 adds 7000, 50 adds 5000
    ''' and 70 adds 3000. The counter is decremented without rechecking it here, so the only guard
    ''' is the disabled state set by civscivbassa. Example: Form1.cz 1000 with czciv30l 2 becomes
    ''' 8000 with czciv30l 1.
    ''' </summary>
    Private Sub ButtonLCZCIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLCZCIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 7000
        czciv30l = czciv30l - 1
        ' czbassa follows every Form1.cz change in these handlers and runs before bar.
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Same as the 30 tier, but adds 5000.
    ''' </summary>
    Private Sub ButtonLCZCIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLCZCIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 5000
        czciv50l = czciv50l - 1
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Adds only 3000, the smallest LCZ amount.
    ''' </summary>
    Private Sub ButtonLCZCIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLCZCIV70.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 3000
        czciv70l = czciv70l - 1
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Spends Form1.cz for Form1.macht. The amount taken depends on the tier, but the gain does
    ''' not: both 30 and 50 add 10000. Example: Form1.cz 3500 with Form1.macht 0 becomes 500 and
    ''' 10000.
    ''' </summary>
    Private Sub ButtonLMACHTCIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLMACHTCIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 3000
        machtciv30l = machtciv30l - 1
        Form1.czbassa()
        Form1.macht = Form1.macht + 10000
        ' Form1.banka.machtbassa follows the Form1.macht change, as czbassa follows the Form1.cz
        ' change.
        Form1.banka.machtbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Takes 5000 from Form1.cz for the same 10000 in Form1.macht that the 30 tier gives for 3000.
    ''' </summary>
    Private Sub ButtonLMACHTCIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLMACHTCIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 5000
        machtciv50l = machtciv50l - 1
        Form1.czbassa()
        Form1.macht = Form1.macht + 10000
        Form1.banka.machtbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

End Class
