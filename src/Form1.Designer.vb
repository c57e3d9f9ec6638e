Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.HELPBOX = New System.Windows.Forms.Button()
        Me.clientminimieren = New System.Windows.Forms.Button()
        Me.Clientschließen = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonCHAT = New System.Windows.Forms.Button()
        Me.ButtonUP = New System.Windows.Forms.Button()
        Me.ButtonALIEN = New System.Windows.Forms.Button()
        Me.ButtonPORN = New System.Windows.Forms.Button()
        Me.ButtonBBU = New System.Windows.Forms.Button()
        Me.ButtonCZFL = New System.Windows.Forms.Button()
        Me.ButtonEMAIL = New System.Windows.Forms.Button()
        Me.ButtonVIP = New System.Windows.Forms.Button()
        Me.ButtonRANG = New System.Windows.Forms.Button()
        Me.ButtonZEIT = New System.Windows.Forms.Button()
        Me.ButtonLABOR = New System.Windows.Forms.Button()
        Me.ButtonCIV = New System.Windows.Forms.Button()
        Me.ButtonSHOP = New System.Windows.Forms.Button()
        Me.ButtonSPIELE = New System.Windows.Forms.Button()
        Me.ButtonFORUM = New System.Windows.Forms.Button()
        Me.ButtonCYDATO = New System.Windows.Forms.Button()
        Me.ButtonBANK = New System.Windows.Forms.Button()
        Me.ButtonWEB = New System.Windows.Forms.Button()
        Me.ButtonNEWS = New System.Windows.Forms.Button()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonMODE = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Uhr = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.ButtonSP = New System.Windows.Forms.Button()
        Me.ButtonRadiochannels = New System.Windows.Forms.Button()
        Me.Labelradiotext = New System.Windows.Forms.Label()
        Me.ButtonRadioSS = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.LabelTraffic1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ButtonCTE = New System.Windows.Forms.Button()
        Me.ButtonCZCharger = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LabelCZ1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonWI = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MiddleScreen = New System.Windows.Forms.Panel()
        Me.Panelradiochannels = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Radiochannel7 = New System.Windows.Forms.Button()
        Me.Radiochannel6 = New System.Windows.Forms.Button()
        Me.Radiochannel5 = New System.Windows.Forms.Button()
        Me.Radiochannel4 = New System.Windows.Forms.Button()
        Me.Radiochannel3 = New System.Windows.Forms.Button()
        Me.Radiochannel2 = New System.Windows.Forms.Button()
        Me.Radiochannel1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TimerRadio = New System.Windows.Forms.Timer(Me.components)
        Me.PanelWI = New System.Windows.Forms.Panel()
        Me.PanelWI1 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.LabelWIWD6 = New System.Windows.Forms.Label()
        Me.ButtonWIWD6CZ = New System.Windows.Forms.Button()
        Me.ButtonWIWD6E = New System.Windows.Forms.Button()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LabelWIWD5 = New System.Windows.Forms.Label()
        Me.ButtonWIWD5CZ = New System.Windows.Forms.Button()
        Me.ButtonWIWD5E = New System.Windows.Forms.Button()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.LabelWIWD4 = New System.Windows.Forms.Label()
        Me.ButtonWIWD4CZ = New System.Windows.Forms.Button()
        Me.ButtonWIWD4E = New System.Windows.Forms.Button()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LabelWIWD3 = New System.Windows.Forms.Label()
        Me.ButtonWIWD3CZ = New System.Windows.Forms.Button()
        Me.ButtonWIWD3E = New System.Windows.Forms.Button()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelWIWD2 = New System.Windows.Forms.Label()
        Me.ButtonWIWD2CZ = New System.Windows.Forms.Button()
        Me.ButtonWIWD2E = New System.Windows.Forms.Button()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelWIWD1 = New System.Windows.Forms.Label()
        Me.ButtonWIWD1CZ = New System.Windows.Forms.Button()
        Me.ButtonWIWD1E = New System.Windows.Forms.Button()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PanelWI2 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.LabelWIMD5 = New System.Windows.Forms.Label()
        Me.ButtonWIMD5CZ = New System.Windows.Forms.Button()
        Me.ButtonWIMD5E = New System.Windows.Forms.Button()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.LabelWIMD4 = New System.Windows.Forms.Label()
        Me.ButtonWIMD4CZ = New System.Windows.Forms.Button()
        Me.ButtonWIMD4E = New System.Windows.Forms.Button()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LabelWIMD3 = New System.Windows.Forms.Label()
        Me.ButtonWIMD3CZ = New System.Windows.Forms.Button()
        Me.ButtonWIMD3E = New System.Windows.Forms.Button()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LabelWIMD2 = New System.Windows.Forms.Label()
        Me.ButtonWIMD2CZ = New System.Windows.Forms.Button()
        Me.ButtonWIMD2E = New System.Windows.Forms.Button()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.LabelWIMD1 = New System.Windows.Forms.Label()
        Me.ButtonWIMD1CZ = New System.Windows.Forms.Button()
        Me.ButtonWIMD1E = New System.Windows.Forms.Button()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PanelWI3 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.LabelWIDD5 = New System.Windows.Forms.Label()
        Me.ButtonWIDD5CZ = New System.Windows.Forms.Button()
        Me.ButtonWIDD5E = New System.Windows.Forms.Button()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.LabelWIDD4 = New System.Windows.Forms.Label()
        Me.ButtonWIDD4CZ = New System.Windows.Forms.Button()
        Me.ButtonWIDD4E = New System.Windows.Forms.Button()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.LabelWIDD3 = New System.Windows.Forms.Label()
        Me.ButtonWIDD3CZ = New System.Windows.Forms.Button()
        Me.ButtonWIDD3E = New System.Windows.Forms.Button()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.LabelWIDD2 = New System.Windows.Forms.Label()
        Me.ButtonWIDD2CZ = New System.Windows.Forms.Button()
        Me.ButtonWIDD2E = New System.Windows.Forms.Button()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.LabelWIDD1 = New System.Windows.Forms.Label()
        Me.ButtonWIDD1CZ = New System.Windows.Forms.Button()
        Me.ButtonWIDD1E = New System.Windows.Forms.Button()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PanelWI4 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.LabelWIRD4 = New System.Windows.Forms.Label()
        Me.ButtonWIRD4CZ = New System.Windows.Forms.Button()
        Me.ButtonWIRD4E = New System.Windows.Forms.Button()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.LabelWIRD3 = New System.Windows.Forms.Label()
        Me.ButtonWIRD3CZ = New System.Windows.Forms.Button()
        Me.ButtonWIRD3E = New System.Windows.Forms.Button()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.LabelWIRD2 = New System.Windows.Forms.Label()
        Me.ButtonWIRD2CZ = New System.Windows.Forms.Button()
        Me.ButtonWIRD2E = New System.Windows.Forms.Button()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.LabelWIRD1 = New System.Windows.Forms.Label()
        Me.ButtonWIRD1CZ = New System.Windows.Forms.Button()
        Me.ButtonWIRD1E = New System.Windows.Forms.Button()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PanelWI5 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.LabelWIVD3 = New System.Windows.Forms.Label()
        Me.ButtonWIVD3CZ = New System.Windows.Forms.Button()
        Me.ButtonWIVD3E = New System.Windows.Forms.Button()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.LabelWIVD2 = New System.Windows.Forms.Label()
        Me.ButtonWIVD2CZ = New System.Windows.Forms.Button()
        Me.ButtonWIVD2E = New System.Windows.Forms.Button()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.LabelWIVD1 = New System.Windows.Forms.Label()
        Me.ButtonWIVD1CZ = New System.Windows.Forms.Button()
        Me.ButtonWIVD1E = New System.Windows.Forms.Button()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PanelWI6 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.LabelWIUDD1 = New System.Windows.Forms.Label()
        Me.ButtonWIUDD1CZ = New System.Windows.Forms.Button()
        Me.ButtonWIUDD1E = New System.Windows.Forms.Button()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckBoxGB3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGB2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGB1 = New System.Windows.Forms.CheckBox()
        Me.ButtonGB3 = New System.Windows.Forms.Button()
        Me.ButtonGB2 = New System.Windows.Forms.Button()
        Me.ButtonGB1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.LabelWIEURYPOM = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonWI6 = New System.Windows.Forms.Button()
        Me.ButtonWI5 = New System.Windows.Forms.Button()
        Me.ButtonWI4 = New System.Windows.Forms.Button()
        Me.ButtonWI3 = New System.Windows.Forms.Button()
        Me.ButtonWI2 = New System.Windows.Forms.Button()
        Me.ButtonWI1 = New System.Windows.Forms.Button()
        Me.PanelCHAT = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelradiochannels.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWI.SuspendLayout()
        Me.PanelWI1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWI2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWI3.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWI4.SuspendLayout()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWI5.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWI6.SuspendLayout()
        Me.Panel41.SuspendLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.ButtonSelect)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.HELPBOX)
        Me.Panel1.Controls.Add(Me.clientminimieren)
        Me.Panel1.Controls.Add(Me.Clientschließen)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1360, 31)
        Me.Panel1.TabIndex = 0
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(974, 7)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 20)
        Me.ButtonSelect.TabIndex = 4
        Me.ButtonSelect.TabStop = False
        Me.ButtonSelect.Text = "SELECT"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        Me.ButtonSelect.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(36, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Welretro Client 1.5.1.2 - SCREEN 1360x768"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.CZ21
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'HELPBOX
        '
        Me.HELPBOX.BackgroundImage = My.Resources.Resources.FRAg
        Me.HELPBOX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HELPBOX.Location = New System.Drawing.Point(1276, 2)
        Me.HELPBOX.Name = "HELPBOX"
        Me.HELPBOX.Size = New System.Drawing.Size(26, 26)
        Me.HELPBOX.TabIndex = 2
        Me.HELPBOX.TabStop = False
        Me.HELPBOX.UseVisualStyleBackColor = True
        '
        'clientminimieren
        '
        Me.clientminimieren.BackgroundImage = My.Resources.Resources.Minimize
        Me.clientminimieren.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.clientminimieren.Location = New System.Drawing.Point(1304, 2)
        Me.clientminimieren.Name = "clientminimieren"
        Me.clientminimieren.Size = New System.Drawing.Size(26, 26)
        Me.clientminimieren.TabIndex = 2
        Me.clientminimieren.TabStop = False
        Me.clientminimieren.UseVisualStyleBackColor = True
        '
        'Clientschließen
        '
        Me.Clientschließen.BackgroundImage = My.Resources.Resources.Kreuz
        Me.Clientschließen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Clientschließen.Location = New System.Drawing.Point(1332, 2)
        Me.Clientschließen.Name = "Clientschließen"
        Me.Clientschließen.Size = New System.Drawing.Size(26, 26)
        Me.Clientschließen.TabIndex = 1
        Me.Clientschließen.TabStop = False
        Me.Clientschließen.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.Add(Me.ButtonCHAT)
        Me.Panel2.Controls.Add(Me.ButtonUP)
        Me.Panel2.Controls.Add(Me.ButtonALIEN)
        Me.Panel2.Controls.Add(Me.ButtonPORN)
        Me.Panel2.Controls.Add(Me.ButtonBBU)
        Me.Panel2.Controls.Add(Me.ButtonCZFL)
        Me.Panel2.Controls.Add(Me.ButtonEMAIL)
        Me.Panel2.Controls.Add(Me.ButtonVIP)
        Me.Panel2.Controls.Add(Me.ButtonRANG)
        Me.Panel2.Controls.Add(Me.ButtonZEIT)
        Me.Panel2.Controls.Add(Me.ButtonLABOR)
        Me.Panel2.Controls.Add(Me.ButtonCIV)
        Me.Panel2.Controls.Add(Me.ButtonSHOP)
        Me.Panel2.Controls.Add(Me.ButtonSPIELE)
        Me.Panel2.Controls.Add(Me.ButtonFORUM)
        Me.Panel2.Controls.Add(Me.ButtonCYDATO)
        Me.Panel2.Controls.Add(Me.ButtonBANK)
        Me.Panel2.Controls.Add(Me.ButtonWEB)
        Me.Panel2.Controls.Add(Me.ButtonNEWS)
        Me.Panel2.Controls.Add(Me.ButtonStart)
        Me.Panel2.Location = New System.Drawing.Point(0, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1360, 53)
        Me.Panel2.TabIndex = 1
        '
        'ButtonCHAT
        '
        Me.ButtonCHAT.Enabled = False
        Me.ButtonCHAT.Location = New System.Drawing.Point(1161, 2)
        Me.ButtonCHAT.Name = "ButtonCHAT"
        Me.ButtonCHAT.Size = New System.Drawing.Size(197, 49)
        Me.ButtonCHAT.TabIndex = 21
        Me.ButtonCHAT.TabStop = False
        Me.ButtonCHAT.Text = "FREUNDE/CHAT/SUPPORT"
        Me.ButtonCHAT.UseVisualStyleBackColor = True
        '
        'ButtonUP
        '
        Me.ButtonUP.Enabled = False
        Me.ButtonUP.Location = New System.Drawing.Point(1100, 2)
        Me.ButtonUP.Name = "ButtonUP"
        Me.ButtonUP.Size = New System.Drawing.Size(61, 49)
        Me.ButtonUP.TabIndex = 20
        Me.ButtonUP.TabStop = False
        Me.ButtonUP.Text = "UPDATE" & Global.Microsoft.VisualBasic.ChrW(10) & "PATCH"
        Me.ButtonUP.UseVisualStyleBackColor = True
        '
        'ButtonALIEN
        '
        Me.ButtonALIEN.Enabled = False
        Me.ButtonALIEN.Location = New System.Drawing.Point(1039, 2)
        Me.ButtonALIEN.Name = "ButtonALIEN"
        Me.ButtonALIEN.Size = New System.Drawing.Size(61, 49)
        Me.ButtonALIEN.TabIndex = 19
        Me.ButtonALIEN.TabStop = False
        Me.ButtonALIEN.Text = "ALIEN"
        Me.ButtonALIEN.UseVisualStyleBackColor = True
        '
        'ButtonPORN
        '
        Me.ButtonPORN.Enabled = False
        Me.ButtonPORN.Location = New System.Drawing.Point(978, 2)
        Me.ButtonPORN.Name = "ButtonPORN"
        Me.ButtonPORN.Size = New System.Drawing.Size(61, 49)
        Me.ButtonPORN.TabIndex = 18
        Me.ButtonPORN.TabStop = False
        Me.ButtonPORN.Text = "PORN"
        Me.ButtonPORN.UseVisualStyleBackColor = True
        '
        'ButtonBBU
        '
        Me.ButtonBBU.Enabled = False
        Me.ButtonBBU.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBU.Location = New System.Drawing.Point(917, 2)
        Me.ButtonBBU.Name = "ButtonBBU"
        Me.ButtonBBU.Size = New System.Drawing.Size(61, 49)
        Me.ButtonBBU.TabIndex = 17
        Me.ButtonBBU.TabStop = False
        Me.ButtonBBU.Text = "Bestellung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beim" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Universum"
        Me.ButtonBBU.UseVisualStyleBackColor = True
        '
        'ButtonCZFL
        '
        Me.ButtonCZFL.Enabled = False
        Me.ButtonCZFL.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCZFL.Location = New System.Drawing.Point(856, 2)
        Me.ButtonCZFL.Name = "ButtonCZFL"
        Me.ButtonCZFL.Size = New System.Drawing.Size(61, 49)
        Me.ButtonCZFL.TabIndex = 16
        Me.ButtonCZFL.TabStop = False
        Me.ButtonCZFL.Text = "WELRETRO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for Life"
        Me.ButtonCZFL.UseVisualStyleBackColor = True
        '
        'ButtonEMAIL
        '
        Me.ButtonEMAIL.Enabled = False
        Me.ButtonEMAIL.Location = New System.Drawing.Point(795, 2)
        Me.ButtonEMAIL.Name = "ButtonEMAIL"
        Me.ButtonEMAIL.Size = New System.Drawing.Size(61, 49)
        Me.ButtonEMAIL.TabIndex = 15
        Me.ButtonEMAIL.TabStop = False
        Me.ButtonEMAIL.Text = "EMAIL"
        Me.ButtonEMAIL.UseVisualStyleBackColor = True
        '
        'ButtonVIP
        '
        Me.ButtonVIP.Enabled = False
        Me.ButtonVIP.Location = New System.Drawing.Point(734, 2)
        Me.ButtonVIP.Name = "ButtonVIP"
        Me.ButtonVIP.Size = New System.Drawing.Size(61, 49)
        Me.ButtonVIP.TabIndex = 14
        Me.ButtonVIP.TabStop = False
        Me.ButtonVIP.Text = "VIP"
        Me.ButtonVIP.UseVisualStyleBackColor = True
        '
        'ButtonRANG
        '
        Me.ButtonRANG.Enabled = False
        Me.ButtonRANG.Location = New System.Drawing.Point(673, 2)
        Me.ButtonRANG.Name = "ButtonRANG"
        Me.ButtonRANG.Size = New System.Drawing.Size(61, 49)
        Me.ButtonRANG.TabIndex = 13
        Me.ButtonRANG.TabStop = False
        Me.ButtonRANG.Text = "RANG"
        Me.ButtonRANG.UseVisualStyleBackColor = True
        '
        'ButtonZEIT
        '
        Me.ButtonZEIT.Enabled = False
        Me.ButtonZEIT.Location = New System.Drawing.Point(612, 2)
        Me.ButtonZEIT.Name = "ButtonZEIT"
        Me.ButtonZEIT.Size = New System.Drawing.Size(61, 49)
        Me.ButtonZEIT.TabIndex = 12
        Me.ButtonZEIT.TabStop = False
        Me.ButtonZEIT.Text = "ZEIT"
        Me.ButtonZEIT.UseVisualStyleBackColor = True
        '
        'ButtonLABOR
        '
        Me.ButtonLABOR.Enabled = False
        Me.ButtonLABOR.Location = New System.Drawing.Point(551, 2)
        Me.ButtonLABOR.Name = "ButtonLABOR"
        Me.ButtonLABOR.Size = New System.Drawing.Size(61, 49)
        Me.ButtonLABOR.TabIndex = 11
        Me.ButtonLABOR.TabStop = False
        Me.ButtonLABOR.Text = "LABOR"
        Me.ButtonLABOR.UseVisualStyleBackColor = True
        '
        'ButtonCIV
        '
        Me.ButtonCIV.Enabled = False
        Me.ButtonCIV.Location = New System.Drawing.Point(490, 2)
        Me.ButtonCIV.Name = "ButtonCIV"
        Me.ButtonCIV.Size = New System.Drawing.Size(61, 49)
        Me.ButtonCIV.TabIndex = 10
        Me.ButtonCIV.TabStop = False
        Me.ButtonCIV.Text = "CIV"
        Me.ButtonCIV.UseVisualStyleBackColor = True
        '
        'ButtonSHOP
        '
        Me.ButtonSHOP.Enabled = False
        Me.ButtonSHOP.Location = New System.Drawing.Point(429, 2)
        Me.ButtonSHOP.Name = "ButtonSHOP"
        Me.ButtonSHOP.Size = New System.Drawing.Size(61, 49)
        Me.ButtonSHOP.TabIndex = 9
        Me.ButtonSHOP.TabStop = False
        Me.ButtonSHOP.Text = "SHOP"
        Me.ButtonSHOP.UseVisualStyleBackColor = True
        '
        'ButtonSPIELE
        '
        Me.ButtonSPIELE.Enabled = False
        Me.ButtonSPIELE.Location = New System.Drawing.Point(368, 2)
        Me.ButtonSPIELE.Name = "ButtonSPIELE"
        Me.ButtonSPIELE.Size = New System.Drawing.Size(61, 49)
        Me.ButtonSPIELE.TabIndex = 8
        Me.ButtonSPIELE.TabStop = False
        Me.ButtonSPIELE.Text = "SPIELE"
        Me.ButtonSPIELE.UseVisualStyleBackColor = True
        '
        'ButtonFORUM
        '
        Me.ButtonFORUM.Enabled = False
        Me.ButtonFORUM.Location = New System.Drawing.Point(307, 2)
        Me.ButtonFORUM.Name = "ButtonFORUM"
        Me.ButtonFORUM.Size = New System.Drawing.Size(61, 49)
        Me.ButtonFORUM.TabIndex = 7
        Me.ButtonFORUM.TabStop = False
        Me.ButtonFORUM.Text = "FORUM"
        Me.ButtonFORUM.UseVisualStyleBackColor = True
        '
        'ButtonCYDATO
        '
        Me.ButtonCYDATO.Enabled = False
        Me.ButtonCYDATO.Location = New System.Drawing.Point(246, 2)
        Me.ButtonCYDATO.Name = "ButtonCYDATO"
        Me.ButtonCYDATO.Size = New System.Drawing.Size(61, 49)
        Me.ButtonCYDATO.TabIndex = 6
        Me.ButtonCYDATO.TabStop = False
        Me.ButtonCYDATO.Text = "CORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SERO"
        Me.ButtonCYDATO.UseVisualStyleBackColor = True
        '
        'ButtonBANK
        '
        Me.ButtonBANK.Enabled = False
        Me.ButtonBANK.Location = New System.Drawing.Point(185, 2)
        Me.ButtonBANK.Name = "ButtonBANK"
        Me.ButtonBANK.Size = New System.Drawing.Size(61, 49)
        Me.ButtonBANK.TabIndex = 5
        Me.ButtonBANK.TabStop = False
        Me.ButtonBANK.Text = "BANK"
        Me.ButtonBANK.UseVisualStyleBackColor = True
        '
        'ButtonWEB
        '
        Me.ButtonWEB.Enabled = False
        Me.ButtonWEB.Location = New System.Drawing.Point(124, 2)
        Me.ButtonWEB.Name = "ButtonWEB"
        Me.ButtonWEB.Size = New System.Drawing.Size(61, 49)
        Me.ButtonWEB.TabIndex = 4
        Me.ButtonWEB.TabStop = False
        Me.ButtonWEB.Text = "WEB"
        Me.ButtonWEB.UseVisualStyleBackColor = True
        '
        'ButtonNEWS
        '
        Me.ButtonNEWS.Enabled = False
        Me.ButtonNEWS.Location = New System.Drawing.Point(63, 2)
        Me.ButtonNEWS.Name = "ButtonNEWS"
        Me.ButtonNEWS.Size = New System.Drawing.Size(61, 49)
        Me.ButtonNEWS.TabIndex = 3
        Me.ButtonNEWS.TabStop = False
        Me.ButtonNEWS.Text = "NEWS"
        Me.ButtonNEWS.UseVisualStyleBackColor = True
        '
        'ButtonStart
        '
        Me.ButtonStart.Enabled = False
        Me.ButtonStart.Location = New System.Drawing.Point(2, 2)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(61, 49)
        Me.ButtonStart.TabIndex = 2
        Me.ButtonStart.TabStop = False
        Me.ButtonStart.Text = "START"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel3.Controls.Add(Me.ButtonMODE)
        Me.Panel3.Controls.Add(Me.PictureBox10)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.Uhr)
        Me.Panel3.Controls.Add(Me.PictureBox9)
        Me.Panel3.Controls.Add(Me.ButtonSP)
        Me.Panel3.Controls.Add(Me.ButtonRadiochannels)
        Me.Panel3.Controls.Add(Me.Labelradiotext)
        Me.Panel3.Controls.Add(Me.ButtonRadioSS)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.PictureBox8)
        Me.Panel3.Controls.Add(Me.LabelTraffic1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.PictureBox7)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.ButtonCTE)
        Me.Panel3.Controls.Add(Me.ButtonCZCharger)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Controls.Add(Me.LabelCZ1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.ButtonWI)
        Me.Panel3.Location = New System.Drawing.Point(0, 738)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1360, 30)
        Me.Panel3.TabIndex = 2
        '
        'ButtonMODE
        '
        Me.ButtonMODE.Enabled = False
        Me.ButtonMODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMODE.Location = New System.Drawing.Point(980, 1)
        Me.ButtonMODE.Name = "ButtonMODE"
        Me.ButtonMODE.Size = New System.Drawing.Size(88, 28)
        Me.ButtonMODE.TabIndex = 3
        Me.ButtonMODE.TabStop = False
        Me.ButtonMODE.Text = "MODE"
        Me.ButtonMODE.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox10.Location = New System.Drawing.Point(1068, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox10.TabIndex = 18
        Me.PictureBox10.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(1077, 5)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 17
        Me.DateTimePicker1.Value = New Date(2025, 4, 9, 0, 0, 0, 0)
        '
        'Uhr
        '
        Me.Uhr.AutoSize = True
        Me.Uhr.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Uhr.Location = New System.Drawing.Point(1282, 2)
        Me.Uhr.MinimumSize = New System.Drawing.Size(71, 25)
        Me.Uhr.Name = "Uhr"
        Me.Uhr.Size = New System.Drawing.Size(71, 25)
        Me.Uhr.TabIndex = 16
        Me.Uhr.Text = "17:48"
        Me.Uhr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox9.Location = New System.Drawing.Point(975, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox9.TabIndex = 14
        Me.PictureBox9.TabStop = False
        '
        'ButtonSP
        '
        Me.ButtonSP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSP.Enabled = False
        Me.ButtonSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSP.Location = New System.Drawing.Point(948, 2)
        Me.ButtonSP.Name = "ButtonSP"
        Me.ButtonSP.Size = New System.Drawing.Size(26, 26)
        Me.ButtonSP.TabIndex = 13
        Me.ButtonSP.TabStop = False
        Me.ButtonSP.Text = "S+"
        Me.ButtonSP.UseVisualStyleBackColor = True
        '
        'ButtonRadiochannels
        '
        Me.ButtonRadiochannels.BackgroundImage = My.Resources.Resources.Dropbox
        Me.ButtonRadiochannels.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRadiochannels.Enabled = False
        Me.ButtonRadiochannels.Location = New System.Drawing.Point(923, 2)
        Me.ButtonRadiochannels.Name = "ButtonRadiochannels"
        Me.ButtonRadiochannels.Size = New System.Drawing.Size(26, 26)
        Me.ButtonRadiochannels.TabIndex = 12
        Me.ButtonRadiochannels.TabStop = False
        Me.ButtonRadiochannels.UseVisualStyleBackColor = True
        '
        'Labelradiotext
        '
        Me.Labelradiotext.AutoSize = True
        Me.Labelradiotext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Labelradiotext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelradiotext.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelradiotext.Location = New System.Drawing.Point(772, 4)
        Me.Labelradiotext.MinimumSize = New System.Drawing.Size(150, 2)
        Me.Labelradiotext.Name = "Labelradiotext"
        Me.Labelradiotext.Size = New System.Drawing.Size(150, 22)
        Me.Labelradiotext.TabIndex = 11
        Me.Labelradiotext.Text = "Coretime 1"
        Me.Labelradiotext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonRadioSS
        '
        Me.ButtonRadioSS.BackgroundImage = My.Resources.Resources.Play
        Me.ButtonRadioSS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRadioSS.Enabled = False
        Me.ButtonRadioSS.Location = New System.Drawing.Point(745, 2)
        Me.ButtonRadioSS.Name = "ButtonRadioSS"
        Me.ButtonRadioSS.Size = New System.Drawing.Size(26, 26)
        Me.ButtonRadioSS.TabIndex = 3
        Me.ButtonRadioSS.TabStop = False
        Me.ButtonRadioSS.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Monotype Corsiva", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(701, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "CORE"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Monotype Corsiva", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(698, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "RADIO"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox8.Location = New System.Drawing.Point(692, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox8.TabIndex = 9
        Me.PictureBox8.TabStop = False
        '
        'LabelTraffic1
        '
        Me.LabelTraffic1.AutoSize = True
        Me.LabelTraffic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTraffic1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTraffic1.Location = New System.Drawing.Point(530, 2)
        Me.LabelTraffic1.MinimumSize = New System.Drawing.Size(160, 2)
        Me.LabelTraffic1.Name = "LabelTraffic1"
        Me.LabelTraffic1.Size = New System.Drawing.Size(160, 26)
        Me.LabelTraffic1.TabIndex = 8
        Me.LabelTraffic1.Text = "0"
        Me.LabelTraffic1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(506, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 25)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "X"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.strip1
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(478, 1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox6.Location = New System.Drawing.Point(470, 1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox5.Location = New System.Drawing.Point(346, 1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        '
        'ButtonCTE
        '
        Me.ButtonCTE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCTE.Enabled = False
        Me.ButtonCTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCTE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonCTE.Location = New System.Drawing.Point(352, 0)
        Me.ButtonCTE.Name = "ButtonCTE"
        Me.ButtonCTE.Size = New System.Drawing.Size(118, 30)
        Me.ButtonCTE.TabIndex = 4
        Me.ButtonCTE.TabStop = False
        Me.ButtonCTE.Text = "Welretro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tansfer - Event"
        Me.ButtonCTE.UseVisualStyleBackColor = True
        '
        'ButtonCZCharger
        '
        Me.ButtonCZCharger.BackgroundImage = My.Resources.Resources.Might
        Me.ButtonCZCharger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCZCharger.Enabled = False
        Me.ButtonCZCharger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCZCharger.ForeColor = System.Drawing.Color.Lime
        Me.ButtonCZCharger.Location = New System.Drawing.Point(228, 0)
        Me.ButtonCZCharger.Name = "ButtonCZCharger"
        Me.ButtonCZCharger.Size = New System.Drawing.Size(118, 30)
        Me.ButtonCZCharger.TabIndex = 3
        Me.ButtonCZCharger.TabStop = False
        Me.ButtonCZCharger.Text = "Welretro Charger"
        Me.ButtonCZCharger.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox4.Location = New System.Drawing.Point(222, 1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'LabelCZ1
        '
        Me.LabelCZ1.AutoSize = True
        Me.LabelCZ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelCZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCZ1.Location = New System.Drawing.Point(100, 2)
        Me.LabelCZ1.MinimumSize = New System.Drawing.Size(120, 2)
        Me.LabelCZ1.Name = "LabelCZ1"
        Me.LabelCZ1.Size = New System.Drawing.Size(120, 26)
        Me.LabelCZ1.TabIndex = 4
        Me.LabelCZ1.Text = "0"
        Me.LabelCZ1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(76, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "X"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox3.Location = New System.Drawing.Point(40, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(6, 28)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.CZ1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(48, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'ButtonWI
        '
        Me.ButtonWI.BackgroundImage = My.Resources.Resources.nrg1
        Me.ButtonWI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWI.Enabled = False
        Me.ButtonWI.Location = New System.Drawing.Point(0, 0)
        Me.ButtonWI.Name = "ButtonWI"
        Me.ButtonWI.Size = New System.Drawing.Size(40, 30)
        Me.ButtonWI.TabIndex = 3
        Me.ButtonWI.TabStop = False
        Me.ButtonWI.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'MiddleScreen
        '
        Me.MiddleScreen.Location = New System.Drawing.Point(0, 84)
        Me.MiddleScreen.Name = "MiddleScreen"
        Me.MiddleScreen.Size = New System.Drawing.Size(1360, 654)
        Me.MiddleScreen.TabIndex = 3
        '
        'Panelradiochannels
        '
        Me.Panelradiochannels.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panelradiochannels.Controls.Add(Me.PictureBox13)
        Me.Panelradiochannels.Controls.Add(Me.PictureBox12)
        Me.Panelradiochannels.Controls.Add(Me.PictureBox11)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel7)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel6)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel5)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel4)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel3)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel2)
        Me.Panelradiochannels.Controls.Add(Me.Radiochannel1)
        Me.Panelradiochannels.Controls.Add(Me.Label3)
        Me.Panelradiochannels.Location = New System.Drawing.Point(698, 454)
        Me.Panelradiochannels.Name = "Panelradiochannels"
        Me.Panelradiochannels.Size = New System.Drawing.Size(277, 284)
        Me.Panelradiochannels.TabIndex = 0
        Me.Panelradiochannels.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox13.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(265, 10)
        Me.PictureBox13.TabIndex = 14
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox12.Location = New System.Drawing.Point(267, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(10, 283)
        Me.PictureBox12.TabIndex = 13
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(10, 283)
        Me.PictureBox11.TabIndex = 12
        Me.PictureBox11.TabStop = False
        '
        'Radiochannel7
        '
        Me.Radiochannel7.Location = New System.Drawing.Point(38, 253)
        Me.Radiochannel7.Name = "Radiochannel7"
        Me.Radiochannel7.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel7.TabIndex = 11
        Me.Radiochannel7.Text = "SYNTHWAVE"
        Me.Radiochannel7.UseVisualStyleBackColor = True
        '
        'Radiochannel6
        '
        Me.Radiochannel6.Location = New System.Drawing.Point(38, 222)
        Me.Radiochannel6.Name = "Radiochannel6"
        Me.Radiochannel6.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel6.TabIndex = 10
        Me.Radiochannel6.Text = "Liquid Drum and Bass"
        Me.Radiochannel6.UseVisualStyleBackColor = True
        '
        'Radiochannel5
        '
        Me.Radiochannel5.Location = New System.Drawing.Point(38, 191)
        Me.Radiochannel5.Name = "Radiochannel5"
        Me.Radiochannel5.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel5.TabIndex = 9
        Me.Radiochannel5.Text = "GAME SOUNDS II"
        Me.Radiochannel5.UseVisualStyleBackColor = True
        '
        'Radiochannel4
        '
        Me.Radiochannel4.Location = New System.Drawing.Point(38, 160)
        Me.Radiochannel4.Name = "Radiochannel4"
        Me.Radiochannel4.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel4.TabIndex = 8
        Me.Radiochannel4.Text = "GAME SOUNDS I"
        Me.Radiochannel4.UseVisualStyleBackColor = True
        '
        'Radiochannel3
        '
        Me.Radiochannel3.Location = New System.Drawing.Point(38, 129)
        Me.Radiochannel3.Name = "Radiochannel3"
        Me.Radiochannel3.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel3.TabIndex = 7
        Me.Radiochannel3.Text = "CORETIME 3"
        Me.Radiochannel3.UseVisualStyleBackColor = True
        '
        'Radiochannel2
        '
        Me.Radiochannel2.Location = New System.Drawing.Point(38, 98)
        Me.Radiochannel2.Name = "Radiochannel2"
        Me.Radiochannel2.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel2.TabIndex = 6
        Me.Radiochannel2.Text = "CORETIME 2"
        Me.Radiochannel2.UseVisualStyleBackColor = True
        '
        'Radiochannel1
        '
        Me.Radiochannel1.Location = New System.Drawing.Point(38, 67)
        Me.Radiochannel1.Name = "Radiochannel1"
        Me.Radiochannel1.Size = New System.Drawing.Size(204, 25)
        Me.Radiochannel1.TabIndex = 5
        Me.Radiochannel1.Text = "CORETIME 1"
        Me.Radiochannel1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Monotype Corsiva", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(74, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 50)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "RADIO CORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHANNEL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TimerRadio
        '
        Me.TimerRadio.Interval = 24
        '
        'PanelWI
        '
        Me.PanelWI.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelWI.Controls.Add(Me.PanelWI6)
        Me.PanelWI.Controls.Add(Me.PanelWI5)
        Me.PanelWI.Controls.Add(Me.PanelWI4)
        Me.PanelWI.Controls.Add(Me.PanelWI3)
        Me.PanelWI.Controls.Add(Me.PanelWI2)
        Me.PanelWI.Controls.Add(Me.PanelWI1)
        Me.PanelWI.Controls.Add(Me.Panel5)
        Me.PanelWI.Controls.Add(Me.PictureBox18)
        Me.PanelWI.Controls.Add(Me.PictureBox17)
        Me.PanelWI.Controls.Add(Me.PictureBox16)
        Me.PanelWI.Controls.Add(Me.PictureBox15)
        Me.PanelWI.Controls.Add(Me.LabelWIEURYPOM)
        Me.PanelWI.Controls.Add(Me.Label8)
        Me.PanelWI.Controls.Add(Me.PictureBox14)
        Me.PanelWI.Controls.Add(Me.Label4)
        Me.PanelWI.Controls.Add(Me.ButtonWI6)
        Me.PanelWI.Controls.Add(Me.ButtonWI5)
        Me.PanelWI.Controls.Add(Me.ButtonWI4)
        Me.PanelWI.Controls.Add(Me.ButtonWI3)
        Me.PanelWI.Controls.Add(Me.ButtonWI2)
        Me.PanelWI.Controls.Add(Me.ButtonWI1)
        Me.PanelWI.Location = New System.Drawing.Point(0, 468)
        Me.PanelWI.Name = "PanelWI"
        Me.PanelWI.Size = New System.Drawing.Size(1360, 270)
        Me.PanelWI.TabIndex = 0
        Me.PanelWI.Visible = False
        '
        'PanelWI1
        '
        Me.PanelWI1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWI1.Controls.Add(Me.Panel10)
        Me.PanelWI1.Controls.Add(Me.Panel9)
        Me.PanelWI1.Controls.Add(Me.Panel8)
        Me.PanelWI1.Controls.Add(Me.Panel7)
        Me.PanelWI1.Controls.Add(Me.Panel6)
        Me.PanelWI1.Controls.Add(Me.Panel4)
        Me.PanelWI1.Location = New System.Drawing.Point(429, 84)
        Me.PanelWI1.Name = "PanelWI1"
        Me.PanelWI1.Size = New System.Drawing.Size(901, 174)
        Me.PanelWI1.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel10.Controls.Add(Me.LabelWIWD6)
        Me.Panel10.Controls.Add(Me.ButtonWIWD6CZ)
        Me.Panel10.Controls.Add(Me.ButtonWIWD6E)
        Me.Panel10.Controls.Add(Me.PictureBox24)
        Me.Panel10.Location = New System.Drawing.Point(751, 12)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(98, 151)
        Me.Panel10.TabIndex = 4
        '
        'LabelWIWD6
        '
        Me.LabelWIWD6.AutoSize = True
        Me.LabelWIWD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIWD6.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIWD6.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIWD6.Name = "LabelWIWD6"
        Me.LabelWIWD6.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIWD6.TabIndex = 3
        Me.LabelWIWD6.Text = "x0"
        Me.LabelWIWD6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIWD6CZ
        '
        Me.ButtonWIWD6CZ.Enabled = False
        Me.ButtonWIWD6CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIWD6CZ.Name = "ButtonWIWD6CZ"
        Me.ButtonWIWD6CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD6CZ.TabIndex = 2
        Me.ButtonWIWD6CZ.TabStop = False
        Me.ButtonWIWD6CZ.Text = "500 CZ"
        Me.ButtonWIWD6CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIWD6E
        '
        Me.ButtonWIWD6E.Enabled = False
        Me.ButtonWIWD6E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIWD6E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIWD6E.Name = "ButtonWIWD6E"
        Me.ButtonWIWD6E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD6E.TabIndex = 1
        Me.ButtonWIWD6E.TabStop = False
        Me.ButtonWIWD6E.Text = "0.50 EURYPOM"
        Me.ButtonWIWD6E.UseVisualStyleBackColor = True
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.WorldDrop6
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox24.TabIndex = 0
        Me.PictureBox24.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel9.Controls.Add(Me.LabelWIWD5)
        Me.Panel9.Controls.Add(Me.ButtonWIWD5CZ)
        Me.Panel9.Controls.Add(Me.ButtonWIWD5E)
        Me.Panel9.Controls.Add(Me.PictureBox23)
        Me.Panel9.Location = New System.Drawing.Point(612, 12)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(98, 151)
        Me.Panel9.TabIndex = 4
        '
        'LabelWIWD5
        '
        Me.LabelWIWD5.AutoSize = True
        Me.LabelWIWD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIWD5.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIWD5.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIWD5.Name = "LabelWIWD5"
        Me.LabelWIWD5.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIWD5.TabIndex = 3
        Me.LabelWIWD5.Text = "x0"
        Me.LabelWIWD5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIWD5CZ
        '
        Me.ButtonWIWD5CZ.Enabled = False
        Me.ButtonWIWD5CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIWD5CZ.Name = "ButtonWIWD5CZ"
        Me.ButtonWIWD5CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD5CZ.TabIndex = 2
        Me.ButtonWIWD5CZ.TabStop = False
        Me.ButtonWIWD5CZ.Text = "250 CZ"
        Me.ButtonWIWD5CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIWD5E
        '
        Me.ButtonWIWD5E.Enabled = False
        Me.ButtonWIWD5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIWD5E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIWD5E.Name = "ButtonWIWD5E"
        Me.ButtonWIWD5E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD5E.TabIndex = 1
        Me.ButtonWIWD5E.TabStop = False
        Me.ButtonWIWD5E.Text = "0.25 EURYPOM"
        Me.ButtonWIWD5E.UseVisualStyleBackColor = True
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.WorldDrop5
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox23.TabIndex = 0
        Me.PictureBox23.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel8.Controls.Add(Me.LabelWIWD4)
        Me.Panel8.Controls.Add(Me.ButtonWIWD4CZ)
        Me.Panel8.Controls.Add(Me.ButtonWIWD4E)
        Me.Panel8.Controls.Add(Me.PictureBox22)
        Me.Panel8.Location = New System.Drawing.Point(468, 12)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(98, 151)
        Me.Panel8.TabIndex = 4
        '
        'LabelWIWD4
        '
        Me.LabelWIWD4.AutoSize = True
        Me.LabelWIWD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIWD4.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIWD4.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIWD4.Name = "LabelWIWD4"
        Me.LabelWIWD4.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIWD4.TabIndex = 3
        Me.LabelWIWD4.Text = "x0"
        Me.LabelWIWD4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIWD4CZ
        '
        Me.ButtonWIWD4CZ.Enabled = False
        Me.ButtonWIWD4CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIWD4CZ.Name = "ButtonWIWD4CZ"
        Me.ButtonWIWD4CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD4CZ.TabIndex = 2
        Me.ButtonWIWD4CZ.TabStop = False
        Me.ButtonWIWD4CZ.Text = "100 CZ"
        Me.ButtonWIWD4CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIWD4E
        '
        Me.ButtonWIWD4E.Enabled = False
        Me.ButtonWIWD4E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIWD4E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIWD4E.Name = "ButtonWIWD4E"
        Me.ButtonWIWD4E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD4E.TabIndex = 1
        Me.ButtonWIWD4E.TabStop = False
        Me.ButtonWIWD4E.Text = "0.10 EURYPOM"
        Me.ButtonWIWD4E.UseVisualStyleBackColor = True
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.WorldDrop4
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox22.TabIndex = 0
        Me.PictureBox22.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel7.Controls.Add(Me.LabelWIWD3)
        Me.Panel7.Controls.Add(Me.ButtonWIWD3CZ)
        Me.Panel7.Controls.Add(Me.ButtonWIWD3E)
        Me.Panel7.Controls.Add(Me.PictureBox21)
        Me.Panel7.Location = New System.Drawing.Point(328, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(98, 151)
        Me.Panel7.TabIndex = 4
        '
        'LabelWIWD3
        '
        Me.LabelWIWD3.AutoSize = True
        Me.LabelWIWD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIWD3.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIWD3.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIWD3.Name = "LabelWIWD3"
        Me.LabelWIWD3.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIWD3.TabIndex = 3
        Me.LabelWIWD3.Text = "x0"
        Me.LabelWIWD3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIWD3CZ
        '
        Me.ButtonWIWD3CZ.Enabled = False
        Me.ButtonWIWD3CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIWD3CZ.Name = "ButtonWIWD3CZ"
        Me.ButtonWIWD3CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD3CZ.TabIndex = 2
        Me.ButtonWIWD3CZ.TabStop = False
        Me.ButtonWIWD3CZ.Text = "50 CZ"
        Me.ButtonWIWD3CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIWD3E
        '
        Me.ButtonWIWD3E.Enabled = False
        Me.ButtonWIWD3E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIWD3E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIWD3E.Name = "ButtonWIWD3E"
        Me.ButtonWIWD3E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD3E.TabIndex = 1
        Me.ButtonWIWD3E.TabStop = False
        Me.ButtonWIWD3E.Text = "0.05 EURYPOM"
        Me.ButtonWIWD3E.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.WorldDrop3
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Controls.Add(Me.LabelWIWD2)
        Me.Panel6.Controls.Add(Me.ButtonWIWD2CZ)
        Me.Panel6.Controls.Add(Me.ButtonWIWD2E)
        Me.Panel6.Controls.Add(Me.PictureBox20)
        Me.Panel6.Location = New System.Drawing.Point(189, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(98, 151)
        Me.Panel6.TabIndex = 1
        '
        'LabelWIWD2
        '
        Me.LabelWIWD2.AutoSize = True
        Me.LabelWIWD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIWD2.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIWD2.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIWD2.Name = "LabelWIWD2"
        Me.LabelWIWD2.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIWD2.TabIndex = 3
        Me.LabelWIWD2.Text = "x0"
        Me.LabelWIWD2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIWD2CZ
        '
        Me.ButtonWIWD2CZ.Enabled = False
        Me.ButtonWIWD2CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIWD2CZ.Name = "ButtonWIWD2CZ"
        Me.ButtonWIWD2CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD2CZ.TabIndex = 2
        Me.ButtonWIWD2CZ.TabStop = False
        Me.ButtonWIWD2CZ.Text = "20 CZ"
        Me.ButtonWIWD2CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIWD2E
        '
        Me.ButtonWIWD2E.Enabled = False
        Me.ButtonWIWD2E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIWD2E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIWD2E.Name = "ButtonWIWD2E"
        Me.ButtonWIWD2E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD2E.TabIndex = 1
        Me.ButtonWIWD2E.TabStop = False
        Me.ButtonWIWD2E.Text = "0.02 EURYPOM"
        Me.ButtonWIWD2E.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.WorldDrop2
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox20.TabIndex = 0
        Me.PictureBox20.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Controls.Add(Me.LabelWIWD1)
        Me.Panel4.Controls.Add(Me.ButtonWIWD1CZ)
        Me.Panel4.Controls.Add(Me.ButtonWIWD1E)
        Me.Panel4.Controls.Add(Me.PictureBox19)
        Me.Panel4.Location = New System.Drawing.Point(49, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(98, 151)
        Me.Panel4.TabIndex = 0
        '
        'LabelWIWD1
        '
        Me.LabelWIWD1.AutoSize = True
        Me.LabelWIWD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIWD1.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIWD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIWD1.Name = "LabelWIWD1"
        Me.LabelWIWD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIWD1.TabIndex = 3
        Me.LabelWIWD1.Text = "x0"
        Me.LabelWIWD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIWD1CZ
        '
        Me.ButtonWIWD1CZ.Enabled = False
        Me.ButtonWIWD1CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIWD1CZ.Name = "ButtonWIWD1CZ"
        Me.ButtonWIWD1CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD1CZ.TabIndex = 2
        Me.ButtonWIWD1CZ.TabStop = False
        Me.ButtonWIWD1CZ.Text = "10 CZ"
        Me.ButtonWIWD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIWD1E
        '
        Me.ButtonWIWD1E.Enabled = False
        Me.ButtonWIWD1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIWD1E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIWD1E.Name = "ButtonWIWD1E"
        Me.ButtonWIWD1E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIWD1E.TabIndex = 1
        Me.ButtonWIWD1E.TabStop = False
        Me.ButtonWIWD1E.Text = "0.01 EURYPOM"
        Me.ButtonWIWD1E.UseVisualStyleBackColor = True
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.WorldDrop1
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox19.TabIndex = 0
        Me.PictureBox19.TabStop = False
        '
        'PanelWI2
        '
        Me.PanelWI2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWI2.Controls.Add(Me.Panel12)
        Me.PanelWI2.Controls.Add(Me.Panel14)
        Me.PanelWI2.Controls.Add(Me.Panel15)
        Me.PanelWI2.Controls.Add(Me.Panel16)
        Me.PanelWI2.Controls.Add(Me.Panel17)
        Me.PanelWI2.Location = New System.Drawing.Point(429, 84)
        Me.PanelWI2.Name = "PanelWI2"
        Me.PanelWI2.Size = New System.Drawing.Size(901, 174)
        Me.PanelWI2.TabIndex = 15
        Me.PanelWI2.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel12.Controls.Add(Me.LabelWIMD5)
        Me.Panel12.Controls.Add(Me.ButtonWIMD5CZ)
        Me.Panel12.Controls.Add(Me.ButtonWIMD5E)
        Me.Panel12.Controls.Add(Me.PictureBox25)
        Me.Panel12.Location = New System.Drawing.Point(742, 12)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(98, 151)
        Me.Panel12.TabIndex = 4
        '
        'LabelWIMD5
        '
        Me.LabelWIMD5.AutoSize = True
        Me.LabelWIMD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIMD5.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIMD5.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIMD5.Name = "LabelWIMD5"
        Me.LabelWIMD5.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIMD5.TabIndex = 3
        Me.LabelWIMD5.Text = "x0"
        Me.LabelWIMD5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIMD5CZ
        '
        Me.ButtonWIMD5CZ.Enabled = False
        Me.ButtonWIMD5CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIMD5CZ.Name = "ButtonWIMD5CZ"
        Me.ButtonWIMD5CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD5CZ.TabIndex = 2
        Me.ButtonWIMD5CZ.TabStop = False
        Me.ButtonWIMD5CZ.Text = "+300 CZ"
        Me.ButtonWIMD5CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIMD5E
        '
        Me.ButtonWIMD5E.Enabled = False
        Me.ButtonWIMD5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIMD5E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIMD5E.Name = "ButtonWIMD5E"
        Me.ButtonWIMD5E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD5E.TabIndex = 1
        Me.ButtonWIMD5E.TabStop = False
        Me.ButtonWIMD5E.Text = "+0.30 EURYPOM"
        Me.ButtonWIMD5E.UseVisualStyleBackColor = True
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.monsterdrop5
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel14.Controls.Add(Me.LabelWIMD4)
        Me.Panel14.Controls.Add(Me.ButtonWIMD4CZ)
        Me.Panel14.Controls.Add(Me.ButtonWIMD4E)
        Me.Panel14.Controls.Add(Me.PictureBox27)
        Me.Panel14.Location = New System.Drawing.Point(569, 12)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(98, 151)
        Me.Panel14.TabIndex = 4
        '
        'LabelWIMD4
        '
        Me.LabelWIMD4.AutoSize = True
        Me.LabelWIMD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIMD4.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIMD4.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIMD4.Name = "LabelWIMD4"
        Me.LabelWIMD4.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIMD4.TabIndex = 3
        Me.LabelWIMD4.Text = "x0"
        Me.LabelWIMD4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIMD4CZ
        '
        Me.ButtonWIMD4CZ.Enabled = False
        Me.ButtonWIMD4CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIMD4CZ.Name = "ButtonWIMD4CZ"
        Me.ButtonWIMD4CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD4CZ.TabIndex = 2
        Me.ButtonWIMD4CZ.TabStop = False
        Me.ButtonWIMD4CZ.Text = "+200 CZ"
        Me.ButtonWIMD4CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIMD4E
        '
        Me.ButtonWIMD4E.Enabled = False
        Me.ButtonWIMD4E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIMD4E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIMD4E.Name = "ButtonWIMD4E"
        Me.ButtonWIMD4E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD4E.TabIndex = 1
        Me.ButtonWIMD4E.TabStop = False
        Me.ButtonWIMD4E.Text = "+0.20 EURYPOM"
        Me.ButtonWIMD4E.UseVisualStyleBackColor = True
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.monsterdrop4
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox27.TabIndex = 0
        Me.PictureBox27.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel15.Controls.Add(Me.LabelWIMD3)
        Me.Panel15.Controls.Add(Me.ButtonWIMD3CZ)
        Me.Panel15.Controls.Add(Me.ButtonWIMD3E)
        Me.Panel15.Controls.Add(Me.PictureBox28)
        Me.Panel15.Location = New System.Drawing.Point(396, 12)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(98, 151)
        Me.Panel15.TabIndex = 4
        '
        'LabelWIMD3
        '
        Me.LabelWIMD3.AutoSize = True
        Me.LabelWIMD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIMD3.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIMD3.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIMD3.Name = "LabelWIMD3"
        Me.LabelWIMD3.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIMD3.TabIndex = 3
        Me.LabelWIMD3.Text = "x0"
        Me.LabelWIMD3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIMD3CZ
        '
        Me.ButtonWIMD3CZ.Enabled = False
        Me.ButtonWIMD3CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIMD3CZ.Name = "ButtonWIMD3CZ"
        Me.ButtonWIMD3CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD3CZ.TabIndex = 2
        Me.ButtonWIMD3CZ.TabStop = False
        Me.ButtonWIMD3CZ.Text = "+100 CZ"
        Me.ButtonWIMD3CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIMD3E
        '
        Me.ButtonWIMD3E.Enabled = False
        Me.ButtonWIMD3E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIMD3E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIMD3E.Name = "ButtonWIMD3E"
        Me.ButtonWIMD3E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD3E.TabIndex = 1
        Me.ButtonWIMD3E.TabStop = False
        Me.ButtonWIMD3E.Text = "+0.10 EURYPOM"
        Me.ButtonWIMD3E.UseVisualStyleBackColor = True
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = My.Resources.Resources.monsterdrop3
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox28.TabIndex = 0
        Me.PictureBox28.TabStop = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel16.Controls.Add(Me.LabelWIMD2)
        Me.Panel16.Controls.Add(Me.ButtonWIMD2CZ)
        Me.Panel16.Controls.Add(Me.ButtonWIMD2E)
        Me.Panel16.Controls.Add(Me.PictureBox29)
        Me.Panel16.Location = New System.Drawing.Point(229, 12)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(98, 151)
        Me.Panel16.TabIndex = 1
        '
        'LabelWIMD2
        '
        Me.LabelWIMD2.AutoSize = True
        Me.LabelWIMD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIMD2.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIMD2.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIMD2.Name = "LabelWIMD2"
        Me.LabelWIMD2.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIMD2.TabIndex = 3
        Me.LabelWIMD2.Text = "x0"
        Me.LabelWIMD2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIMD2CZ
        '
        Me.ButtonWIMD2CZ.Enabled = False
        Me.ButtonWIMD2CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIMD2CZ.Name = "ButtonWIMD2CZ"
        Me.ButtonWIMD2CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD2CZ.TabIndex = 2
        Me.ButtonWIMD2CZ.TabStop = False
        Me.ButtonWIMD2CZ.Text = "+50 CZ"
        Me.ButtonWIMD2CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIMD2E
        '
        Me.ButtonWIMD2E.Enabled = False
        Me.ButtonWIMD2E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIMD2E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIMD2E.Name = "ButtonWIMD2E"
        Me.ButtonWIMD2E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD2E.TabIndex = 1
        Me.ButtonWIMD2E.TabStop = False
        Me.ButtonWIMD2E.Text = "+0.05 EURYPOM"
        Me.ButtonWIMD2E.UseVisualStyleBackColor = True
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = My.Resources.Resources.monsterdrop2
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox29.TabIndex = 0
        Me.PictureBox29.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel17.Controls.Add(Me.LabelWIMD1)
        Me.Panel17.Controls.Add(Me.ButtonWIMD1CZ)
        Me.Panel17.Controls.Add(Me.ButtonWIMD1E)
        Me.Panel17.Controls.Add(Me.PictureBox30)
        Me.Panel17.Location = New System.Drawing.Point(62, 12)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(98, 151)
        Me.Panel17.TabIndex = 0
        '
        'LabelWIMD1
        '
        Me.LabelWIMD1.AutoSize = True
        Me.LabelWIMD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIMD1.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIMD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIMD1.Name = "LabelWIMD1"
        Me.LabelWIMD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIMD1.TabIndex = 3
        Me.LabelWIMD1.Text = "x0"
        Me.LabelWIMD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIMD1CZ
        '
        Me.ButtonWIMD1CZ.Enabled = False
        Me.ButtonWIMD1CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIMD1CZ.Name = "ButtonWIMD1CZ"
        Me.ButtonWIMD1CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD1CZ.TabIndex = 2
        Me.ButtonWIMD1CZ.TabStop = False
        Me.ButtonWIMD1CZ.Text = "+20 CZ"
        Me.ButtonWIMD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIMD1E
        '
        Me.ButtonWIMD1E.Enabled = False
        Me.ButtonWIMD1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIMD1E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIMD1E.Name = "ButtonWIMD1E"
        Me.ButtonWIMD1E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIMD1E.TabIndex = 1
        Me.ButtonWIMD1E.TabStop = False
        Me.ButtonWIMD1E.Text = "+0.02 EURYPOM"
        Me.ButtonWIMD1E.UseVisualStyleBackColor = True
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = My.Resources.Resources.monsterdrop1
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox30.TabIndex = 0
        Me.PictureBox30.TabStop = False
        '
        'PanelWI3
        '
        Me.PanelWI3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWI3.Controls.Add(Me.Panel19)
        Me.PanelWI3.Controls.Add(Me.Panel20)
        Me.PanelWI3.Controls.Add(Me.Panel21)
        Me.PanelWI3.Controls.Add(Me.Panel22)
        Me.PanelWI3.Controls.Add(Me.Panel23)
        Me.PanelWI3.Location = New System.Drawing.Point(429, 84)
        Me.PanelWI3.Name = "PanelWI3"
        Me.PanelWI3.Size = New System.Drawing.Size(901, 174)
        Me.PanelWI3.TabIndex = 16
        Me.PanelWI3.Visible = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel19.Controls.Add(Me.LabelWIDD5)
        Me.Panel19.Controls.Add(Me.ButtonWIDD5CZ)
        Me.Panel19.Controls.Add(Me.ButtonWIDD5E)
        Me.Panel19.Controls.Add(Me.PictureBox32)
        Me.Panel19.Location = New System.Drawing.Point(707, 12)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(98, 151)
        Me.Panel19.TabIndex = 4
        '
        'LabelWIDD5
        '
        Me.LabelWIDD5.AutoSize = True
        Me.LabelWIDD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIDD5.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIDD5.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIDD5.Name = "LabelWIDD5"
        Me.LabelWIDD5.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIDD5.TabIndex = 3
        Me.LabelWIDD5.Text = "x0"
        Me.LabelWIDD5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIDD5CZ
        '
        Me.ButtonWIDD5CZ.Enabled = False
        Me.ButtonWIDD5CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIDD5CZ.Name = "ButtonWIDD5CZ"
        Me.ButtonWIDD5CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD5CZ.TabIndex = 2
        Me.ButtonWIDD5CZ.TabStop = False
        Me.ButtonWIDD5CZ.Text = "+170 CZ"
        Me.ButtonWIDD5CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIDD5E
        '
        Me.ButtonWIDD5E.Enabled = False
        Me.ButtonWIDD5E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIDD5E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIDD5E.Name = "ButtonWIDD5E"
        Me.ButtonWIDD5E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD5E.TabIndex = 1
        Me.ButtonWIDD5E.TabStop = False
        Me.ButtonWIDD5E.Text = "+0.17 EURYPOM"
        Me.ButtonWIDD5E.UseVisualStyleBackColor = True
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.DD5
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox32.TabIndex = 0
        Me.PictureBox32.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel20.Controls.Add(Me.LabelWIDD4)
        Me.Panel20.Controls.Add(Me.ButtonWIDD4CZ)
        Me.Panel20.Controls.Add(Me.ButtonWIDD4E)
        Me.Panel20.Controls.Add(Me.PictureBox33)
        Me.Panel20.Location = New System.Drawing.Point(554, 12)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(98, 151)
        Me.Panel20.TabIndex = 4
        '
        'LabelWIDD4
        '
        Me.LabelWIDD4.AutoSize = True
        Me.LabelWIDD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIDD4.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIDD4.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIDD4.Name = "LabelWIDD4"
        Me.LabelWIDD4.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIDD4.TabIndex = 3
        Me.LabelWIDD4.Text = "x0"
        Me.LabelWIDD4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIDD4CZ
        '
        Me.ButtonWIDD4CZ.Enabled = False
        Me.ButtonWIDD4CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIDD4CZ.Name = "ButtonWIDD4CZ"
        Me.ButtonWIDD4CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD4CZ.TabIndex = 2
        Me.ButtonWIDD4CZ.TabStop = False
        Me.ButtonWIDD4CZ.Text = "+130 CZ"
        Me.ButtonWIDD4CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIDD4E
        '
        Me.ButtonWIDD4E.Enabled = False
        Me.ButtonWIDD4E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIDD4E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIDD4E.Name = "ButtonWIDD4E"
        Me.ButtonWIDD4E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD4E.TabIndex = 1
        Me.ButtonWIDD4E.TabStop = False
        Me.ButtonWIDD4E.Text = "+0.13 EURYPOM"
        Me.ButtonWIDD4E.UseVisualStyleBackColor = True
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImage = My.Resources.Resources.DD4
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox33.TabIndex = 0
        Me.PictureBox33.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel21.Controls.Add(Me.LabelWIDD3)
        Me.Panel21.Controls.Add(Me.ButtonWIDD3CZ)
        Me.Panel21.Controls.Add(Me.ButtonWIDD3E)
        Me.Panel21.Controls.Add(Me.PictureBox34)
        Me.Panel21.Location = New System.Drawing.Point(398, 12)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(98, 151)
        Me.Panel21.TabIndex = 4
        '
        'LabelWIDD3
        '
        Me.LabelWIDD3.AutoSize = True
        Me.LabelWIDD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIDD3.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIDD3.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIDD3.Name = "LabelWIDD3"
        Me.LabelWIDD3.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIDD3.TabIndex = 3
        Me.LabelWIDD3.Text = "x0"
        Me.LabelWIDD3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIDD3CZ
        '
        Me.ButtonWIDD3CZ.Enabled = False
        Me.ButtonWIDD3CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIDD3CZ.Name = "ButtonWIDD3CZ"
        Me.ButtonWIDD3CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD3CZ.TabIndex = 2
        Me.ButtonWIDD3CZ.TabStop = False
        Me.ButtonWIDD3CZ.Text = "+110 CZ"
        Me.ButtonWIDD3CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIDD3E
        '
        Me.ButtonWIDD3E.Enabled = False
        Me.ButtonWIDD3E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIDD3E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIDD3E.Name = "ButtonWIDD3E"
        Me.ButtonWIDD3E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD3E.TabIndex = 1
        Me.ButtonWIDD3E.TabStop = False
        Me.ButtonWIDD3E.Text = "+0.11 EURYPOM"
        Me.ButtonWIDD3E.UseVisualStyleBackColor = True
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImage = My.Resources.Resources.DD3
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox34.TabIndex = 0
        Me.PictureBox34.TabStop = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel22.Controls.Add(Me.LabelWIDD2)
        Me.Panel22.Controls.Add(Me.ButtonWIDD2CZ)
        Me.Panel22.Controls.Add(Me.ButtonWIDD2E)
        Me.Panel22.Controls.Add(Me.PictureBox35)
        Me.Panel22.Location = New System.Drawing.Point(245, 12)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(98, 151)
        Me.Panel22.TabIndex = 1
        '
        'LabelWIDD2
        '
        Me.LabelWIDD2.AutoSize = True
        Me.LabelWIDD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIDD2.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIDD2.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIDD2.Name = "LabelWIDD2"
        Me.LabelWIDD2.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIDD2.TabIndex = 3
        Me.LabelWIDD2.Text = "x0"
        Me.LabelWIDD2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIDD2CZ
        '
        Me.ButtonWIDD2CZ.Enabled = False
        Me.ButtonWIDD2CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIDD2CZ.Name = "ButtonWIDD2CZ"
        Me.ButtonWIDD2CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD2CZ.TabIndex = 2
        Me.ButtonWIDD2CZ.TabStop = False
        Me.ButtonWIDD2CZ.Text = "+70 CZ"
        Me.ButtonWIDD2CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIDD2E
        '
        Me.ButtonWIDD2E.Enabled = False
        Me.ButtonWIDD2E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIDD2E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIDD2E.Name = "ButtonWIDD2E"
        Me.ButtonWIDD2E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD2E.TabIndex = 1
        Me.ButtonWIDD2E.TabStop = False
        Me.ButtonWIDD2E.Text = "+0.07 EURYPOM"
        Me.ButtonWIDD2E.UseVisualStyleBackColor = True
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImage = My.Resources.Resources.DD2
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox35.TabIndex = 0
        Me.PictureBox35.TabStop = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel23.Controls.Add(Me.LabelWIDD1)
        Me.Panel23.Controls.Add(Me.ButtonWIDD1CZ)
        Me.Panel23.Controls.Add(Me.ButtonWIDD1E)
        Me.Panel23.Controls.Add(Me.PictureBox36)
        Me.Panel23.Location = New System.Drawing.Point(93, 12)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(98, 151)
        Me.Panel23.TabIndex = 0
        '
        'LabelWIDD1
        '
        Me.LabelWIDD1.AutoSize = True
        Me.LabelWIDD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIDD1.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIDD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIDD1.Name = "LabelWIDD1"
        Me.LabelWIDD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIDD1.TabIndex = 3
        Me.LabelWIDD1.Text = "x0"
        Me.LabelWIDD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIDD1CZ
        '
        Me.ButtonWIDD1CZ.Enabled = False
        Me.ButtonWIDD1CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIDD1CZ.Name = "ButtonWIDD1CZ"
        Me.ButtonWIDD1CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD1CZ.TabIndex = 2
        Me.ButtonWIDD1CZ.TabStop = False
        Me.ButtonWIDD1CZ.Text = "+30 CZ"
        Me.ButtonWIDD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIDD1E
        '
        Me.ButtonWIDD1E.Enabled = False
        Me.ButtonWIDD1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIDD1E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIDD1E.Name = "ButtonWIDD1E"
        Me.ButtonWIDD1E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIDD1E.TabIndex = 1
        Me.ButtonWIDD1E.TabStop = False
        Me.ButtonWIDD1E.Text = "+0.03 EURYPOM"
        Me.ButtonWIDD1E.UseVisualStyleBackColor = True
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = My.Resources.Resources.DD1
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox36.TabIndex = 0
        Me.PictureBox36.TabStop = False
        '
        'PanelWI4
        '
        Me.PanelWI4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWI4.Controls.Add(Me.Panel26)
        Me.PanelWI4.Controls.Add(Me.Panel27)
        Me.PanelWI4.Controls.Add(Me.Panel28)
        Me.PanelWI4.Controls.Add(Me.Panel29)
        Me.PanelWI4.Location = New System.Drawing.Point(429, 84)
        Me.PanelWI4.Name = "PanelWI4"
        Me.PanelWI4.Size = New System.Drawing.Size(901, 174)
        Me.PanelWI4.TabIndex = 17
        Me.PanelWI4.Visible = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel26.Controls.Add(Me.LabelWIRD4)
        Me.Panel26.Controls.Add(Me.ButtonWIRD4CZ)
        Me.Panel26.Controls.Add(Me.ButtonWIRD4E)
        Me.Panel26.Controls.Add(Me.PictureBox39)
        Me.Panel26.Location = New System.Drawing.Point(612, 12)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(98, 151)
        Me.Panel26.TabIndex = 4
        '
        'LabelWIRD4
        '
        Me.LabelWIRD4.AutoSize = True
        Me.LabelWIRD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIRD4.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIRD4.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIRD4.Name = "LabelWIRD4"
        Me.LabelWIRD4.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIRD4.TabIndex = 3
        Me.LabelWIRD4.Text = "x0"
        Me.LabelWIRD4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIRD4CZ
        '
        Me.ButtonWIRD4CZ.Enabled = False
        Me.ButtonWIRD4CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIRD4CZ.Name = "ButtonWIRD4CZ"
        Me.ButtonWIRD4CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD4CZ.TabIndex = 2
        Me.ButtonWIRD4CZ.TabStop = False
        Me.ButtonWIRD4CZ.Text = "+900 CZ"
        Me.ButtonWIRD4CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIRD4E
        '
        Me.ButtonWIRD4E.Enabled = False
        Me.ButtonWIRD4E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIRD4E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIRD4E.Name = "ButtonWIRD4E"
        Me.ButtonWIRD4E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD4E.TabIndex = 1
        Me.ButtonWIRD4E.TabStop = False
        Me.ButtonWIRD4E.Text = "+0.90 EURYPOM"
        Me.ButtonWIRD4E.UseVisualStyleBackColor = True
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImage = My.Resources.Resources.Raredrop4
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox39.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox39.TabIndex = 0
        Me.PictureBox39.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel27.Controls.Add(Me.LabelWIRD3)
        Me.Panel27.Controls.Add(Me.ButtonWIRD3CZ)
        Me.Panel27.Controls.Add(Me.ButtonWIRD3E)
        Me.Panel27.Controls.Add(Me.PictureBox40)
        Me.Panel27.Location = New System.Drawing.Point(472, 12)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(98, 151)
        Me.Panel27.TabIndex = 4
        '
        'LabelWIRD3
        '
        Me.LabelWIRD3.AutoSize = True
        Me.LabelWIRD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIRD3.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIRD3.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIRD3.Name = "LabelWIRD3"
        Me.LabelWIRD3.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIRD3.TabIndex = 3
        Me.LabelWIRD3.Text = "x0"
        Me.LabelWIRD3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIRD3CZ
        '
        Me.ButtonWIRD3CZ.Enabled = False
        Me.ButtonWIRD3CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIRD3CZ.Name = "ButtonWIRD3CZ"
        Me.ButtonWIRD3CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD3CZ.TabIndex = 2
        Me.ButtonWIRD3CZ.TabStop = False
        Me.ButtonWIRD3CZ.Text = "+600 CZ"
        Me.ButtonWIRD3CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIRD3E
        '
        Me.ButtonWIRD3E.Enabled = False
        Me.ButtonWIRD3E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIRD3E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIRD3E.Name = "ButtonWIRD3E"
        Me.ButtonWIRD3E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD3E.TabIndex = 1
        Me.ButtonWIRD3E.TabStop = False
        Me.ButtonWIRD3E.Text = "+0.60 EURYPOM"
        Me.ButtonWIRD3E.UseVisualStyleBackColor = True
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImage = My.Resources.Resources.Raredrop3
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox40.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox40.TabIndex = 0
        Me.PictureBox40.TabStop = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel28.Controls.Add(Me.LabelWIRD2)
        Me.Panel28.Controls.Add(Me.ButtonWIRD2CZ)
        Me.Panel28.Controls.Add(Me.ButtonWIRD2E)
        Me.Panel28.Controls.Add(Me.PictureBox41)
        Me.Panel28.Location = New System.Drawing.Point(330, 12)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(98, 151)
        Me.Panel28.TabIndex = 1
        '
        'LabelWIRD2
        '
        Me.LabelWIRD2.AutoSize = True
        Me.LabelWIRD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIRD2.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIRD2.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIRD2.Name = "LabelWIRD2"
        Me.LabelWIRD2.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIRD2.TabIndex = 3
        Me.LabelWIRD2.Text = "x0"
        Me.LabelWIRD2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIRD2CZ
        '
        Me.ButtonWIRD2CZ.Enabled = False
        Me.ButtonWIRD2CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIRD2CZ.Name = "ButtonWIRD2CZ"
        Me.ButtonWIRD2CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD2CZ.TabIndex = 2
        Me.ButtonWIRD2CZ.TabStop = False
        Me.ButtonWIRD2CZ.Text = "+300 CZ"
        Me.ButtonWIRD2CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIRD2E
        '
        Me.ButtonWIRD2E.Enabled = False
        Me.ButtonWIRD2E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIRD2E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIRD2E.Name = "ButtonWIRD2E"
        Me.ButtonWIRD2E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD2E.TabIndex = 1
        Me.ButtonWIRD2E.TabStop = False
        Me.ButtonWIRD2E.Text = "+0.30 EURYPOM"
        Me.ButtonWIRD2E.UseVisualStyleBackColor = True
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImage = My.Resources.Resources.Raredrop2
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox41.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox41.TabIndex = 0
        Me.PictureBox41.TabStop = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel29.Controls.Add(Me.LabelWIRD1)
        Me.Panel29.Controls.Add(Me.ButtonWIRD1CZ)
        Me.Panel29.Controls.Add(Me.ButtonWIRD1E)
        Me.Panel29.Controls.Add(Me.PictureBox42)
        Me.Panel29.Location = New System.Drawing.Point(190, 12)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(98, 151)
        Me.Panel29.TabIndex = 0
        '
        'LabelWIRD1
        '
        Me.LabelWIRD1.AutoSize = True
        Me.LabelWIRD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIRD1.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIRD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIRD1.Name = "LabelWIRD1"
        Me.LabelWIRD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIRD1.TabIndex = 3
        Me.LabelWIRD1.Text = "x0"
        Me.LabelWIRD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIRD1CZ
        '
        Me.ButtonWIRD1CZ.Enabled = False
        Me.ButtonWIRD1CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIRD1CZ.Name = "ButtonWIRD1CZ"
        Me.ButtonWIRD1CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD1CZ.TabIndex = 2
        Me.ButtonWIRD1CZ.TabStop = False
        Me.ButtonWIRD1CZ.Text = "+150 CZ"
        Me.ButtonWIRD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIRD1E
        '
        Me.ButtonWIRD1E.Enabled = False
        Me.ButtonWIRD1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIRD1E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIRD1E.Name = "ButtonWIRD1E"
        Me.ButtonWIRD1E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIRD1E.TabIndex = 1
        Me.ButtonWIRD1E.TabStop = False
        Me.ButtonWIRD1E.Text = "+0.15 EURYPOM"
        Me.ButtonWIRD1E.UseVisualStyleBackColor = True
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImage = My.Resources.Resources.Raredrop1
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox42.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox42.TabIndex = 0
        Me.PictureBox42.TabStop = False
        '
        'PanelWI5
        '
        Me.PanelWI5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWI5.Controls.Add(Me.Panel33)
        Me.PanelWI5.Controls.Add(Me.Panel34)
        Me.PanelWI5.Controls.Add(Me.Panel35)
        Me.PanelWI5.Location = New System.Drawing.Point(429, 84)
        Me.PanelWI5.Name = "PanelWI5"
        Me.PanelWI5.Size = New System.Drawing.Size(901, 174)
        Me.PanelWI5.TabIndex = 18
        Me.PanelWI5.Visible = False
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel33.Controls.Add(Me.LabelWIVD3)
        Me.Panel33.Controls.Add(Me.ButtonWIVD3CZ)
        Me.Panel33.Controls.Add(Me.ButtonWIVD3E)
        Me.Panel33.Controls.Add(Me.PictureBox46)
        Me.Panel33.Location = New System.Drawing.Point(531, 12)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(98, 151)
        Me.Panel33.TabIndex = 4
        '
        'LabelWIVD3
        '
        Me.LabelWIVD3.AutoSize = True
        Me.LabelWIVD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIVD3.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIVD3.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIVD3.Name = "LabelWIVD3"
        Me.LabelWIVD3.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIVD3.TabIndex = 3
        Me.LabelWIVD3.Text = "x0"
        Me.LabelWIVD3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIVD3CZ
        '
        Me.ButtonWIVD3CZ.Enabled = False
        Me.ButtonWIVD3CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIVD3CZ.Name = "ButtonWIVD3CZ"
        Me.ButtonWIVD3CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIVD3CZ.TabIndex = 2
        Me.ButtonWIVD3CZ.TabStop = False
        Me.ButtonWIVD3CZ.Text = "+3000 CZ"
        Me.ButtonWIVD3CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIVD3E
        '
        Me.ButtonWIVD3E.Enabled = False
        Me.ButtonWIVD3E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIVD3E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIVD3E.Name = "ButtonWIVD3E"
        Me.ButtonWIVD3E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIVD3E.TabIndex = 1
        Me.ButtonWIVD3E.TabStop = False
        Me.ButtonWIVD3E.Text = "+3.00 EURYPOM"
        Me.ButtonWIVD3E.UseVisualStyleBackColor = True
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImage = My.Resources.Resources.VOYDROP3
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox46.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox46.TabIndex = 0
        Me.PictureBox46.TabStop = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel34.Controls.Add(Me.LabelWIVD2)
        Me.Panel34.Controls.Add(Me.ButtonWIVD2CZ)
        Me.Panel34.Controls.Add(Me.ButtonWIVD2E)
        Me.Panel34.Controls.Add(Me.PictureBox47)
        Me.Panel34.Location = New System.Drawing.Point(392, 12)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(98, 151)
        Me.Panel34.TabIndex = 1
        '
        'LabelWIVD2
        '
        Me.LabelWIVD2.AutoSize = True
        Me.LabelWIVD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIVD2.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIVD2.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIVD2.Name = "LabelWIVD2"
        Me.LabelWIVD2.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIVD2.TabIndex = 3
        Me.LabelWIVD2.Text = "x0"
        Me.LabelWIVD2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIVD2CZ
        '
        Me.ButtonWIVD2CZ.Enabled = False
        Me.ButtonWIVD2CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIVD2CZ.Name = "ButtonWIVD2CZ"
        Me.ButtonWIVD2CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIVD2CZ.TabIndex = 2
        Me.ButtonWIVD2CZ.TabStop = False
        Me.ButtonWIVD2CZ.Text = "+2000 CZ"
        Me.ButtonWIVD2CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIVD2E
        '
        Me.ButtonWIVD2E.Enabled = False
        Me.ButtonWIVD2E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIVD2E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIVD2E.Name = "ButtonWIVD2E"
        Me.ButtonWIVD2E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIVD2E.TabIndex = 1
        Me.ButtonWIVD2E.TabStop = False
        Me.ButtonWIVD2E.Text = "+2.00 EURYPOM"
        Me.ButtonWIVD2E.UseVisualStyleBackColor = True
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImage = My.Resources.Resources.VOYDROP2
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox47.TabIndex = 0
        Me.PictureBox47.TabStop = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel35.Controls.Add(Me.LabelWIVD1)
        Me.Panel35.Controls.Add(Me.ButtonWIVD1CZ)
        Me.Panel35.Controls.Add(Me.ButtonWIVD1E)
        Me.Panel35.Controls.Add(Me.PictureBox48)
        Me.Panel35.Location = New System.Drawing.Point(252, 12)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(98, 151)
        Me.Panel35.TabIndex = 0
        '
        'LabelWIVD1
        '
        Me.LabelWIVD1.AutoSize = True
        Me.LabelWIVD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIVD1.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIVD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIVD1.Name = "LabelWIVD1"
        Me.LabelWIVD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIVD1.TabIndex = 3
        Me.LabelWIVD1.Text = "x0"
        Me.LabelWIVD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIVD1CZ
        '
        Me.ButtonWIVD1CZ.Enabled = False
        Me.ButtonWIVD1CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIVD1CZ.Name = "ButtonWIVD1CZ"
        Me.ButtonWIVD1CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIVD1CZ.TabIndex = 2
        Me.ButtonWIVD1CZ.TabStop = False
        Me.ButtonWIVD1CZ.Text = "+1000 CZ"
        Me.ButtonWIVD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIVD1E
        '
        Me.ButtonWIVD1E.Enabled = False
        Me.ButtonWIVD1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIVD1E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIVD1E.Name = "ButtonWIVD1E"
        Me.ButtonWIVD1E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIVD1E.TabIndex = 1
        Me.ButtonWIVD1E.TabStop = False
        Me.ButtonWIVD1E.Text = "+1.00 EURYPOM"
        Me.ButtonWIVD1E.UseVisualStyleBackColor = True
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = My.Resources.Resources.VOYDROP1
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox48.TabIndex = 0
        Me.PictureBox48.TabStop = False
        '
        'PanelWI6
        '
        Me.PanelWI6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWI6.Controls.Add(Me.Panel41)
        Me.PanelWI6.Location = New System.Drawing.Point(429, 84)
        Me.PanelWI6.Name = "PanelWI6"
        Me.PanelWI6.Size = New System.Drawing.Size(901, 174)
        Me.PanelWI6.TabIndex = 19
        Me.PanelWI6.Visible = False
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel41.Controls.Add(Me.LabelWIUDD1)
        Me.Panel41.Controls.Add(Me.ButtonWIUDD1CZ)
        Me.Panel41.Controls.Add(Me.ButtonWIUDD1E)
        Me.Panel41.Controls.Add(Me.PictureBox54)
        Me.Panel41.Location = New System.Drawing.Point(402, 12)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(98, 151)
        Me.Panel41.TabIndex = 0
        '
        'LabelWIUDD1
        '
        Me.LabelWIUDD1.AutoSize = True
        Me.LabelWIUDD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIUDD1.Location = New System.Drawing.Point(44, 66)
        Me.LabelWIUDD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIUDD1.Name = "LabelWIUDD1"
        Me.LabelWIUDD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIUDD1.TabIndex = 3
        Me.LabelWIUDD1.Text = "x0"
        Me.LabelWIUDD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWIUDD1CZ
        '
        Me.ButtonWIUDD1CZ.Enabled = False
        Me.ButtonWIUDD1CZ.Location = New System.Drawing.Point(10, 120)
        Me.ButtonWIUDD1CZ.Name = "ButtonWIUDD1CZ"
        Me.ButtonWIUDD1CZ.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIUDD1CZ.TabIndex = 2
        Me.ButtonWIUDD1CZ.TabStop = False
        Me.ButtonWIUDD1CZ.Text = "+5000 CZ"
        Me.ButtonWIUDD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonWIUDD1E
        '
        Me.ButtonWIUDD1E.Enabled = False
        Me.ButtonWIUDD1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWIUDD1E.Location = New System.Drawing.Point(10, 93)
        Me.ButtonWIUDD1E.Name = "ButtonWIUDD1E"
        Me.ButtonWIUDD1E.Size = New System.Drawing.Size(78, 23)
        Me.ButtonWIUDD1E.TabIndex = 1
        Me.ButtonWIUDD1E.TabStop = False
        Me.ButtonWIUDD1E.Text = "+5.00 EURYPOM"
        Me.ButtonWIUDD1E.UseVisualStyleBackColor = True
        '
        'PictureBox54
        '
        Me.PictureBox54.BackgroundImage = My.Resources.Resources.DIA
        Me.PictureBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox54.Location = New System.Drawing.Point(10, 9)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(78, 78)
        Me.PictureBox54.TabIndex = 0
        Me.PictureBox54.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.CheckBoxGB3)
        Me.Panel5.Controls.Add(Me.CheckBoxGB2)
        Me.Panel5.Controls.Add(Me.CheckBoxGB1)
        Me.Panel5.Controls.Add(Me.ButtonGB3)
        Me.Panel5.Controls.Add(Me.ButtonGB2)
        Me.Panel5.Controls.Add(Me.ButtonGB1)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Location = New System.Drawing.Point(22, 21)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(388, 191)
        Me.Panel5.TabIndex = 14
        '
        'CheckBoxGB3
        '
        Me.CheckBoxGB3.AutoSize = True
        Me.CheckBoxGB3.Enabled = False
        Me.CheckBoxGB3.Location = New System.Drawing.Point(287, 84)
        Me.CheckBoxGB3.Name = "CheckBoxGB3"
        Me.CheckBoxGB3.Size = New System.Drawing.Size(52, 17)
        Me.CheckBoxGB3.TabIndex = 6
        Me.CheckBoxGB3.Text = "100%"
        Me.CheckBoxGB3.UseVisualStyleBackColor = True
        '
        'CheckBoxGB2
        '
        Me.CheckBoxGB2.AutoSize = True
        Me.CheckBoxGB2.Enabled = False
        Me.CheckBoxGB2.Location = New System.Drawing.Point(174, 84)
        Me.CheckBoxGB2.Name = "CheckBoxGB2"
        Me.CheckBoxGB2.Size = New System.Drawing.Size(46, 17)
        Me.CheckBoxGB2.TabIndex = 5
        Me.CheckBoxGB2.Text = "50%"
        Me.CheckBoxGB2.UseVisualStyleBackColor = True
        '
        'CheckBoxGB1
        '
        Me.CheckBoxGB1.AutoSize = True
        Me.CheckBoxGB1.Enabled = False
        Me.CheckBoxGB1.Location = New System.Drawing.Point(52, 84)
        Me.CheckBoxGB1.Name = "CheckBoxGB1"
        Me.CheckBoxGB1.Size = New System.Drawing.Size(46, 17)
        Me.CheckBoxGB1.TabIndex = 4
        Me.CheckBoxGB1.Text = "20%"
        Me.CheckBoxGB1.UseVisualStyleBackColor = True
        '
        'ButtonGB3
        '
        Me.ButtonGB3.Enabled = False
        Me.ButtonGB3.Location = New System.Drawing.Point(266, 106)
        Me.ButtonGB3.Name = "ButtonGB3"
        Me.ButtonGB3.Size = New System.Drawing.Size(91, 61)
        Me.ButtonGB3.TabIndex = 3
        Me.ButtonGB3.TabStop = False
        Me.ButtonGB3.Text = "Stufe 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-150 CZ"
        Me.ButtonGB3.UseVisualStyleBackColor = True
        '
        'ButtonGB2
        '
        Me.ButtonGB2.Enabled = False
        Me.ButtonGB2.Location = New System.Drawing.Point(148, 106)
        Me.ButtonGB2.Name = "ButtonGB2"
        Me.ButtonGB2.Size = New System.Drawing.Size(91, 61)
        Me.ButtonGB2.TabIndex = 2
        Me.ButtonGB2.TabStop = False
        Me.ButtonGB2.Text = "Stufe 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-100 CZ"
        Me.ButtonGB2.UseVisualStyleBackColor = True
        '
        'ButtonGB1
        '
        Me.ButtonGB1.Enabled = False
        Me.ButtonGB1.Location = New System.Drawing.Point(29, 106)
        Me.ButtonGB1.Name = "ButtonGB1"
        Me.ButtonGB1.Size = New System.Drawing.Size(91, 61)
        Me.ButtonGB1.TabIndex = 1
        Me.ButtonGB1.TabStop = False
        Me.ButtonGB1.Text = "Stufe 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-50 CZ"
        Me.ButtonGB1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(37, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(320, 55)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Glücksbringer"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox18.Location = New System.Drawing.Point(1356, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(4, 267)
        Me.PictureBox18.TabIndex = 13
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(4, 267)
        Me.PictureBox17.TabIndex = 12
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox16.Location = New System.Drawing.Point(0, 267)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(1360, 4)
        Me.PictureBox16.TabIndex = 12
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox15.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(1360, 4)
        Me.PictureBox15.TabIndex = 11
        Me.PictureBox15.TabStop = False
        '
        'LabelWIEURYPOM
        '
        Me.LabelWIEURYPOM.AutoSize = True
        Me.LabelWIEURYPOM.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelWIEURYPOM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelWIEURYPOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIEURYPOM.Location = New System.Drawing.Point(235, 230)
        Me.LabelWIEURYPOM.MinimumSize = New System.Drawing.Size(80, 2)
        Me.LabelWIEURYPOM.Name = "LabelWIEURYPOM"
        Me.LabelWIEURYPOM.Size = New System.Drawing.Size(80, 18)
        Me.LabelWIEURYPOM.TabIndex = 10
        Me.LabelWIEURYPOM.Text = "0.00"
        Me.LabelWIEURYPOM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(221, 231)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "x"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.eurypom
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(198, 228)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.TabIndex = 8
        Me.PictureBox14.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(113, 231)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "EURYPOM"
        '
        'ButtonWI6
        '
        Me.ButtonWI6.Location = New System.Drawing.Point(1206, 21)
        Me.ButtonWI6.Name = "ButtonWI6"
        Me.ButtonWI6.Size = New System.Drawing.Size(124, 52)
        Me.ButtonWI6.TabIndex = 6
        Me.ButtonWI6.TabStop = False
        Me.ButtonWI6.Text = "Überdimensionaler Drop"
        Me.ButtonWI6.UseVisualStyleBackColor = True
        '
        'ButtonWI5
        '
        Me.ButtonWI5.Location = New System.Drawing.Point(1052, 21)
        Me.ButtonWI5.Name = "ButtonWI5"
        Me.ButtonWI5.Size = New System.Drawing.Size(124, 52)
        Me.ButtonWI5.TabIndex = 5
        Me.ButtonWI5.TabStop = False
        Me.ButtonWI5.Text = "Voyeur Drops"
        Me.ButtonWI5.UseVisualStyleBackColor = True
        '
        'ButtonWI4
        '
        Me.ButtonWI4.Location = New System.Drawing.Point(897, 21)
        Me.ButtonWI4.Name = "ButtonWI4"
        Me.ButtonWI4.Size = New System.Drawing.Size(124, 52)
        Me.ButtonWI4.TabIndex = 4
        Me.ButtonWI4.TabStop = False
        Me.ButtonWI4.Text = "Rare Drops"
        Me.ButtonWI4.UseVisualStyleBackColor = True
        '
        'ButtonWI3
        '
        Me.ButtonWI3.Location = New System.Drawing.Point(741, 21)
        Me.ButtonWI3.Name = "ButtonWI3"
        Me.ButtonWI3.Size = New System.Drawing.Size(124, 52)
        Me.ButtonWI3.TabIndex = 3
        Me.ButtonWI3.TabStop = False
        Me.ButtonWI3.Text = "Dimensionale Drops"
        Me.ButtonWI3.UseVisualStyleBackColor = True
        '
        'ButtonWI2
        '
        Me.ButtonWI2.Location = New System.Drawing.Point(585, 21)
        Me.ButtonWI2.Name = "ButtonWI2"
        Me.ButtonWI2.Size = New System.Drawing.Size(124, 52)
        Me.ButtonWI2.TabIndex = 2
        Me.ButtonWI2.TabStop = False
        Me.ButtonWI2.Text = "Monster Drops"
        Me.ButtonWI2.UseVisualStyleBackColor = True
        '
        'ButtonWI1
        '
        Me.ButtonWI1.Enabled = False
        Me.ButtonWI1.Location = New System.Drawing.Point(429, 21)
        Me.ButtonWI1.Name = "ButtonWI1"
        Me.ButtonWI1.Size = New System.Drawing.Size(124, 52)
        Me.ButtonWI1.TabIndex = 1
        Me.ButtonWI1.TabStop = False
        Me.ButtonWI1.Text = "World R Drops"
        Me.ButtonWI1.UseVisualStyleBackColor = True
        '
        'PanelCHAT
        '
        Me.PanelCHAT.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCHAT.Location = New System.Drawing.Point(1043, 84)
        Me.PanelCHAT.Name = "PanelCHAT"
        Me.PanelCHAT.Size = New System.Drawing.Size(317, 654)
        Me.PanelCHAT.TabIndex = 0
        Me.PanelCHAT.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1360, 768)
        Me.Controls.Add(Me.PanelWI)
        Me.Controls.Add(Me.PanelCHAT)
        Me.Controls.Add(Me.Panelradiochannels)
        Me.Controls.Add(Me.MiddleScreen)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Welretro Client 1.5.1.2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelradiochannels.ResumeLayout(False)
        Me.Panelradiochannels.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWI.ResumeLayout(False)
        Me.PanelWI.PerformLayout()
        Me.PanelWI1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWI2.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWI3.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWI4.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWI5.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWI6.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
