''' <summary>
''' Lets the player switch between minigame categories and between four ticket games inside the
''' OPZXT category, charging traffic on every switch. Each category handler subtracts 250 from
''' Form1.traffic, shows the new value, calls Form1.upatcha.uppa, then disables its own button and
''' shows only its own panel, so the disabled button marks the open category. The OPZXT handlers
''' follow the same pattern and also set gameOPZXT, the game image and the ticket rate text before
''' calling opzxtopener. Ticketsbassa copies the ticket count Form1.OPZXT to labels on other forms
''' and enables a shop button from 10 tickets up.
''' </summary>
Public Class Spiele

#Region "Ticketsbassa"
    ''' <summary>
    ''' Must run after every change to Form1.OPZXT; otherwise the labels on spiel, shopi and civs
    ''' and the shop button keep showing the old count.
    ''' </summary>
    Sub Ticketsbassa()
        Form1.spiel.LabelZXPINT.Text = Form1.OPZXT
        ' Both branches assign Enabled, so the button is switched off again when the count drops.
        ' For example, 9 tickets leaves it disabled and 10 or more enables it.
        If Form1.OPZXT >= 10 Then
            Form1.shopi.ButtongameOPZXT10V.Enabled = True
        Else
            Form1.shopi.ButtongameOPZXT10V.Enabled = False
        End If
        Form1.shopi.LabelgameOPZXT.Text = Form1.OPZXT
        Form1.civs.LabelGOPZXT.Text = Form1.OPZXT
        ' Called last, so it runs after all three labels and the shop button already reflect the
        ' current count.
        OPZXT.opzxtopener()


    End Sub
#End Region
#Region "PM Verteiler"
    ''' <summary>
    ''' Every handler in this region runs the same three steps in the same order: charge 250
    ''' traffic, show the new value, call uppa. It then sets all eleven buttons and all eleven
    ''' panels.
    ''' </summary>
    Private Sub ButtonPVPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPVPM.Click
        ' The charge is made on each switch whatever traffic currently holds. For example, 1000
        ' becomes 750, and two switches in a row leave 500.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' Runs after the lowered traffic is stored and displayed, in the same position in every
        ' handler here.
        Form1.upatcha.uppa()
        ' The clicked button is disabled, so the open category cannot be clicked again and charged
        ' a second time until another category is chosen.
        ButtonPVPM.Enabled = (False)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        ' Exactly one of the eleven panels ends up visible. A new category needs a line for its
        ' button and its panel in every handler, or its panel stays visible next to the others.
        PanelPVPM.Visible = (True)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        Panelhum.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        ' Moves focus to Form1.ButtonSelect because the button that was just clicked is now
        ' disabled.
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Same pattern as the PVPM handler. Only ButtonC923 is disabled and only PanelC923 is shown.
    ''' </summary>
    Private Sub ButtonC923_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonC923.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (False)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (True)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        Panelhum.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    'Control Board For Minigames Ham Of God
    Private Sub ButtonHog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHog.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (False)
        ButtonDH.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (True)
        PanelDH.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        Panelhum.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    'Control Board For Minigames DieHogga
    Private Sub ButtonDH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDH.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (False)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (True)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        Panelhum.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' The button and panel lines come in a different order than in the other handlers. The result
    ''' is the same: only Buttonhum is disabled and only Panelhum is visible.
    ''' </summary>
    Private Sub Buttonhum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonhum.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (False)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (True)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    'Control Board For Minigames ZexcomOP
    Private Sub ButtonZX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZX.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonZX.Enabled = (False)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (False)
        PanelZX.Visible = (True)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Disables only ButtonWC and shows only PanelWC, following the shared pattern.
    ''' </summary>
    Private Sub ButtonWC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWC.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (False)
        ButtonXF.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (True)
        PanelXF.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Disables only ButtonXF and shows only PanelXF, following the shared pattern.
    ''' </summary>
    Private Sub ButtonXF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXF.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (False)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (True)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    'Control Board For Minigames Rippers
    Private Sub ButtonRA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRA.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        ButtonRA.Enabled = (False)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        PanelRA.Visible = (True)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    'Control Board For Minigames GalaxyExpress
    Private Sub ButtonGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGE.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (True)
        ButtonGE.Enabled = (False)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (False)
        PanelGE.Visible = (True)
        Form1.ButtonSelect.Select()
    End Sub
    'Control Board For Minigames Andere Klassiker
    Private Sub ButtonAnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnd.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonPVPM.Enabled = (True)
        ButtonC923.Enabled = (True)
        ButtonHog.Enabled = (True)
        ButtonDH.Enabled = (True)
        Buttonhum.Enabled = (True)
        ButtonZX.Enabled = (True)
        ButtonWC.Enabled = (True)
        ButtonXF.Enabled = (True)
        ButtonRA.Enabled = (True)
        ButtonAnd.Enabled = (False)
        ButtonGE.Enabled = (True)
        PanelPVPM.Visible = (False)
        PanelC923.Visible = (False)
        Panelhog.Visible = (False)
        PanelDH.Visible = (False)
        Panelhum.Visible = (False)
        PanelZX.Visible = (False)
        PanelWC.Visible = (False)
        PanelXF.Visible = (False)
        PanelRA.Visible = (False)
        PanelAnd.Visible = (True)
        PanelGE.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
#End Region


#Region "OPZXT"
    ''' <summary>
    ''' Selects ticket game 1. The four handlers in this region map gameOPZXT to a rate text: 1 is 5
    ''' tickets, 2 is 15, 3 is 20 and 4 is 10 per game.
    ''' </summary>
    Private Sub ButtonZXPin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZXPin.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The image and the rate text are set together here, so the picture and the label always
        ' match the selected game.
        PictureBoxOPZXTG.BackgroundImage = My.Resources.thepin
        Labelopzxtt.Text = "5 x Tickets pro Spiel"
        ' Set before opzxtopener is called, so that call runs with the newly chosen game number.
        gameOPZXT = 1
        opzxtopener()
        ' Exactly one of the four game buttons is disabled and one of the four panels is visible.
        ' This repeats the category pattern one level down, and re-clicking the chosen game cannot
        ' charge twice.
        ButtonZXPin.Enabled = (False)
        ButtonZXcards.Enabled = (True)
        ButtonZXKS.Enabled = (True)
        ButtonZXKar.Enabled = (True)
        PanelOPZXPIN.Visible = (True)
        PanelZXcards.Visible = (False)
        PanelZXKS.Visible = (False)
        PanelZXKardel.Visible = (False)
        ' Moves focus back to Form1.ButtonSelect because ButtonZXPin is now disabled.
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Selects ticket game 2 with a rate of 15 tickets per game and charges 250 traffic like the
    ''' other switches.
    ''' </summary>
    Private Sub ButtonZXcards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZXcards.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PictureBoxOPZXTG.BackgroundImage = My.Resources.cards
        Labelopzxtt.Text = "15 x Tickets pro Spiel"

        ' Changed before opzxtopener, as in every handler of this region.
        gameOPZXT = 2
        opzxtopener()
        ButtonZXPin.Enabled = (True)
        ButtonZXcards.Enabled = (False)
        ButtonZXKS.Enabled = (True)
        ButtonZXKar.Enabled = (True)
        PanelOPZXPIN.Visible = (False)
        PanelZXcards.Visible = (True)
        PanelZXKS.Visible = (False)
        PanelZXKardel.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Selects ticket game 3, the highest rate at 20 tickets per game.
    ''' </summary>
    Private Sub ButtonZXKS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZXKS.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PictureBoxOPZXTG.BackgroundImage = My.Resources.ks

        Labelopzxtt.Text = "20 x Tickets pro Spiel"
        ' Set after the image and the text and before opzxtopener, the same order as the other
        ' three handlers.
        gameOPZXT = 3
        opzxtopener()
        ButtonZXPin.Enabled = (True)
        ButtonZXcards.Enabled = (True)
        ButtonZXKS.Enabled = (False)
        ButtonZXKar.Enabled = (True)
        PanelOPZXPIN.Visible = (False)
        PanelZXcards.Visible = (False)
        PanelZXKS.Visible = (True)
        PanelZXKardel.Visible = (False)
        Form1.ButtonSelect.Select()
    End Sub
    ''' <summary>
    ''' Selects ticket game 4 with 10 tickets per game. The rate text is set before the number, but
    ''' opzxtopener still runs only after both are in place.
    ''' </summary>
    Private Sub ButtonZXKar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZXKar.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PictureBoxOPZXTG.BackgroundImage = My.Resources.kardel
        Labelopzxtt.Text = "10 x Tickets pro Spiel"
        gameOPZXT = 4
        ' Runs with gameOPZXT already set to 4, before the buttons and panels are switched.
        opzxtopener()
        ButtonZXPin.Enabled = (True)
        ButtonZXcards.Enabled = (True)
        ButtonZXKS.Enabled = (True)
        ' Only ButtonZXKar is disabled and only PanelZXKardel is shown, which completes the
        ' one-of-four selection.
        ButtonZXKar.Enabled = (False)
        PanelOPZXPIN.Visible = (False)
        PanelZXcards.Visible = (False)
        PanelZXKS.Visible = (False)
        PanelZXKardel.Visible = (True)
        Form1.ButtonSelect.Select()
    End Sub
#End Region

End Class
