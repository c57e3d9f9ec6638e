''' <summary>
''' Three clickable labels act as tabs that show their matching panel, and each switch charges 250
''' traffic on Form1. Every handler follows the same order: deduct traffic, refresh Form1's traffic
''' label, call Form1.upatcha.uppa(), restyle the labels, then swap the panels.
''' </summary>
Public Class LABOR

    Private Sub LabelL1_Click(sender As Object, e As EventArgs) Handles LabelL1.Click
        ' Subtracts from Form1's shared traffic value, e.g. 1000 becomes 750, and the next line
        ' copies that value into Form1's label.
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' Gold with a Default cursor marks the open tab, while the other two go black with a Hand
        ' cursor to show they can be clicked.
        LabelL1.ForeColor = Color.Gold
        LabelL2.ForeColor = Color.Black
        LabelL1.Cursor = Cursors.Default
        LabelL2.Cursor = Cursors.Hand
        LabelL3.ForeColor = Color.Black
        LabelL3.Cursor = Cursors.Hand
        ' Only the panel matching the gold label stays visible.
        PanelL1.Visible = True
        PanelL2.Visible = False
        PanelL3.Visible = False
    End Sub

    Private Sub LabelL2_Click(sender As Object, e As EventArgs) Handles LabelL2.Click
        ' Same 250 charge as the first tab.
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelL2.ForeColor = Color.Gold
        LabelL1.ForeColor = Color.Black
        LabelL3.ForeColor = Color.Black
        LabelL2.Cursor = Cursors.Default
        LabelL1.Cursor = Cursors.Hand
        LabelL3.Cursor = Cursors.Hand
        PanelL2.Visible = True
        PanelL1.Visible = False
        PanelL3.Visible = False
    End Sub

    Private Sub LabelL3_Click(sender As Object, e As EventArgs) Handles LabelL3.Click
        ' Same 250 charge as the other tabs.
        Form1.traffic -= 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelL1.ForeColor = Color.Black
        LabelL2.ForeColor = Color.Black
        LabelL3.ForeColor = Color.Gold
        LabelL1.Cursor = Cursors.Hand
        LabelL2.Cursor = Cursors.Hand
        LabelL3.Cursor = Cursors.Default
        PanelL1.Visible = False
        PanelL2.Visible = False
        PanelL3.Visible = True
    End Sub
End Class
