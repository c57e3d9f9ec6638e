''' <summary>
''' Runs a step-by-step start wizard in which the step buttons show one of four panels at a time,
''' the first name entered is copied into Form1, and one of five package buttons sets besteller and
''' enables the step 4 button. Button14 works in two phases: its first click starts Timer1, which
''' animates a progress bar to 100% and then flips aktualisieren. Its next click calls aktualli,
''' which writes the chosen package's values into Form1, enables Form1's buttons, shows upatcha in
''' the middle screen, calls Form1's update routines and starts zeiti's timers.
''' </summary>
Public Class STARTLOAD
    ''' <summary>
    ''' Holds 0 until a package button is clicked, then 1 to 5; aktualli writes package values only
    ''' for 1 to 5, so any other value leaves Form1's figures unchanged while its buttons are still
    ''' enabled.
    ''' </summary>
    Public besteller As Integer
    ''' <summary>
    ''' Stays True until the progress animation reaches 100%, so Button14 starts the timer on its
    ''' first use and calls aktualli on later clicks.
    ''' </summary>
    Public aktualisieren As Boolean = True
    ''' <summary>
    ''' Counts Timer1 ticks and is never reset here, so the progress animation runs only once.
    ''' </summary>
    Public timera1 As Integer


    Private Sub STARTLOAD_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Every step button sets all four panels, so exactly one step is visible after any click.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Schritt 2 Click
        PanelSchritt1.Visible = False
        Panelschritt2.Visible = True
        PanelSchritt3.Visible = False
        PanelSchritt4.Visible = False
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        'schritt 3 click
        Form1.accountname = TextBox1.Text
        PanelSchritt1.Visible = False
        Panelschritt2.Visible = False
        PanelSchritt3.Visible = True
        PanelSchritt4.Visible = False
        Label8.Text = "Hallo " & Form1.accountname & "!" & vbCrLf & "Gib hier deine Bestellung ein!" & vbCrLf & "Nehme jetzt die Superzulage!"
        Form1.starter.Label8.Text = "NAME: " & Form1.accountname
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' schritt 4 click
        PanelSchritt1.Visible = False
        Panelschritt2.Visible = False
        PanelSchritt3.Visible = False
        PanelSchritt4.Visible = True
    End Sub

    ''' <summary>
    ''' Each of the five package buttons checks only its own box, stores its number in besteller and
    ''' enables Button7, so step 4 opens only after a package is chosen; choosing again simply
    ''' overwrites the earlier choice.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        CheckBox1.CheckState = CheckState.Checked
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox4.CheckState = CheckState.Unchecked
        CheckBox5.CheckState = CheckState.Unchecked
        besteller = 1
        Button7.Enabled = True
        Button13.Select()
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox2.CheckState = CheckState.Checked
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox4.CheckState = CheckState.Unchecked
        CheckBox5.CheckState = CheckState.Unchecked
        besteller = 2
        Button7.Enabled = True
        Button13.Select()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox3.CheckState = CheckState.Checked
        CheckBox4.CheckState = CheckState.Unchecked
        CheckBox5.CheckState = CheckState.Unchecked
        besteller = 3
        Button7.Enabled = True
        Button13.Select()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox4.CheckState = CheckState.Checked
        CheckBox5.CheckState = CheckState.Unchecked
        besteller = 4
        Button7.Enabled = True
        Button13.Select()
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        CheckBox1.CheckState = CheckState.Unchecked
        CheckBox2.CheckState = CheckState.Unchecked
        CheckBox3.CheckState = CheckState.Unchecked
        CheckBox4.CheckState = CheckState.Unchecked
        CheckBox5.CheckState = CheckState.Checked
        besteller = 5
        Button7.Enabled = True
        Button13.Select()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        ' The three checks read aktualisieren in one click; Timer1 cannot change it during this
        ' handler, so each click takes exactly one path.
        If aktualisieren = True Then Timer1.Enabled = True
        If aktualisieren = True Then Button14.Enabled = False
        If aktualisieren = False Then aktualli()
    End Sub

    ''' <summary>
    ''' Equality tests fire each stage once: ticks 20, 50, 76 and 100 widen PictureBox2 to 180, 360,
    ''' 580 and 782 pixels with labels 23%, 46%, 74% and 100%. At tick 100 the timer stops and
    ''' Button14 is re-enabled for the apply step.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        timera1 = timera1 + 1

        If timera1 = 20 Then
            PictureBox2.Size = New Size(180, 36)
            Label45.Text = "23%"
        End If
        If timera1 = 50 Then
            PictureBox2.Size = New Size(360, 36)
            Label45.Text = "46%"
        End If
        If timera1 = 76 Then
            PictureBox2.Size = New Size(580, 36)
            Label45.Text = "74%"
        End If
        If timera1 = 100 Then
            PictureBox2.Size = New Size(782, 36)
            Label45.Text = "100%"
            Timer1.Enabled = False
            Button14.Enabled = True
            Button14.Text = "Aktualisieren"
            aktualisieren = False
        End If
        ' Focus moves to Button13 on every tick, not only at a stage.
        Button13.Select()
    End Sub

    ''' <summary>
    ''' Each package writes the same eight Form1 fields; for example besteller 3 gives cz 40000 and
    ''' traffic 6000000, and the two labels show these numbers converted to text.
    ''' </summary>
    Sub aktualli()
        If besteller = 1 Then
            Form1.cz = 7000
            Form1.LabelCZ1.Text = Form1.cz
            Form1.traffic = 1000000
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.euryp = 70
            Form1.eypom = 7
            Form1.treue = 50
            Form1.quarz = 20
            Form1.starter.Label9.Text = "BESTELLUNG: S PAKET"
        End If
        If besteller = 2 Then
            Form1.cz = 18000
            Form1.LabelCZ1.Text = Form1.cz
            Form1.traffic = 2200000
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.euryp = 180
            Form1.eypom = 18
            Form1.treue = 110
            Form1.quarz = 50
            Form1.starter.Label9.Text = "BESTELLUNG: M PAKET"
        End If
        If besteller = 3 Then
            Form1.cz = 40000
            Form1.LabelCZ1.Text = Form1.cz
            Form1.traffic = 6000000
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.euryp = 400
            Form1.eypom = 40
            Form1.treue = 300
            Form1.quarz = 100
            Form1.starter.Label9.Text = "BESTELLUNG: L PAKET"
        End If
        If besteller = 4 Then
            Form1.cz = 81000
            Form1.LabelCZ1.Text = Form1.cz
            Form1.traffic = 13000000
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.euryp = 810
            Form1.eypom = 81
            Form1.treue = 650
            Form1.quarz = 180
            Form1.starter.Label9.Text = "BESTELLUNG: XL PAKET"
        End If
        If besteller = 5 Then
            Form1.cz = 150000
            Form1.LabelCZ1.Text = Form1.cz
            Form1.traffic = 28000000
            Form1.LabelTraffic1.Text = Form1.traffic
            Form1.euryp = 1500
            Form1.eypom = 150
            Form1.treue = 1400
            Form1.quarz = 340
            Form1.starter.Label9.Text = "BESTELLUNG: XXL PAKET"
        End If

        ' These buttons are enabled whatever besteller holds, including when no package was
        ' chosen.
        Form1.ButtonStart.Enabled = True
        Form1.ButtonNEWS.Enabled = True
        Form1.ButtonWEB.Enabled = True
        Form1.ButtonBANK.Enabled = True
        Form1.ButtonCYDATO.Enabled = True
        Form1.ButtonFORUM.Enabled = True
        Form1.ButtonSPIELE.Enabled = True
        Form1.ButtonSHOP.Enabled = True
        Form1.ButtonCIV.Enabled = True
        Form1.ButtonLABOR.Enabled = True
        Form1.ButtonZEIT.Enabled = True
        Form1.ButtonRANG.Enabled = True
        Form1.ButtonVIP.Enabled = True
        Form1.ButtonEMAIL.Enabled = True
        Form1.ButtonCZFL.Enabled = True
        Form1.ButtonBBU.Enabled = True
        Form1.ButtonPORN.Enabled = True
        Form1.ButtonALIEN.Enabled = True
        Form1.ButtonUP.Enabled = True
        Form1.ButtonCHAT.Enabled = True
        Form1.ButtonWI.Enabled = True
        Form1.ButtonCZCharger.Enabled = True
        Form1.ButtonCTE.Enabled = True
        Form1.ButtonRadioSS.Enabled = True
        Form1.ButtonRadiochannels.Enabled = True
        Form1.ButtonSP.Enabled = True
        Form1.ButtonMODE.Enabled = True


        ' The middle screen is emptied so upatcha becomes its only control; ButtonUP, enabled just
        ' above, is disabled again while that view is showing.
        Form1.MiddleScreen.Controls.Clear()
        Form1.MiddleScreen.Controls.Add(Form1.upatcha)
        Form1.ButtonUP.Enabled = False

        ' These routines run only after the package values are written, so any of them that read
        ' cz, traffic, euryp, eypom, treue or quarz see the new package.
        Form1.welretrotransfer.Eypombass()
        Form1.eurypomaktu()
        Form1.upatcha.uppa()
        Form1.laseplassa()
        Form1.czbassa()
        Form1.banka.machtbassa()
        Form1.banka.endbassa()
        Form1.cydatos.cydatobassa()
        Form1.czfls.lifebassa()
        Form1.civs.civscivbassa()
        Form1.bbus.eurypbbubassa()
        Form1.banka.bigsellbassa()
        Form1.shopi.jokerbassa()

        ' zeiti's timers start last, after all values and views are in place.
        Form1.zeiti.Timer1.Enabled = True
        Form1.zeiti.Timer2.Enabled = True
    End Sub

End Class
