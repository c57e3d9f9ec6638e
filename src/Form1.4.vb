' Handles Form1's navigation buttons, the three bank stake buttons and the six WI tab buttons.
' Each navigation click takes 250 from the shared traffic field, refreshes LabelTraffic1 and calls
' upatcha.uppa(). It then re-enables every navigation button except the one clicked, swaps the
' single control shown in MiddleScreen, hides the CHAT, WI and radio-channel panels, and gives
' focus to ButtonSelect; the CHAT and WI buttons only toggle their own overlay panel and leave
' MiddleScreen and the button states alone. The bank buttons record a stake in luckys, set lucky,
' subtract the same amount from cz, mark one check box, lock all three buttons and then call
' czbassa. The WI buttons act as tabs inside PanelWI, showing one of PanelWI1 to PanelWI6 at a
' time.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Buttons"


#Region "ButtonShop"
    ''' <summary>
    ''' Opens the shop page. Every navigation click costs a flat 250 traffic: with traffic at 1000
    ''' one click leaves 750. Nothing checks the balance first, so at 200 a click still goes through
    ''' and leaves -50.
    ''' </summary>
    Private Sub ButtonSHOP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSHOP.Click
        traffic = traffic - 250
        ' The label is rewritten right after each deduction, so the number on screen always
        ' matches traffic.
        LabelTraffic1.Text = traffic

        ' Runs on every navigation click before the page swap, whichever page is being opened.
        upatcha.uppa()

        ' Every one of the 24 navigation buttons is set here by name, and only the clicked one is
        ' disabled. This means it cannot be clicked again, and charged again, while its page is
        ' open. A new navigation button has to be added to this list in every handler, or it will
        ' stay in whatever state the last handler left it.
        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = False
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

        ' Clearing before adding keeps exactly one page in MiddleScreen. Controls.Clear removes
        ' the controls without disposing them, so shopi keeps its state and the same instance can
        ' be added again on a later click.
        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.shopi)

        ' Hiding the three overlay panels keeps them from covering the page that was just shown.
        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ' Moves focus to ButtonSelect, because the button that was just clicked is now disabled
        ' and cannot keep focus.
        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonCIV"
    ''' <summary>
    ''' Same sequence as the shop handler, but it disables ButtonCIV and shows civs.
    ''' </summary>
    Private Sub ButtonCIV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCIV.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = False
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

        Me.MiddleScreen.Controls.Clear()
        ' civs is the only control left in MiddleScreen after the Clear above.
        Me.MiddleScreen.Controls.Add(Me.civs)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonLabor"
    ''' <summary>
    ''' Same sequence, but it disables ButtonLABOR and shows laborys.
    ''' </summary>
    Private Sub ButtonLABOR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLABOR.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = False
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

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.laborys)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonZEIT"
    ''' <summary>
    ''' Same sequence, but it disables ButtonZEIT and shows zeiti.
    ''' </summary>
    Private Sub ButtonZEIT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonZEIT.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
        ButtonNEWS.Enabled = True
        ButtonWEB.Enabled = True
        ButtonBANK.Enabled = True
        ButtonCYDATO.Enabled = True
        ButtonFORUM.Enabled = True
        ButtonSPIELE.Enabled = True
        ButtonSHOP.Enabled = True
        ButtonCIV.Enabled = True
        ButtonLABOR.Enabled = True
        ButtonZEIT.Enabled = False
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

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.zeiti)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonRANG"
    ''' <summary>
    ''' Disables ButtonRANG and shows starter. The VIP and EMAIL handlers add the same starter
    ''' instance, so these three buttons show identical content in MiddleScreen; only the disabled
    ''' button differs.
    ''' </summary>
    Private Sub ButtonRANG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRANG.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonRANG.Enabled = False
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

        Me.MiddleScreen.Controls.Clear()
        ' Because Clear does not dispose controls, starter can move between the RANG, VIP and
        ' EMAIL views without being rebuilt.
        Me.MiddleScreen.Controls.Add(Me.starter)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonVIP"
    ''' <summary>
    ''' Disables ButtonVIP and shows the shared starter control; otherwise it matches the RANG
    ''' handler step for step.
    ''' </summary>
    Private Sub ButtonVIP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonVIP.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonVIP.Enabled = False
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

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.starter)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonEMAIL"
    ''' <summary>
    ''' Disables ButtonEMAIL and shows the shared starter control, like RANG and VIP.
    ''' </summary>
    Private Sub ButtonEMAIL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEMAIL.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonEMAIL.Enabled = False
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

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.starter)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonCZFL"
    ''' <summary>
    ''' Same sequence, but it disables ButtonCZFL and shows czfls.
    ''' </summary>
    Private Sub ButtonCZFL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCZFL.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonCZFL.Enabled = False
        ButtonBBU.Enabled = True
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.czfls)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonBBU"
    ''' <summary>
    ''' Same sequence, but it disables ButtonBBU and shows bbus.
    ''' </summary>
    Private Sub ButtonBBU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBBU.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonBBU.Enabled = False
        ButtonPORN.Enabled = True
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.bbus)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonPORN"
    ''' <summary>
    ''' Same sequence, but it disables ButtonPORN and shows porno.
    ''' </summary>
    Private Sub ButtonPORN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPORN.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonPORN.Enabled = False
        ButtonALIEN.Enabled = True
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.porno)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonAlien"
    ''' <summary>
    ''' Same sequence, but it disables ButtonALIEN and shows alienei.
    ''' </summary>
    Private Sub ButtonALIEN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonALIEN.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonALIEN.Enabled = False
        ButtonUP.Enabled = True
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.alienei)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonUPPATCH"
    ''' <summary>
    ''' Shows upatcha itself. Like every navigation handler, it first calls upatcha.uppa(), so that
    ''' call has already run on this control by the time it is placed in MiddleScreen.
    ''' </summary>
    Private Sub ButtonUP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonUP.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonUP.Enabled = False
        ButtonCHAT.Enabled = True
        ButtonWI.Enabled = True
        ButtonCZCharger.Enabled = True
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        Me.MiddleScreen.Controls.Clear()
        ' The same instance whose uppa() is called on every click becomes the visible page here.
        Me.MiddleScreen.Controls.Add(Me.upatcha)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonCHAT"
    ''' <summary>
    ''' Still charges 250 traffic, but unlike the page buttons it changes no Enabled states and
    ''' leaves MiddleScreen as it is. Only the overlay panels change.
    ''' </summary>
    Private Sub ButtonCHAT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCHAT.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ' Flips the chat panel's visibility. Opening and then closing it takes two clicks and
        ' costs 500 traffic in total.
        If PanelCHAT.Visible = False Then
            PanelCHAT.Visible = True
        Else
            PanelCHAT.Visible = False
        End If

        ' Hiding the other two overlays means at most one of CHAT, WI and radio channels is
        ' visible after this click.
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region
#Region "ButtonWI"
    ''' <summary>
    ''' Toggles the WI overlay in the same way the CHAT handler toggles the chat panel, and charges
    ''' the same 250. The six WI tabs inside it are handled in the Wi region below.
    ''' </summary>
    Private Sub ButtonWI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWI.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ' A second click hides PanelWI again, but the tab state inside it (which WI button is
        ' disabled and which sub-panel is visible) is kept for the next time it opens.
        If PanelWI.Visible = False Then
            PanelWI.Visible = True
        Else
            PanelWI.Visible = False
        End If

        ' The two other overlays are hidden in the opposite order from the CHAT handler; the order
        ' has no effect because the two steps do not depend on each other.
        Panelradiochannels.Visible = False
        PanelCHAT.Visible = False

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonCZ Charger"
    ''' <summary>
    ''' Same sequence as the page handlers, but it disables ButtonCZCharger and shows charged.
    ''' </summary>
    Private Sub ButtonCZCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZCharger.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonCZCharger.Enabled = False
        ButtonCTE.Enabled = True
        ButtonMODE.Enabled = True

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.charged)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonCTE"
    ''' <summary>
    ''' Charges and resets the buttons like the other page handlers, but picks its page from the
    ''' czte flag. It also hides the overlays before clearing MiddleScreen instead of after adding
    ''' the page; either order gives the same result.
    ''' </summary>
    Private Sub ButtonCTE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCTE.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonCTE.Enabled = False
        ButtonMODE.Enabled = True

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ' Cleared before the two flag checks below, so the chosen control is the only one left in
        ' MiddleScreen.
        Me.MiddleScreen.Controls.Clear()

        ' With a Boolean czte exactly one of these two checks matches, so MiddleScreen always
        ' receives one control: welretrotransfer when True, welretroeve when False.
        If czte = True Then
            Me.MiddleScreen.Controls.Add(Me.welretrotransfer)
        End If

        If czte = False Then
            Me.MiddleScreen.Controls.Add(Me.welretroeve)
        End If

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonModden"
    ''' <summary>
    ''' Same sequence, but it disables ButtonMODE and shows moddd.
    ''' </summary>
    Private Sub ButtonMODE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMODE.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonStart.Enabled = True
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
        ButtonMODE.Enabled = False

        Me.MiddleScreen.Controls.Clear()
        Me.MiddleScreen.Controls.Add(Me.moddd)

        PanelCHAT.Visible = False
        PanelWI.Visible = False
        Panelradiochannels.Visible = False

        ButtonSelect.Select()
    End Sub

#End Region

#End Region

#Region "Bank"

#Region "gamle buttons"
    'Gammal Button 1 Bank ( lucky = True)
    Private Sub ButtonGB1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGB1.Click
        ' Smallest stake, 50. luckys holds the stake and cz is reduced by the same amount: with cz
        ' at 300 the click leaves 250.
        luckys = 50  'min insatts

        ' Set to True by all three stake buttons, so it does not record which stake was chosen;
        ' luckys does that.
        lucky = True

        ' The stake is taken without checking the balance first: with cz at 30 this leaves -20.
        cz = cz - 50  'min insatts

        LabelCZ1.Text = cz

        ' Exactly one of the three check boxes ends up checked, which marks the chosen stake.
        CheckBoxGB1.CheckState = CheckState.Checked
        CheckBoxGB2.CheckState = CheckState.Unchecked
        CheckBoxGB3.CheckState = CheckState.Unchecked

        ' Locking all three buttons allows only one stake per round. None of the handlers here
        ' enable them again.
        ButtonGB1.Enabled = False
        ButtonGB2.Enabled = False
        ButtonGB3.Enabled = False

        ' Called last, after luckys, lucky, cz and the label have been updated, so anything it
        ' reads from those fields sees the new stake.
        czbassa()
    End Sub

    'Gammal Button 2 Bank ( lucky = True)
    Private Sub ButtonGB2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGB2.Click
        ' Middle stake, 100, set up the same way: with cz at 300 the click leaves 200 and luckys
        ' holds 100.
        luckys = 100  'medium insatts

        lucky = True

        cz = cz - 100  'medium insatts

        LabelCZ1.Text = cz

        CheckBoxGB1.CheckState = CheckState.Unchecked
        ' Only GB2's box is checked; the other two are cleared, in case an earlier round left one
        ' of them checked.
        CheckBoxGB2.CheckState = CheckState.Checked
        CheckBoxGB3.CheckState = CheckState.Unchecked

        ButtonGB1.Enabled = False
        ButtonGB2.Enabled = False
        ButtonGB3.Enabled = False

        ' Same ordering rule as in GB1: czbassa runs only after the stake has been recorded.
        czbassa()
    End Sub

    'Gammal Button 3 Bank ( lucky = True)
    Private Sub ButtonGB3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGB3.Click
        ' Largest stake, 150. With cz at 120 the balance drops to -30, because the stake is not
        ' compared with cz first.
        luckys = 150  'max insatts

        lucky = True

        cz = cz - 150  'max insatts

        LabelCZ1.Text = cz

        CheckBoxGB1.CheckState = CheckState.Unchecked
        CheckBoxGB2.CheckState = CheckState.Unchecked
        CheckBoxGB3.CheckState = CheckState.Checked

        ' All three buttons are locked as in the other stake handlers, whichever stake was picked.
        ButtonGB1.Enabled = False
        ButtonGB2.Enabled = False
        ButtonGB3.Enabled = False

        czbassa()
    End Sub
#End Region

#End Region

#Region "Wi"

#Region "ButtonWI1"
    ''' <summary>
    ''' First WI tab. Switching tabs inside the WI overlay also costs 250 traffic and calls
    ''' upatcha.uppa(), just like the navigation buttons.
    ''' </summary>
    Private Sub ButtonWI1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWI1.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ' Only the active tab's button is disabled, which shows the current tab and stops it from
        ' being charged again.
        ButtonWI1.Enabled = False
        ButtonWI2.Enabled = True
        ButtonWI3.Enabled = True
        ButtonWI4.Enabled = True
        ButtonWI5.Enabled = True
        ButtonWI6.Enabled = True

        ' Exactly one of the six sub-panels is visible; the other five are hidden explicitly so
        ' that none stays open from an earlier tab.
        PanelWI1.Visible = True
        PanelWI2.Visible = False
        PanelWI3.Visible = False
        PanelWI4.Visible = False
        PanelWI5.Visible = False
        PanelWI6.Visible = False

        ' Moves focus to ButtonSelect, since ButtonWI1 is now disabled.
        ButtonSelect.Select()
    End Sub

#End Region

#Region "ButtonWI2"
    ''' <summary>
    ''' Second WI tab. It follows the same pattern: disable ButtonWI2, enable the other five, and
    ''' show only PanelWI2.
    ''' </summary>
    Private Sub ButtonWI2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWI2.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonWI1.Enabled = True
        ButtonWI2.Enabled = False
        ButtonWI3.Enabled = True
        ButtonWI4.Enabled = True
        ButtonWI5.Enabled = True
        ButtonWI6.Enabled = True

        PanelWI1.Visible = False
        PanelWI2.Visible = True
        PanelWI3.Visible = False
        PanelWI4.Visible = False
        PanelWI5.Visible = False
        PanelWI6.Visible = False

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonWI3"
    ''' <summary>
    ''' Third WI tab. It disables ButtonWI3 and shows only PanelWI3. Each tab handler sets all six
    ''' buttons and all six panels, so a seventh tab would need changes in every one of them.
    ''' </summary>
    Private Sub ButtonWI3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWI3.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonWI1.Enabled = True
        ButtonWI2.Enabled = True
        ButtonWI3.Enabled = False
        ButtonWI4.Enabled = True
        ButtonWI5.Enabled = True
        ButtonWI6.Enabled = True

        PanelWI1.Visible = False
        PanelWI2.Visible = False
        PanelWI3.Visible = True
        PanelWI4.Visible = False
        PanelWI5.Visible = False
        PanelWI6.Visible = False

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonWI4"
    ''' <summary>
    ''' Fourth WI tab. It disables ButtonWI4 and shows only PanelWI4.
    ''' </summary>
    Private Sub ButtonWI4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWI4.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonWI1.Enabled = True
        ButtonWI2.Enabled = True
        ButtonWI3.Enabled = True
        ButtonWI4.Enabled = False
        ButtonWI5.Enabled = True
        ButtonWI6.Enabled = True

        PanelWI1.Visible = False
        PanelWI2.Visible = False
        PanelWI3.Visible = False
        PanelWI4.Visible = True
        PanelWI5.Visible = False
        PanelWI6.Visible = False

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonWI5"
    ''' <summary>
    ''' Fifth WI tab. It disables ButtonWI5 and shows only PanelWI5.
    ''' </summary>
    Private Sub ButtonWI5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWI5.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonWI1.Enabled = True
        ButtonWI2.Enabled = True
        ButtonWI3.Enabled = True
        ButtonWI4.Enabled = True
        ButtonWI5.Enabled = False
        ButtonWI6.Enabled = True

        PanelWI1.Visible = False
        PanelWI2.Visible = False
        PanelWI3.Visible = False
        PanelWI4.Visible = False
        PanelWI5.Visible = True
        PanelWI6.Visible = False

        ButtonSelect.Select()
    End Sub
#End Region

#Region "ButtonWI6"
    ''' <summary>
    ''' Sixth WI tab. It disables ButtonWI6 and shows only PanelWI6.
    ''' </summary>
    Private Sub ButtonWI6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWI6.Click
        traffic = traffic - 250
        LabelTraffic1.Text = traffic

        upatcha.uppa()

        ButtonWI1.Enabled = True
        ButtonWI2.Enabled = True
        ButtonWI3.Enabled = True
        ButtonWI4.Enabled = True
        ButtonWI5.Enabled = True
        ButtonWI6.Enabled = False

        PanelWI1.Visible = False
        PanelWI2.Visible = False
        PanelWI3.Visible = False
        PanelWI4.Visible = False
        PanelWI5.Visible = False
        ' After this line PanelWI6 is the only visible sub-panel, so the visible panel always
        ' matches the disabled tab button.
        PanelWI6.Visible = True

        ButtonSelect.Select()
    End Sub
#End Region

#End Region

End Class
