Partial Class CIV
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonSCIV = New System.Windows.Forms.Button
        Me.ButtonCIV = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelCIV = New System.Windows.Forms.Panel
        Me.PanelCSPORTCIV = New System.Windows.Forms.Panel
        Me.PanelCSCIV3 = New System.Windows.Forms.Panel
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.ButtonCS5CIV70 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.ButtonCS5CIV50 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.LabelCS5CIV70 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.LabelCS5CIV50 = New System.Windows.Forms.Label
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.LabelCS5CIV = New System.Windows.Forms.Label
        Me.ButtonCS5CIV30 = New System.Windows.Forms.Button
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.LabelCS5CIV30 = New System.Windows.Forms.Label
        Me.PanelCSCIV1 = New System.Windows.Forms.Panel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.ButtonCS2CIV70 = New System.Windows.Forms.Button
        Me.ButtonCS2CIV50 = New System.Windows.Forms.Button
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.LabelCS2CIV70 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.LabelCS2CIV50 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.LabelCS2CIV = New System.Windows.Forms.Label
        Me.ButtonCS2CIV30 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.LabelCS2CIV30 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.ButtonCS1CIV70 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.ButtonCS1CIV50 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.LabelCS1CIV70 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.LabelCS1CIV50 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.LabelCS1CIV = New System.Windows.Forms.Label
        Me.ButtonCS1CIV30 = New System.Windows.Forms.Button
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.LabelCS1CIV30 = New System.Windows.Forms.Label
        Me.PanelCSCIV2 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.ButtonCS4CIV70 = New System.Windows.Forms.Button
        Me.ButtonCS4CIV50 = New System.Windows.Forms.Button
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.LabelCS4CIV70 = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.LabelCS4CIV50 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.LabelCS4CIV = New System.Windows.Forms.Label
        Me.ButtonCS4CIV30 = New System.Windows.Forms.Button
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.LabelCS4CIV30 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.ButtonCS3CIV70 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.ButtonCS3CIV50 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.LabelCS3CIV70 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.LabelCS3CIV50 = New System.Windows.Forms.Label
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.LabelCS3CIV = New System.Windows.Forms.Label
        Me.ButtonCS3CIV30 = New System.Windows.Forms.Button
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.LabelCS3CIV30 = New System.Windows.Forms.Label
        Me.LabelBCSCIV3 = New System.Windows.Forms.Label
        Me.LabelBCSCIV2 = New System.Windows.Forms.Label
        Me.LabelBCSCIV1 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PanelGTCIV = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.ButtonOPZXT70CIV = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonOPZXT50CIV = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.LabelCIV70OPZXT = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.LabelCIV50OPZXT = New System.Windows.Forms.Label
        Me.Panel57 = New System.Windows.Forms.Panel
        Me.LabelGOPZXT = New System.Windows.Forms.Label
        Me.ButtonOPZXT30CIV = New System.Windows.Forms.Button
        Me.Panel66 = New System.Windows.Forms.Panel
        Me.LabelCIV30OPZXT = New System.Windows.Forms.Label
        Me.PanelJokerCIV = New System.Windows.Forms.Panel
        Me.PanelJCIV3 = New System.Windows.Forms.Panel
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.ButtonJ5CIV70 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.ButtonJ5CIV50 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.LabelCIV70J5 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel54 = New System.Windows.Forms.Panel
        Me.LabelCIV50J5 = New System.Windows.Forms.Label
        Me.Panel55 = New System.Windows.Forms.Panel
        Me.LabelJ5CIV = New System.Windows.Forms.Label
        Me.ButtonJ5CIV30 = New System.Windows.Forms.Button
        Me.Panel56 = New System.Windows.Forms.Panel
        Me.LabelCIV30J5 = New System.Windows.Forms.Label
        Me.PanelJCIV2 = New System.Windows.Forms.Panel
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.ButtonJ4CIV70 = New System.Windows.Forms.Button
        Me.ButtonJ4CIV50 = New System.Windows.Forms.Button
        Me.Panel58 = New System.Windows.Forms.Panel
        Me.LabelCIV70J4 = New System.Windows.Forms.Label
        Me.Panel59 = New System.Windows.Forms.Panel
        Me.LabelCIV50J4 = New System.Windows.Forms.Label
        Me.Panel60 = New System.Windows.Forms.Panel
        Me.LabelJ4CIV = New System.Windows.Forms.Label
        Me.ButtonJ4CIV30 = New System.Windows.Forms.Button
        Me.Panel61 = New System.Windows.Forms.Panel
        Me.LabelCIV30J4 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.ButtonJ3CIV70 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.ButtonJ3CIV50 = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Panel62 = New System.Windows.Forms.Panel
        Me.LabelCIV70J3 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panel63 = New System.Windows.Forms.Panel
        Me.LabelCIV50J3 = New System.Windows.Forms.Label
        Me.Panel64 = New System.Windows.Forms.Panel
        Me.LabelJ3CIV = New System.Windows.Forms.Label
        Me.ButtonJ3CIV30 = New System.Windows.Forms.Button
        Me.Panel65 = New System.Windows.Forms.Panel
        Me.LabelCIV30J3 = New System.Windows.Forms.Label
        Me.PanelJCIV1 = New System.Windows.Forms.Panel
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.LabelCIV30J1 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.ButtonJ1CIV30 = New System.Windows.Forms.Button
        Me.ButtonJ1CIV50 = New System.Windows.Forms.Button
        Me.ButtonJ1CIV70 = New System.Windows.Forms.Button
        Me.ButtonJ2CIV30 = New System.Windows.Forms.Button
        Me.ButtonJ2CIV50 = New System.Windows.Forms.Button
        Me.ButtonJ2CIV70 = New System.Windows.Forms.Button
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.LabelCIV70J2 = New System.Windows.Forms.Label
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.LabelCIV50J2 = New System.Windows.Forms.Label
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.LabelJ2CIV = New System.Windows.Forms.Label
        Me.Panel47 = New System.Windows.Forms.Panel
        Me.LabelCIV30J2 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel48 = New System.Windows.Forms.Panel
        Me.LabelCIV70J1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel49 = New System.Windows.Forms.Panel
        Me.LabelCIV50J1 = New System.Windows.Forms.Label
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.LabelJ1CIV = New System.Windows.Forms.Label
        Me.LabelBJCIV3 = New System.Windows.Forms.Label
        Me.LabelBJCIV2 = New System.Windows.Forms.Label
        Me.LabelBJCIV1 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PanelCZMACHTEICIV = New System.Windows.Forms.Panel
        Me.ButtonLEICIV70 = New System.Windows.Forms.Button
        Me.ButtonLMACHTCIV70 = New System.Windows.Forms.Button
        Me.ButtonLEICIV50 = New System.Windows.Forms.Button
        Me.ButtonLMACHTCIV50 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.LabelLEICIV70 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.LabelLMACHTCIV70 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.LabelLEICIV50 = New System.Windows.Forms.Label
        Me.ButtonLEICIV30 = New System.Windows.Forms.Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.LabelLMACHTCIV50 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.LabelLEICIV30 = New System.Windows.Forms.Label
        Me.ButtonLMACHTCIV30 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.LabelLMACHTCIV30 = New System.Windows.Forms.Label
        Me.ButtonLCZCIV70 = New System.Windows.Forms.Button
        Me.ButtonLCZCIV50 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.LabelLCZCIV70 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.LabelLCZCIV50 = New System.Windows.Forms.Label
        Me.ButtonLCZCIV30 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.LabelLCZCIV30 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LabelEICIV = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabelMACHTCIV = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelCZCIV = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelSeller = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.Labelbigsellciv = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.ButtonSECIV701000000 = New System.Windows.Forms.Button
        Me.ButtonSECIV501000000 = New System.Windows.Forms.Button
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.LabelSECIV701000000 = New System.Windows.Forms.Label
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.LabelSECIV501000000 = New System.Windows.Forms.Label
        Me.ButtonSECIV301000000 = New System.Windows.Forms.Button
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.LabelSECIV301000000 = New System.Windows.Forms.Label
        Me.ButtonSECIV70100000 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtonSECIV50100000 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.LabelSECIV70100000 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.LabelSECIV50100000 = New System.Windows.Forms.Label
        Me.ButtonSECIV30100000 = New System.Windows.Forms.Button
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.LabelSECIV30100000 = New System.Windows.Forms.Label
        Me.ButtonSELLER = New System.Windows.Forms.Button
        Me.ButtonJOKERCIV = New System.Windows.Forms.Button
        Me.ButtonGTCIV = New System.Windows.Forms.Button
        Me.ButtonCSPORTCIV = New System.Windows.Forms.Button
        Me.ButtonCZMACHTEICIV = New System.Windows.Forms.Button
        Me.PanelSCIV = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.PanelCIV.SuspendLayout()
        Me.PanelCSPORTCIV.SuspendLayout()
        Me.PanelCSCIV3.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.PanelCSCIV1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.PanelCSCIV2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGTCIV.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel43.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.PanelJokerCIV.SuspendLayout()
        Me.PanelJCIV3.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.PanelJCIV2.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.PanelJCIV1.SuspendLayout()
        Me.Panel51.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCZMACHTEICIV.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSeller.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.ButtonSCIV)
        Me.Panel1.Controls.Add(Me.ButtonCIV)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1360, 81)
        Me.Panel1.TabIndex = 0
        '
        'ButtonSCIV
        '
        Me.ButtonSCIV.Location = New System.Drawing.Point(303, 20)
        Me.ButtonSCIV.Name = "ButtonSCIV"
        Me.ButtonSCIV.Size = New System.Drawing.Size(102, 44)
        Me.ButtonSCIV.TabIndex = 2
        Me.ButtonSCIV.TabStop = False
        Me.ButtonSCIV.Text = "SCIV"
        Me.ButtonSCIV.UseVisualStyleBackColor = True
        '
        'ButtonCIV
        '
        Me.ButtonCIV.Enabled = False
        Me.ButtonCIV.Location = New System.Drawing.Point(179, 20)
        Me.ButtonCIV.Name = "ButtonCIV"
        Me.ButtonCIV.Size = New System.Drawing.Size(102, 44)
        Me.ButtonCIV.TabIndex = 1
        Me.ButtonCIV.TabStop = False
        Me.ButtonCIV.Text = "CIV"
        Me.ButtonCIV.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 73)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CIV"
        '
        'PanelCIV
        '
        Me.PanelCIV.Controls.Add(Me.PanelCSPORTCIV)
        Me.PanelCIV.Controls.Add(Me.PanelGTCIV)
        Me.PanelCIV.Controls.Add(Me.PanelJokerCIV)
        Me.PanelCIV.Controls.Add(Me.PanelCZMACHTEICIV)
        Me.PanelCIV.Controls.Add(Me.PanelSeller)
        Me.PanelCIV.Controls.Add(Me.ButtonSELLER)
        Me.PanelCIV.Controls.Add(Me.ButtonJOKERCIV)
        Me.PanelCIV.Controls.Add(Me.ButtonGTCIV)
        Me.PanelCIV.Controls.Add(Me.ButtonCSPORTCIV)
        Me.PanelCIV.Controls.Add(Me.ButtonCZMACHTEICIV)
        Me.PanelCIV.Location = New System.Drawing.Point(0, 81)
        Me.PanelCIV.Name = "PanelCIV"
        Me.PanelCIV.Size = New System.Drawing.Size(1360, 573)
        Me.PanelCIV.TabIndex = 1
        '
        'PanelCSPORTCIV
        '
        Me.PanelCSPORTCIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCSPORTCIV.Controls.Add(Me.PanelCSCIV2)
        Me.PanelCSPORTCIV.Controls.Add(Me.PanelCSCIV3)
        Me.PanelCSPORTCIV.Controls.Add(Me.PanelCSCIV1)
        Me.PanelCSPORTCIV.Controls.Add(Me.LabelBCSCIV3)
        Me.PanelCSPORTCIV.Controls.Add(Me.LabelBCSCIV2)
        Me.PanelCSPORTCIV.Controls.Add(Me.LabelBCSCIV1)
        Me.PanelCSPORTCIV.Controls.Add(Me.PictureBox6)
        Me.PanelCSPORTCIV.Location = New System.Drawing.Point(47, 71)
        Me.PanelCSPORTCIV.Name = "PanelCSPORTCIV"
        Me.PanelCSPORTCIV.Size = New System.Drawing.Size(1252, 457)
        Me.PanelCSPORTCIV.TabIndex = 0
        Me.PanelCSPORTCIV.Visible = False
        '
        'PanelCSCIV3
        '
        Me.PanelCSCIV3.Controls.Add(Me.PictureBox10)
        Me.PanelCSCIV3.Controls.Add(Me.ButtonCS5CIV70)
        Me.PanelCSCIV3.Controls.Add(Me.Label31)
        Me.PanelCSCIV3.Controls.Add(Me.ButtonCS5CIV50)
        Me.PanelCSCIV3.Controls.Add(Me.Label32)
        Me.PanelCSCIV3.Controls.Add(Me.Panel36)
        Me.PanelCSCIV3.Controls.Add(Me.Label34)
        Me.PanelCSCIV3.Controls.Add(Me.Panel37)
        Me.PanelCSCIV3.Controls.Add(Me.Panel38)
        Me.PanelCSCIV3.Controls.Add(Me.ButtonCS5CIV30)
        Me.PanelCSCIV3.Controls.Add(Me.Panel39)
        Me.PanelCSCIV3.Location = New System.Drawing.Point(14, 30)
        Me.PanelCSCIV3.Name = "PanelCSCIV3"
        Me.PanelCSCIV3.Size = New System.Drawing.Size(1213, 414)
        Me.PanelCSCIV3.TabIndex = 30
        Me.PanelCSCIV3.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.CZ21cs5
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox10.TabIndex = 13
        Me.PictureBox10.TabStop = False
        '
        'ButtonCS5CIV70
        '
        Me.ButtonCS5CIV70.Location = New System.Drawing.Point(964, 204)
        Me.ButtonCS5CIV70.Name = "ButtonCS5CIV70"
        Me.ButtonCS5CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS5CIV70.TabIndex = 22
        Me.ButtonCS5CIV70.Text = "1 x 100 Tickets für 35000 CZ Kaufen"
        Me.ButtonCS5CIV70.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label31.Location = New System.Drawing.Point(353, 30)
        Me.Label31.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(200, 84)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonCS5CIV50
        '
        Me.ButtonCS5CIV50.Location = New System.Drawing.Point(667, 204)
        Me.ButtonCS5CIV50.Name = "ButtonCS5CIV50"
        Me.ButtonCS5CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS5CIV50.TabIndex = 23
        Me.ButtonCS5CIV50.Text = "1 x 100 Tickets für 25000 CZ Kaufen"
        Me.ButtonCS5CIV50.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label32.Location = New System.Drawing.Point(668, 30)
        Me.Label32.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(200, 84)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel36.Controls.Add(Me.LabelCS5CIV70)
        Me.Panel36.Location = New System.Drawing.Point(1014, 149)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(100, 42)
        Me.Panel36.TabIndex = 20
        '
        'LabelCS5CIV70
        '
        Me.LabelCS5CIV70.AutoSize = True
        Me.LabelCS5CIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS5CIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS5CIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS5CIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS5CIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS5CIV70.Name = "LabelCS5CIV70"
        Me.LabelCS5CIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS5CIV70.TabIndex = 6
        Me.LabelCS5CIV70.Text = "0"
        Me.LabelCS5CIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label34.Location = New System.Drawing.Point(964, 30)
        Me.Label34.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(200, 84)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel37.Controls.Add(Me.LabelCS5CIV50)
        Me.Panel37.Location = New System.Drawing.Point(717, 149)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(100, 42)
        Me.Panel37.TabIndex = 21
        '
        'LabelCS5CIV50
        '
        Me.LabelCS5CIV50.AutoSize = True
        Me.LabelCS5CIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS5CIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS5CIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS5CIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS5CIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS5CIV50.Name = "LabelCS5CIV50"
        Me.LabelCS5CIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS5CIV50.TabIndex = 6
        Me.LabelCS5CIV50.Text = "0"
        Me.LabelCS5CIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel38.Controls.Add(Me.LabelCS5CIV)
        Me.Panel38.Location = New System.Drawing.Point(130, 171)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(164, 42)
        Me.Panel38.TabIndex = 17
        '
        'LabelCS5CIV
        '
        Me.LabelCS5CIV.AutoSize = True
        Me.LabelCS5CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelCS5CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS5CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS5CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelCS5CIV.Name = "LabelCS5CIV"
        Me.LabelCS5CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelCS5CIV.TabIndex = 6
        Me.LabelCS5CIV.Text = "0"
        Me.LabelCS5CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonCS5CIV30
        '
        Me.ButtonCS5CIV30.Location = New System.Drawing.Point(350, 204)
        Me.ButtonCS5CIV30.Name = "ButtonCS5CIV30"
        Me.ButtonCS5CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS5CIV30.TabIndex = 19
        Me.ButtonCS5CIV30.Text = "1 x 100 Tickets für 15000 CZ Kaufen"
        Me.ButtonCS5CIV30.UseVisualStyleBackColor = True
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel39.Controls.Add(Me.LabelCS5CIV30)
        Me.Panel39.Location = New System.Drawing.Point(400, 149)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(100, 42)
        Me.Panel39.TabIndex = 18
        '
        'LabelCS5CIV30
        '
        Me.LabelCS5CIV30.AutoSize = True
        Me.LabelCS5CIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS5CIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS5CIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS5CIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS5CIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS5CIV30.Name = "LabelCS5CIV30"
        Me.LabelCS5CIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS5CIV30.TabIndex = 6
        Me.LabelCS5CIV30.Text = "0"
        Me.LabelCS5CIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelCSCIV1
        '
        Me.PanelCSCIV1.Controls.Add(Me.PictureBox5)
        Me.PanelCSCIV1.Controls.Add(Me.ButtonCS2CIV70)
        Me.PanelCSCIV1.Controls.Add(Me.ButtonCS2CIV50)
        Me.PanelCSCIV1.Controls.Add(Me.Panel19)
        Me.PanelCSCIV1.Controls.Add(Me.Panel20)
        Me.PanelCSCIV1.Controls.Add(Me.Panel21)
        Me.PanelCSCIV1.Controls.Add(Me.ButtonCS2CIV30)
        Me.PanelCSCIV1.Controls.Add(Me.Panel22)
        Me.PanelCSCIV1.Controls.Add(Me.PictureBox4)
        Me.PanelCSCIV1.Controls.Add(Me.ButtonCS1CIV70)
        Me.PanelCSCIV1.Controls.Add(Me.Label11)
        Me.PanelCSCIV1.Controls.Add(Me.ButtonCS1CIV50)
        Me.PanelCSCIV1.Controls.Add(Me.Label10)
        Me.PanelCSCIV1.Controls.Add(Me.Panel14)
        Me.PanelCSCIV1.Controls.Add(Me.Label9)
        Me.PanelCSCIV1.Controls.Add(Me.Panel15)
        Me.PanelCSCIV1.Controls.Add(Me.Panel17)
        Me.PanelCSCIV1.Controls.Add(Me.ButtonCS1CIV30)
        Me.PanelCSCIV1.Controls.Add(Me.Panel16)
        Me.PanelCSCIV1.Location = New System.Drawing.Point(14, 30)
        Me.PanelCSCIV1.Name = "PanelCSCIV1"
        Me.PanelCSCIV1.Size = New System.Drawing.Size(1213, 414)
        Me.PanelCSCIV1.TabIndex = 24
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.CZ21cs2
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(41, 281)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox5.TabIndex = 24
        Me.PictureBox5.TabStop = False
        '
        'ButtonCS2CIV70
        '
        Me.ButtonCS2CIV70.Location = New System.Drawing.Point(964, 326)
        Me.ButtonCS2CIV70.Name = "ButtonCS2CIV70"
        Me.ButtonCS2CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS2CIV70.TabIndex = 30
        Me.ButtonCS2CIV70.Text = "1 x 100 Tickets für 14000 CZ Kaufen"
        Me.ButtonCS2CIV70.UseVisualStyleBackColor = True
        '
        'ButtonCS2CIV50
        '
        Me.ButtonCS2CIV50.Location = New System.Drawing.Point(667, 326)
        Me.ButtonCS2CIV50.Name = "ButtonCS2CIV50"
        Me.ButtonCS2CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS2CIV50.TabIndex = 31
        Me.ButtonCS2CIV50.Text = "1 x 100 Tickets für 10000 CZ Kaufen"
        Me.ButtonCS2CIV50.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel19.Controls.Add(Me.LabelCS2CIV70)
        Me.Panel19.Location = New System.Drawing.Point(1014, 271)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(100, 42)
        Me.Panel19.TabIndex = 28
        '
        'LabelCS2CIV70
        '
        Me.LabelCS2CIV70.AutoSize = True
        Me.LabelCS2CIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS2CIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS2CIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS2CIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS2CIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS2CIV70.Name = "LabelCS2CIV70"
        Me.LabelCS2CIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS2CIV70.TabIndex = 6
        Me.LabelCS2CIV70.Text = "0"
        Me.LabelCS2CIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel20.Controls.Add(Me.LabelCS2CIV50)
        Me.Panel20.Location = New System.Drawing.Point(717, 271)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(100, 42)
        Me.Panel20.TabIndex = 29
        '
        'LabelCS2CIV50
        '
        Me.LabelCS2CIV50.AutoSize = True
        Me.LabelCS2CIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS2CIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS2CIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS2CIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS2CIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS2CIV50.Name = "LabelCS2CIV50"
        Me.LabelCS2CIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS2CIV50.TabIndex = 6
        Me.LabelCS2CIV50.Text = "0"
        Me.LabelCS2CIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel21.Controls.Add(Me.LabelCS2CIV)
        Me.Panel21.Location = New System.Drawing.Point(130, 293)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(164, 42)
        Me.Panel21.TabIndex = 25
        '
        'LabelCS2CIV
        '
        Me.LabelCS2CIV.AutoSize = True
        Me.LabelCS2CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelCS2CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS2CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS2CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelCS2CIV.Name = "LabelCS2CIV"
        Me.LabelCS2CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelCS2CIV.TabIndex = 6
        Me.LabelCS2CIV.Text = "0"
        Me.LabelCS2CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonCS2CIV30
        '
        Me.ButtonCS2CIV30.Location = New System.Drawing.Point(350, 326)
        Me.ButtonCS2CIV30.Name = "ButtonCS2CIV30"
        Me.ButtonCS2CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS2CIV30.TabIndex = 27
        Me.ButtonCS2CIV30.Text = "1 x 100 Tickets für 6000 CZ Kaufen"
        Me.ButtonCS2CIV30.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel22.Controls.Add(Me.LabelCS2CIV30)
        Me.Panel22.Location = New System.Drawing.Point(400, 271)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(100, 42)
        Me.Panel22.TabIndex = 26
        '
        'LabelCS2CIV30
        '
        Me.LabelCS2CIV30.AutoSize = True
        Me.LabelCS2CIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS2CIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS2CIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS2CIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS2CIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS2CIV30.Name = "LabelCS2CIV30"
        Me.LabelCS2CIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS2CIV30.TabIndex = 6
        Me.LabelCS2CIV30.Text = "0"
        Me.LabelCS2CIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.CZ21cs1
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox4.TabIndex = 13
        Me.PictureBox4.TabStop = False
        '
        'ButtonCS1CIV70
        '
        Me.ButtonCS1CIV70.Location = New System.Drawing.Point(964, 204)
        Me.ButtonCS1CIV70.Name = "ButtonCS1CIV70"
        Me.ButtonCS1CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS1CIV70.TabIndex = 22
        Me.ButtonCS1CIV70.Text = "1 x 100 Tickets für 7000 CZ Kaufen"
        Me.ButtonCS1CIV70.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label11.Location = New System.Drawing.Point(353, 30)
        Me.Label11.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 84)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonCS1CIV50
        '
        Me.ButtonCS1CIV50.Location = New System.Drawing.Point(667, 204)
        Me.ButtonCS1CIV50.Name = "ButtonCS1CIV50"
        Me.ButtonCS1CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS1CIV50.TabIndex = 23
        Me.ButtonCS1CIV50.Text = "1 x 100 Tickets für 5000 CZ Kaufen"
        Me.ButtonCS1CIV50.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label10.Location = New System.Drawing.Point(668, 30)
        Me.Label10.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 84)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel14.Controls.Add(Me.LabelCS1CIV70)
        Me.Panel14.Location = New System.Drawing.Point(1014, 149)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(100, 42)
        Me.Panel14.TabIndex = 20
        '
        'LabelCS1CIV70
        '
        Me.LabelCS1CIV70.AutoSize = True
        Me.LabelCS1CIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS1CIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS1CIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS1CIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS1CIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS1CIV70.Name = "LabelCS1CIV70"
        Me.LabelCS1CIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS1CIV70.TabIndex = 6
        Me.LabelCS1CIV70.Text = "0"
        Me.LabelCS1CIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label9.Location = New System.Drawing.Point(964, 30)
        Me.Label9.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 84)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel15.Controls.Add(Me.LabelCS1CIV50)
        Me.Panel15.Location = New System.Drawing.Point(717, 149)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(100, 42)
        Me.Panel15.TabIndex = 21
        '
        'LabelCS1CIV50
        '
        Me.LabelCS1CIV50.AutoSize = True
        Me.LabelCS1CIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS1CIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS1CIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS1CIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS1CIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS1CIV50.Name = "LabelCS1CIV50"
        Me.LabelCS1CIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS1CIV50.TabIndex = 6
        Me.LabelCS1CIV50.Text = "0"
        Me.LabelCS1CIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel17.Controls.Add(Me.LabelCS1CIV)
        Me.Panel17.Location = New System.Drawing.Point(130, 171)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(164, 42)
        Me.Panel17.TabIndex = 17
        '
        'LabelCS1CIV
        '
        Me.LabelCS1CIV.AutoSize = True
        Me.LabelCS1CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelCS1CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS1CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS1CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelCS1CIV.Name = "LabelCS1CIV"
        Me.LabelCS1CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelCS1CIV.TabIndex = 6
        Me.LabelCS1CIV.Text = "0"
        Me.LabelCS1CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonCS1CIV30
        '
        Me.ButtonCS1CIV30.Location = New System.Drawing.Point(350, 204)
        Me.ButtonCS1CIV30.Name = "ButtonCS1CIV30"
        Me.ButtonCS1CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS1CIV30.TabIndex = 19
        Me.ButtonCS1CIV30.Text = "1 x 100 Tickets für 3000 CZ Kaufen"
        Me.ButtonCS1CIV30.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel16.Controls.Add(Me.LabelCS1CIV30)
        Me.Panel16.Location = New System.Drawing.Point(400, 149)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(100, 42)
        Me.Panel16.TabIndex = 18
        '
        'LabelCS1CIV30
        '
        Me.LabelCS1CIV30.AutoSize = True
        Me.LabelCS1CIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS1CIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS1CIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS1CIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS1CIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS1CIV30.Name = "LabelCS1CIV30"
        Me.LabelCS1CIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS1CIV30.TabIndex = 6
        Me.LabelCS1CIV30.Text = "0"
        Me.LabelCS1CIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelCSCIV2
        '
        Me.PanelCSCIV2.Controls.Add(Me.PictureBox7)
        Me.PanelCSCIV2.Controls.Add(Me.ButtonCS4CIV70)
        Me.PanelCSCIV2.Controls.Add(Me.ButtonCS4CIV50)
        Me.PanelCSCIV2.Controls.Add(Me.Panel23)
        Me.PanelCSCIV2.Controls.Add(Me.Panel24)
        Me.PanelCSCIV2.Controls.Add(Me.Panel25)
        Me.PanelCSCIV2.Controls.Add(Me.ButtonCS4CIV30)
        Me.PanelCSCIV2.Controls.Add(Me.Panel26)
        Me.PanelCSCIV2.Controls.Add(Me.PictureBox8)
        Me.PanelCSCIV2.Controls.Add(Me.ButtonCS3CIV70)
        Me.PanelCSCIV2.Controls.Add(Me.Label20)
        Me.PanelCSCIV2.Controls.Add(Me.ButtonCS3CIV50)
        Me.PanelCSCIV2.Controls.Add(Me.Label21)
        Me.PanelCSCIV2.Controls.Add(Me.Panel27)
        Me.PanelCSCIV2.Controls.Add(Me.Label23)
        Me.PanelCSCIV2.Controls.Add(Me.Panel28)
        Me.PanelCSCIV2.Controls.Add(Me.Panel29)
        Me.PanelCSCIV2.Controls.Add(Me.ButtonCS3CIV30)
        Me.PanelCSCIV2.Controls.Add(Me.Panel30)
        Me.PanelCSCIV2.Location = New System.Drawing.Point(14, 30)
        Me.PanelCSCIV2.Name = "PanelCSCIV2"
        Me.PanelCSCIV2.Size = New System.Drawing.Size(1213, 414)
        Me.PanelCSCIV2.TabIndex = 29
        Me.PanelCSCIV2.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.CZ21cs4
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(41, 281)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox7.TabIndex = 24
        Me.PictureBox7.TabStop = False
        '
        'ButtonCS4CIV70
        '
        Me.ButtonCS4CIV70.Location = New System.Drawing.Point(964, 326)
        Me.ButtonCS4CIV70.Name = "ButtonCS4CIV70"
        Me.ButtonCS4CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS4CIV70.TabIndex = 30
        Me.ButtonCS4CIV70.Text = "1 x 100 Tickets für 28000 CZ Kaufen"
        Me.ButtonCS4CIV70.UseVisualStyleBackColor = True
        '
        'ButtonCS4CIV50
        '
        Me.ButtonCS4CIV50.Location = New System.Drawing.Point(667, 326)
        Me.ButtonCS4CIV50.Name = "ButtonCS4CIV50"
        Me.ButtonCS4CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS4CIV50.TabIndex = 31
        Me.ButtonCS4CIV50.Text = "1 x 100 Tickets für 20000 CZ Kaufen"
        Me.ButtonCS4CIV50.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel23.Controls.Add(Me.LabelCS4CIV70)
        Me.Panel23.Location = New System.Drawing.Point(1014, 271)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(100, 42)
        Me.Panel23.TabIndex = 28
        '
        'LabelCS4CIV70
        '
        Me.LabelCS4CIV70.AutoSize = True
        Me.LabelCS4CIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS4CIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS4CIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS4CIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS4CIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS4CIV70.Name = "LabelCS4CIV70"
        Me.LabelCS4CIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS4CIV70.TabIndex = 6
        Me.LabelCS4CIV70.Text = "0"
        Me.LabelCS4CIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel24.Controls.Add(Me.LabelCS4CIV50)
        Me.Panel24.Location = New System.Drawing.Point(717, 271)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(100, 42)
        Me.Panel24.TabIndex = 29
        '
        'LabelCS4CIV50
        '
        Me.LabelCS4CIV50.AutoSize = True
        Me.LabelCS4CIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS4CIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS4CIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS4CIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS4CIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS4CIV50.Name = "LabelCS4CIV50"
        Me.LabelCS4CIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS4CIV50.TabIndex = 6
        Me.LabelCS4CIV50.Text = "0"
        Me.LabelCS4CIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel25.Controls.Add(Me.LabelCS4CIV)
        Me.Panel25.Location = New System.Drawing.Point(130, 293)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(164, 42)
        Me.Panel25.TabIndex = 25
        '
        'LabelCS4CIV
        '
        Me.LabelCS4CIV.AutoSize = True
        Me.LabelCS4CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelCS4CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS4CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS4CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelCS4CIV.Name = "LabelCS4CIV"
        Me.LabelCS4CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelCS4CIV.TabIndex = 6
        Me.LabelCS4CIV.Text = "0"
        Me.LabelCS4CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonCS4CIV30
        '
        Me.ButtonCS4CIV30.Location = New System.Drawing.Point(350, 326)
        Me.ButtonCS4CIV30.Name = "ButtonCS4CIV30"
        Me.ButtonCS4CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS4CIV30.TabIndex = 27
        Me.ButtonCS4CIV30.Text = "1 x 100 Tickets für 12000 CZ Kaufen"
        Me.ButtonCS4CIV30.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel26.Controls.Add(Me.LabelCS4CIV30)
        Me.Panel26.Location = New System.Drawing.Point(400, 271)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(100, 42)
        Me.Panel26.TabIndex = 26
        '
        'LabelCS4CIV30
        '
        Me.LabelCS4CIV30.AutoSize = True
        Me.LabelCS4CIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS4CIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS4CIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS4CIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS4CIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS4CIV30.Name = "LabelCS4CIV30"
        Me.LabelCS4CIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS4CIV30.TabIndex = 6
        Me.LabelCS4CIV30.Text = "0"
        Me.LabelCS4CIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.CZ21cs3
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox8.TabIndex = 13
        Me.PictureBox8.TabStop = False
        '
        'ButtonCS3CIV70
        '
        Me.ButtonCS3CIV70.Location = New System.Drawing.Point(964, 204)
        Me.ButtonCS3CIV70.Name = "ButtonCS3CIV70"
        Me.ButtonCS3CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS3CIV70.TabIndex = 22
        Me.ButtonCS3CIV70.Text = "1 x 100 Tickets für 21000 CZ Kaufen"
        Me.ButtonCS3CIV70.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label20.Location = New System.Drawing.Point(353, 30)
        Me.Label20.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(200, 84)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonCS3CIV50
        '
        Me.ButtonCS3CIV50.Location = New System.Drawing.Point(667, 204)
        Me.ButtonCS3CIV50.Name = "ButtonCS3CIV50"
        Me.ButtonCS3CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS3CIV50.TabIndex = 23
        Me.ButtonCS3CIV50.Text = "1 x 100 Tickets für 15000 CZ Kaufen"
        Me.ButtonCS3CIV50.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label21.Location = New System.Drawing.Point(668, 30)
        Me.Label21.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 84)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel27.Controls.Add(Me.LabelCS3CIV70)
        Me.Panel27.Location = New System.Drawing.Point(1014, 149)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(100, 42)
        Me.Panel27.TabIndex = 20
        '
        'LabelCS3CIV70
        '
        Me.LabelCS3CIV70.AutoSize = True
        Me.LabelCS3CIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS3CIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS3CIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS3CIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS3CIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS3CIV70.Name = "LabelCS3CIV70"
        Me.LabelCS3CIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS3CIV70.TabIndex = 6
        Me.LabelCS3CIV70.Text = "0"
        Me.LabelCS3CIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label23.Location = New System.Drawing.Point(964, 30)
        Me.Label23.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(200, 84)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel28.Controls.Add(Me.LabelCS3CIV50)
        Me.Panel28.Location = New System.Drawing.Point(717, 149)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(100, 42)
        Me.Panel28.TabIndex = 21
        '
        'LabelCS3CIV50
        '
        Me.LabelCS3CIV50.AutoSize = True
        Me.LabelCS3CIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS3CIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS3CIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS3CIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS3CIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS3CIV50.Name = "LabelCS3CIV50"
        Me.LabelCS3CIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS3CIV50.TabIndex = 6
        Me.LabelCS3CIV50.Text = "0"
        Me.LabelCS3CIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel29.Controls.Add(Me.LabelCS3CIV)
        Me.Panel29.Location = New System.Drawing.Point(130, 171)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(164, 42)
        Me.Panel29.TabIndex = 17
        '
        'LabelCS3CIV
        '
        Me.LabelCS3CIV.AutoSize = True
        Me.LabelCS3CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelCS3CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS3CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS3CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelCS3CIV.Name = "LabelCS3CIV"
        Me.LabelCS3CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelCS3CIV.TabIndex = 6
        Me.LabelCS3CIV.Text = "0"
        Me.LabelCS3CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonCS3CIV30
        '
        Me.ButtonCS3CIV30.Location = New System.Drawing.Point(350, 204)
        Me.ButtonCS3CIV30.Name = "ButtonCS3CIV30"
        Me.ButtonCS3CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonCS3CIV30.TabIndex = 19
        Me.ButtonCS3CIV30.Text = "1 x 100 Tickets für 9000 CZ Kaufen"
        Me.ButtonCS3CIV30.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel30.Controls.Add(Me.LabelCS3CIV30)
        Me.Panel30.Location = New System.Drawing.Point(400, 149)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(100, 42)
        Me.Panel30.TabIndex = 18
        '
        'LabelCS3CIV30
        '
        Me.LabelCS3CIV30.AutoSize = True
        Me.LabelCS3CIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCS3CIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCS3CIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCS3CIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelCS3CIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCS3CIV30.Name = "LabelCS3CIV30"
        Me.LabelCS3CIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelCS3CIV30.TabIndex = 6
        Me.LabelCS3CIV30.Text = "0"
        Me.LabelCS3CIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBCSCIV3
        '
        Me.LabelBCSCIV3.AutoSize = True
        Me.LabelBCSCIV3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelBCSCIV3.Location = New System.Drawing.Point(51, 7)
        Me.LabelBCSCIV3.Name = "LabelBCSCIV3"
        Me.LabelBCSCIV3.Size = New System.Drawing.Size(13, 13)
        Me.LabelBCSCIV3.TabIndex = 28
        Me.LabelBCSCIV3.Text = "3"
        '
        'LabelBCSCIV2
        '
        Me.LabelBCSCIV2.AutoSize = True
        Me.LabelBCSCIV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelBCSCIV2.Location = New System.Drawing.Point(34, 7)
        Me.LabelBCSCIV2.Name = "LabelBCSCIV2"
        Me.LabelBCSCIV2.Size = New System.Drawing.Size(13, 13)
        Me.LabelBCSCIV2.TabIndex = 27
        Me.LabelBCSCIV2.Text = "2"
        '
        'LabelBCSCIV1
        '
        Me.LabelBCSCIV1.AutoSize = True
        Me.LabelBCSCIV1.ForeColor = System.Drawing.Color.Gold
        Me.LabelBCSCIV1.Location = New System.Drawing.Point(18, 7)
        Me.LabelBCSCIV1.Name = "LabelBCSCIV1"
        Me.LabelBCSCIV1.Size = New System.Drawing.Size(13, 13)
        Me.LabelBCSCIV1.TabIndex = 26
        Me.LabelBCSCIV1.Text = "1"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox6.Location = New System.Drawing.Point(17, 23)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 4)
        Me.PictureBox6.TabIndex = 25
        Me.PictureBox6.TabStop = False
        '
        'PanelGTCIV
        '
        Me.PanelGTCIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelGTCIV.Controls.Add(Me.Label25)
        Me.PanelGTCIV.Controls.Add(Me.PictureBox17)
        Me.PanelGTCIV.Controls.Add(Me.ButtonOPZXT70CIV)
        Me.PanelGTCIV.Controls.Add(Me.Label5)
        Me.PanelGTCIV.Controls.Add(Me.ButtonOPZXT50CIV)
        Me.PanelGTCIV.Controls.Add(Me.Label6)
        Me.PanelGTCIV.Controls.Add(Me.Panel43)
        Me.PanelGTCIV.Controls.Add(Me.Label14)
        Me.PanelGTCIV.Controls.Add(Me.Panel52)
        Me.PanelGTCIV.Controls.Add(Me.Panel57)
        Me.PanelGTCIV.Controls.Add(Me.ButtonOPZXT30CIV)
        Me.PanelGTCIV.Controls.Add(Me.Panel66)
        Me.PanelGTCIV.Location = New System.Drawing.Point(47, 71)
        Me.PanelGTCIV.Name = "PanelGTCIV"
        Me.PanelGTCIV.Size = New System.Drawing.Size(1252, 457)
        Me.PanelGTCIV.TabIndex = 31
        Me.PanelGTCIV.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(169, 140)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 25)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "OPZXT"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.ZXchip
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox17.TabIndex = 13
        Me.PictureBox17.TabStop = False
        '
        'ButtonOPZXT70CIV
        '
        Me.ButtonOPZXT70CIV.Enabled = False
        Me.ButtonOPZXT70CIV.Location = New System.Drawing.Point(964, 204)
        Me.ButtonOPZXT70CIV.Name = "ButtonOPZXT70CIV"
        Me.ButtonOPZXT70CIV.Size = New System.Drawing.Size(203, 38)
        Me.ButtonOPZXT70CIV.TabIndex = 22
        Me.ButtonOPZXT70CIV.Text = "1 x 1000 Tickets für 7000 CZ Kaufen"
        Me.ButtonOPZXT70CIV.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label5.Location = New System.Drawing.Point(353, 30)
        Me.Label5.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 84)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonOPZXT50CIV
        '
        Me.ButtonOPZXT50CIV.Enabled = False
        Me.ButtonOPZXT50CIV.Location = New System.Drawing.Point(667, 204)
        Me.ButtonOPZXT50CIV.Name = "ButtonOPZXT50CIV"
        Me.ButtonOPZXT50CIV.Size = New System.Drawing.Size(203, 38)
        Me.ButtonOPZXT50CIV.TabIndex = 23
        Me.ButtonOPZXT50CIV.Text = "1 x 1000 Tickets für 5000 CZ Kaufen"
        Me.ButtonOPZXT50CIV.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label6.Location = New System.Drawing.Point(668, 30)
        Me.Label6.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 84)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel43.Controls.Add(Me.LabelCIV70OPZXT)
        Me.Panel43.Location = New System.Drawing.Point(1014, 149)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(100, 42)
        Me.Panel43.TabIndex = 20
        '
        'LabelCIV70OPZXT
        '
        Me.LabelCIV70OPZXT.AutoSize = True
        Me.LabelCIV70OPZXT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV70OPZXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV70OPZXT.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV70OPZXT.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV70OPZXT.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV70OPZXT.Name = "LabelCIV70OPZXT"
        Me.LabelCIV70OPZXT.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV70OPZXT.TabIndex = 6
        Me.LabelCIV70OPZXT.Text = "0"
        Me.LabelCIV70OPZXT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label14.Location = New System.Drawing.Point(964, 30)
        Me.Label14.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 84)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel52.Controls.Add(Me.LabelCIV50OPZXT)
        Me.Panel52.Location = New System.Drawing.Point(717, 149)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(100, 42)
        Me.Panel52.TabIndex = 21
        '
        'LabelCIV50OPZXT
        '
        Me.LabelCIV50OPZXT.AutoSize = True
        Me.LabelCIV50OPZXT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV50OPZXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV50OPZXT.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV50OPZXT.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV50OPZXT.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV50OPZXT.Name = "LabelCIV50OPZXT"
        Me.LabelCIV50OPZXT.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV50OPZXT.TabIndex = 6
        Me.LabelCIV50OPZXT.Text = "0"
        Me.LabelCIV50OPZXT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel57.Controls.Add(Me.LabelGOPZXT)
        Me.Panel57.Location = New System.Drawing.Point(130, 171)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(164, 42)
        Me.Panel57.TabIndex = 17
        '
        'LabelGOPZXT
        '
        Me.LabelGOPZXT.AutoSize = True
        Me.LabelGOPZXT.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelGOPZXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGOPZXT.Location = New System.Drawing.Point(11, 9)
        Me.LabelGOPZXT.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelGOPZXT.Name = "LabelGOPZXT"
        Me.LabelGOPZXT.Size = New System.Drawing.Size(142, 25)
        Me.LabelGOPZXT.TabIndex = 6
        Me.LabelGOPZXT.Text = "0"
        Me.LabelGOPZXT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonOPZXT30CIV
        '
        Me.ButtonOPZXT30CIV.Enabled = False
        Me.ButtonOPZXT30CIV.Location = New System.Drawing.Point(350, 204)
        Me.ButtonOPZXT30CIV.Name = "ButtonOPZXT30CIV"
        Me.ButtonOPZXT30CIV.Size = New System.Drawing.Size(203, 38)
        Me.ButtonOPZXT30CIV.TabIndex = 19
        Me.ButtonOPZXT30CIV.Text = "1 x 1000 Tickets für 3000 CZ Kaufen"
        Me.ButtonOPZXT30CIV.UseVisualStyleBackColor = True
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel66.Controls.Add(Me.LabelCIV30OPZXT)
        Me.Panel66.Location = New System.Drawing.Point(400, 149)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(100, 42)
        Me.Panel66.TabIndex = 18
        '
        'LabelCIV30OPZXT
        '
        Me.LabelCIV30OPZXT.AutoSize = True
        Me.LabelCIV30OPZXT.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV30OPZXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV30OPZXT.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV30OPZXT.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV30OPZXT.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV30OPZXT.Name = "LabelCIV30OPZXT"
        Me.LabelCIV30OPZXT.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV30OPZXT.TabIndex = 6
        Me.LabelCIV30OPZXT.Text = "0"
        Me.LabelCIV30OPZXT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelJokerCIV
        '
        Me.PanelJokerCIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelJokerCIV.Controls.Add(Me.PanelJCIV3)
        Me.PanelJokerCIV.Controls.Add(Me.PanelJCIV2)
        Me.PanelJokerCIV.Controls.Add(Me.PanelJCIV1)
        Me.PanelJokerCIV.Controls.Add(Me.LabelBJCIV3)
        Me.PanelJokerCIV.Controls.Add(Me.LabelBJCIV2)
        Me.PanelJokerCIV.Controls.Add(Me.LabelBJCIV1)
        Me.PanelJokerCIV.Controls.Add(Me.PictureBox16)
        Me.PanelJokerCIV.Location = New System.Drawing.Point(47, 71)
        Me.PanelJokerCIV.Name = "PanelJokerCIV"
        Me.PanelJokerCIV.Size = New System.Drawing.Size(1252, 457)
        Me.PanelJokerCIV.TabIndex = 10
        Me.PanelJokerCIV.Visible = False
        '
        'PanelJCIV3
        '
        Me.PanelJCIV3.Controls.Add(Me.PictureBox13)
        Me.PanelJCIV3.Controls.Add(Me.ButtonJ5CIV70)
        Me.PanelJCIV3.Controls.Add(Me.Label26)
        Me.PanelJCIV3.Controls.Add(Me.ButtonJ5CIV50)
        Me.PanelJCIV3.Controls.Add(Me.Label27)
        Me.PanelJCIV3.Controls.Add(Me.Panel53)
        Me.PanelJCIV3.Controls.Add(Me.Label29)
        Me.PanelJCIV3.Controls.Add(Me.Panel54)
        Me.PanelJCIV3.Controls.Add(Me.Panel55)
        Me.PanelJCIV3.Controls.Add(Me.ButtonJ5CIV30)
        Me.PanelJCIV3.Controls.Add(Me.Panel56)
        Me.PanelJCIV3.Location = New System.Drawing.Point(14, 30)
        Me.PanelJCIV3.Name = "PanelJCIV3"
        Me.PanelJCIV3.Size = New System.Drawing.Size(1213, 414)
        Me.PanelJCIV3.TabIndex = 30
        Me.PanelJCIV3.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.AH1yellow
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox13.TabIndex = 13
        Me.PictureBox13.TabStop = False
        '
        'ButtonJ5CIV70
        '
        Me.ButtonJ5CIV70.Location = New System.Drawing.Point(964, 204)
        Me.ButtonJ5CIV70.Name = "ButtonJ5CIV70"
        Me.ButtonJ5CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ5CIV70.TabIndex = 22
        Me.ButtonJ5CIV70.Text = "1 x 100 Tickets für 175000 CZ Kaufen"
        Me.ButtonJ5CIV70.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label26.Location = New System.Drawing.Point(353, 30)
        Me.Label26.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 84)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonJ5CIV50
        '
        Me.ButtonJ5CIV50.Location = New System.Drawing.Point(667, 204)
        Me.ButtonJ5CIV50.Name = "ButtonJ5CIV50"
        Me.ButtonJ5CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ5CIV50.TabIndex = 23
        Me.ButtonJ5CIV50.Text = "1 x 100 Tickets für 125000 CZ Kaufen"
        Me.ButtonJ5CIV50.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label27.Location = New System.Drawing.Point(668, 30)
        Me.Label27.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(200, 84)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel53.Controls.Add(Me.LabelCIV70J5)
        Me.Panel53.Location = New System.Drawing.Point(1014, 149)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(100, 42)
        Me.Panel53.TabIndex = 20
        '
        'LabelCIV70J5
        '
        Me.LabelCIV70J5.AutoSize = True
        Me.LabelCIV70J5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV70J5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV70J5.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV70J5.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV70J5.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV70J5.Name = "LabelCIV70J5"
        Me.LabelCIV70J5.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV70J5.TabIndex = 6
        Me.LabelCIV70J5.Text = "0"
        Me.LabelCIV70J5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label29.Location = New System.Drawing.Point(964, 30)
        Me.Label29.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 84)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel54.Controls.Add(Me.LabelCIV50J5)
        Me.Panel54.Location = New System.Drawing.Point(717, 149)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(100, 42)
        Me.Panel54.TabIndex = 21
        '
        'LabelCIV50J5
        '
        Me.LabelCIV50J5.AutoSize = True
        Me.LabelCIV50J5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV50J5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV50J5.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV50J5.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV50J5.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV50J5.Name = "LabelCIV50J5"
        Me.LabelCIV50J5.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV50J5.TabIndex = 6
        Me.LabelCIV50J5.Text = "0"
        Me.LabelCIV50J5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel55.Controls.Add(Me.LabelJ5CIV)
        Me.Panel55.Location = New System.Drawing.Point(130, 171)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(164, 42)
        Me.Panel55.TabIndex = 17
        '
        'LabelJ5CIV
        '
        Me.LabelJ5CIV.AutoSize = True
        Me.LabelJ5CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelJ5CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJ5CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelJ5CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelJ5CIV.Name = "LabelJ5CIV"
        Me.LabelJ5CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelJ5CIV.TabIndex = 6
        Me.LabelJ5CIV.Text = "0"
        Me.LabelJ5CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonJ5CIV30
        '
        Me.ButtonJ5CIV30.Location = New System.Drawing.Point(350, 204)
        Me.ButtonJ5CIV30.Name = "ButtonJ5CIV30"
        Me.ButtonJ5CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ5CIV30.TabIndex = 19
        Me.ButtonJ5CIV30.Text = "1 x 100 Tickets für 75000 CZ Kaufen"
        Me.ButtonJ5CIV30.UseVisualStyleBackColor = True
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel56.Controls.Add(Me.LabelCIV30J5)
        Me.Panel56.Location = New System.Drawing.Point(400, 149)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(100, 42)
        Me.Panel56.TabIndex = 18
        '
        'LabelCIV30J5
        '
        Me.LabelCIV30J5.AutoSize = True
        Me.LabelCIV30J5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV30J5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV30J5.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV30J5.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV30J5.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV30J5.Name = "LabelCIV30J5"
        Me.LabelCIV30J5.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV30J5.TabIndex = 6
        Me.LabelCIV30J5.Text = "0"
        Me.LabelCIV30J5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelJCIV2
        '
        Me.PanelJCIV2.Controls.Add(Me.PictureBox14)
        Me.PanelJCIV2.Controls.Add(Me.ButtonJ4CIV70)
        Me.PanelJCIV2.Controls.Add(Me.ButtonJ4CIV50)
        Me.PanelJCIV2.Controls.Add(Me.Panel58)
        Me.PanelJCIV2.Controls.Add(Me.Panel59)
        Me.PanelJCIV2.Controls.Add(Me.Panel60)
        Me.PanelJCIV2.Controls.Add(Me.ButtonJ4CIV30)
        Me.PanelJCIV2.Controls.Add(Me.Panel61)
        Me.PanelJCIV2.Controls.Add(Me.PictureBox15)
        Me.PanelJCIV2.Controls.Add(Me.ButtonJ3CIV70)
        Me.PanelJCIV2.Controls.Add(Me.Label40)
        Me.PanelJCIV2.Controls.Add(Me.ButtonJ3CIV50)
        Me.PanelJCIV2.Controls.Add(Me.Label41)
        Me.PanelJCIV2.Controls.Add(Me.Panel62)
        Me.PanelJCIV2.Controls.Add(Me.Label43)
        Me.PanelJCIV2.Controls.Add(Me.Panel63)
        Me.PanelJCIV2.Controls.Add(Me.Panel64)
        Me.PanelJCIV2.Controls.Add(Me.ButtonJ3CIV30)
        Me.PanelJCIV2.Controls.Add(Me.Panel65)
        Me.PanelJCIV2.Location = New System.Drawing.Point(14, 30)
        Me.PanelJCIV2.Name = "PanelJCIV2"
        Me.PanelJCIV2.Size = New System.Drawing.Size(1213, 414)
        Me.PanelJCIV2.TabIndex = 29
        Me.PanelJCIV2.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.AH1green
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(41, 281)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox14.TabIndex = 24
        Me.PictureBox14.TabStop = False
        '
        'ButtonJ4CIV70
        '
        Me.ButtonJ4CIV70.Location = New System.Drawing.Point(964, 326)
        Me.ButtonJ4CIV70.Name = "ButtonJ4CIV70"
        Me.ButtonJ4CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ4CIV70.TabIndex = 30
        Me.ButtonJ4CIV70.Text = "1 x 100 Tickets für 140000 CZ Kaufen"
        Me.ButtonJ4CIV70.UseVisualStyleBackColor = True
        '
        'ButtonJ4CIV50
        '
        Me.ButtonJ4CIV50.Location = New System.Drawing.Point(667, 326)
        Me.ButtonJ4CIV50.Name = "ButtonJ4CIV50"
        Me.ButtonJ4CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ4CIV50.TabIndex = 31
        Me.ButtonJ4CIV50.Text = "1 x 100 Tickets für 100000 CZ Kaufen"
        Me.ButtonJ4CIV50.UseVisualStyleBackColor = True
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel58.Controls.Add(Me.LabelCIV70J4)
        Me.Panel58.Location = New System.Drawing.Point(1014, 271)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(100, 42)
        Me.Panel58.TabIndex = 28
        '
        'LabelCIV70J4
        '
        Me.LabelCIV70J4.AutoSize = True
        Me.LabelCIV70J4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV70J4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV70J4.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV70J4.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV70J4.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV70J4.Name = "LabelCIV70J4"
        Me.LabelCIV70J4.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV70J4.TabIndex = 6
        Me.LabelCIV70J4.Text = "0"
        Me.LabelCIV70J4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel59.Controls.Add(Me.LabelCIV50J4)
        Me.Panel59.Location = New System.Drawing.Point(717, 271)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(100, 42)
        Me.Panel59.TabIndex = 29
        '
        'LabelCIV50J4
        '
        Me.LabelCIV50J4.AutoSize = True
        Me.LabelCIV50J4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV50J4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV50J4.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV50J4.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV50J4.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV50J4.Name = "LabelCIV50J4"
        Me.LabelCIV50J4.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV50J4.TabIndex = 6
        Me.LabelCIV50J4.Text = "0"
        Me.LabelCIV50J4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel60.Controls.Add(Me.LabelJ4CIV)
        Me.Panel60.Location = New System.Drawing.Point(130, 293)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(164, 42)
        Me.Panel60.TabIndex = 25
        '
        'LabelJ4CIV
        '
        Me.LabelJ4CIV.AutoSize = True
        Me.LabelJ4CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelJ4CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJ4CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelJ4CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelJ4CIV.Name = "LabelJ4CIV"
        Me.LabelJ4CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelJ4CIV.TabIndex = 6
        Me.LabelJ4CIV.Text = "0"
        Me.LabelJ4CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonJ4CIV30
        '
        Me.ButtonJ4CIV30.Location = New System.Drawing.Point(350, 326)
        Me.ButtonJ4CIV30.Name = "ButtonJ4CIV30"
        Me.ButtonJ4CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ4CIV30.TabIndex = 27
        Me.ButtonJ4CIV30.Text = "1 x 100 Tickets für 60000 CZ Kaufen"
        Me.ButtonJ4CIV30.UseVisualStyleBackColor = True
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel61.Controls.Add(Me.LabelCIV30J4)
        Me.Panel61.Location = New System.Drawing.Point(400, 271)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(100, 42)
        Me.Panel61.TabIndex = 26
        '
        'LabelCIV30J4
        '
        Me.LabelCIV30J4.AutoSize = True
        Me.LabelCIV30J4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV30J4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV30J4.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV30J4.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV30J4.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV30J4.Name = "LabelCIV30J4"
        Me.LabelCIV30J4.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV30J4.TabIndex = 6
        Me.LabelCIV30J4.Text = "0"
        Me.LabelCIV30J4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.AH1brown
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox15.TabIndex = 13
        Me.PictureBox15.TabStop = False
        '
        'ButtonJ3CIV70
        '
        Me.ButtonJ3CIV70.Location = New System.Drawing.Point(964, 204)
        Me.ButtonJ3CIV70.Name = "ButtonJ3CIV70"
        Me.ButtonJ3CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ3CIV70.TabIndex = 22
        Me.ButtonJ3CIV70.Text = "1 x 100 Tickets für 105000 CZ Kaufen"
        Me.ButtonJ3CIV70.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label40.Location = New System.Drawing.Point(353, 30)
        Me.Label40.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(200, 84)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonJ3CIV50
        '
        Me.ButtonJ3CIV50.Location = New System.Drawing.Point(667, 204)
        Me.ButtonJ3CIV50.Name = "ButtonJ3CIV50"
        Me.ButtonJ3CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ3CIV50.TabIndex = 23
        Me.ButtonJ3CIV50.Text = "1 x 100 Tickets für 75000 CZ Kaufen"
        Me.ButtonJ3CIV50.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label41.Location = New System.Drawing.Point(668, 30)
        Me.Label41.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(200, 84)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel62.Controls.Add(Me.LabelCIV70J3)
        Me.Panel62.Location = New System.Drawing.Point(1014, 149)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(100, 42)
        Me.Panel62.TabIndex = 20
        '
        'LabelCIV70J3
        '
        Me.LabelCIV70J3.AutoSize = True
        Me.LabelCIV70J3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV70J3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV70J3.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV70J3.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV70J3.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV70J3.Name = "LabelCIV70J3"
        Me.LabelCIV70J3.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV70J3.TabIndex = 6
        Me.LabelCIV70J3.Text = "0"
        Me.LabelCIV70J3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label43.Location = New System.Drawing.Point(964, 30)
        Me.Label43.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 84)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel63.Controls.Add(Me.LabelCIV50J3)
        Me.Panel63.Location = New System.Drawing.Point(717, 149)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(100, 42)
        Me.Panel63.TabIndex = 21
        '
        'LabelCIV50J3
        '
        Me.LabelCIV50J3.AutoSize = True
        Me.LabelCIV50J3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV50J3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV50J3.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV50J3.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV50J3.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV50J3.Name = "LabelCIV50J3"
        Me.LabelCIV50J3.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV50J3.TabIndex = 6
        Me.LabelCIV50J3.Text = "0"
        Me.LabelCIV50J3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel64.Controls.Add(Me.LabelJ3CIV)
        Me.Panel64.Location = New System.Drawing.Point(130, 171)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(164, 42)
        Me.Panel64.TabIndex = 17
        '
        'LabelJ3CIV
        '
        Me.LabelJ3CIV.AutoSize = True
        Me.LabelJ3CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelJ3CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJ3CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelJ3CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelJ3CIV.Name = "LabelJ3CIV"
        Me.LabelJ3CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelJ3CIV.TabIndex = 6
        Me.LabelJ3CIV.Text = "0"
        Me.LabelJ3CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonJ3CIV30
        '
        Me.ButtonJ3CIV30.Location = New System.Drawing.Point(350, 204)
        Me.ButtonJ3CIV30.Name = "ButtonJ3CIV30"
        Me.ButtonJ3CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ3CIV30.TabIndex = 19
        Me.ButtonJ3CIV30.Text = "1 x 100 Tickets für 45000 CZ Kaufen"
        Me.ButtonJ3CIV30.UseVisualStyleBackColor = True
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel65.Controls.Add(Me.LabelCIV30J3)
        Me.Panel65.Location = New System.Drawing.Point(400, 149)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(100, 42)
        Me.Panel65.TabIndex = 18
        '
        'LabelCIV30J3
        '
        Me.LabelCIV30J3.AutoSize = True
        Me.LabelCIV30J3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV30J3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV30J3.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV30J3.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV30J3.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV30J3.Name = "LabelCIV30J3"
        Me.LabelCIV30J3.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV30J3.TabIndex = 6
        Me.LabelCIV30J3.Text = "0"
        Me.LabelCIV30J3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelJCIV1
        '
        Me.PanelJCIV1.Controls.Add(Me.Panel51)
        Me.PanelJCIV1.Controls.Add(Me.PictureBox11)
        Me.PanelJCIV1.Controls.Add(Me.ButtonJ1CIV30)
        Me.PanelJCIV1.Controls.Add(Me.ButtonJ1CIV50)
        Me.PanelJCIV1.Controls.Add(Me.ButtonJ1CIV70)
        Me.PanelJCIV1.Controls.Add(Me.ButtonJ2CIV30)
        Me.PanelJCIV1.Controls.Add(Me.ButtonJ2CIV50)
        Me.PanelJCIV1.Controls.Add(Me.ButtonJ2CIV70)
        Me.PanelJCIV1.Controls.Add(Me.Panel44)
        Me.PanelJCIV1.Controls.Add(Me.Panel45)
        Me.PanelJCIV1.Controls.Add(Me.Panel46)
        Me.PanelJCIV1.Controls.Add(Me.Panel47)
        Me.PanelJCIV1.Controls.Add(Me.PictureBox12)
        Me.PanelJCIV1.Controls.Add(Me.Label16)
        Me.PanelJCIV1.Controls.Add(Me.Label17)
        Me.PanelJCIV1.Controls.Add(Me.Panel48)
        Me.PanelJCIV1.Controls.Add(Me.Label19)
        Me.PanelJCIV1.Controls.Add(Me.Panel49)
        Me.PanelJCIV1.Controls.Add(Me.Panel50)
        Me.PanelJCIV1.Location = New System.Drawing.Point(14, 30)
        Me.PanelJCIV1.Name = "PanelJCIV1"
        Me.PanelJCIV1.Size = New System.Drawing.Size(1213, 414)
        Me.PanelJCIV1.TabIndex = 24
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel51.Controls.Add(Me.LabelCIV30J1)
        Me.Panel51.Location = New System.Drawing.Point(400, 149)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(100, 42)
        Me.Panel51.TabIndex = 18
        '
        'LabelCIV30J1
        '
        Me.LabelCIV30J1.AutoSize = True
        Me.LabelCIV30J1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV30J1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV30J1.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV30J1.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV30J1.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV30J1.Name = "LabelCIV30J1"
        Me.LabelCIV30J1.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV30J1.TabIndex = 6
        Me.LabelCIV30J1.Text = "0"
        Me.LabelCIV30J1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.AH1blue
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(41, 281)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox11.TabIndex = 24
        Me.PictureBox11.TabStop = False
        '
        'ButtonJ1CIV30
        '
        Me.ButtonJ1CIV30.Location = New System.Drawing.Point(350, 204)
        Me.ButtonJ1CIV30.Name = "ButtonJ1CIV30"
        Me.ButtonJ1CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ1CIV30.TabIndex = 19
        Me.ButtonJ1CIV30.Text = "1 x 100 Tickets für 15000 CZ Kaufen"
        Me.ButtonJ1CIV30.UseVisualStyleBackColor = True
        '
        'ButtonJ1CIV50
        '
        Me.ButtonJ1CIV50.Location = New System.Drawing.Point(667, 204)
        Me.ButtonJ1CIV50.Name = "ButtonJ1CIV50"
        Me.ButtonJ1CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ1CIV50.TabIndex = 23
        Me.ButtonJ1CIV50.Text = "1 x 100 Tickets für 25000 CZ Kaufen"
        Me.ButtonJ1CIV50.UseVisualStyleBackColor = True
        '
        'ButtonJ1CIV70
        '
        Me.ButtonJ1CIV70.Location = New System.Drawing.Point(964, 204)
        Me.ButtonJ1CIV70.Name = "ButtonJ1CIV70"
        Me.ButtonJ1CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ1CIV70.TabIndex = 22
        Me.ButtonJ1CIV70.Text = "1 x 100 Tickets für 35000 CZ Kaufen"
        Me.ButtonJ1CIV70.UseVisualStyleBackColor = True
        '
        'ButtonJ2CIV30
        '
        Me.ButtonJ2CIV30.Location = New System.Drawing.Point(350, 326)
        Me.ButtonJ2CIV30.Name = "ButtonJ2CIV30"
        Me.ButtonJ2CIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ2CIV30.TabIndex = 27
        Me.ButtonJ2CIV30.Text = "1 x 100 Tickets für 30000 CZ Kaufen"
        Me.ButtonJ2CIV30.UseVisualStyleBackColor = True
        '
        'ButtonJ2CIV50
        '
        Me.ButtonJ2CIV50.Location = New System.Drawing.Point(667, 326)
        Me.ButtonJ2CIV50.Name = "ButtonJ2CIV50"
        Me.ButtonJ2CIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ2CIV50.TabIndex = 31
        Me.ButtonJ2CIV50.Text = "1 x 100 Tickets für 50000 CZ Kaufen"
        Me.ButtonJ2CIV50.UseVisualStyleBackColor = True
        '
        'ButtonJ2CIV70
        '
        Me.ButtonJ2CIV70.Location = New System.Drawing.Point(964, 326)
        Me.ButtonJ2CIV70.Name = "ButtonJ2CIV70"
        Me.ButtonJ2CIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonJ2CIV70.TabIndex = 30
        Me.ButtonJ2CIV70.Text = "1 x 100 Tickets für 70000 CZ Kaufen"
        Me.ButtonJ2CIV70.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel44.Controls.Add(Me.LabelCIV70J2)
        Me.Panel44.Location = New System.Drawing.Point(1014, 271)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(100, 42)
        Me.Panel44.TabIndex = 28
        '
        'LabelCIV70J2
        '
        Me.LabelCIV70J2.AutoSize = True
        Me.LabelCIV70J2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV70J2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV70J2.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV70J2.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV70J2.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV70J2.Name = "LabelCIV70J2"
        Me.LabelCIV70J2.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV70J2.TabIndex = 6
        Me.LabelCIV70J2.Text = "0"
        Me.LabelCIV70J2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel45.Controls.Add(Me.LabelCIV50J2)
        Me.Panel45.Location = New System.Drawing.Point(717, 271)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(100, 42)
        Me.Panel45.TabIndex = 29
        '
        'LabelCIV50J2
        '
        Me.LabelCIV50J2.AutoSize = True
        Me.LabelCIV50J2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV50J2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV50J2.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV50J2.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV50J2.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV50J2.Name = "LabelCIV50J2"
        Me.LabelCIV50J2.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV50J2.TabIndex = 6
        Me.LabelCIV50J2.Text = "0"
        Me.LabelCIV50J2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel46.Controls.Add(Me.LabelJ2CIV)
        Me.Panel46.Location = New System.Drawing.Point(130, 293)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(164, 42)
        Me.Panel46.TabIndex = 25
        '
        'LabelJ2CIV
        '
        Me.LabelJ2CIV.AutoSize = True
        Me.LabelJ2CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelJ2CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJ2CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelJ2CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelJ2CIV.Name = "LabelJ2CIV"
        Me.LabelJ2CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelJ2CIV.TabIndex = 6
        Me.LabelJ2CIV.Text = "0"
        Me.LabelJ2CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel47.Controls.Add(Me.LabelCIV30J2)
        Me.Panel47.Location = New System.Drawing.Point(400, 271)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(100, 42)
        Me.Panel47.TabIndex = 26
        '
        'LabelCIV30J2
        '
        Me.LabelCIV30J2.AutoSize = True
        Me.LabelCIV30J2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV30J2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV30J2.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV30J2.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV30J2.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV30J2.Name = "LabelCIV30J2"
        Me.LabelCIV30J2.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV30J2.TabIndex = 6
        Me.LabelCIV30J2.Text = "0"
        Me.LabelCIV30J2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.AH1red
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(41, 159)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox12.TabIndex = 13
        Me.PictureBox12.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label16.Location = New System.Drawing.Point(353, 30)
        Me.Label16.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 84)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label17.Location = New System.Drawing.Point(668, 30)
        Me.Label17.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 84)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel48.Controls.Add(Me.LabelCIV70J1)
        Me.Panel48.Location = New System.Drawing.Point(1014, 149)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(100, 42)
        Me.Panel48.TabIndex = 20
        '
        'LabelCIV70J1
        '
        Me.LabelCIV70J1.AutoSize = True
        Me.LabelCIV70J1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV70J1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV70J1.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV70J1.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV70J1.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV70J1.Name = "LabelCIV70J1"
        Me.LabelCIV70J1.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV70J1.TabIndex = 6
        Me.LabelCIV70J1.Text = "0"
        Me.LabelCIV70J1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label19.Location = New System.Drawing.Point(964, 30)
        Me.Label19.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 84)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel49.Controls.Add(Me.LabelCIV50J1)
        Me.Panel49.Location = New System.Drawing.Point(717, 149)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(100, 42)
        Me.Panel49.TabIndex = 21
        '
        'LabelCIV50J1
        '
        Me.LabelCIV50J1.AutoSize = True
        Me.LabelCIV50J1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelCIV50J1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCIV50J1.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelCIV50J1.Location = New System.Drawing.Point(11, 9)
        Me.LabelCIV50J1.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelCIV50J1.Name = "LabelCIV50J1"
        Me.LabelCIV50J1.Size = New System.Drawing.Size(80, 25)
        Me.LabelCIV50J1.TabIndex = 6
        Me.LabelCIV50J1.Text = "0"
        Me.LabelCIV50J1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel50.Controls.Add(Me.LabelJ1CIV)
        Me.Panel50.Location = New System.Drawing.Point(130, 171)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(164, 42)
        Me.Panel50.TabIndex = 17
        '
        'LabelJ1CIV
        '
        Me.LabelJ1CIV.AutoSize = True
        Me.LabelJ1CIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelJ1CIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJ1CIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelJ1CIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelJ1CIV.Name = "LabelJ1CIV"
        Me.LabelJ1CIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelJ1CIV.TabIndex = 6
        Me.LabelJ1CIV.Text = "0"
        Me.LabelJ1CIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBJCIV3
        '
        Me.LabelBJCIV3.AutoSize = True
        Me.LabelBJCIV3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelBJCIV3.Location = New System.Drawing.Point(51, 7)
        Me.LabelBJCIV3.Name = "LabelBJCIV3"
        Me.LabelBJCIV3.Size = New System.Drawing.Size(13, 13)
        Me.LabelBJCIV3.TabIndex = 28
        Me.LabelBJCIV3.Text = "3"
        '
        'LabelBJCIV2
        '
        Me.LabelBJCIV2.AutoSize = True
        Me.LabelBJCIV2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelBJCIV2.Location = New System.Drawing.Point(34, 7)
        Me.LabelBJCIV2.Name = "LabelBJCIV2"
        Me.LabelBJCIV2.Size = New System.Drawing.Size(13, 13)
        Me.LabelBJCIV2.TabIndex = 27
        Me.LabelBJCIV2.Text = "2"
        '
        'LabelBJCIV1
        '
        Me.LabelBJCIV1.AutoSize = True
        Me.LabelBJCIV1.ForeColor = System.Drawing.Color.Gold
        Me.LabelBJCIV1.Location = New System.Drawing.Point(18, 7)
        Me.LabelBJCIV1.Name = "LabelBJCIV1"
        Me.LabelBJCIV1.Size = New System.Drawing.Size(13, 13)
        Me.LabelBJCIV1.TabIndex = 26
        Me.LabelBJCIV1.Text = "1"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox16.Location = New System.Drawing.Point(17, 23)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(50, 4)
        Me.PictureBox16.TabIndex = 25
        Me.PictureBox16.TabStop = False
        '
        'PanelCZMACHTEICIV
        '
        Me.PanelCZMACHTEICIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLEICIV70)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLMACHTCIV70)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLEICIV50)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLMACHTCIV50)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel11)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel8)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel12)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLEICIV30)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel9)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel13)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLMACHTCIV30)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel10)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLCZCIV70)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLCZCIV50)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel7)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel6)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.ButtonLCZCIV30)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel5)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel4)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel3)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Panel2)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Label4)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Label3)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.Label2)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.PictureBox3)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.PictureBox2)
        Me.PanelCZMACHTEICIV.Controls.Add(Me.PictureBox1)
        Me.PanelCZMACHTEICIV.Location = New System.Drawing.Point(47, 71)
        Me.PanelCZMACHTEICIV.Name = "PanelCZMACHTEICIV"
        Me.PanelCZMACHTEICIV.Size = New System.Drawing.Size(1252, 457)
        Me.PanelCZMACHTEICIV.TabIndex = 5
        '
        'ButtonLEICIV70
        '
        Me.ButtonLEICIV70.Location = New System.Drawing.Point(979, 390)
        Me.ButtonLEICIV70.Name = "ButtonLEICIV70"
        Me.ButtonLEICIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLEICIV70.TabIndex = 17
        Me.ButtonLEICIV70.Text = "1 x 7000 CZ für 10000 EI"
        Me.ButtonLEICIV70.UseVisualStyleBackColor = True
        '
        'ButtonLMACHTCIV70
        '
        Me.ButtonLMACHTCIV70.Location = New System.Drawing.Point(979, 281)
        Me.ButtonLMACHTCIV70.Name = "ButtonLMACHTCIV70"
        Me.ButtonLMACHTCIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLMACHTCIV70.TabIndex = 17
        Me.ButtonLMACHTCIV70.Text = "1 x 7000 CZ für 10000 MACHT"
        Me.ButtonLMACHTCIV70.UseVisualStyleBackColor = True
        '
        'ButtonLEICIV50
        '
        Me.ButtonLEICIV50.Location = New System.Drawing.Point(669, 390)
        Me.ButtonLEICIV50.Name = "ButtonLEICIV50"
        Me.ButtonLEICIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLEICIV50.TabIndex = 18
        Me.ButtonLEICIV50.Text = "1 x 5000 CZ für 10000 EI"
        Me.ButtonLEICIV50.UseVisualStyleBackColor = True
        '
        'ButtonLMACHTCIV50
        '
        Me.ButtonLMACHTCIV50.Location = New System.Drawing.Point(669, 281)
        Me.ButtonLMACHTCIV50.Name = "ButtonLMACHTCIV50"
        Me.ButtonLMACHTCIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLMACHTCIV50.TabIndex = 18
        Me.ButtonLMACHTCIV50.Text = "1 x 5000 CZ für 10000 MACHT"
        Me.ButtonLMACHTCIV50.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel11.Controls.Add(Me.LabelLEICIV70)
        Me.Panel11.Location = New System.Drawing.Point(1029, 335)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(100, 42)
        Me.Panel11.TabIndex = 16
        '
        'LabelLEICIV70
        '
        Me.LabelLEICIV70.AutoSize = True
        Me.LabelLEICIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLEICIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLEICIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLEICIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelLEICIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLEICIV70.Name = "LabelLEICIV70"
        Me.LabelLEICIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelLEICIV70.TabIndex = 6
        Me.LabelLEICIV70.Text = "0"
        Me.LabelLEICIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel8.Controls.Add(Me.LabelLMACHTCIV70)
        Me.Panel8.Location = New System.Drawing.Point(1029, 226)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(100, 42)
        Me.Panel8.TabIndex = 16
        '
        'LabelLMACHTCIV70
        '
        Me.LabelLMACHTCIV70.AutoSize = True
        Me.LabelLMACHTCIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLMACHTCIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLMACHTCIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLMACHTCIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelLMACHTCIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLMACHTCIV70.Name = "LabelLMACHTCIV70"
        Me.LabelLMACHTCIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelLMACHTCIV70.TabIndex = 6
        Me.LabelLMACHTCIV70.Text = "0"
        Me.LabelLMACHTCIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel12.Controls.Add(Me.LabelLEICIV50)
        Me.Panel12.Location = New System.Drawing.Point(719, 335)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(100, 42)
        Me.Panel12.TabIndex = 15
        '
        'LabelLEICIV50
        '
        Me.LabelLEICIV50.AutoSize = True
        Me.LabelLEICIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLEICIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLEICIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLEICIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelLEICIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLEICIV50.Name = "LabelLEICIV50"
        Me.LabelLEICIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelLEICIV50.TabIndex = 6
        Me.LabelLEICIV50.Text = "0"
        Me.LabelLEICIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonLEICIV30
        '
        Me.ButtonLEICIV30.Location = New System.Drawing.Point(352, 390)
        Me.ButtonLEICIV30.Name = "ButtonLEICIV30"
        Me.ButtonLEICIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLEICIV30.TabIndex = 14
        Me.ButtonLEICIV30.Text = "1 x 3000 CZ für 10000 EI"
        Me.ButtonLEICIV30.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel9.Controls.Add(Me.LabelLMACHTCIV50)
        Me.Panel9.Location = New System.Drawing.Point(719, 226)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(100, 42)
        Me.Panel9.TabIndex = 15
        '
        'LabelLMACHTCIV50
        '
        Me.LabelLMACHTCIV50.AutoSize = True
        Me.LabelLMACHTCIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLMACHTCIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLMACHTCIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLMACHTCIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelLMACHTCIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLMACHTCIV50.Name = "LabelLMACHTCIV50"
        Me.LabelLMACHTCIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelLMACHTCIV50.TabIndex = 6
        Me.LabelLMACHTCIV50.Text = "0"
        Me.LabelLMACHTCIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel13.Controls.Add(Me.LabelLEICIV30)
        Me.Panel13.Location = New System.Drawing.Point(402, 335)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(100, 42)
        Me.Panel13.TabIndex = 13
        '
        'LabelLEICIV30
        '
        Me.LabelLEICIV30.AutoSize = True
        Me.LabelLEICIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLEICIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLEICIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLEICIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelLEICIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLEICIV30.Name = "LabelLEICIV30"
        Me.LabelLEICIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelLEICIV30.TabIndex = 6
        Me.LabelLEICIV30.Text = "0"
        Me.LabelLEICIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonLMACHTCIV30
        '
        Me.ButtonLMACHTCIV30.Location = New System.Drawing.Point(352, 281)
        Me.ButtonLMACHTCIV30.Name = "ButtonLMACHTCIV30"
        Me.ButtonLMACHTCIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLMACHTCIV30.TabIndex = 14
        Me.ButtonLMACHTCIV30.Text = "1 x 3000 CZ für 10000 MACHT"
        Me.ButtonLMACHTCIV30.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel10.Controls.Add(Me.LabelLMACHTCIV30)
        Me.Panel10.Location = New System.Drawing.Point(402, 226)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(100, 42)
        Me.Panel10.TabIndex = 13
        '
        'LabelLMACHTCIV30
        '
        Me.LabelLMACHTCIV30.AutoSize = True
        Me.LabelLMACHTCIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLMACHTCIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLMACHTCIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLMACHTCIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelLMACHTCIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLMACHTCIV30.Name = "LabelLMACHTCIV30"
        Me.LabelLMACHTCIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelLMACHTCIV30.TabIndex = 6
        Me.LabelLMACHTCIV30.Text = "0"
        Me.LabelLMACHTCIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonLCZCIV70
        '
        Me.ButtonLCZCIV70.Location = New System.Drawing.Point(979, 165)
        Me.ButtonLCZCIV70.Name = "ButtonLCZCIV70"
        Me.ButtonLCZCIV70.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLCZCIV70.TabIndex = 12
        Me.ButtonLCZCIV70.Text = "1 x für 3000 CZ Verkaufen"
        Me.ButtonLCZCIV70.UseVisualStyleBackColor = True
        '
        'ButtonLCZCIV50
        '
        Me.ButtonLCZCIV50.Location = New System.Drawing.Point(669, 165)
        Me.ButtonLCZCIV50.Name = "ButtonLCZCIV50"
        Me.ButtonLCZCIV50.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLCZCIV50.TabIndex = 12
        Me.ButtonLCZCIV50.Text = "1 x für 5000 CZ Verkaufen"
        Me.ButtonLCZCIV50.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.Controls.Add(Me.LabelLCZCIV70)
        Me.Panel7.Location = New System.Drawing.Point(1029, 110)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(100, 42)
        Me.Panel7.TabIndex = 11
        '
        'LabelLCZCIV70
        '
        Me.LabelLCZCIV70.AutoSize = True
        Me.LabelLCZCIV70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLCZCIV70.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLCZCIV70.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLCZCIV70.Location = New System.Drawing.Point(11, 9)
        Me.LabelLCZCIV70.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLCZCIV70.Name = "LabelLCZCIV70"
        Me.LabelLCZCIV70.Size = New System.Drawing.Size(80, 25)
        Me.LabelLCZCIV70.TabIndex = 6
        Me.LabelLCZCIV70.Text = "0"
        Me.LabelLCZCIV70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.Controls.Add(Me.LabelLCZCIV50)
        Me.Panel6.Location = New System.Drawing.Point(719, 110)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(100, 42)
        Me.Panel6.TabIndex = 11
        '
        'LabelLCZCIV50
        '
        Me.LabelLCZCIV50.AutoSize = True
        Me.LabelLCZCIV50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLCZCIV50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLCZCIV50.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLCZCIV50.Location = New System.Drawing.Point(11, 9)
        Me.LabelLCZCIV50.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLCZCIV50.Name = "LabelLCZCIV50"
        Me.LabelLCZCIV50.Size = New System.Drawing.Size(80, 25)
        Me.LabelLCZCIV50.TabIndex = 6
        Me.LabelLCZCIV50.Text = "0"
        Me.LabelLCZCIV50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonLCZCIV30
        '
        Me.ButtonLCZCIV30.Location = New System.Drawing.Point(352, 165)
        Me.ButtonLCZCIV30.Name = "ButtonLCZCIV30"
        Me.ButtonLCZCIV30.Size = New System.Drawing.Size(203, 38)
        Me.ButtonLCZCIV30.TabIndex = 10
        Me.ButtonLCZCIV30.Text = "1 x für 7000 CZ Verkaufen"
        Me.ButtonLCZCIV30.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel5.Controls.Add(Me.LabelLCZCIV30)
        Me.Panel5.Location = New System.Drawing.Point(402, 110)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(100, 42)
        Me.Panel5.TabIndex = 9
        '
        'LabelLCZCIV30
        '
        Me.LabelLCZCIV30.AutoSize = True
        Me.LabelLCZCIV30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelLCZCIV30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLCZCIV30.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelLCZCIV30.Location = New System.Drawing.Point(11, 9)
        Me.LabelLCZCIV30.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelLCZCIV30.Name = "LabelLCZCIV30"
        Me.LabelLCZCIV30.Size = New System.Drawing.Size(80, 25)
        Me.LabelLCZCIV30.TabIndex = 6
        Me.LabelLCZCIV30.Text = "0"
        Me.LabelLCZCIV30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Controls.Add(Me.LabelEICIV)
        Me.Panel4.Location = New System.Drawing.Point(132, 370)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(164, 42)
        Me.Panel4.TabIndex = 8
        '
        'LabelEICIV
        '
        Me.LabelEICIV.AutoSize = True
        Me.LabelEICIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelEICIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEICIV.ForeColor = System.Drawing.Color.Lime
        Me.LabelEICIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelEICIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelEICIV.Name = "LabelEICIV"
        Me.LabelEICIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelEICIV.TabIndex = 6
        Me.LabelEICIV.Text = "0"
        Me.LabelEICIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.Controls.Add(Me.LabelMACHTCIV)
        Me.Panel3.Location = New System.Drawing.Point(132, 250)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(164, 42)
        Me.Panel3.TabIndex = 8
        '
        'LabelMACHTCIV
        '
        Me.LabelMACHTCIV.AutoSize = True
        Me.LabelMACHTCIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelMACHTCIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMACHTCIV.ForeColor = System.Drawing.Color.Fuchsia
        Me.LabelMACHTCIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelMACHTCIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelMACHTCIV.Name = "LabelMACHTCIV"
        Me.LabelMACHTCIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelMACHTCIV.TabIndex = 6
        Me.LabelMACHTCIV.Text = "0"
        Me.LabelMACHTCIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel2.Controls.Add(Me.LabelCZCIV)
        Me.Panel2.Location = New System.Drawing.Point(132, 132)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(164, 42)
        Me.Panel2.TabIndex = 7
        '
        'LabelCZCIV
        '
        Me.LabelCZCIV.AutoSize = True
        Me.LabelCZCIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelCZCIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCZCIV.Location = New System.Drawing.Point(11, 9)
        Me.LabelCZCIV.MinimumSize = New System.Drawing.Size(142, 0)
        Me.LabelCZCIV.Name = "LabelCZCIV"
        Me.LabelCZCIV.Size = New System.Drawing.Size(142, 25)
        Me.LabelCZCIV.TabIndex = 6
        Me.LabelCZCIV.Text = "0"
        Me.LabelCZCIV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label4.Location = New System.Drawing.Point(979, 11)
        Me.Label4.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 84)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label3.Location = New System.Drawing.Point(670, 11)
        Me.Label3.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 84)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label2.Location = New System.Drawing.Point(355, 11)
        Me.Label2.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 84)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.ei4
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(43, 356)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(43, 237)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.CZ1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(43, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PanelSeller
        '
        Me.PanelSeller.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSeller.Controls.Add(Me.Panel18)
        Me.PanelSeller.Location = New System.Drawing.Point(47, 71)
        Me.PanelSeller.Name = "PanelSeller"
        Me.PanelSeller.Size = New System.Drawing.Size(1252, 457)
        Me.PanelSeller.TabIndex = 9
        Me.PanelSeller.Visible = False
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Panel33)
        Me.Panel18.Controls.Add(Me.PictureBox9)
        Me.Panel18.Controls.Add(Me.ButtonSECIV701000000)
        Me.Panel18.Controls.Add(Me.ButtonSECIV501000000)
        Me.Panel18.Controls.Add(Me.Panel31)
        Me.Panel18.Controls.Add(Me.Panel32)
        Me.Panel18.Controls.Add(Me.ButtonSECIV301000000)
        Me.Panel18.Controls.Add(Me.Panel34)
        Me.Panel18.Controls.Add(Me.ButtonSECIV70100000)
        Me.Panel18.Controls.Add(Me.Label12)
        Me.Panel18.Controls.Add(Me.ButtonSECIV50100000)
        Me.Panel18.Controls.Add(Me.Label13)
        Me.Panel18.Controls.Add(Me.Panel35)
        Me.Panel18.Controls.Add(Me.Label15)
        Me.Panel18.Controls.Add(Me.Panel40)
        Me.Panel18.Controls.Add(Me.ButtonSECIV30100000)
        Me.Panel18.Controls.Add(Me.Panel42)
        Me.Panel18.Location = New System.Drawing.Point(14, 30)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1213, 414)
        Me.Panel18.TabIndex = 25
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel33.Controls.Add(Me.Labelbigsellciv)
        Me.Panel33.Controls.Add(Me.Label7)
        Me.Panel33.Location = New System.Drawing.Point(70, 263)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(180, 41)
        Me.Panel33.TabIndex = 33
        '
        'Labelbigsellciv
        '
        Me.Labelbigsellciv.AutoSize = True
        Me.Labelbigsellciv.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Labelbigsellciv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelbigsellciv.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelbigsellciv.Location = New System.Drawing.Point(29, 3)
        Me.Labelbigsellciv.MinimumSize = New System.Drawing.Size(147, 2)
        Me.Labelbigsellciv.Name = "Labelbigsellciv"
        Me.Labelbigsellciv.Size = New System.Drawing.Size(147, 35)
        Me.Labelbigsellciv.TabIndex = 1
        Me.Labelbigsellciv.Text = "0"
        Me.Labelbigsellciv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "X"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.BS
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(70, 89)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(180, 168)
        Me.PictureBox9.TabIndex = 32
        Me.PictureBox9.TabStop = False
        '
        'ButtonSECIV701000000
        '
        Me.ButtonSECIV701000000.Location = New System.Drawing.Point(964, 326)
        Me.ButtonSECIV701000000.Name = "ButtonSECIV701000000"
        Me.ButtonSECIV701000000.Size = New System.Drawing.Size(203, 38)
        Me.ButtonSECIV701000000.TabIndex = 30
        Me.ButtonSECIV701000000.Text = "1 x 1000000 Roles für 200000 CZ Kaufen"
        Me.ButtonSECIV701000000.UseVisualStyleBackColor = True
        '
        'ButtonSECIV501000000
        '
        Me.ButtonSECIV501000000.Location = New System.Drawing.Point(667, 326)
        Me.ButtonSECIV501000000.Name = "ButtonSECIV501000000"
        Me.ButtonSECIV501000000.Size = New System.Drawing.Size(203, 38)
        Me.ButtonSECIV501000000.TabIndex = 31
        Me.ButtonSECIV501000000.Text = "1 x 1000000 Roles für 150000 CZ Kaufen"
        Me.ButtonSECIV501000000.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel31.Controls.Add(Me.LabelSECIV701000000)
        Me.Panel31.Location = New System.Drawing.Point(1014, 271)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(100, 42)
        Me.Panel31.TabIndex = 28
        '
        'LabelSECIV701000000
        '
        Me.LabelSECIV701000000.AutoSize = True
        Me.LabelSECIV701000000.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelSECIV701000000.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSECIV701000000.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelSECIV701000000.Location = New System.Drawing.Point(11, 9)
        Me.LabelSECIV701000000.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelSECIV701000000.Name = "LabelSECIV701000000"
        Me.LabelSECIV701000000.Size = New System.Drawing.Size(80, 25)
        Me.LabelSECIV701000000.TabIndex = 6
        Me.LabelSECIV701000000.Text = "0"
        Me.LabelSECIV701000000.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel32.Controls.Add(Me.LabelSECIV501000000)
        Me.Panel32.Location = New System.Drawing.Point(717, 271)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(100, 42)
        Me.Panel32.TabIndex = 29
        '
        'LabelSECIV501000000
        '
        Me.LabelSECIV501000000.AutoSize = True
        Me.LabelSECIV501000000.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelSECIV501000000.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSECIV501000000.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelSECIV501000000.Location = New System.Drawing.Point(11, 9)
        Me.LabelSECIV501000000.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelSECIV501000000.Name = "LabelSECIV501000000"
        Me.LabelSECIV501000000.Size = New System.Drawing.Size(80, 25)
        Me.LabelSECIV501000000.TabIndex = 6
        Me.LabelSECIV501000000.Text = "0"
        Me.LabelSECIV501000000.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonSECIV301000000
        '
        Me.ButtonSECIV301000000.Location = New System.Drawing.Point(350, 326)
        Me.ButtonSECIV301000000.Name = "ButtonSECIV301000000"
        Me.ButtonSECIV301000000.Size = New System.Drawing.Size(203, 38)
        Me.ButtonSECIV301000000.TabIndex = 27
        Me.ButtonSECIV301000000.Text = "1 x 1000000 Roles für 100000 CZ Kaufen"
        Me.ButtonSECIV301000000.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel34.Controls.Add(Me.LabelSECIV301000000)
        Me.Panel34.Location = New System.Drawing.Point(400, 271)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(100, 42)
        Me.Panel34.TabIndex = 26
        '
        'LabelSECIV301000000
        '
        Me.LabelSECIV301000000.AutoSize = True
        Me.LabelSECIV301000000.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelSECIV301000000.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSECIV301000000.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelSECIV301000000.Location = New System.Drawing.Point(11, 9)
        Me.LabelSECIV301000000.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelSECIV301000000.Name = "LabelSECIV301000000"
        Me.LabelSECIV301000000.Size = New System.Drawing.Size(80, 25)
        Me.LabelSECIV301000000.TabIndex = 6
        Me.LabelSECIV301000000.Text = "0"
        Me.LabelSECIV301000000.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonSECIV70100000
        '
        Me.ButtonSECIV70100000.Location = New System.Drawing.Point(964, 204)
        Me.ButtonSECIV70100000.Name = "ButtonSECIV70100000"
        Me.ButtonSECIV70100000.Size = New System.Drawing.Size(203, 38)
        Me.ButtonSECIV70100000.TabIndex = 22
        Me.ButtonSECIV70100000.Text = "1 x 100000 Roles für 20000 CZ Kaufen"
        Me.ButtonSECIV70100000.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label12.Location = New System.Drawing.Point(353, 30)
        Me.Label12.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 84)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30%"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonSECIV50100000
        '
        Me.ButtonSECIV50100000.Location = New System.Drawing.Point(667, 204)
        Me.ButtonSECIV50100000.Name = "ButtonSECIV50100000"
        Me.ButtonSECIV50100000.Size = New System.Drawing.Size(203, 38)
        Me.ButtonSECIV50100000.TabIndex = 23
        Me.ButtonSECIV50100000.Text = "1 x 100000 Roles für 15000 CZ Kaufen"
        Me.ButtonSECIV50100000.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label13.Location = New System.Drawing.Point(668, 30)
        Me.Label13.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 84)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel35.Controls.Add(Me.LabelSECIV70100000)
        Me.Panel35.Location = New System.Drawing.Point(1014, 149)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(100, 42)
        Me.Panel35.TabIndex = 20
        '
        'LabelSECIV70100000
        '
        Me.LabelSECIV70100000.AutoSize = True
        Me.LabelSECIV70100000.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelSECIV70100000.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSECIV70100000.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelSECIV70100000.Location = New System.Drawing.Point(11, 9)
        Me.LabelSECIV70100000.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelSECIV70100000.Name = "LabelSECIV70100000"
        Me.LabelSECIV70100000.Size = New System.Drawing.Size(80, 25)
        Me.LabelSECIV70100000.TabIndex = 6
        Me.LabelSECIV70100000.Text = "0"
        Me.LabelSECIV70100000.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label15.Location = New System.Drawing.Point(964, 30)
        Me.Label15.MinimumSize = New System.Drawing.Size(200, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 84)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "CIV" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "70%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel40.Controls.Add(Me.LabelSECIV50100000)
        Me.Panel40.Location = New System.Drawing.Point(717, 149)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(100, 42)
        Me.Panel40.TabIndex = 21
        '
        'LabelSECIV50100000
        '
        Me.LabelSECIV50100000.AutoSize = True
        Me.LabelSECIV50100000.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelSECIV50100000.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSECIV50100000.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelSECIV50100000.Location = New System.Drawing.Point(11, 9)
        Me.LabelSECIV50100000.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelSECIV50100000.Name = "LabelSECIV50100000"
        Me.LabelSECIV50100000.Size = New System.Drawing.Size(80, 25)
        Me.LabelSECIV50100000.TabIndex = 6
        Me.LabelSECIV50100000.Text = "0"
        Me.LabelSECIV50100000.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonSECIV30100000
        '
        Me.ButtonSECIV30100000.Location = New System.Drawing.Point(350, 204)
        Me.ButtonSECIV30100000.Name = "ButtonSECIV30100000"
        Me.ButtonSECIV30100000.Size = New System.Drawing.Size(203, 38)
        Me.ButtonSECIV30100000.TabIndex = 19
        Me.ButtonSECIV30100000.Text = "1 x 100000 Roles für 10000 CZ Kaufen"
        Me.ButtonSECIV30100000.UseVisualStyleBackColor = True
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel42.Controls.Add(Me.LabelSECIV30100000)
        Me.Panel42.Location = New System.Drawing.Point(400, 149)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(100, 42)
        Me.Panel42.TabIndex = 18
        '
        'LabelSECIV30100000
        '
        Me.LabelSECIV30100000.AutoSize = True
        Me.LabelSECIV30100000.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelSECIV30100000.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSECIV30100000.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelSECIV30100000.Location = New System.Drawing.Point(11, 9)
        Me.LabelSECIV30100000.MinimumSize = New System.Drawing.Size(80, 0)
        Me.LabelSECIV30100000.Name = "LabelSECIV30100000"
        Me.LabelSECIV30100000.Size = New System.Drawing.Size(80, 25)
        Me.LabelSECIV30100000.TabIndex = 6
        Me.LabelSECIV30100000.Text = "0"
        Me.LabelSECIV30100000.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonSELLER
        '
        Me.ButtonSELLER.Location = New System.Drawing.Point(597, 28)
        Me.ButtonSELLER.Name = "ButtonSELLER"
        Me.ButtonSELLER.Size = New System.Drawing.Size(96, 51)
        Me.ButtonSELLER.TabIndex = 8
        Me.ButtonSELLER.Text = "SELLER"
        Me.ButtonSELLER.UseVisualStyleBackColor = True
        '
        'ButtonJOKERCIV
        '
        Me.ButtonJOKERCIV.Location = New System.Drawing.Point(469, 28)
        Me.ButtonJOKERCIV.Name = "ButtonJOKERCIV"
        Me.ButtonJOKERCIV.Size = New System.Drawing.Size(96, 51)
        Me.ButtonJOKERCIV.TabIndex = 4
        Me.ButtonJOKERCIV.Text = "JOKER"
        Me.ButtonJOKERCIV.UseVisualStyleBackColor = True
        '
        'ButtonGTCIV
        '
        Me.ButtonGTCIV.Location = New System.Drawing.Point(340, 28)
        Me.ButtonGTCIV.Name = "ButtonGTCIV"
        Me.ButtonGTCIV.Size = New System.Drawing.Size(96, 51)
        Me.ButtonGTCIV.TabIndex = 3
        Me.ButtonGTCIV.Text = "GAME TICKETS"
        Me.ButtonGTCIV.UseVisualStyleBackColor = True
        '
        'ButtonCSPORTCIV
        '
        Me.ButtonCSPORTCIV.Location = New System.Drawing.Point(211, 28)
        Me.ButtonCSPORTCIV.Name = "ButtonCSPORTCIV"
        Me.ButtonCSPORTCIV.Size = New System.Drawing.Size(96, 51)
        Me.ButtonCSPORTCIV.TabIndex = 2
        Me.ButtonCSPORTCIV.Text = "CS PORT"
        Me.ButtonCSPORTCIV.UseVisualStyleBackColor = True
        '
        'ButtonCZMACHTEICIV
        '
        Me.ButtonCZMACHTEICIV.Enabled = False
        Me.ButtonCZMACHTEICIV.Location = New System.Drawing.Point(84, 28)
        Me.ButtonCZMACHTEICIV.Name = "ButtonCZMACHTEICIV"
        Me.ButtonCZMACHTEICIV.Size = New System.Drawing.Size(96, 51)
        Me.ButtonCZMACHTEICIV.TabIndex = 1
        Me.ButtonCZMACHTEICIV.Text = "CZ - MACHT -EI"
        Me.ButtonCZMACHTEICIV.UseVisualStyleBackColor = True
        '
        'PanelSCIV
        '
        Me.PanelSCIV.Location = New System.Drawing.Point(0, 81)
        Me.PanelSCIV.Name = "PanelSCIV"
        Me.PanelSCIV.Size = New System.Drawing.Size(1360, 573)
        Me.PanelSCIV.TabIndex = 2
        Me.PanelSCIV.Visible = False
        '
        'CIV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.PanelCIV)
        Me.Controls.Add(Me.PanelSCIV)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CIV"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelCIV.ResumeLayout(False)
        Me.PanelCSPORTCIV.ResumeLayout(False)
        Me.PanelCSPORTCIV.PerformLayout()
        Me.PanelCSCIV3.ResumeLayout(False)
        Me.PanelCSCIV3.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.PanelCSCIV1.ResumeLayout(False)
        Me.PanelCSCIV1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.PanelCSCIV2.ResumeLayout(False)
        Me.PanelCSCIV2.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGTCIV.ResumeLayout(False)
        Me.PanelGTCIV.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.PanelJokerCIV.ResumeLayout(False)
        Me.PanelJokerCIV.PerformLayout()
        Me.PanelJCIV3.ResumeLayout(False)
        Me.PanelJCIV3.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.PanelJCIV2.ResumeLayout(False)
        Me.PanelJCIV2.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.PanelJCIV1.ResumeLayout(False)
        Me.PanelJCIV1.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCZMACHTEICIV.ResumeLayout(False)
        Me.PanelCZMACHTEICIV.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSeller.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
