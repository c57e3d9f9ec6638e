''' <summary>
''' Shows one of three news panels per click of its button, and each click deducts 250 from
''' Form1.traffic. The clicked button is disabled and the other two are re-enabled. So the panel
''' already on screen can't be paid for again until another is chosen. After each switch, the
''' traffic label is refreshed, Form1.upatcha.uppa and Form1.bar run, and focus moves to
''' ButtonSELECT.
''' </summary>
Public Class Nachrichten
    Dim schalter1 As Integer = 1

    Private Sub ButtonWL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWL.Click

    End Sub

    Private Sub ButtonWR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWR.Click

    End Sub

    Public Sub newspanels1()

    End Sub


    Public Sub newspanels2()

    End Sub

    Public Sub newspanels3()

    End Sub


    Private Sub Buttonnews1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonnews1.Click
        ' The deduction is unconditional, so traffic of 1000 becomes 750 after one click and 250
        ' after three.
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()


        ' Only the button of the panel now visible stays disabled, keeping button state and panel
        ' visibility paired.
        Buttonnews1.Enabled = False
        Buttonnews2.Enabled = True
        Buttonnews3.Enabled = True
        PanelNews1.Visible = True
        PanelNEWS2.Visible = False
        PanelNEWS3.Visible = False

        Form1.bar()
        ButtonSELECT.Select()

    End Sub

    Private Sub Buttonnews2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonnews2.Click

        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()


        Buttonnews1.Enabled = True
        Buttonnews2.Enabled = False
        Buttonnews3.Enabled = True
        PanelNews1.Visible = False
        PanelNEWS2.Visible = True
        PanelNEWS3.Visible = False

        Form1.bar()
        ButtonSELECT.Select()


    End Sub

    Private Sub Buttonnews3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonnews3.Click

        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()


        Buttonnews1.Enabled = True
        Buttonnews2.Enabled = True
        Buttonnews3.Enabled = False
        PanelNews1.Visible = False
        PanelNEWS2.Visible = False
        PanelNEWS3.Visible = True

        Form1.bar()
        ButtonSELECT.Select()


    End Sub
End Class
