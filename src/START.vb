''' <summary>
''' A form with five tab-like buttons and three donation buttons, all working on state held in
''' Form1's default instance. Every click takes 250 from Form1.traffic, writes the new value to
''' Form1.LabelTraffic1 and then calls Form1.bar(). Each of the five buttons shows only its own
''' panel, disables itself and re-enables the other four. The donation buttons each take a fixed
''' amount from Form1.cz, add it both to this form's spender total and to Form1.czspende, and call
''' Form1.czbassa(). Focus always ends on ButtonSelect.
''' </summary>
Public Class START

    ''' <summary>
    ''' Running donation total for this form instance only, kept apart from Form1.czspende; it is
    ''' shown in Labelgespendet.
    ''' </summary>
    Public spender As Double

    Private Sub START_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Example: traffic 1000 becomes 750, and the label then shows 750 through the implicit
        ' number-to-string conversion.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' The pressed button stays disabled until another tab is chosen, so showing the same panel
        ' again cannot cost a second 250.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True

        ' Exactly one of the five panels is visible after each tab click.
        PanelSTART1.Visible = True
        PanelSTART2.Visible = False
        PanelSTART3.Visible = False
        PanelSTART4.Visible = False
        PanelSTART5.Visible = False
        ' Form1.bar() is called after traffic is lowered, so it sees the new value.
        Form1.bar()
        ButtonSelect.Select()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True

        PanelSTART1.Visible = False
        PanelSTART2.Visible = True
        PanelSTART3.Visible = False
        PanelSTART4.Visible = False
        PanelSTART5.Visible = False
        Form1.bar()
        ButtonSelect.Select()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = False
        Button4.Enabled = True
        Button5.Enabled = True

        PanelSTART1.Visible = False
        PanelSTART2.Visible = False
        PanelSTART3.Visible = True
        PanelSTART4.Visible = False
        PanelSTART5.Visible = False
        Form1.bar()
        ButtonSelect.Select()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = False
        Button5.Enabled = True

        PanelSTART1.Visible = False
        PanelSTART2.Visible = False
        PanelSTART3.Visible = False
        PanelSTART4.Visible = True
        PanelSTART5.Visible = False
        Form1.bar()
        ButtonSelect.Select()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = False

        PanelSTART1.Visible = False
        PanelSTART2.Visible = False
        PanelSTART3.Visible = False
        PanelSTART4.Visible = False
        PanelSTART5.Visible = True
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonSPENDE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSPENDE1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' Example: with cz at 300 and spender at 0, cz becomes 200, spender becomes 100 and the
        ' label reads "Gespendet: 100 CZ".
        Form1.cz = Form1.cz - 100
        spender = spender + 100
        Labelgespendet.Text = "Gespendet: " & spender & " CZ"
        Form1.bar()
        ' czbassa runs after cz is lowered but before czspende is raised, so anything it reads
        ' from czspende is still the previous total.
        Form1.czbassa()
        Form1.czspende = Form1.czspende + 100
        ButtonSelect.Select()
    End Sub
    Private Sub ButtonSPENDE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSPENDE2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' Same steps as the 100 donation, with 200 taken from cz and added to both totals.
        Form1.cz = Form1.cz - 200
        spender = spender + 200
        Labelgespendet.Text = "Gespendet: " & spender & " CZ"
        Form1.bar()
        Form1.czbassa()
        Form1.czspende = Form1.czspende + 200
        ButtonSelect.Select()
    End Sub
    Private Sub ButtonSPENDE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSPENDE3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        ' Same steps again, with 500; this is the largest fixed amount offered.
        Form1.cz = Form1.cz - 500
        spender = spender + 500
        Labelgespendet.Text = "Gespendet: " & spender & " CZ"
        Form1.bar()
        Form1.czbassa()
        Form1.czspende = Form1.czspende + 500
        ButtonSelect.Select()
    End Sub
End Class
