' A WinForms user control whose click handler takes 250 from the traffic value on the default
' Form1 instance and switches this control into its "AA" mode. The handler reaches Form1 through
' My.Forms, so the balance, its label, and the upatcha, bar and ButtonSelect members all belong to
' that shared form. The mode buttons and panels work as one exclusive selector: the chosen mode's
' button is disabled and its panel shown, while the others are enabled and hidden. The handler
' updates the balance first, then the selector, and then calls back into Form1.
Partial Public Class CHARGER
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These controls are declared WithEvents so that a Handles clause in this class can bind to
    ''' their events.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelT3 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox

    Private Sub ButtonAA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAA.Click
        ' The subtraction has no lower bound, so a balance of 400 becomes 150 and a balance of 100
        ' becomes -150.
        My.Forms.Form1.traffic -= 250
        ' The label is set right after the deduction so it shows the new balance before any later
        ' call reads it. The number is formatted with the current culture.
        My.Forms.Form1.LabelTraffic1.Text = My.Forms.Form1.traffic
        ' uppa runs only after traffic and LabelTraffic1 already hold the reduced value.
        My.Forms.Form1.upatcha.uppa()
        ' Disabling the AA button marks AA as the current mode. It also blocks a second click, and
        ' with it a second 250 deduction, until something enables the button again.
        ButtonAA.Enabled = False
        ' The other four mode buttons are enabled so the user can leave AA for T1, T2, T3 or SET.
        ButtonT1.Enabled = True
        ButtonT2.Enabled = True
        ButtonT3.Enabled = True
        ButtonSET.Enabled = True
        ' After this block exactly one of the five panels is visible. PanelAA is shown and the T1,
        ' T2, T3 and SET panels are hidden, which matches the button states set just above.
        PanelAA.Visible = True
        PanelT1.Visible = False
        PanelT2.Visible = False
        PanelT3.Visible = False
        PanelSET.Visible = False
        ' LabelPA shows the active mode as the text "AA".
        LabelPA.Text = "AA"
        ' bar is called after the buttons, panels and LabelPA are set, so it runs with this
        ' control already in the AA state.
        My.Forms.Form1.bar()
        ' Focus moves to Form1's ButtonSelect as the final step, after ButtonAA has been disabled,
        ' so keyboard input goes to that button once the click is handled.
        My.Forms.Form1.ButtonSelect.Select()
    End Sub
End Class
