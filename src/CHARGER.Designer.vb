<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CHARGER
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButtonAA = New System.Windows.Forms.Button
        Me.ButtonT1 = New System.Windows.Forms.Button
        Me.ButtonT2 = New System.Windows.Forms.Button
        Me.ButtonT3 = New System.Windows.Forms.Button
        Me.ButtonSET = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelChargerMacht = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelAA = New System.Windows.Forms.Panel
        Me.PanelSET = New System.Windows.Forms.Panel
        Me.LabelPA = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PanelT1 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PanelT2 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PanelT3 = New System.Windows.Forms.Panel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Button23 = New System.Windows.Forms.Button
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelAA.SuspendLayout()
        Me.PanelSET.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelT1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelT2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelT3.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Magneto", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Lime
        Me.Label1.Location = New System.Drawing.Point(34, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(377, 45)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Welretro Charger"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Controls.Add(Me.PanelAA)
        Me.Panel1.Controls.Add(Me.PanelT1)
        Me.Panel1.Controls.Add(Me.PanelT2)
        Me.Panel1.Controls.Add(Me.PanelT3)
        Me.Panel1.Controls.Add(Me.PanelSET)
        Me.Panel1.Controls.Add(Me.LabelPA)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(24, 136)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 499)
        Me.Panel1.TabIndex = 3
        '
        'ButtonAA
        '
        Me.ButtonAA.Enabled = False
        Me.ButtonAA.Location = New System.Drawing.Point(55, 96)
        Me.ButtonAA.Name = "ButtonAA"
        Me.ButtonAA.Size = New System.Drawing.Size(81, 45)
        Me.ButtonAA.TabIndex = 4
        Me.ButtonAA.Text = "AA"
        Me.ButtonAA.UseVisualStyleBackColor = True
        '
        'ButtonT1
        '
        Me.ButtonT1.Location = New System.Drawing.Point(171, 96)
        Me.ButtonT1.Name = "ButtonT1"
        Me.ButtonT1.Size = New System.Drawing.Size(81, 45)
        Me.ButtonT1.TabIndex = 5
        Me.ButtonT1.Text = "T1"
        Me.ButtonT1.UseVisualStyleBackColor = True
        '
        'ButtonT2
        '
        Me.ButtonT2.Location = New System.Drawing.Point(289, 96)
        Me.ButtonT2.Name = "ButtonT2"
        Me.ButtonT2.Size = New System.Drawing.Size(81, 45)
        Me.ButtonT2.TabIndex = 6
        Me.ButtonT2.Text = "T2"
        Me.ButtonT2.UseVisualStyleBackColor = True
        '
        'ButtonT3
        '
        Me.ButtonT3.Location = New System.Drawing.Point(407, 96)
        Me.ButtonT3.Name = "ButtonT3"
        Me.ButtonT3.Size = New System.Drawing.Size(81, 45)
        Me.ButtonT3.TabIndex = 7
        Me.ButtonT3.Text = "T3"
        Me.ButtonT3.UseVisualStyleBackColor = True
        '
        'ButtonSET
        '
        Me.ButtonSET.Location = New System.Drawing.Point(526, 96)
        Me.ButtonSET.Name = "ButtonSET"
        Me.ButtonSET.Size = New System.Drawing.Size(81, 45)
        Me.ButtonSET.TabIndex = 8
        Me.ButtonSET.Text = "SET"
        Me.ButtonSET.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.LabelChargerMacht)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(18, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(199, 89)
        Me.Panel2.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(42, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "X"
        '
        'LabelChargerMacht
        '
        Me.LabelChargerMacht.AutoSize = True
        Me.LabelChargerMacht.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelChargerMacht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelChargerMacht.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChargerMacht.ForeColor = System.Drawing.Color.HotPink
        Me.LabelChargerMacht.Location = New System.Drawing.Point(66, 50)
        Me.LabelChargerMacht.MinimumSize = New System.Drawing.Size(122, 2)
        Me.LabelChargerMacht.Name = "LabelChargerMacht"
        Me.LabelChargerMacht.Size = New System.Drawing.Size(122, 27)
        Me.LabelChargerMacht.TabIndex = 3
        Me.LabelChargerMacht.Text = "0"
        Me.LabelChargerMacht.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepPink
        Me.Label2.Location = New System.Drawing.Point(40, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 31)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "MACHT"
        '
        'PanelAA
        '
        Me.PanelAA.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelAA.Controls.Add(Me.Panel9)
        Me.PanelAA.Controls.Add(Me.Panel8)
        Me.PanelAA.Controls.Add(Me.Panel7)
        Me.PanelAA.Controls.Add(Me.Panel6)
        Me.PanelAA.Controls.Add(Me.Panel5)
        Me.PanelAA.Controls.Add(Me.Panel4)
        Me.PanelAA.ForeColor = System.Drawing.SystemColors.Control
        Me.PanelAA.Location = New System.Drawing.Point(18, 146)
        Me.PanelAA.Name = "PanelAA"
        Me.PanelAA.Size = New System.Drawing.Size(1283, 335)
        Me.PanelAA.TabIndex = 8
        '
        'PanelSET
        '
        Me.PanelSET.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSET.Controls.Add(Me.Panel3)
        Me.PanelSET.ForeColor = System.Drawing.SystemColors.Control
        Me.PanelSET.Location = New System.Drawing.Point(18, 146)
        Me.PanelSET.Name = "PanelSET"
        Me.PanelSET.Size = New System.Drawing.Size(1283, 335)
        Me.PanelSET.TabIndex = 12
        Me.PanelSET.Visible = False
        '
        'LabelPA
        '
        Me.LabelPA.AutoSize = True
        Me.LabelPA.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPA.Location = New System.Drawing.Point(233, 9)
        Me.LabelPA.Name = "LabelPA"
        Me.LabelPA.Size = New System.Drawing.Size(173, 108)
        Me.LabelPA.TabIndex = 13
        Me.LabelPA.Text = "AA"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox4.Location = New System.Drawing.Point(18, 120)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1283, 10)
        Me.PictureBox4.TabIndex = 7
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(8, 49)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox2.Location = New System.Drawing.Point(24, 84)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1312, 6)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.HotPink
        Me.PictureBox1.Location = New System.Drawing.Point(24, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1312, 6)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.PictureBox6)
        Me.Panel4.Location = New System.Drawing.Point(128, 54)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(133, 204)
        Me.Panel4.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.Location = New System.Drawing.Point(24, 157)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 33)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Verkaufe 1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.HotPink
        Me.Label5.Location = New System.Drawing.Point(35, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 40)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "+5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 78)
        Me.Label6.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 20)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "x0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox6.TabIndex = 7
        Me.PictureBox6.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Location = New System.Drawing.Point(311, 54)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(133, 204)
        Me.Panel5.TabIndex = 11
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button3.Location = New System.Drawing.Point(24, 157)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 33)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Verkaufe 1"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.HotPink
        Me.Label7.Location = New System.Drawing.Point(35, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 40)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "+10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(50, 78)
        Me.Label8.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 20)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "x0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox7.TabIndex = 7
        Me.PictureBox7.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.PictureBox8)
        Me.Panel6.Location = New System.Drawing.Point(495, 54)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(133, 204)
        Me.Panel6.TabIndex = 11
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button4.Location = New System.Drawing.Point(24, 157)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 33)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Verkaufe 1"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.HotPink
        Me.Label9.Location = New System.Drawing.Point(35, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 40)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "+15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(50, 78)
        Me.Label10.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 20)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "x0"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.PictureBox9)
        Me.Panel7.Location = New System.Drawing.Point(679, 54)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(133, 204)
        Me.Panel7.TabIndex = 11
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button5.Location = New System.Drawing.Point(24, 157)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(92, 33)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Verkaufe 1"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.HotPink
        Me.Label11.Location = New System.Drawing.Point(35, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 40)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "+25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(50, 78)
        Me.Label12.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 20)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "x0"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox9.TabIndex = 7
        Me.PictureBox9.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel8.Controls.Add(Me.Button6)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.PictureBox10)
        Me.Panel8.Location = New System.Drawing.Point(862, 54)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(133, 204)
        Me.Panel8.TabIndex = 11
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button6.Location = New System.Drawing.Point(24, 157)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(92, 33)
        Me.Button6.TabIndex = 10
        Me.Button6.Text = "Verkaufe 1"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.HotPink
        Me.Label13.Location = New System.Drawing.Point(35, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 40)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "+50" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(50, 78)
        Me.Label14.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 20)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "x0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox10.TabIndex = 7
        Me.PictureBox10.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel9.Controls.Add(Me.Button7)
        Me.Panel9.Controls.Add(Me.Label15)
        Me.Panel9.Controls.Add(Me.Label16)
        Me.Panel9.Controls.Add(Me.PictureBox11)
        Me.Panel9.Location = New System.Drawing.Point(1039, 54)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(133, 204)
        Me.Panel9.TabIndex = 11
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button7.Location = New System.Drawing.Point(24, 157)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 33)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Verkaufe 1"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.HotPink
        Me.Label15.Location = New System.Drawing.Point(35, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 40)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "+75" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(50, 78)
        Me.Label16.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 20)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "x0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox11.TabIndex = 7
        Me.PictureBox11.TabStop = False
        '
        'PanelT1
        '
        Me.PanelT1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelT1.Controls.Add(Me.Panel10)
        Me.PanelT1.Controls.Add(Me.Panel11)
        Me.PanelT1.Controls.Add(Me.Panel12)
        Me.PanelT1.Controls.Add(Me.Panel13)
        Me.PanelT1.Controls.Add(Me.Panel14)
        Me.PanelT1.Controls.Add(Me.Panel15)
        Me.PanelT1.ForeColor = System.Drawing.SystemColors.Control
        Me.PanelT1.Location = New System.Drawing.Point(18, 146)
        Me.PanelT1.Name = "PanelT1"
        Me.PanelT1.Size = New System.Drawing.Size(1283, 335)
        Me.PanelT1.TabIndex = 14
        Me.PanelT1.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel10.Controls.Add(Me.Button1)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.Label17)
        Me.Panel10.Controls.Add(Me.PictureBox5)
        Me.Panel10.Location = New System.Drawing.Point(1039, 54)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(133, 204)
        Me.Panel10.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(24, 157)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 33)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Verkaufe 1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.HotPink
        Me.Label3.Location = New System.Drawing.Point(35, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 40)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "+250" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(50, 78)
        Me.Label17.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 20)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "x0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel11.Controls.Add(Me.Button8)
        Me.Panel11.Controls.Add(Me.Label18)
        Me.Panel11.Controls.Add(Me.Label19)
        Me.Panel11.Controls.Add(Me.PictureBox12)
        Me.Panel11.Location = New System.Drawing.Point(862, 54)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(133, 204)
        Me.Panel11.TabIndex = 11
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button8.Location = New System.Drawing.Point(24, 157)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(92, 33)
        Me.Button8.TabIndex = 10
        Me.Button8.Text = "Verkaufe 1"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.HotPink
        Me.Label18.Location = New System.Drawing.Point(35, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 40)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "+200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(50, 78)
        Me.Label19.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 20)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "x0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox12.TabIndex = 7
        Me.PictureBox12.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel12.Controls.Add(Me.Button9)
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label21)
        Me.Panel12.Controls.Add(Me.PictureBox13)
        Me.Panel12.Location = New System.Drawing.Point(679, 54)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(133, 204)
        Me.Panel12.TabIndex = 11
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button9.Location = New System.Drawing.Point(24, 157)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(92, 33)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Verkaufe 1"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.HotPink
        Me.Label20.Location = New System.Drawing.Point(35, 111)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 40)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "+180" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(50, 78)
        Me.Label21.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 20)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "x0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox13.TabIndex = 7
        Me.PictureBox13.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel13.Controls.Add(Me.Button10)
        Me.Panel13.Controls.Add(Me.Label22)
        Me.Panel13.Controls.Add(Me.Label23)
        Me.Panel13.Controls.Add(Me.PictureBox14)
        Me.Panel13.Location = New System.Drawing.Point(495, 54)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(133, 204)
        Me.Panel13.TabIndex = 11
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button10.Location = New System.Drawing.Point(24, 157)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(92, 33)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Verkaufe 1"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.HotPink
        Me.Label22.Location = New System.Drawing.Point(35, 111)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 40)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "+165 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(50, 78)
        Me.Label23.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 20)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "x0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox14.TabIndex = 7
        Me.PictureBox14.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel14.Controls.Add(Me.Button11)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Controls.Add(Me.Label25)
        Me.Panel14.Controls.Add(Me.PictureBox15)
        Me.Panel14.Location = New System.Drawing.Point(311, 54)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(133, 204)
        Me.Panel14.TabIndex = 11
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button11.Location = New System.Drawing.Point(24, 157)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(92, 33)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Verkaufe 1"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.HotPink
        Me.Label24.Location = New System.Drawing.Point(35, 111)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 40)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "+140" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(50, 78)
        Me.Label25.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 20)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "x0"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox15.TabIndex = 7
        Me.PictureBox15.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel15.Controls.Add(Me.Button12)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Controls.Add(Me.Label27)
        Me.Panel15.Controls.Add(Me.PictureBox16)
        Me.Panel15.Location = New System.Drawing.Point(128, 54)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(133, 204)
        Me.Panel15.TabIndex = 10
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button12.Location = New System.Drawing.Point(24, 157)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(92, 33)
        Me.Button12.TabIndex = 10
        Me.Button12.Text = "Verkaufe 1"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.HotPink
        Me.Label26.Location = New System.Drawing.Point(35, 111)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 40)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "+90 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(50, 78)
        Me.Label27.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 20)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "x0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox16.TabIndex = 7
        Me.PictureBox16.TabStop = False
        '
        'PanelT2
        '
        Me.PanelT2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelT2.Controls.Add(Me.Panel16)
        Me.PanelT2.Controls.Add(Me.Panel17)
        Me.PanelT2.Controls.Add(Me.Panel18)
        Me.PanelT2.Controls.Add(Me.Panel19)
        Me.PanelT2.Controls.Add(Me.Panel20)
        Me.PanelT2.Controls.Add(Me.Panel21)
        Me.PanelT2.ForeColor = System.Drawing.SystemColors.Control
        Me.PanelT2.Location = New System.Drawing.Point(18, 146)
        Me.PanelT2.Name = "PanelT2"
        Me.PanelT2.Size = New System.Drawing.Size(1283, 335)
        Me.PanelT2.TabIndex = 15
        Me.PanelT2.Visible = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel16.Controls.Add(Me.Button13)
        Me.Panel16.Controls.Add(Me.Label28)
        Me.Panel16.Controls.Add(Me.Label29)
        Me.Panel16.Controls.Add(Me.PictureBox17)
        Me.Panel16.Location = New System.Drawing.Point(1039, 54)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(133, 204)
        Me.Panel16.TabIndex = 11
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button13.Location = New System.Drawing.Point(24, 157)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(92, 33)
        Me.Button13.TabIndex = 10
        Me.Button13.Text = "Verkaufe 1"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.HotPink
        Me.Label28.Location = New System.Drawing.Point(35, 111)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 40)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "+1200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(50, 78)
        Me.Label29.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 20)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "x0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox17.TabIndex = 7
        Me.PictureBox17.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel17.Controls.Add(Me.Button14)
        Me.Panel17.Controls.Add(Me.Label30)
        Me.Panel17.Controls.Add(Me.Label31)
        Me.Panel17.Controls.Add(Me.PictureBox18)
        Me.Panel17.Location = New System.Drawing.Point(862, 54)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(133, 204)
        Me.Panel17.TabIndex = 11
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button14.Location = New System.Drawing.Point(24, 157)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(92, 33)
        Me.Button14.TabIndex = 10
        Me.Button14.Text = "Verkaufe 1"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.HotPink
        Me.Label30.Location = New System.Drawing.Point(35, 111)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 40)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "+1000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(50, 78)
        Me.Label31.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 20)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "x0"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox18.TabIndex = 7
        Me.PictureBox18.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel18.Controls.Add(Me.Button15)
        Me.Panel18.Controls.Add(Me.Label32)
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Controls.Add(Me.PictureBox19)
        Me.Panel18.Location = New System.Drawing.Point(679, 54)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(133, 204)
        Me.Panel18.TabIndex = 11
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button15.Location = New System.Drawing.Point(24, 157)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(92, 33)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Verkaufe 1"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.HotPink
        Me.Label32.Location = New System.Drawing.Point(35, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 40)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "+800" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(50, 78)
        Me.Label33.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 20)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "x0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox19.TabIndex = 7
        Me.PictureBox19.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel19.Controls.Add(Me.Button16)
        Me.Panel19.Controls.Add(Me.Label34)
        Me.Panel19.Controls.Add(Me.Label35)
        Me.Panel19.Controls.Add(Me.PictureBox20)
        Me.Panel19.Location = New System.Drawing.Point(495, 54)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(133, 204)
        Me.Panel19.TabIndex = 11
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button16.Location = New System.Drawing.Point(24, 157)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(92, 33)
        Me.Button16.TabIndex = 10
        Me.Button16.Text = "Verkaufe 1"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.HotPink
        Me.Label34.Location = New System.Drawing.Point(35, 111)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 40)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "+600 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(50, 78)
        Me.Label35.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 20)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "x0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox20.TabIndex = 7
        Me.PictureBox20.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel20.Controls.Add(Me.Button17)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.Label37)
        Me.Panel20.Controls.Add(Me.PictureBox21)
        Me.Panel20.Location = New System.Drawing.Point(311, 54)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(133, 204)
        Me.Panel20.TabIndex = 11
        '
        'Button17
        '
        Me.Button17.Enabled = False
        Me.Button17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button17.Location = New System.Drawing.Point(24, 157)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(92, 33)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "Verkaufe 1"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.HotPink
        Me.Label36.Location = New System.Drawing.Point(35, 111)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 40)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "+450" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(50, 78)
        Me.Label37.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 20)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "x0"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox21.TabIndex = 7
        Me.PictureBox21.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel21.Controls.Add(Me.Button18)
        Me.Panel21.Controls.Add(Me.Label38)
        Me.Panel21.Controls.Add(Me.Label39)
        Me.Panel21.Controls.Add(Me.PictureBox22)
        Me.Panel21.Location = New System.Drawing.Point(128, 54)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(133, 204)
        Me.Panel21.TabIndex = 10
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button18.Location = New System.Drawing.Point(24, 157)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(92, 33)
        Me.Button18.TabIndex = 10
        Me.Button18.Text = "Verkaufe 1"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.HotPink
        Me.Label38.Location = New System.Drawing.Point(35, 111)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 40)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "+350 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(50, 78)
        Me.Label39.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 20)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "x0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox22.TabIndex = 7
        Me.PictureBox22.TabStop = False
        '
        'PanelT3
        '
        Me.PanelT3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelT3.Controls.Add(Me.Panel22)
        Me.PanelT3.Controls.Add(Me.Panel23)
        Me.PanelT3.Controls.Add(Me.Panel24)
        Me.PanelT3.Controls.Add(Me.Panel25)
        Me.PanelT3.Controls.Add(Me.Panel26)
        Me.PanelT3.Controls.Add(Me.Panel27)
        Me.PanelT3.ForeColor = System.Drawing.SystemColors.Control
        Me.PanelT3.Location = New System.Drawing.Point(18, 146)
        Me.PanelT3.Name = "PanelT3"
        Me.PanelT3.Size = New System.Drawing.Size(1283, 335)
        Me.PanelT3.TabIndex = 16
        Me.PanelT3.Visible = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel22.Controls.Add(Me.Button19)
        Me.Panel22.Controls.Add(Me.Label40)
        Me.Panel22.Controls.Add(Me.Label41)
        Me.Panel22.Controls.Add(Me.PictureBox23)
        Me.Panel22.Location = New System.Drawing.Point(1039, 54)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(133, 204)
        Me.Panel22.TabIndex = 11
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button19.Location = New System.Drawing.Point(24, 157)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(92, 33)
        Me.Button19.TabIndex = 10
        Me.Button19.Text = "Verkaufe 1"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.HotPink
        Me.Label40.Location = New System.Drawing.Point(35, 111)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 40)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "+2400" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(50, 78)
        Me.Label41.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 20)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "x0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox23.TabIndex = 7
        Me.PictureBox23.TabStop = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel23.Controls.Add(Me.Button20)
        Me.Panel23.Controls.Add(Me.Label42)
        Me.Panel23.Controls.Add(Me.Label43)
        Me.Panel23.Controls.Add(Me.PictureBox24)
        Me.Panel23.Location = New System.Drawing.Point(862, 54)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(133, 204)
        Me.Panel23.TabIndex = 11
        '
        'Button20
        '
        Me.Button20.Enabled = False
        Me.Button20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button20.Location = New System.Drawing.Point(24, 157)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(92, 33)
        Me.Button20.TabIndex = 10
        Me.Button20.Text = "Verkaufe 1"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.HotPink
        Me.Label42.Location = New System.Drawing.Point(35, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 40)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "+2200" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(50, 78)
        Me.Label43.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(63, 20)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "x0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox24.TabIndex = 7
        Me.PictureBox24.TabStop = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel24.Controls.Add(Me.Button21)
        Me.Panel24.Controls.Add(Me.Label44)
        Me.Panel24.Controls.Add(Me.Label45)
        Me.Panel24.Controls.Add(Me.PictureBox25)
        Me.Panel24.Location = New System.Drawing.Point(679, 54)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(133, 204)
        Me.Panel24.TabIndex = 11
        '
        'Button21
        '
        Me.Button21.Enabled = False
        Me.Button21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button21.Location = New System.Drawing.Point(24, 157)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(92, 33)
        Me.Button21.TabIndex = 10
        Me.Button21.Text = "Verkaufe 1"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.HotPink
        Me.Label44.Location = New System.Drawing.Point(35, 111)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 40)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "+2000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(50, 78)
        Me.Label45.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 20)
        Me.Label45.TabIndex = 8
        Me.Label45.Text = "x0"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox25.TabIndex = 7
        Me.PictureBox25.TabStop = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel25.Controls.Add(Me.Button22)
        Me.Panel25.Controls.Add(Me.Label46)
        Me.Panel25.Controls.Add(Me.Label47)
        Me.Panel25.Controls.Add(Me.PictureBox26)
        Me.Panel25.Location = New System.Drawing.Point(495, 54)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(133, 204)
        Me.Panel25.TabIndex = 11
        '
        'Button22
        '
        Me.Button22.Enabled = False
        Me.Button22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button22.Location = New System.Drawing.Point(24, 157)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(92, 33)
        Me.Button22.TabIndex = 10
        Me.Button22.Text = "Verkaufe 1"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.HotPink
        Me.Label46.Location = New System.Drawing.Point(35, 111)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 40)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "+1800 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(50, 78)
        Me.Label47.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(63, 20)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "x0"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox26.TabIndex = 7
        Me.PictureBox26.TabStop = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel26.Controls.Add(Me.Button23)
        Me.Panel26.Controls.Add(Me.Label48)
        Me.Panel26.Controls.Add(Me.Label49)
        Me.Panel26.Controls.Add(Me.PictureBox27)
        Me.Panel26.Location = New System.Drawing.Point(311, 54)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(133, 204)
        Me.Panel26.TabIndex = 11
        '
        'Button23
        '
        Me.Button23.Enabled = False
        Me.Button23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button23.Location = New System.Drawing.Point(24, 157)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(92, 33)
        Me.Button23.TabIndex = 10
        Me.Button23.Text = "Verkaufe 1"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.HotPink
        Me.Label48.Location = New System.Drawing.Point(35, 111)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 40)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "+1600" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(50, 78)
        Me.Label49.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 20)
        Me.Label49.TabIndex = 8
        Me.Label49.Text = "x0"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox27.TabIndex = 7
        Me.PictureBox27.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel27.Controls.Add(Me.Button24)
        Me.Panel27.Controls.Add(Me.Label50)
        Me.Panel27.Controls.Add(Me.Label51)
        Me.Panel27.Controls.Add(Me.PictureBox28)
        Me.Panel27.Location = New System.Drawing.Point(128, 54)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(133, 204)
        Me.Panel27.TabIndex = 10
        '
        'Button24
        '
        Me.Button24.Enabled = False
        Me.Button24.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button24.Location = New System.Drawing.Point(24, 157)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(92, 33)
        Me.Button24.TabIndex = 10
        Me.Button24.Text = "Verkaufe 1"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.HotPink
        Me.Label50.Location = New System.Drawing.Point(35, 111)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 40)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "+1400 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(50, 78)
        Me.Label51.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 20)
        Me.Label51.TabIndex = 8
        Me.Label51.Text = "x0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(17, 12)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(99, 89)
        Me.PictureBox28.TabIndex = 7
        Me.PictureBox28.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.Controls.Add(Me.Button29)
        Me.Panel3.Controls.Add(Me.Button28)
        Me.Panel3.Controls.Add(Me.Button27)
        Me.Panel3.Controls.Add(Me.Button26)
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.PictureBox32)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.PictureBox31)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.PictureBox30)
        Me.Panel3.Controls.Add(Me.Button25)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.PictureBox29)
        Me.Panel3.Location = New System.Drawing.Point(55, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(535, 289)
        Me.Panel3.TabIndex = 12
        '
        'Button25
        '
        Me.Button25.Enabled = False
        Me.Button25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button25.Location = New System.Drawing.Point(395, 121)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(127, 74)
        Me.Button25.TabIndex = 10
        Me.Button25.Text = "Verkaufe Jeweils 1"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.HotPink
        Me.Label52.Location = New System.Drawing.Point(420, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 40)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "+15000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(133, 53)
        Me.Label53.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 20)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "x0"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(122, 35)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(77, 41)
        Me.PictureBox29.TabIndex = 7
        Me.PictureBox29.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(133, 109)
        Me.Label54.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(63, 20)
        Me.Label54.TabIndex = 12
        Me.Label54.Text = "x0"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(122, 91)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(77, 41)
        Me.PictureBox30.TabIndex = 11
        Me.PictureBox30.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(133, 166)
        Me.Label55.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(63, 20)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "x0"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Location = New System.Drawing.Point(122, 148)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(77, 41)
        Me.PictureBox31.TabIndex = 13
        Me.PictureBox31.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(133, 225)
        Me.Label56.MinimumSize = New System.Drawing.Size(63, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 20)
        Me.Label56.TabIndex = 16
        Me.Label56.Text = "x0"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.Schad
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(122, 207)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(77, 41)
        Me.PictureBox32.TabIndex = 15
        Me.PictureBox32.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label57.Location = New System.Drawing.Point(17, 46)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(99, 25)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "Setteil 1"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label58.Location = New System.Drawing.Point(17, 99)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 25)
        Me.Label58.TabIndex = 18
        Me.Label58.Text = "Setteil 2"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label59.Location = New System.Drawing.Point(17, 155)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(99, 25)
        Me.Label59.TabIndex = 19
        Me.Label59.Text = "Setteil 3"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label60.Location = New System.Drawing.Point(17, 217)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(99, 25)
        Me.Label60.TabIndex = 20
        Me.Label60.Text = "Setteil 4"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.HotPink
        Me.Label61.Location = New System.Drawing.Point(212, 35)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(70, 40)
        Me.Label61.TabIndex = 21
        Me.Label61.Text = "+3000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.HotPink
        Me.Label62.Location = New System.Drawing.Point(212, 92)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(70, 40)
        Me.Label62.TabIndex = 22
        Me.Label62.Text = "+3000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.HotPink
        Me.Label63.Location = New System.Drawing.Point(212, 147)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(70, 40)
        Me.Label63.TabIndex = 23
        Me.Label63.Text = "+3000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.HotPink
        Me.Label64.Location = New System.Drawing.Point(212, 207)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(70, 40)
        Me.Label64.TabIndex = 24
        Me.Label64.Text = "+3000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MACHT"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button26
        '
        Me.Button26.Enabled = False
        Me.Button26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button26.Location = New System.Drawing.Point(289, 35)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(77, 41)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "Verkaufe 1"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Enabled = False
        Me.Button27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button27.Location = New System.Drawing.Point(289, 91)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(77, 41)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "Verkaufe 1"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button28.Location = New System.Drawing.Point(289, 147)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(77, 41)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "Verkaufe 1"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Enabled = False
        Me.Button29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button29.Location = New System.Drawing.Point(289, 207)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(77, 41)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "Verkaufe 1"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'CHARGER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonSET)
        Me.Controls.Add(Me.ButtonT3)
        Me.Controls.Add(Me.ButtonT2)
        Me.Controls.Add(Me.ButtonT1)
        Me.Controls.Add(Me.ButtonAA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "CHARGER"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PanelAA.ResumeLayout(False)
        Me.PanelSET.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelT1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelT2.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelT3.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelChargerMacht As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
End Class
