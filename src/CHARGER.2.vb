' Acts as a tab strip where each button charges a fixed cost against Form1's shared traffic
' counter and then switches which panel is shown. Every handler follows the same order: subtract
' 250, refresh Form1's traffic label, call Form1.upatcha.uppa, set the buttons' enabled states and
' the panels' visibility, write the tab name to LabelPA, call Form1.bar, and return focus to
' Form1.ButtonSelect. The clicked button is disabled, so the active tab can't be charged again
' until another tab is chosen. The counter lives on Form1, so its value carries across tab
' switches.
Partial Public Class CHARGER
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each button pairs with the panel of the same suffix; after any handler runs, one button is
    ''' disabled and only its panel is visible.
    ''' </summary>
    Friend WithEvents ButtonAA As System.Windows.Forms.Button
    Friend WithEvents ButtonT1 As System.Windows.Forms.Button
    Friend WithEvents ButtonT2 As System.Windows.Forms.Button
    Friend WithEvents ButtonT3 As System.Windows.Forms.Button
    Friend WithEvents ButtonSET As System.Windows.Forms.Button
    Friend WithEvents PanelSET As System.Windows.Forms.Panel
    Friend WithEvents PanelAA As System.Windows.Forms.Panel
    Friend WithEvents LabelPA As System.Windows.Forms.Label
    Friend WithEvents PanelT1 As System.Windows.Forms.Panel
    Friend WithEvents PanelT2 As System.Windows.Forms.Panel

    Private Sub ButtonT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonT1.Click
        ' Each switch costs 250 whatever the current value; for example 300 becomes 50, and a
        ' further switch gives -200.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' uppa runs after the counter is reduced, so it sees the new value.
        Form1.upatcha.uppa()
        ButtonAA.Enabled = True
        ButtonT1.Enabled = False
        ButtonT2.Enabled = True
        ButtonT3.Enabled = True
        ButtonSET.Enabled = True
        PanelAA.Visible = False
        PanelT1.Visible = True
        PanelT2.Visible = False
        PanelT3.Visible = False
        PanelSET.Visible = False
        LabelPA.Text = "T1"
        Form1.bar()
        ' Moves keyboard focus to Form1's ButtonSelect, away from the button this handler just
        ' disabled.
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonT2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonAA.Enabled = True
        ButtonT1.Enabled = True
        ButtonT2.Enabled = False
        ButtonT3.Enabled = True
        ButtonSET.Enabled = True
        PanelAA.Visible = False
        PanelT1.Visible = False
        PanelT2.Visible = True
        PanelT3.Visible = False
        PanelSET.Visible = False
        LabelPA.Text = "T2"
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonT3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonAA.Enabled = True
        ButtonT1.Enabled = True
        ButtonT2.Enabled = True
        ButtonT3.Enabled = False
        ButtonSET.Enabled = True
        PanelAA.Visible = False
        PanelT1.Visible = False
        PanelT2.Visible = False
        PanelT3.Visible = True
        PanelSET.Visible = False
        LabelPA.Text = "T3"
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonSET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSET.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonAA.Enabled = True
        ButtonT1.Enabled = True
        ButtonT2.Enabled = True
        ButtonT3.Enabled = True
        ButtonSET.Enabled = False
        PanelAA.Visible = False
        PanelT1.Visible = False
        PanelT2.Visible = False
        PanelT3.Visible = False
        PanelSET.Visible = True
        LabelPA.Text = "SET"
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

End Class
