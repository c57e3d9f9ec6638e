''' <summary>
''' Sells four one-time patches and a final update, paid from the traffic and laserplasma counters
''' kept on Form1. uppa turns each button on or off from those counters and from the bought-flags.
''' Each click handler sets its flag, takes its cost, and runs uppa again so the other buttons match
''' the new balances. The handlers then unlock features on other forms.
''' </summary>
Public Class UPATCH
    ''' <summary>
    ''' The uppa1p* flags record which items are already bought, so uppa keeps a bought item's
    ''' button disabled.
    ''' </summary>
    Public uppa1p1 As Boolean = False
    Public uppa1p2 As Boolean = False
    Public uppa1p3 As Boolean = False
    Public uppa1p4 As Boolean = False
    Public uppa1p5 As Boolean = False

    Private Sub UPATCH_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' A button is enabled only when both balances reach its price and its item is unbought. The
    ''' final update also needs all four patch flags set. Example: laserplasma 90 and traffic
    ''' 2,500,000 enable patch 1 only, because patch 2 needs 3,000,000 traffic.
    ''' </summary>
    Public Sub uppa()
        If Form1.laserplasma >= 50 And Form1.traffic >= 2000000 And Not uppa1p1 Then
            Buttonpatch1p1.Enabled = True
        Else
            Buttonpatch1p1.Enabled = False
        End If

        If Form1.laserplasma >= 80 And Form1.traffic >= 3000000 And Not uppa1p2 Then
            Buttonpatch1p2.Enabled = True
        Else
            Buttonpatch1p2.Enabled = False
        End If

        If Form1.laserplasma >= 100 And Form1.traffic >= 10000000 And Not uppa1p3 Then
            Buttonpatch1p3.Enabled = True
        Else
            Buttonpatch1p3.Enabled = False
        End If

        If Form1.laserplasma >= 200 And Form1.traffic >= 5000000 And Not uppa1p4 Then
            Buttonpatch1p4.Enabled = True
        Else
            Buttonpatch1p4.Enabled = False
        End If

        If Form1.laserplasma >= 2000 And Form1.traffic >= 30000000 And uppa1p1 = True And uppa1p2 = True And uppa1p3 = True And uppa1p4 = True And uppa1p4 = True And Not uppa1p5 Then
            ButtonUpdate2.Enabled = True
        Else
            ButtonUpdate2.Enabled = False
        End If

        ' Traffic below -1,000,000 is reset to -500,000. The repeated uppa call then finds the
        ' value above the limit, so the reset runs only once.
        If Form1.traffic < (-1000000) Then
            Form1.traffic = (-500000)
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.upatcha.uppa()

        End If
    End Sub

    Private Sub Buttonpatch1p1_Click(sender As System.Object, e As System.EventArgs) Handles Buttonpatch1p1.Click
        uppa1p1 = True
        Buttonpatch1p1.Enabled = False
        Buttonpatch1p1.Text = "Gepatcht"
        ' Each price equals its button's enabling threshold. A purchase made while the button is
        ' enabled therefore leaves both balances at zero or above.
        Form1.traffic = Form1.traffic - 2000000
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.laserplasma = Form1.laserplasma - 50
        Form1.laseplassa()


        ' This second uppa runs after laserplasma is reduced, so the buttons reflect both
        ' deductions. Example: 130 laserplasma and 5,000,000 traffic leave 80 and 3,000,000, which
        ' keeps patch 2 enabled.
        uppa()

        ' Patch 1 also shows three images on webbi1 and gives seven others a hand cursor.
        Form1.webbi1.PictureBoxXLIFE.Visible = True
        Form1.webbi1.PictureBoxGLEU.Visible = True
        Form1.webbi1.PictureBoxDTHP.Visible = True

        Form1.webbi1.PictureBoxAlli.Cursor = Cursors.Hand
        Form1.webbi1.PictureBoxHOGS.Cursor = Cursors.Hand
        Form1.webbi1.PictureBoxDPIIN.Cursor = Cursors.Hand
        Form1.webbi1.PictureBoxCZwdw.Cursor = Cursors.Hand
        Form1.webbi1.PictureBoxMWD.Cursor = Cursors.Hand
        Form1.webbi1.PictureBoxMX.Cursor = Cursors.Hand
        Form1.webbi1.PictureBoxPBSEuI.Cursor = Cursors.Hand
        Form1.bar()
        Form1.webbi1.upit = True
        ' Focus moves to ButtonSELECT because the clicked button has just been disabled.
        ButtonSELECT.Select()

    End Sub

    Private Sub Buttonpatch1p2_Click(sender As System.Object, e As System.EventArgs) Handles Buttonpatch1p2.Click
        uppa1p2 = True
        Buttonpatch1p2.Enabled = False
        Buttonpatch1p2.Text = "Gepatcht"
        Form1.traffic = Form1.traffic - 3000000
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.laserplasma = Form1.laserplasma - 80
        Form1.laseplassa()
        uppa()
        Form1.bar()
        ButtonSELECT.Select()
    End Sub

    Private Sub Buttonpatch1p3_Click(sender As System.Object, e As System.EventArgs) Handles Buttonpatch1p3.Click
        uppa1p3 = True
        Buttonpatch1p3.Enabled = False
        Buttonpatch1p3.Text = "Gepatcht"
        Form1.traffic = Form1.traffic - 10000000
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.laserplasma = Form1.laserplasma - 100
        Form1.laseplassa()
        uppa()
        ' Patch 3 reveals two tab labels on the porno form.
        Form1.porno.Labeltab3.Visible = True
        Form1.porno.Labeltab4.Visible = True
        Form1.bar()
        ButtonSELECT.Select()
    End Sub

    Private Sub Buttonpatch1p4_Click(sender As System.Object, e As System.EventArgs) Handles Buttonpatch1p4.Click
        uppa1p4 = True
        Buttonpatch1p4.Enabled = False
        Buttonpatch1p4.Text = "Gepatcht"
        Form1.traffic = Form1.traffic - 5000000
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.laserplasma = Form1.laserplasma - 200
        Form1.laseplassa()

        uppa()

        ' Patch 4 sets luckyb and enables the three GB buttons on Form1.
        Form1.luckyb = True
        Form1.ButtonGB1.Enabled = True
        Form1.ButtonGB2.Enabled = True
        Form1.ButtonGB3.Enabled = True
        Form1.czbassa()
        Form1.bar()
        ButtonSELECT.Select()
    End Sub

End Class
