' Keeps this control and two other Form1 views in step with five shared counters, Form1.cs1 to
' cs5, and lets the user page through seven info panels. cydatobassa reads the counters, switches
' buy buttons on Form1.banka and this control's autoplay button on or off from them, then copies
' each count into labels here, on Form1.banka and on Form1.civs, so the three views only agree
' after it has run. Each of the three click handlers first deducts 250 from Form1.traffic, shows
' the new value and calls Form1.upatcha.uppa before doing its own work. Two of them move the field
' lminfoswitcher one step within 1 to 7 and show only the PanelLMI panel with that number.
Partial Public Class CYDATO
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Recomputes button states from the current counter values and writes those values into
    ''' labels, so call it after changing any of Form1.cs1 to cs5. It reads the bassics and
    ''' bassimult flags but never changes them.
    ''' </summary>
    Public Sub cydatobassa()
        ' Each counter's Kaufen10 button is enabled only while that counter holds at least 10,
        ' e.g. cs1 = 9 disables it and cs1 = 10 enables it; every call sets all five buttons one
        ' way or the other.
        If Form1.cs1 >= 10 Then
            Form1.banka.ButtonCS1VKaufen10.Enabled = True
        Else
            Form1.banka.ButtonCS1VKaufen10.Enabled = False
        End If
        If Form1.cs2 >= 10 Then
            Form1.banka.ButtonCS2VKaufen10.Enabled = True
        Else
            Form1.banka.ButtonCS2VKaufen10.Enabled = False
        End If
        If Form1.cs3 >= 10 Then
            Form1.banka.ButtonCS3VKaufen10.Enabled = True
        Else
            Form1.banka.ButtonCS3VKaufen10.Enabled = False
        End If
        If Form1.cs4 >= 10 Then
            Form1.banka.ButtonCS4VKaufen10.Enabled = True
        Else
            Form1.banka.ButtonCS4VKaufen10.Enabled = False
        End If
        If Form1.cs5 >= 10 Then
            Form1.banka.ButtonCS5VKaufen10.Enabled = True
        Else
            Form1.banka.ButtonCS5VKaufen10.Enabled = False
        End If
        ' Autoplay rule: each bassicsN flag selects counter csN and each bassimultM flag selects a
        ' minimum of 1, 2, 5, 10 or 20. Only a pair with both flags True touches the button, so
        ' with no such pair it keeps its earlier state. Example: bassics1 and bassimult3 set with
        ' cs1 = 4 gives 4 < 5, so the button is disabled; cs1 = 5 enables it.
        If bassics1 = True And bassimult1 = True And Form1.cs1 >= 1 Then
            ButtonLMautoplay.Enabled = True
        End If
        ' The enable and disable tests for a pair are exact opposites, so for a matching pair
        ' exactly one of the two fires.
        If bassics1 = True And bassimult1 = True And Form1.cs1 < 1 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics1 = True And bassimult2 = True And Form1.cs1 >= 2 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics1 = True And bassimult2 = True And Form1.cs1 < 2 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics1 = True And bassimult3 = True And Form1.cs1 >= 5 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics1 = True And bassimult3 = True And Form1.cs1 < 5 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics1 = True And bassimult4 = True And Form1.cs1 >= 10 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics1 = True And bassimult4 = True And Form1.cs1 < 10 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics1 = True And bassimult5 = True And Form1.cs1 >= 20 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics1 = True And bassimult5 = True And Form1.cs1 < 20 Then
            ButtonLMautoplay.Enabled = False
        End If

        ' Same five thresholds for counter 2. Because the checks run in sequence, a later matching
        ' pair overwrites the result of an earlier one when several flags are True at once. For
        ' example, bassics1 and bassics2 both set with bassimult1 lets cs2 decide.
        If bassics2 = True And bassimult1 = True And Form1.cs2 >= 1 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics2 = True And bassimult1 = True And Form1.cs2 < 1 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics2 = True And bassimult2 = True And Form1.cs2 >= 2 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics2 = True And bassimult2 = True And Form1.cs2 < 2 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics2 = True And bassimult3 = True And Form1.cs2 >= 5 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics2 = True And bassimult3 = True And Form1.cs2 < 5 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics2 = True And bassimult4 = True And Form1.cs2 >= 10 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics2 = True And bassimult4 = True And Form1.cs2 < 10 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics2 = True And bassimult5 = True And Form1.cs2 >= 20 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics2 = True And bassimult5 = True And Form1.cs2 < 20 Then
            ButtonLMautoplay.Enabled = False
        End If

        ' Counter 3 uses the same thresholds. A result here replaces any set by the cs1 or cs2
        ' blocks.
        If bassics3 = True And bassimult1 = True And Form1.cs3 >= 1 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics3 = True And bassimult1 = True And Form1.cs3 < 1 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics3 = True And bassimult2 = True And Form1.cs3 >= 2 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics3 = True And bassimult2 = True And Form1.cs3 < 2 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics3 = True And bassimult3 = True And Form1.cs3 >= 5 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics3 = True And bassimult3 = True And Form1.cs3 < 5 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics3 = True And bassimult4 = True And Form1.cs3 >= 10 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics3 = True And bassimult4 = True And Form1.cs3 < 10 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics3 = True And bassimult5 = True And Form1.cs3 >= 20 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics3 = True And bassimult5 = True And Form1.cs3 < 20 Then
            ButtonLMautoplay.Enabled = False
        End If

        ' Counter 4 uses the same thresholds, evaluated after counters 1 to 3.
        If bassics4 = True And bassimult1 = True And Form1.cs4 >= 1 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics4 = True And bassimult1 = True And Form1.cs4 < 1 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics4 = True And bassimult2 = True And Form1.cs4 >= 2 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics4 = True And bassimult2 = True And Form1.cs4 < 2 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics4 = True And bassimult3 = True And Form1.cs4 >= 5 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics4 = True And bassimult3 = True And Form1.cs4 < 5 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics4 = True And bassimult4 = True And Form1.cs4 >= 10 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics4 = True And bassimult4 = True And Form1.cs4 < 10 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics4 = True And bassimult5 = True And Form1.cs4 >= 20 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics4 = True And bassimult5 = True And Form1.cs4 < 20 Then
            ButtonLMautoplay.Enabled = False
        End If

        ' Counter 5 is checked last, so when bassics5 and any bassimult flag are True, this block
        ' decides the button's final state.
        If bassics5 = True And bassimult1 = True And Form1.cs5 >= 1 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics5 = True And bassimult1 = True And Form1.cs5 < 1 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics5 = True And bassimult2 = True And Form1.cs5 >= 2 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics5 = True And bassimult2 = True And Form1.cs5 < 2 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics5 = True And bassimult3 = True And Form1.cs5 >= 5 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics5 = True And bassimult3 = True And Form1.cs5 < 5 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics5 = True And bassimult4 = True And Form1.cs5 >= 10 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics5 = True And bassimult4 = True And Form1.cs5 < 10 Then
            ButtonLMautoplay.Enabled = False
        End If
        If bassics5 = True And bassimult5 = True And Form1.cs5 >= 20 Then
            ButtonLMautoplay.Enabled = True
        End If
        If bassics5 = True And bassimult5 = True And Form1.cs5 < 20 Then
            ButtonLMautoplay.Enabled = False
        End If

        ' Each counter is written to three labels: the bank view, this control and the civs view.
        ' The numeric value is turned into text by implicit conversion.
        Form1.banka.LabelBankCS1.Text = Form1.cs1
        LabellmCS1T.Text = Form1.cs1
        Form1.civs.LabelCS1CIV.Text = Form1.cs1
        Form1.banka.LabelBankCS2.Text = Form1.cs2
        LabellmCS2T.Text = Form1.cs2
        Form1.civs.LabelCS2CIV.Text = Form1.cs2
        Form1.banka.LabelBankCS3.Text = Form1.cs3
        LabellmCS3T.Text = Form1.cs3
        Form1.civs.LabelCS3CIV.Text = Form1.cs3
        Form1.banka.LabelBankCS4.Text = Form1.cs4
        LabellmCS4T.Text = Form1.cs4
        Form1.civs.LabelCS4CIV.Text = Form1.cs4
        Form1.banka.LabelBankCS5.Text = Form1.cs5
        LabellmCS5T.Text = Form1.cs5
        Form1.civs.LabelCS5CIV.Text = Form1.cs5
    End Sub
    ''' <summary>
    ''' Shows or hides the info panel container, charging 250 traffic on every click, whether
    ''' opening or closing.
    ''' </summary>
    Private Sub Buttonlminfo_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles Buttonlminfo.Click
        ' The deduction runs before anything else and without any condition, so the label shows
        ' the reduced value even when the click only hides the panel.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The panel is placed at a fixed position on every click, before its visibility is
        ' toggled.
        PanelLMIM.Location = New Point(95, 114)
        ' Toggles visibility, so successive clicks alternate between showing and hiding PanelLMIM.
        If PanelLMIM.Visible = False Then
            PanelLMIM.Visible = True
        Else
            PanelLMIM.Visible = False
        End If
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Steps back one info page, from page N to page N−1, keeping exactly one of PanelLMI1 to
    ''' PanelLMI7 visible.
    ''' </summary>
    Private Sub ButtonLMIR_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles ButtonLMIR.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The checks run in ascending order and each one lowers the value to a number that was
        ' already tested. This makes every click move exactly one step; for instance 3 becomes 2
        ' and is not tested again. If lminfoswitcher is 1 or outside 1 to 7, no panel changes but
        ' the 250 is still deducted.
        If lminfoswitcher = 2 Then
            lminfoswitcher = 1
            PanelLMI1.Visible = True : PanelLMI2.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
            ' Page 1 is the first page, so the back button is disabled there; ButtonLMIV_Click
            ' enables it again when leaving page 1.
            ButtonLMIR.Enabled = False
        End If
        If lminfoswitcher = 3 Then
            lminfoswitcher = 2
            PanelLMI2.Visible = True : PanelLMI1.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 4 Then
            lminfoswitcher = 3
            PanelLMI3.Visible = True : PanelLMI1.Visible = False : PanelLMI2.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 5 Then
            lminfoswitcher = 4
            PanelLMI4.Visible = True : PanelLMI1.Visible = False : PanelLMI2.Visible = False : PanelLMI3.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 6 Then
            lminfoswitcher = 5
            PanelLMI5.Visible = True : PanelLMI1.Visible = False : PanelLMI2.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 7 Then
            lminfoswitcher = 6
            ' Showing panel 6 hides all six others, including panel 7.
            PanelLMI6.Visible = True : PanelLMI1.Visible = False : PanelLMI2.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI7.Visible = False
            ' Leaving page 7 makes forward movement possible again, so the forward button that was
            ' disabled on page 7 is re-enabled.
            ButtonLMIV.Enabled = True
        End If
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Steps forward one info page, from page N to page N+1, the mirror of ButtonLMIR_Click, with
    ''' the same 250 charge on every click.
    ''' </summary>
    Private Sub ButtonLMIV_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles ButtonLMIV.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The checks run in descending order and each one raises the value to a number that was
        ' already tested. This keeps each click to a single step; for instance 1 becomes 2 and the
        ' = 2 branch does not run again. At 7, nothing but the charge happens.
        If lminfoswitcher = 6 Then
            lminfoswitcher = 7
            PanelLMI7.Visible = True : PanelLMI2.Visible = False : PanelLMI1.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False
            ' Page 7 is the last page, so the forward button is disabled until ButtonLMIR_Click
            ' steps back.
            ButtonLMIV.Enabled = False
        End If
        If lminfoswitcher = 5 Then
            lminfoswitcher = 6
            PanelLMI6.Visible = True : PanelLMI2.Visible = False : PanelLMI1.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 4 Then
            lminfoswitcher = 5
            PanelLMI5.Visible = True : PanelLMI2.Visible = False : PanelLMI1.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 3 Then
            lminfoswitcher = 4
            PanelLMI4.Visible = True : PanelLMI2.Visible = False : PanelLMI1.Visible = False : PanelLMI3.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 2 Then
            lminfoswitcher = 3
            PanelLMI3.Visible = True : PanelLMI2.Visible = False : PanelLMI1.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
        End If
        If lminfoswitcher = 1 Then
            lminfoswitcher = 2
            ' Page 2 becomes visible with all the others hidden.
            PanelLMI2.Visible = True : PanelLMI1.Visible = False : PanelLMI3.Visible = False : PanelLMI4.Visible = False : PanelLMI5.Visible = False : PanelLMI6.Visible = False : PanelLMI7.Visible = False
            ' Once the view has left page 1, stepping back is possible again, so the back button
            ' is re-enabled.
            ButtonLMIR.Enabled = True
        End If
        Form1.ButtonSelect.Select()
    End Sub
End Class
