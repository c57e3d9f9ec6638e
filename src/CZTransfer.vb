' Lets the user switch between three panels (PanelQuarz, PanelTreue, PanelDrops), and hands
' Form1's middle screen back to welretroeve. Each switch takes 250.0 from Form1's shared traffic
' value. Every switch handler runs the same steps in order: take and show the traffic, call
' upatcha.uppa, and enable only the other two buttons. It then shows its own panel, calls
' Form1.bar and moves focus to ButtonSelect.
Partial Public Class CZTransfer
    Inherits System.Windows.Forms.UserControl

    Private Sub ButtonQuarz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuarz.Click
        With Form1
            .traffic = .traffic - 250.0
            ' The Double is converted to text on assignment, so a traffic of 1000.0 shows 750
            ' after one switch.
            .LabelTraffic1.Text = .traffic
            .upatcha.uppa()
            ' The button for the panel now shown is disabled, so that panel cannot be charged
            ' again until another panel is chosen.
            ButtonQuarz.Enabled = False
            ButtonTreue.Enabled = True
            ButtonDrop.Enabled = True

            PanelQuarz.Visible = True
            PanelTreue.Visible = False
            PanelDrops.Visible = False
            Form1.bar()
            ButtonSelect.Select()
        End With
    End Sub


    Private Sub ButtonTreue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTreue.Click
        With Form1
            .traffic = .traffic - 250.0
            .LabelTraffic1.Text = .traffic
            .upatcha.uppa()
            ButtonQuarz.Enabled = True
            ButtonTreue.Enabled = False
            ButtonDrop.Enabled = True


            PanelQuarz.Visible = False
            PanelTreue.Visible = True
            PanelDrops.Visible = False
            Form1.bar()
            ButtonSelect.Select()
        End With
    End Sub

    Private Sub ButtonDrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrop.Click
        With Form1
            .traffic = .traffic - 250.0
            .LabelTraffic1.Text = .traffic
            .upatcha.uppa()
            ButtonQuarz.Enabled = True
            ButtonTreue.Enabled = True
            ButtonDrop.Enabled = False

            PanelQuarz.Visible = False
            PanelTreue.Visible = False
            PanelDrops.Visible = True
            Form1.bar()
            ButtonSelect.Select()
        End With
    End Sub

    Private Sub Buttonevent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonevent.Click
        With Form1
            ' Clear only detaches the controls without disposing them, so the same welretroeve
            ' instance comes back with its state intact.
            .MiddleScreen.Controls.Clear()
            ' Adding after Clear leaves welretroeve as the only control on MiddleScreen.
            .MiddleScreen.Controls.Add(.welretroeve)
            Form1.bar()
            .czte = False
        End With
    End Sub

End Class
