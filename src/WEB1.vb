''' <summary>
''' The class handles clicks on a set of picture boxes and buttons that open and close panels and
''' spend or collect values held on Form1. Nearly every handler subtracts from Form1.traffic,
''' usually 250 (6000000 for the download), writes the new value to Form1.LabelTraffic1, and calls
''' Form1.upatcha.uppa. Handlers that change Form1.eurypom call Form1.eurypomaktu. Every non-empty
''' handler ends with Form1.bar and gives focus back to Form1.ButtonSelect. ButtonGRLST stays locked
''' until one of the two GRL bookings is made, and grlkribassa enables ButtonGRLKRI only while
''' Form1.kri can cover one withdrawal.
''' </summary>
Public Class WEB1
    ''' <summary>
    ''' Gates the picture-box handlers and the back buttons of the SEI, MW and GRL panels: while
    ''' False, those panels neither open nor close and no traffic is charged. Nothing in this class
    ''' sets it, so other code must set it before those clicks do anything.
    ''' </summary>
    Public upit As Boolean = False
    ''' <summary>
    ''' rg1 and rg2 are set True by the two MW order buttons and are never reset in this class.
    ''' </summary>
    Public rg1 As Boolean = False
    Public rg2 As Boolean = False
    ''' <summary>
    ''' grl1 is set by either GRL booking and grl2 by ButtonGRLST, and neither is reset in this
    ''' class.
    ''' </summary>
    Public grl1 As Boolean = False
    Public grl2 As Boolean = False
    Private Sub PictureBoxAlli_Click(sender As Object, e As EventArgs) Handles PictureBoxAlli.Click

    End Sub

    ''' <summary>
    ''' With upit False only Form1.bar and the focus change run. The label is refreshed only when
    ''' traffic actually changed.
    ''' </summary>
    Private Sub PictureBoxCZwdw_Click(sender As Object, e As EventArgs) Handles PictureBoxCZwdw.Click
        If upit = True Then
            PanelCZWDW.Visible = True
            Form1.traffic = Form1.traffic - 250
            Form1.upatcha.uppa()
        End If
        If upit = True Then
            Form1.LabelTraffic1.Text = Form1.traffic
        End If
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' The button disables itself after paying out, so this handler adds the 1000 at most once
    ''' while the button stays disabled.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom + 1000
        Form1.eurypomaktu()

        Button1.Enabled = False
        Button1.Text = "Gewinn" & vbNewLine & "eingesammelt!"
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 10
        Form1.eurypomaktu()

        ' The charges above are applied before the launch, so they stand even if Process.Start
        ' throws. The relative path resolves against the working directory.
        Process.Start("Resources\" & "MWCS0p0p78.exe")
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 1
        Form1.eurypomaktu()
        Process.Start("Resources\" & "Welretrostars.exe")
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Closes the panel and charges 250 whether or not upit is set, unlike the GRL, MW and SEI back
    ''' buttons.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PanelCZWDW.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as PictureBoxCZwdw_Click, but for PanelDPI.
    ''' </summary>
    Private Sub PictureBoxDPIIN_Click(sender As Object, e As EventArgs) Handles PictureBoxDPIIN.Click


        If upit = True Then
            PanelDPI.Visible = True
            Form1.traffic = Form1.traffic - 250
            Form1.upatcha.uppa()
        End If
        If upit = True Then
            Form1.LabelTraffic1.Text = Form1.traffic
        End If
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub


    ''' <summary>
    ''' Like Button4, this closes its panel without checking upit.
    ''' </summary>
    Private Sub ButtonDPIB_Click(sender As Object, e As EventArgs) Handles ButtonDPIB.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PanelDPI.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub PictureBoxHOGS_Click(sender As Object, e As EventArgs) Handles PictureBoxHOGS.Click

    End Sub

    ''' <summary>
    ''' Opens PanelPBSEI only when upit is True, with the same charge and label rule as the other
    ''' picture boxes.
    ''' </summary>
    Private Sub PictureBoxPBSEuI_Click(sender As Object, e As EventArgs) Handles PictureBoxPBSEuI.Click
        If upit = True Then
            PanelPBSEI.Visible = True
            Form1.traffic = Form1.traffic - 250
            Form1.upatcha.uppa()
        End If
        If upit = True Then
            Form1.LabelTraffic1.Text = Form1.traffic
        End If

        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Pays 500 once, then disables itself in the same way as Button1.
    ''' </summary>
    Private Sub ButtonSEI5EU_Click(sender As Object, e As EventArgs) Handles ButtonSEI5EU.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom + 500
        Form1.eurypomaktu()
        ButtonSEI5EU.Enabled = False
        ButtonSEI5EU.Text = "Gewinn" & vbNewLine & "eingesammelt!"
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonDOWNLSEI_Click(sender As Object, e As EventArgs) Handles ButtonDOWNLSEI.Click
        ' The 6000000 is charged before the dialog opens, so cancelling the folder choice still
        ' costs it.
        Form1.traffic = Form1.traffic - 6000000
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' The source path is relative, so it resolves against the process working directory.
            ' CopyFile with the overwrite argument replaces a file of that name already in the
            ' chosen folder.
            My.Computer.FileSystem.CopyFile("Resources\" & "CoreroClientMegahitaTrackfromSeluxload.zip", System.IO.Path.Combine(FolderBrowserDialog1.SelectedPath, "CoreroClientMegahitaTrackfromSeluxload.zip"), True)
        End If
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Only the charge and the hiding of the panel depend on upit. The label refresh and uppa run
    ''' every time, so the label is rewritten even when traffic did not change.
    ''' </summary>
    Private Sub ButtonSEIWEB_Click(sender As Object, e As EventArgs) Handles ButtonSEIWEB.Click


        If upit = True Then
            Form1.traffic = Form1.traffic - 250

        End If
        If upit = True Then
            PanelPBSEI.Visible = False
        End If
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()

        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub PictureBoxMX_Click(sender As Object, e As EventArgs) Handles PictureBoxMX.Click

    End Sub

    ''' <summary>
    ''' Here uppa sits inside the second upit check, not the first, but it still runs only when upit
    ''' is True.
    ''' </summary>
    Private Sub PictureBoxMWD_Click(sender As Object, e As EventArgs) Handles PictureBoxMWD.Click
        If upit = True Then
            PanelMW.Visible = True
            Form1.traffic = Form1.traffic - 250
        End If
        If upit = True Then
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.upatcha.uppa()
        End If
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Records the order in rg1, locks the button and shows Labelmw24, so each MW option can be
    ''' ordered once.
    ''' </summary>
    Private Sub ButtonRA_Click(sender As Object, e As EventArgs) Handles ButtonRA.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 250
        rg1 = True

        Form1.eurypomaktu()
        ButtonRA.Enabled = False
        ButtonRA.Text = "Bestellt!"
        Labelmw24.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same sequence as ButtonRA, costing 500 and recording the order in rg2 with Labelmw1w.
    ''' </summary>
    Private Sub ButtonMWRT_Click(sender As Object, e As EventArgs) Handles ButtonMWRT.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 500
        rg2 = True

        Form1.eurypomaktu()
        ButtonMWRT.Enabled = False
        ButtonMWRT.Text = "Bestellt!"
        Labelmw1w.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Traffic is only charged when upit is True, but the label is rewritten every time.
    ''' </summary>
    Private Sub ButtonMWB_Click(sender As Object, e As EventArgs) Handles ButtonMWB.Click
        If upit = True Then
            Form1.traffic = Form1.traffic - 250
            Form1.upatcha.uppa()
        End If
        If upit = True Then
            PanelMW.Visible = False
        End If
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub PictureBoxXLIFE_Click(sender As Object, e As EventArgs) Handles PictureBoxXLIFE.Click

    End Sub

    Private Sub PictureBoxDTHP_Click(sender As Object, e As EventArgs) Handles PictureBoxDTHP.Click

    End Sub

    ''' <summary>
    ''' Opens PanelGRL under the same upit rule as the other picture boxes.
    ''' </summary>
    Private Sub PictureBoxGLEU_Click(sender As Object, e As EventArgs) Handles PictureBoxGLEU.Click
        If upit = True Then
            PanelGRL.Visible = True
            Form1.traffic = Form1.traffic - 250
            Form1.upatcha.uppa()
        End If
        If upit = True Then
            Form1.LabelTraffic1.Text = Form1.traffic
        End If
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Mirrors ButtonMWB for PanelGRL.
    ''' </summary>
    Private Sub ButtonGRLB_Click(sender As Object, e As EventArgs) Handles ButtonGRLB.Click
        If upit = True Then
            Form1.traffic = Form1.traffic - 250
            Form1.upatcha.uppa()
        End If
        If upit = True Then
            PanelGRL.Visible = False
        End If
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Converts eurypom into kri at 1 to 1000: for example, 80000 is taken and 80000000 added.
    ''' Starting from kri = 0, kri becomes 80000000, and grlkribassa then enables ButtonGRLKRI.
    ''' </summary>
    Private Sub ButtonGRLB800_Click(sender As Object, e As EventArgs) Handles ButtonGRLB800.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 80000
        Form1.kri = Form1.kri + 80000000
        LabelGRLKRI.Text = Form1.kri
        grlkribassa()
        grl1 = True
        ' Both booking buttons are locked, so only one of the two can be booked, and ButtonGRLST
        ' is unlocked only at this point.
        ButtonGRLB800.Enabled = False
        ButtonGRLB1000.Enabled = False
        ButtonGRLST.Enabled = True
        ' The clicked button shows its term and the other button shows which basic option was
        ' booked.
        ButtonGRLB800.Text = "1 Monat Atection"
        ButtonGRLB1000.Text = "Basic 1 gebucht"
        Form1.eurypomaktu()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same as ButtonGRLB800 with 120000 in and 120000000 kri out, at the same 1 to 1000 ratio, and
    ''' with the two labels swapped.
    ''' </summary>
    Private Sub ButtonGRLB1000_Click(sender As Object, e As EventArgs) Handles ButtonGRLB1000.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 120000
        Form1.kri = Form1.kri + 120000000
        LabelGRLKRI.Text = Form1.kri
        grlkribassa()
        grl1 = True
        ButtonGRLB800.Enabled = False
        ButtonGRLB1000.Enabled = False
        ButtonGRLST.Enabled = True
        ButtonGRLB800.Text = "Basic 2 gebucht"
        ButtonGRLB1000.Text = "1 Monat Atection"
        Form1.eurypomaktu()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Adds 20000000 kri for 20000 eurypom. It can be used once and is reachable only after a GRL
    ''' booking has enabled it.
    ''' </summary>
    Private Sub ButtonGRLST_Click(sender As Object, e As EventArgs) Handles ButtonGRLST.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 20000
        Form1.kri = Form1.kri + 20000000
        LabelGRLKRI.Text = Form1.kri
        grlkribassa()
        ButtonGRLST.Enabled = False
        grl2 = True
        ButtonGRLST.Text = "1 Monat Steuerfrei"
        Form1.eurypomaktu()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Each click turns 10000000 kri back into 9000 eurypom. For example, with kri at 25000000, one
    ''' click leaves 15000000 and the button stays enabled. A second click leaves 5000000, and
    ''' grlkribassa disables the button.
    ''' </summary>
    Private Sub ButtonGRLKRI_Click(sender As Object, e As EventArgs) Handles ButtonGRLKRI.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom + 9000
        Form1.kri = Form1.kri - 10000000
        LabelGRLKRI.Text = Form1.kri
        Form1.eurypomaktu()
        ' grlkribassa must run after kri is reduced, so the button state reflects the new balance.
        grlkribassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    '### funktionen ###########################################################################################################
    Public Sub grlkribassa()
        ' The threshold equals one withdrawal, so the button is enabled exactly when a withdrawal
        ' would leave kri at zero or above: 10000000 enables it, while 9999999 disables it.
        If Form1.kri >= 10000000 Then
            ButtonGRLKRI.Enabled = True
        Else
            ButtonGRLKRI.Enabled = False
        End If

    End Sub

End Class
