' Switches the control between two panels with two buttons. Each click takes 250 from
' Form1.traffic, shows the new value, calls Form1.upatcha.uppa and Form1.bar, then puts focus on
' Form1.ButtonSelect.
Partial Public Class CIV
    Inherits System.Windows.Forms.UserControl

    Private Sub ButtonCIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCIV.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' The clicked button is disabled, so reselecting the panel already shown cannot deduct 250
        ' again.
        ButtonCIV.Enabled = False
        ButtonSCIV.Enabled = True
        PanelCIV.Visible = True
        PanelSCIV.Visible = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonSCIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSCIV.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' This mirrors the ButtonCIV handler, with the enabled and visible states swapped.
        ButtonCIV.Enabled = True
        ButtonSCIV.Enabled = False
        PanelCIV.Visible = False
        PanelSCIV.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

End Class
