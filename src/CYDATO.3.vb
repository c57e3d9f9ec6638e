' Lets the player pick a multiplier (1, 2, 5, 10 or 20) with five buttons and one of five CS
' options with radio buttons, charging 250 from Form1.traffic on each pick, and runs an autoplay
' sequence on a timer. Each pick stores its value on luckymachine21 (multi or csp) and in a group
' of five Boolean fields, where the handler sets one true and the other four false. The handlers
' then call cydatobassa and gewinna, which reads both groups to build the Labelgewian text. They
' finish by calling Form1.bar and moving focus to Form1.ButtonSelect, while the timer handler
' counts ticks in lmt and calls luckymachine21 at fixed counts.
Partial Public Class CYDATO
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds Labelgewian's text from the true bassics flag and the true bassimult flag. The 25
    ''' blocks cover every pair, and each sets the text on its own, so if more than one pair held,
    ''' the last matching block would win. The multiplier flags map to factors as 1→1x, 2→2x, 3→5x,
    ''' 4→10x and 5→20x, the same values the multiplier buttons write to luckymachine21.multi.
    ''' Example: after Buttonlm10 (bassimult4) with RadioButtonlmCS3 checked (bassics3), only the
    ''' bassics3/bassimult4 block matches, and the label reads GEWINNANZEIGE 10x CS3.
    ''' </summary>
    Public Sub gewinna()
        If bassics1 = True And bassimult1 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 1x CS1"
        End If
        If bassics1 = True And bassimult2 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 2x CS1"
        End If
        If bassics1 = True And bassimult3 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 5x CS1"
        End If
        If bassics1 = True And bassimult4 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 10x CS1"
        End If
        If bassics1 = True And bassimult5 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 20x CS1"
        End If
        If bassics2 = True And bassimult1 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 1x CS2"
        End If

        If bassics2 = True And bassimult2 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 2x CS2"
        End If

        If bassics2 = True And bassimult3 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 5x CS2"
        End If

        If bassics2 = True And bassimult4 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 10x CS2"
        End If
        If bassics2 = True And bassimult5 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 20x CS2"
        End If
        If bassics3 = True And bassimult1 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 1x CS3"
        End If

        If bassics3 = True And bassimult2 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 2x CS3"
        End If

        If bassics3 = True And bassimult3 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 5x CS3"
        End If

        If bassics3 = True And bassimult4 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 10x CS3"

        End If
        If bassics3 = True And bassimult5 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 20x CS3"
        End If
        If bassics4 = True And bassimult1 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 1x CS4"


        End If

        If bassics4 = True And bassimult2 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 2x CS4"

        End If

        If bassics4 = True And bassimult3 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 5x CS4"
        End If

        If bassics4 = True And bassimult4 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 10x CS4"

        End If
        If bassics4 = True And bassimult5 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 20x CS4"

        End If
        If bassics5 = True And bassimult1 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 1x CS5"

        End If

        If bassics5 = True And bassimult2 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 2x CS5"

        End If

        If bassics5 = True And bassimult3 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 5x CS5"
        End If

        If bassics5 = True And bassimult4 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 10x CS5"

        End If
        ' If no flag in either group is true yet, no block matches and Labelgewian keeps its
        ' previous text.
        If bassics5 = True And bassimult5 = True Then
            Me.Labelgewian.Text = "GEWINNANZEIGE 20x CS5"
        End If

    End Sub

    ''' <summary>
    ''' Selects multiplier 1: charges 250 traffic, stores the factor, makes bassimult1 the only true
    ''' multiplier flag, disables this button and re-enables the other four, so only the current
    ''' choice is unavailable.
    ''' </summary>
    Private Sub Buttonlm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlm1.Click
        ' For example, traffic 1000 becomes 750; the number is converted to text implicitly when
        ' it is assigned to the label.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.multi = 1
        bassimult1 = True
        bassimult2 = False
        bassimult3 = False
        bassimult4 = False
        bassimult5 = False
        ' Disabling the chosen button keeps a second click on the same factor from charging
        ' another 250; picking a different factor re-enables this one.
        Buttonlm1.Enabled = False
        Buttonlm2.Enabled = True
        Buttonlm5.Enabled = True
        Buttonlm10.Enabled = True
        Buttonlm20.Enabled = True
        ' The flags must be set before these calls, since gewinna reads them to choose the label
        ' text.
        cydatobassa()
        gewinna()

        Form1.bar()
        ' Moves keyboard focus off this control to Form1.ButtonSelect after each pick.
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Same steps as Buttonlm1_Click with factor 2: sets multi to 2, makes bassimult2 the only true
    ''' flag and disables only Buttonlm2.
    ''' </summary>
    Private Sub Buttonlm2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlm2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.multi = 2
        bassimult1 = False
        bassimult2 = True
        bassimult3 = False
        bassimult4 = False
        bassimult5 = False
        Buttonlm1.Enabled = True
        Buttonlm2.Enabled = False
        Buttonlm5.Enabled = True
        Buttonlm10.Enabled = True
        Buttonlm20.Enabled = True
        cydatobassa()
        gewinna()

        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub


    ''' <summary>
    ''' Same steps with factor 5, held in bassimult3, which gewinna shows as 5x.
    ''' </summary>
    Private Sub Buttonlm5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlm5.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.multi = 5
        bassimult1 = False
        bassimult2 = False
        bassimult3 = True
        bassimult4 = False
        bassimult5 = False
        Buttonlm1.Enabled = True
        Buttonlm2.Enabled = True
        Buttonlm5.Enabled = False
        Buttonlm10.Enabled = True
        Buttonlm20.Enabled = True
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same steps with factor 10, held in bassimult4; only Buttonlm10 is disabled afterwards.
    ''' </summary>
    Private Sub Buttonlm10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlm10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.multi = 10
        bassimult1 = False
        bassimult2 = False
        bassimult3 = False
        bassimult4 = True
        bassimult5 = False
        Buttonlm1.Enabled = True
        Buttonlm2.Enabled = True
        Buttonlm5.Enabled = True
        Buttonlm10.Enabled = False
        Buttonlm20.Enabled = True
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Same steps with factor 20, held in bassimult5, the last of the five flags gewinna checks.
    ''' </summary>
    Private Sub Buttonlm20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlm20.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.multi = 20
        bassimult1 = False
        bassimult2 = False
        bassimult3 = False
        bassimult4 = False
        bassimult5 = True
        Buttonlm1.Enabled = True
        Buttonlm2.Enabled = True
        Buttonlm5.Enabled = True
        Buttonlm10.Enabled = True
        Buttonlm20.Enabled = False
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when this radio button is checked and when it is cleared, so
    ''' this handler leaves at once unless the button is now checked.
    ''' </summary>
    Private Sub RadioButtonlmCS1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonlmCS1.CheckedChanged
        If Not RadioButtonlmCS1.Checked Then Exit Sub
        ' Only the newly checked radio button charges. Switching from CS1 to CS2 raises
        ' CheckedChanged on both, but the cleared one exits early, so traffic drops by 250 once,
        ' for example from 1000 to 750.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' csp gets the option number 1 to 5, and bassics1 becomes the only true CS flag for
        ' gewinna.
        luckymachine21.csp = 1
        bassics1 = True
        bassics2 = False
        bassics3 = False
        bassics4 = False
        bassics5 = False
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same steps as the CS1 handler, with csp 2 and bassics2.
    ''' </summary>
    Private Sub RadioButtonlmCS2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonlmCS2.CheckedChanged
        If Not RadioButtonlmCS2.Checked Then Exit Sub
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.csp = 2
        bassics1 = False
        bassics2 = True
        bassics3 = False
        bassics4 = False
        bassics5 = False
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Same steps with csp 3 and bassics3.
    ''' </summary>
    Private Sub RadioButtonlmCS3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonlmCS3.CheckedChanged
        If Not RadioButtonlmCS3.Checked Then Exit Sub
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.csp = 3
        bassics1 = False
        bassics2 = False
        bassics3 = True
        bassics4 = False
        bassics5 = False
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Same steps with csp 4 and bassics4.
    ''' </summary>
    Private Sub RadioButtonlmCS4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonlmCS4.CheckedChanged
        If Not RadioButtonlmCS4.Checked Then Exit Sub
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.csp = 4
        bassics1 = False
        bassics2 = False
        bassics3 = False
        bassics4 = True
        bassics5 = False
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Same steps with csp 5 and bassics5.
    ''' </summary>
    Private Sub RadioButtonlmCS5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonlmCS5.CheckedChanged
        If Not RadioButtonlmCS5.Checked Then Exit Sub
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        luckymachine21.csp = 5
        bassics1 = False
        bassics2 = False
        bassics3 = False
        bassics4 = False
        bassics5 = True
        cydatobassa()
        gewinna()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub


    ''' <summary>
    ''' Toggles lmsw and starts TimerLM21AP. A click while lmsw is False sets it True; the next
    ''' click sets it False and disables this button, so this code offers no way to click it again.
    ''' </summary>
    Private Sub ButtonLMautoplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLMautoplay.Click
        If lmsw = False Then
            lmsw = True
        Else
            lmsw = False
            ButtonLMautoplay.Enabled = False
        End If
        ' The timer is enabled on both branches, so a click that clears lmsw still leaves
        ' TimerLM21AP running.
        TimerLM21AP.Enabled = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Increments lmt by one per tick and acts only when it reaches exactly 1, 3 or 8. Ticks
    ''' landing on 2 or 4 to 7 do nothing, so they act as pauses whose length depends on the timer's
    ''' Interval. This handler only increments lmt, so each phase fires once as the count passes it.
    ''' </summary>
    Private Sub TimerLM21AP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLM21AP.Tick
        lmt = lmt + 1
        ' Phase 1: calls luckymachine21.starteng, then gives all fifteen picture boxes, five
        ' columns by three rows in their names, the LM21 background image.
        If lmt = 1 Then
            luckymachine21.starteng()
        End If
        If lmt = 1 Then
            PictureBoxlm1x1y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm2x1y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm3x1y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm4x1y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm5x1y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm1x2y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm2x2y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm3x2y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm4x2y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm5x2y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm1x3y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm2x3y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm3x3y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm4x3y.BackgroundImage = My.Resources.Resources.LM21
        End If
        If lmt = 1 Then
            PictureBoxlm5x3y.BackgroundImage = My.Resources.Resources.LM21
        End If
        ' Phase 3: calls the luckymachine21 method whose name matches each picture box position,
        ' row 1 first and then rows 2 and 3, with columns 1 to 5 within each row.
        If lmt = 3 Then
            luckymachine21.lmpbx1y1()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx2y1()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx3y1()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx4y1()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx5y1()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx1y2()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx2y2()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx3y2()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx4y2()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx5y2()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx1y3()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx2y3()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx3y3()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx4y3()
        End If
        If lmt = 3 Then
            luckymachine21.lmpbx5y3()
        End If
        ' lmga runs after all fifteen per-position calls on the same tick.
        If lmt = 3 Then
            luckymachine21.lmga()
        End If
        ' Phase 8, the last count this handler reacts to, calls luckymachine21.lmreloaded.
        If lmt = 8 Then
            luckymachine21.lmreloaded()
        End If

    End Sub


End Class
