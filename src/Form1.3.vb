' Runs the main window of a simulated client: a live clock and date, a traffic counter, a looping
' radio player and a menu that swaps content controls into MiddleScreen. Most click handlers
' subtract 250 from the shared traffic field, write it to LabelTraffic1 and then call
' upatcha.uppa, while TimerRadio subtracts 7 per tick for as long as a channel plays. The radio
' rests on two shared fields: radiochannela1 holds the picked channel (1 to 7) and radioswitcher
' holds whether audio is on. The channel handlers set the first, and ButtonRadioSS passes control
' to the matching radiostarterN, which flips the second. Each menu handler disables its own
' button, enables the others and replaces the content of MiddleScreen, and most handlers end by
' moving focus to ButtonSelect.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Focus moves to ButtonSelect so that no clicked button keeps keyboard focus. Every
        ' handler ends the same way.
        ButtonSelect.Select()


        ' Set at load so the clock is correct before Timer1 ticks for the first time.
        stunde = TimeOfDay.Hour
        ' stunde and minute are shared with Timer1_Tick, and both handlers overwrite them before
        ' reading them, so their earlier values never matter.
        minute = TimeOfDay.Minute

        ' Hour and minute get a leading zero below 10. The four cases cover every pair: 9:05 gives
        ' "09:05" and 14:30 gives "14:30". And evaluates both sides, which does no harm with plain
        ' integers.
        If stunde > 9 And minute > 9 Then
            Uhr.Text = stunde & ":" & minute

        End If

        If stunde < 10 And minute > 9 Then
            Uhr.Text = "0" & stunde & ":" & minute

        End If

        If stunde < 10 And minute < 10 Then
            Uhr.Text = "0" & stunde & ":0" & minute
        End If
        If stunde > 9 And minute < 10 Then
            Uhr.Text = stunde & ":0" & minute
        End If

        ' Timer1_Tick writes the same value on every tick, so a date the user picks here lasts
        ' only until the next tick.
        DateTimePicker1.Value = Date.Today

        ' This stays the content of MiddleScreen until a menu handler clears it.
        MiddleScreen.Controls.Add(startloading)

    End Sub

    Private Sub Clientschließen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clientschließen.Click
        ' Unlike the other buttons, closing charges no traffic.
        ButtonSelect.Select()
        Me.Close()


    End Sub

    Private Sub clientminimieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clientminimieren.Click
        ' The window is minimized first and charged afterwards, so the label already holds the
        ' reduced value when the window is restored.
        Me.WindowState = FormWindowState.Minimized

        ' Every user action charges 250. Traffic is not compared with zero in this code, so
        ' repeated actions drive it below zero.
        traffic = traffic - 250.0

        ' Assigning the Double to Text relies on implicit conversion, which needs Option Strict
        ' Off.
        LabelTraffic1.Text = traffic
        ' Each traffic change in this file follows the same order: subtract, show the result, then
        ' make this call, so the call always runs after the label is updated.
        upatcha.uppa()

        ButtonSelect.Select()
    End Sub

#Region "ClientWerkzeuge"

    ''' <summary>
    ''' Only charges traffic and returns focus. No panel, content or radio state changes here.
    ''' </summary>
    Private Sub HELPBOX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HELPBOX.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Only hour and minute are shown, so the clock can lag the real minute by up to one Timer1
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        stunde = TimeOfDay.Hour
        minute = TimeOfDay.Minute

        ' Same formatting as in Form1_Load, so change both together.
        If stunde > 9 And minute > 9 Then
            Uhr.Text = stunde & ":" & minute

        End If

        If stunde < 10 And minute > 9 Then
            Uhr.Text = "0" & stunde & ":" & minute

        End If

        If stunde < 10 And minute < 10 Then
            Uhr.Text = "0" & stunde & ":0" & minute
        End If
        If stunde > 9 And minute < 10 Then
            Uhr.Text = stunde & ":0" & minute
        End If

        ' Reassigned on every tick so the shown date follows the change at midnight.
        DateTimePicker1.Value = Date.Today

    End Sub
    ''' <summary>
    ''' Hides the chat, WI and channel panels. It is called after start/stop so the channel list
    ''' closes.
    ''' </summary>
    Public Sub bar()
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ' Unlike the menu handlers, bar leaves MiddleScreen and the enabled state of the menu
        ' buttons alone.
        ButtonSelect.Select()
    End Sub

    Private Sub TimerRadio_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRadio.Tick
        ' Radio playback costs 7 per tick. The cost per second depends on TimerRadio.Interval.
        traffic = traffic - 7.0

        ' This tick does not move focus to ButtonSelect, so keyboard focus stays where the user
        ' left it while the radio plays.
        LabelTraffic1.Text = traffic
        upatcha.uppa()


    End Sub

    Private Sub ButtonRadioSS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRadioSS.Click
        ' The charge comes before the toggle, so a press costs 250 whether it starts or stops
        ' playback, and the TimerRadio charges are added on top while audio plays.
        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ' Each radiostarterN checks radiochannela1 again itself, so only the matching one takes
        ' effect. A value outside 1 to 7, as before any channel is picked, charges traffic here
        ' without starting or stopping audio.
        If radiochannela1 = 1 Then
            ' Example: with channel 3 picked and the radio off, radiostarter3 starts the loop and
            ' sets radioswitcher to True. The next press calls radiostarter3 again, takes its Else
            ' branch and stops the audio.
            radiostarter1()
        End If
        If radiochannela1 = 2 Then
            radiostarter2()
        End If
        If radiochannela1 = 3 Then
            radiostarter3()
        End If
        If radiochannela1 = 4 Then
            radiostarter4()
        End If
        If radiochannela1 = 5 Then
            radiostarter5()
        End If
        If radiochannela1 = 6 Then
            radiostarter6()
        End If
        If radiochannela1 = 7 Then
            radiostarter7()
        End If

        ' Runs after the start/stop branch, so the panels close whether audio started, stopped or
        ' nothing happened.
        bar()

        ButtonSelect.Select()
    End Sub

    Private Sub ButtonRadiochannels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRadiochannels.Click

        ' Opens or closes the channel list. The chat and WI panels are hidden either way, so they
        ' never overlap it.
        If Panelradiochannels.Visible = False Then
            Panelradiochannels.Visible = True
        Else
            Panelradiochannels.Visible = False
        End If

        ' Charged on every press, whether the list opens or closes.
        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Like HELPBOX_Click, this only charges traffic and moves focus.
    ''' </summary>
    Private Sub ButtonSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSP.Click
        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()
    End Sub
#End Region
#Region "Radiochannel"
    ''' <summary>
    ''' The channel pickers set radiochannela1 and the label only. They never touch radioswitcher,
    ''' TimerRadio or the start/stop image, so playback and the per-tick charge carry over unchanged
    ''' to the new channel.
    ''' </summary>
    Private Sub Radiochannel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel1.Click
        radiochannela1 = 1
        ' The label is updated even while the radio is off, so it always names the channel the
        ' next ButtonRadioSS press would start.
        Labelradiotext.Text = "Coretime 1"
        ' When the radio is on, Play replaces the current looping sound at once. When it is off,
        ' the choice is only stored and is used on the next ButtonRadioSS click.
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.CrisisCore1, AudioPlayMode.BackgroundLoop)
        End If
        ' The list closes after a pick even when the radio is off.
        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()

    End Sub
    ''' <summary>
    ''' Same pattern as Radiochannel1_Click. The number 2 must match both the test in radiostarter2
    ''' and the branch in ButtonRadioSS_Click, or the start button stops working for this channel.
    ''' </summary>
    Private Sub Radiochannel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel2.Click
        radiochannela1 = 2
        Labelradiotext.Text = "Coretime 2"
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.The_End, AudioPlayMode.BackgroundLoop)
        End If
        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()

    End Sub
    ''' <summary>
    ''' Channel 3 plays Ciu1. radiostarter3 must play the same resource so that a fresh start and a
    ''' live switch sound alike.
    ''' </summary>
    Private Sub Radiochannel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel3.Click
        radiochannela1 = 3
        Labelradiotext.Text = "Coretime 3"
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.Ciu1, AudioPlayMode.BackgroundLoop)
        End If
        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()

    End Sub
    ''' <summary>
    ''' Channel 4 follows the same rules: store the number, play at once only when the radio is on,
    ''' close the list, then charge.
    ''' </summary>
    Private Sub Radiochannel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel4.Click
        radiochannela1 = 4
        Labelradiotext.Text = "Game Sounds I"
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.Probowave, AudioPlayMode.BackgroundLoop)
        End If
        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()

    End Sub
    ''' <summary>
    ''' Channel 5 uses hitlist111, the same resource radiostarter5 plays.
    ''' </summary>
    Private Sub Radiochannel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel5.Click
        radiochannela1 = 5
        Labelradiotext.Text = "Game Sounds II"
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.hitlist111, AudioPlayMode.BackgroundLoop)


        End If

        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Channel 6 uses Brass1, the same resource radiostarter6 plays.
    ''' </summary>
    Private Sub Radiochannel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel6.Click
        radiochannela1 = 6
        Labelradiotext.Text = "Liquid DaB"
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.Brass1, AudioPlayMode.BackgroundLoop)
        End If
        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Channel 7 is the highest value ButtonRadioSS_Click handles. A new channel needs a new
    ''' picker, a new radiostarter and a new branch there.
    ''' </summary>
    Private Sub Radiochannel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radiochannel7.Click
        radiochannela1 = 7
        Labelradiotext.Text = "Synthwave"
        If radioswitcher = True Then
            My.Computer.Audio.Play(My.Resources.Outi1, AudioPlayMode.BackgroundLoop)
        End If
        Panelradiochannels.Visible = False

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()


        ButtonSelect.Select()
    End Sub


    ''' <summary>
    ''' Both branches change radioswitcher and TimerRadio.Enabled together, so in this file the
    ''' timer runs exactly while radioswitcher is True.
    ''' </summary>
    Public Sub radiostarter1()

        ' Toggles playback. It starts only when the radio is off and channel 1 is the selected
        ' one. Every other state falls into Else and stops audio, so a second call acts as stop.
        If radioswitcher = False And radiochannela1 = 1 Then

            ' TimerRadio runs only while a channel plays, so the 7-unit tick charge applies only
            ' during playback.
            TimerRadio.Enabled = True

            radioswitcher = True
            ' BackgroundLoop returns at once and repeats the sound until Stop or the next Play
            ' call. That is why switching channels while the radio is on needs no Stop first.
            My.Computer.Audio.Play(My.Resources.CrisisCore1, AudioPlayMode.BackgroundLoop)
            ' The image shows what the next press will do: stop while audio plays, play while it
            ' is off.
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else

            ' The timer is disabled together with the audio stop, so no further traffic is charged
            ' once playback ends.
            TimerRadio.Enabled = False

            ' Stop also runs when nothing is playing. For example, a call made while another
            ' channel is selected and the radio is off only resets the state to off.
            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play

        End If

    End Sub
    ''' <summary>
    ''' Same toggle as radiostarter1 for channel 2. The resource here must match the one in
    ''' Radiochannel2_Click.
    ''' </summary>
    Public Sub radiostarter2()

        If radioswitcher = False And radiochannela1 = 2 Then

            TimerRadio.Enabled = True
            radioswitcher = True
            My.Computer.Audio.Play(My.Resources.The_End, AudioPlayMode.BackgroundLoop)
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else
            TimerRadio.Enabled = False
            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play

        End If

    End Sub
    ''' <summary>
    ''' Channel 3 toggle. A stop here ends any sound, because Audio.Stop is not tied to a particular
    ''' resource.
    ''' </summary>
    Public Sub radiostarter3()

        If radioswitcher = False And radiochannela1 = 3 Then

            TimerRadio.Enabled = True

            radioswitcher = True
            My.Computer.Audio.Play(My.Resources.Ciu1, AudioPlayMode.BackgroundLoop)
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else

            TimerRadio.Enabled = False

            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play
        End If

    End Sub
    ''' <summary>
    ''' Channel 4 toggle with Probowave, matching Radiochannel4_Click.
    ''' </summary>
    Public Sub radiostarter4()

        If radioswitcher = False And radiochannela1 = 4 Then

            TimerRadio.Enabled = True

            radioswitcher = True
            My.Computer.Audio.Play(My.Resources.Probowave, AudioPlayMode.BackgroundLoop)
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else
            TimerRadio.Enabled = False
            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play
        End If

    End Sub

    ''' <summary>
    ''' Channel 5 toggle. The flag test and the timer handling are identical to the other
    ''' radiostarter methods, so a change to one should be made to all seven.
    ''' </summary>
    Public Sub radiostarter5()

        If radioswitcher = False And radiochannela1 = 5 Then

            TimerRadio.Enabled = True

            radioswitcher = True
            My.Computer.Audio.Play(My.Resources.hitlist111, AudioPlayMode.BackgroundLoop)
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else

            TimerRadio.Enabled = False

            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play
        End If

    End Sub
    ''' <summary>
    ''' Channel 6 toggle with Brass1.
    ''' </summary>
    Public Sub radiostarter6()

        If radioswitcher = False And radiochannela1 = 6 Then

            TimerRadio.Enabled = True

            radioswitcher = True
            My.Computer.Audio.Play(My.Resources.Brass1, AudioPlayMode.BackgroundLoop)
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else

            TimerRadio.Enabled = False

            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play
        End If

    End Sub
    ''' <summary>
    ''' Channel 7 toggle with Outi1, matching Radiochannel7_Click.
    ''' </summary>
    Public Sub radiostarter7()

        If radioswitcher = False And radiochannela1 = 7 Then

            TimerRadio.Enabled = True

            radioswitcher = True
            My.Computer.Audio.Play(My.Resources.Outi1, AudioPlayMode.BackgroundLoop)
            ButtonRadioSS.BackgroundImage = My.Resources._stop
        Else

            TimerRadio.Enabled = False

            My.Computer.Audio.Stop()
            radioswitcher = False
            ButtonRadioSS.BackgroundImage = My.Resources.Play
        End If

    End Sub
#End Region

#Region "Hauptmenü"

    ''' <summary>
    ''' Every menu handler runs the same sequence: charge, set the button states, swap the
    ''' MiddleScreen content, hide the chat, WI and channel panels, then move focus.
    ''' </summary>
    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ' Each menu handler disables only its own button and enables every other one. The disabled
        ' button marks the open section, and a repeat click cannot reload it. A new menu button
        ' has to be added to every handler.
        ButtonStart.Enabled = False
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True

        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        ' Controls.Clear removes the previous content control without disposing it, so the same
        ' instance can be added again on a later visit.
        MiddleScreen.Controls.Clear()
        ' Whichever menu handler runs first removes startloading from Form1_Load. Nothing in this
        ' file adds it back.
        MiddleScreen.Controls.Add(starter)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Shows neuigkeiten. It differs from ButtonStart_Click only in which button is disabled and
    ''' which control is added.
    ''' </summary>
    Private Sub ButtonNEWS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNEWS.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()


        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = False
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True

        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        MiddleScreen.Controls.Clear()
        ' Because the same instance is reused, neuigkeiten still holds whatever state it had when
        ' the user left the section.
        MiddleScreen.Controls.Add(neuigkeiten)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Shows webbi1. Of the buttons set here, only ButtonWEB ends up disabled.
    ''' </summary>
    Private Sub ButtonWEB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWEB.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()


        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = False
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True

        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        MiddleScreen.Controls.Clear()
        ' Hiding the panels after the swap means a section change also closes an open channel list
        ' without changing playback.
        MiddleScreen.Controls.Add(webbi1)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()


    End Sub

    ''' <summary>
    ''' Shows banka, with ButtonBANK as the single disabled menu button.
    ''' </summary>
    Private Sub ButtonBANK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBANK.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = False
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True

        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        MiddleScreen.Controls.Clear()
        MiddleScreen.Controls.Add(banka)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Shows cydatos. The charge is taken before the swap, so the label already shows the cost when
    ''' the section appears.
    ''' </summary>
    Private Sub ButtonCYDATO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCYDATO.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = False
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True

        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        MiddleScreen.Controls.Clear()
        MiddleScreen.Controls.Add(cydatos)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Shows forums, following the same enable pattern with ButtonFORUM disabled.
    ''' </summary>
    Private Sub ButtonFORUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFORUM.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = False
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True

        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        MiddleScreen.Controls.Clear()
        MiddleScreen.Controls.Add(forums)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Shows spiel. Like every menu handler, it leaves the radio playing, because it hides
    ''' Panelradiochannels directly instead of calling any radiostarter method.
    ''' </summary>
    Private Sub ButtonSPIELE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSPIELE.Click

        traffic = traffic - 250.0

        LabelTraffic1.Text = traffic
        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = False
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = True
        ButtonRANG.Enabled = True
        ButtonVIP.Enabled = True


        ButtonEMAIL.Enabled = True
        ButtonCZFL.Enabled = True
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        MiddleScreen.Controls.Clear()
        MiddleScreen.Controls.Add(spiel)
        PanelCHAT.Visible = False
        PanelWI.Visible = False

        Panelradiochannels.Visible = False

        ButtonSelect.Select()

    End Sub
#End Region

End Class
