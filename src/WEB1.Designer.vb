<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WEB1
    Inherits System.Windows.Forms.UserControl

    'WEB1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelWIEURYPOM = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBoxAlli = New System.Windows.Forms.PictureBox()
        Me.PictureBoxDPIIN = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHOGS = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPBSEuI = New System.Windows.Forms.PictureBox()
        Me.PictureBoxMX = New System.Windows.Forms.PictureBox()
        Me.PictureBoxMWD = New System.Windows.Forms.PictureBox()
        Me.PictureBoxCZwdw = New System.Windows.Forms.PictureBox()
        Me.PictureBoxDTHP = New System.Windows.Forms.PictureBox()
        Me.PictureBoxXLIFE = New System.Windows.Forms.PictureBox()
        Me.PictureBoxGLEU = New System.Windows.Forms.PictureBox()
        Me.PanelCZWDW = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelPBSEI = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonDOWNLSEI = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ButtonSEIWEB = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ButtonSEI5EU = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelMW = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Labelmw1w = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ButtonMWRT = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonMWB = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Labelmw24 = New System.Windows.Forms.Label()
        Me.ButtonRA = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PanelDPI = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.ButtonDPIB = New System.Windows.Forms.Button()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PanelGRL = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ButtonGRLKRI = New System.Windows.Forms.Button()
        Me.LabelGRLKRI = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.ButtonGRLB = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ButtonGRLST = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonGRLB1000 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonGRLB800 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBoxAlli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDPIIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHOGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPBSEuI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMWD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCZwdw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDTHP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxXLIFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxGLEU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCZWDW.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPBSEI.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMW.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDPI.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGRL.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelWIEURYPOM
        '
        Me.LabelWIEURYPOM.AutoSize = True
        Me.LabelWIEURYPOM.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelWIEURYPOM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelWIEURYPOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIEURYPOM.Location = New System.Drawing.Point(130, 11)
        Me.LabelWIEURYPOM.MinimumSize = New System.Drawing.Size(80, 2)
        Me.LabelWIEURYPOM.Name = "LabelWIEURYPOM"
        Me.LabelWIEURYPOM.Size = New System.Drawing.Size(80, 18)
        Me.LabelWIEURYPOM.TabIndex = 14
        Me.LabelWIEURYPOM.Text = "0.00"
        Me.LabelWIEURYPOM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(116, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "x"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.eurypom
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(93, 9)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.TabIndex = 12
        Me.PictureBox14.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "EURYPOM"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LabelWIEURYPOM)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(13, 598)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(219, 39)
        Me.Panel1.TabIndex = 15
        '
        'PictureBoxAlli
        '
        Me.PictureBoxAlli.BackgroundImage = My.Resources.Resources.Dall
        Me.PictureBoxAlli.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxAlli.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxAlli.Location = New System.Drawing.Point(99, 47)
        Me.PictureBoxAlli.Name = "PictureBoxAlli"
        Me.PictureBoxAlli.Size = New System.Drawing.Size(321, 241)
        Me.PictureBoxAlli.TabIndex = 16
        Me.PictureBoxAlli.TabStop = False
        '
        'PictureBoxDPIIN
        '
        Me.PictureBoxDPIIN.BackgroundImage = My.Resources.Resources.dpiin1
        Me.PictureBoxDPIIN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxDPIIN.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxDPIIN.Location = New System.Drawing.Point(260, 288)
        Me.PictureBoxDPIIN.Name = "PictureBoxDPIIN"
        Me.PictureBoxDPIIN.Size = New System.Drawing.Size(160, 84)
        Me.PictureBoxDPIIN.TabIndex = 17
        Me.PictureBoxDPIIN.TabStop = False
        '
        'PictureBoxHOGS
        '
        Me.PictureBoxHOGS.BackgroundImage = My.Resources.Resources.hoggy
        Me.PictureBoxHOGS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxHOGS.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxHOGS.Location = New System.Drawing.Point(420, 47)
        Me.PictureBoxHOGS.Name = "PictureBoxHOGS"
        Me.PictureBoxHOGS.Size = New System.Drawing.Size(140, 145)
        Me.PictureBoxHOGS.TabIndex = 18
        Me.PictureBoxHOGS.TabStop = False
        '
        'PictureBoxPBSEuI
        '
        Me.PictureBoxPBSEuI.BackgroundImage = My.Resources.Resources.PBSI
        Me.PictureBoxPBSEuI.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxPBSEuI.Location = New System.Drawing.Point(420, 192)
        Me.PictureBoxPBSEuI.Name = "PictureBoxPBSEuI"
        Me.PictureBoxPBSEuI.Size = New System.Drawing.Size(240, 96)
        Me.PictureBoxPBSEuI.TabIndex = 19
        Me.PictureBoxPBSEuI.TabStop = False
        '
        'PictureBoxMX
        '
        Me.PictureBoxMX.BackgroundImage = My.Resources.Resources.MikroX11
        Me.PictureBoxMX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxMX.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxMX.Location = New System.Drawing.Point(420, 288)
        Me.PictureBoxMX.Name = "PictureBoxMX"
        Me.PictureBoxMX.Size = New System.Drawing.Size(300, 120)
        Me.PictureBoxMX.TabIndex = 20
        Me.PictureBoxMX.TabStop = False
        '
        'PictureBoxMWD
        '
        Me.PictureBoxMWD.BackgroundImage = My.Resources.Resources.MWD
        Me.PictureBoxMWD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxMWD.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxMWD.Location = New System.Drawing.Point(560, 47)
        Me.PictureBoxMWD.Name = "PictureBoxMWD"
        Me.PictureBoxMWD.Size = New System.Drawing.Size(260, 145)
        Me.PictureBoxMWD.TabIndex = 21
        Me.PictureBoxMWD.TabStop = False
        '
        'PictureBoxCZwdw
        '
        Me.PictureBoxCZwdw.BackgroundImage = My.Resources.Resources.CZZZ1
        Me.PictureBoxCZwdw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxCZwdw.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxCZwdw.Location = New System.Drawing.Point(99, 288)
        Me.PictureBoxCZwdw.Name = "PictureBoxCZwdw"
        Me.PictureBoxCZwdw.Size = New System.Drawing.Size(161, 84)
        Me.PictureBoxCZwdw.TabIndex = 22
        Me.PictureBoxCZwdw.TabStop = False
        '
        'PictureBoxDTHP
        '
        Me.PictureBoxDTHP.BackgroundImage = My.Resources.Resources.taoi
        Me.PictureBoxDTHP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxDTHP.Location = New System.Drawing.Point(660, 192)
        Me.PictureBoxDTHP.Name = "PictureBoxDTHP"
        Me.PictureBoxDTHP.Size = New System.Drawing.Size(200, 96)
        Me.PictureBoxDTHP.TabIndex = 23
        Me.PictureBoxDTHP.TabStop = False
        Me.PictureBoxDTHP.Visible = False
        '
        'PictureBoxXLIFE
        '
        Me.PictureBoxXLIFE.BackgroundImage = My.Resources.Resources.xlife
        Me.PictureBoxXLIFE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxXLIFE.Location = New System.Drawing.Point(820, 96)
        Me.PictureBoxXLIFE.Name = "PictureBoxXLIFE"
        Me.PictureBoxXLIFE.Size = New System.Drawing.Size(220, 96)
        Me.PictureBoxXLIFE.TabIndex = 24
        Me.PictureBoxXLIFE.TabStop = False
        Me.PictureBoxXLIFE.Visible = False
        '
        'PictureBoxGLEU
        '
        Me.PictureBoxGLEU.BackgroundImage = My.Resources.Resources.EU
        Me.PictureBoxGLEU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxGLEU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxGLEU.Location = New System.Drawing.Point(720, 288)
        Me.PictureBoxGLEU.Name = "PictureBoxGLEU"
        Me.PictureBoxGLEU.Size = New System.Drawing.Size(100, 60)
        Me.PictureBoxGLEU.TabIndex = 25
        Me.PictureBoxGLEU.TabStop = False
        Me.PictureBoxGLEU.Visible = False
        '
        'PanelCZWDW
        '
        Me.PanelCZWDW.BackgroundImage = My.Resources.Resources.web2
        Me.PanelCZWDW.Controls.Add(Me.Label11)
        Me.PanelCZWDW.Controls.Add(Me.PictureBox17)
        Me.PanelCZWDW.Controls.Add(Me.PictureBox5)
        Me.PanelCZWDW.Controls.Add(Me.Button4)
        Me.PanelCZWDW.Controls.Add(Me.Panel4)
        Me.PanelCZWDW.Controls.Add(Me.Panel3)
        Me.PanelCZWDW.Controls.Add(Me.Panel2)
        Me.PanelCZWDW.Controls.Add(Me.PictureBox1)
        Me.PanelCZWDW.Location = New System.Drawing.Point(40, 24)
        Me.PanelCZWDW.Name = "PanelCZWDW"
        Me.PanelCZWDW.Size = New System.Drawing.Size(1300, 552)
        Me.PanelCZWDW.TabIndex = 26
        Me.PanelCZWDW.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(947, 495)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "FREQUENZY"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.Welretro_Games_Universes
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(843, 298)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(402, 229)
        Me.PictureBox17.TabIndex = 7
        Me.PictureBox17.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.Welretro_von_Mikro_X_Gamerpool___0
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(826, 30)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(444, 216)
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(92, 450)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(164, 62)
        Me.Button4.TabIndex = 5
        Me.Button4.TabStop = False
        Me.Button4.Text = "Zurück zum WEB"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Location = New System.Drawing.Point(360, 274)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(395, 181)
        Me.Panel4.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(233, 56)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(127, 73)
        Me.Button3.TabIndex = 1
        Me.Button3.TabStop = False
        Me.Button3.Text = "Starte Programm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WELRETROSTARS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,01 EURYPOM"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.welretrostars
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(45, 33)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(162, 113)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(42, 311)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 100)
        Me.Panel3.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(77, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 47)
        Me.Button2.TabIndex = 3
        Me.Button2.TabStop = False
        Me.Button2.Text = "Starte Monsterworld" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,10 EURYPOM"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.exot2
        Me.PictureBox3.Location = New System.Drawing.Point(11, 14)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(51, 73)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(320, 47)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(460, 193)
        Me.Panel2.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(304, 109)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 46)
        Me.Button1.TabIndex = 2
        Me.Button1.TabStop = False
        Me.Button1.Text = "Erhalte 10,00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EURYPOM"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(311, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 50)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Mache dein" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STUDIUM!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.CZZZ
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(31, 25)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(247, 130)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.CZ21
        Me.PictureBox1.Location = New System.Drawing.Point(19, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(237, 241)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PanelPBSEI
        '
        Me.PanelPBSEI.BackgroundImage = My.Resources.Resources.web2
        Me.PanelPBSEI.Controls.Add(Me.PictureBox7)
        Me.PanelPBSEI.Controls.Add(Me.Panel5)
        Me.PanelPBSEI.Controls.Add(Me.Label5)
        Me.PanelPBSEI.Controls.Add(Me.ButtonDOWNLSEI)
        Me.PanelPBSEI.Controls.Add(Me.Label3)
        Me.PanelPBSEI.Controls.Add(Me.PictureBox6)
        Me.PanelPBSEI.Controls.Add(Me.ButtonSEIWEB)
        Me.PanelPBSEI.Controls.Add(Me.Panel8)
        Me.PanelPBSEI.Controls.Add(Me.PictureBox10)
        Me.PanelPBSEI.Location = New System.Drawing.Point(40, 24)
        Me.PanelPBSEI.Name = "PanelPBSEI"
        Me.PanelPBSEI.Size = New System.Drawing.Size(1300, 552)
        Me.PanelPBSEI.TabIndex = 27
        Me.PanelPBSEI.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.Pb7
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(1016, 247)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(254, 164)
        Me.PictureBox7.TabIndex = 11
        Me.PictureBox7.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.seluxloadtvs
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Location = New System.Drawing.Point(559, 277)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(381, 250)
        Me.Panel5.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(621, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(271, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "*Kopieren auf Datenträger und dann mit ZIP entpacken!"
        '
        'ButtonDOWNLSEI
        '
        Me.ButtonDOWNLSEI.Enabled = False
        Me.ButtonDOWNLSEI.Location = New System.Drawing.Point(668, 127)
        Me.ButtonDOWNLSEI.Name = "ButtonDOWNLSEI"
        Me.ButtonDOWNLSEI.Size = New System.Drawing.Size(164, 75)
        Me.ButtonDOWNLSEI.TabIndex = 8
        Me.ButtonDOWNLSEI.Text = "DOWNLOAD NOW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A TRACK of Liquid Drum and Bass"
        Me.ButtonDOWNLSEI.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(579, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(331, 25)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "GO to PED DRIVE with Seluxload"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.se1
        Me.PictureBox6.Location = New System.Drawing.Point(520, 34)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(450, 224)
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'ButtonSEIWEB
        '
        Me.ButtonSEIWEB.Location = New System.Drawing.Point(92, 450)
        Me.ButtonSEIWEB.Name = "ButtonSEIWEB"
        Me.ButtonSEIWEB.Size = New System.Drawing.Size(164, 62)
        Me.ButtonSEIWEB.TabIndex = 5
        Me.ButtonSEIWEB.TabStop = False
        Me.ButtonSEIWEB.Text = "Zurück zum WEB"
        Me.ButtonSEIWEB.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel8.Controls.Add(Me.ButtonSEI5EU)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.PictureBox9)
        Me.Panel8.Location = New System.Drawing.Point(26, 139)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(424, 193)
        Me.Panel8.TabIndex = 1
        '
        'ButtonSEI5EU
        '
        Me.ButtonSEI5EU.Location = New System.Drawing.Point(251, 106)
        Me.ButtonSEI5EU.Name = "ButtonSEI5EU"
        Me.ButtonSEI5EU.Size = New System.Drawing.Size(135, 46)
        Me.ButtonSEI5EU.TabIndex = 2
        Me.ButtonSEI5EU.TabStop = False
        Me.ButtonSEI5EU.Text = "Erhalte 5,00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EURYPOM"
        Me.ButtonSEI5EU.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(258, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 50)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Mache dein" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STUDIUM!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.pbbvp
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(35, 28)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(177, 130)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.PBSI
        Me.PictureBox10.Location = New System.Drawing.Point(26, 23)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(248, 98)
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'PanelMW
        '
        Me.PanelMW.BackgroundImage = My.Resources.Resources.web2
        Me.PanelMW.Controls.Add(Me.PictureBox12)
        Me.PanelMW.Controls.Add(Me.Label10)
        Me.PanelMW.Controls.Add(Me.PictureBox11)
        Me.PanelMW.Controls.Add(Me.PictureBox8)
        Me.PanelMW.Controls.Add(Me.Panel7)
        Me.PanelMW.Controls.Add(Me.ButtonMWB)
        Me.PanelMW.Controls.Add(Me.Panel9)
        Me.PanelMW.Controls.Add(Me.PictureBox13)
        Me.PanelMW.Location = New System.Drawing.Point(40, 24)
        Me.PanelMW.Name = "PanelMW"
        Me.PanelMW.Size = New System.Drawing.Size(1300, 552)
        Me.PanelMW.TabIndex = 28
        Me.PanelMW.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.Mikrosoft_X1
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(976, 108)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(294, 329)
        Me.PictureBox12.TabIndex = 14
        Me.PictureBox12.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(259, 383)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Mikrosoft Direkt X"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.Mikrosoft_X
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(356, 361)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(44, 50)
        Me.PictureBox11.TabIndex = 12
        Me.PictureBox11.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.Mikrosoft_World
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(42, 232)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(358, 179)
        Me.PictureBox8.TabIndex = 11
        Me.PictureBox8.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Labelmw1w)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.ButtonMWRT)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Location = New System.Drawing.Point(539, 264)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(381, 250)
        Me.Panel7.TabIndex = 10
        '
        'Labelmw1w
        '
        Me.Labelmw1w.AutoSize = True
        Me.Labelmw1w.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmw1w.Location = New System.Drawing.Point(71, 202)
        Me.Labelmw1w.Name = "Labelmw1w"
        Me.Labelmw1w.Size = New System.Drawing.Size(248, 37)
        Me.Labelmw1w.TabIndex = 4
        Me.Labelmw1w.Text = "1 Week Atection"
        Me.Labelmw1w.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(103, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Mikrosoft World Plattform Registry 923"
        '
        'ButtonMWRT
        '
        Me.ButtonMWRT.Location = New System.Drawing.Point(113, 122)
        Me.ButtonMWRT.Name = "ButtonMWRT"
        Me.ButtonMWRT.Size = New System.Drawing.Size(168, 75)
        Me.ButtonMWRT.TabIndex = 1
        Me.ButtonMWRT.TabStop = False
        Me.ButtonMWRT.Text = "Jetzt buchen für 5,00 EURYPOM"
        Me.ButtonMWRT.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(41, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(315, 72)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Buche Jetzt den" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mikrosoft World Win Registry Treiber" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "für nur  5,00 Eurypom"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonMWB
        '
        Me.ButtonMWB.Location = New System.Drawing.Point(92, 450)
        Me.ButtonMWB.Name = "ButtonMWB"
        Me.ButtonMWB.Size = New System.Drawing.Size(164, 62)
        Me.ButtonMWB.TabIndex = 5
        Me.ButtonMWB.TabStop = False
        Me.ButtonMWB.Text = "Zurück zum WEB"
        Me.ButtonMWB.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel9.Controls.Add(Me.Labelmw24)
        Me.Panel9.Controls.Add(Me.ButtonRA)
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Location = New System.Drawing.Point(456, 47)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(424, 193)
        Me.Panel9.TabIndex = 1
        '
        'Labelmw24
        '
        Me.Labelmw24.AutoSize = True
        Me.Labelmw24.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmw24.Location = New System.Drawing.Point(67, 146)
        Me.Labelmw24.Name = "Labelmw24"
        Me.Labelmw24.Size = New System.Drawing.Size(306, 37)
        Me.Labelmw24.TabIndex = 3
        Me.Labelmw24.Text = "24 Stunden Atection"
        Me.Labelmw24.Visible = False
        '
        'ButtonRA
        '
        Me.ButtonRA.Location = New System.Drawing.Point(153, 90)
        Me.ButtonRA.Name = "ButtonRA"
        Me.ButtonRA.Size = New System.Drawing.Size(135, 46)
        Me.ButtonRA.TabIndex = 2
        Me.ButtonRA.TabStop = False
        Me.ButtonRA.Text = "Bezahle jetzt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2,50 EURYPOM"
        Me.ButtonRA.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(95, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(253, 50)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Mikrosoft World Plattform" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Registry Atection!"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.MWD
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(42, 23)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(298, 179)
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'PanelDPI
        '
        Me.PanelDPI.BackgroundImage = My.Resources.Resources.web2
        Me.PanelDPI.Controls.Add(Me.PictureBox16)
        Me.PanelDPI.Controls.Add(Me.PictureBox15)
        Me.PanelDPI.Controls.Add(Me.ButtonDPIB)
        Me.PanelDPI.Controls.Add(Me.PictureBox18)
        Me.PanelDPI.Location = New System.Drawing.Point(40, 24)
        Me.PanelDPI.Name = "PanelDPI"
        Me.PanelDPI.Size = New System.Drawing.Size(1300, 552)
        Me.PanelDPI.TabIndex = 29
        Me.PanelDPI.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.Die_Formwandler___Völker
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(680, 14)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(488, 227)
        Me.PictureBox16.TabIndex = 15
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.aaa
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(593, 261)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(636, 266)
        Me.PictureBox15.TabIndex = 14
        Me.PictureBox15.TabStop = False
        '
        'ButtonDPIB
        '
        Me.ButtonDPIB.Location = New System.Drawing.Point(92, 450)
        Me.ButtonDPIB.Name = "ButtonDPIB"
        Me.ButtonDPIB.Size = New System.Drawing.Size(164, 62)
        Me.ButtonDPIB.TabIndex = 5
        Me.ButtonDPIB.TabStop = False
        Me.ButtonDPIB.Text = "Zurück zum WEB"
        Me.ButtonDPIB.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.dpiin1
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(42, 23)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(491, 268)
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'PanelGRL
        '
        Me.PanelGRL.BackgroundImage = My.Resources.Resources.web2
        Me.PanelGRL.Controls.Add(Me.Panel6)
        Me.PanelGRL.Controls.Add(Me.ButtonGRLB)
        Me.PanelGRL.Controls.Add(Me.Panel11)
        Me.PanelGRL.Controls.Add(Me.PictureBox22)
        Me.PanelGRL.Location = New System.Drawing.Point(40, 24)
        Me.PanelGRL.Name = "PanelGRL"
        Me.PanelGRL.Size = New System.Drawing.Size(1300, 552)
        Me.PanelGRL.TabIndex = 30
        Me.PanelGRL.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Controls.Add(Me.ButtonGRLKRI)
        Me.Panel6.Controls.Add(Me.LabelGRLKRI)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Panel13)
        Me.Panel6.Location = New System.Drawing.Point(467, 467)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(503, 42)
        Me.Panel6.TabIndex = 24
        '
        'ButtonGRLKRI
        '
        Me.ButtonGRLKRI.Enabled = False
        Me.ButtonGRLKRI.Location = New System.Drawing.Point(262, 8)
        Me.ButtonGRLKRI.Name = "ButtonGRLKRI"
        Me.ButtonGRLKRI.Size = New System.Drawing.Size(238, 27)
        Me.ButtonGRLKRI.TabIndex = 14
        Me.ButtonGRLKRI.TabStop = False
        Me.ButtonGRLKRI.Text = "10.000.000 KRI >>>>>>>> 90,00 EURYPOM"
        Me.ButtonGRLKRI.UseVisualStyleBackColor = True
        '
        'LabelGRLKRI
        '
        Me.LabelGRLKRI.AutoSize = True
        Me.LabelGRLKRI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGRLKRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGRLKRI.Location = New System.Drawing.Point(56, 8)
        Me.LabelGRLKRI.MinimumSize = New System.Drawing.Size(200, 2)
        Me.LabelGRLKRI.Name = "LabelGRLKRI"
        Me.LabelGRLKRI.Size = New System.Drawing.Size(200, 27)
        Me.LabelGRLKRI.TabIndex = 13
        Me.LabelGRLKRI.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(35, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 25)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "x"
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources.bck1
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Location = New System.Drawing.Point(5, 5)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(28, 32)
        Me.Panel13.TabIndex = 11
        '
        'ButtonGRLB
        '
        Me.ButtonGRLB.Location = New System.Drawing.Point(92, 450)
        Me.ButtonGRLB.Name = "ButtonGRLB"
        Me.ButtonGRLB.Size = New System.Drawing.Size(164, 62)
        Me.ButtonGRLB.TabIndex = 5
        Me.ButtonGRLB.TabStop = False
        Me.ButtonGRLB.Text = "Zurück zum WEB"
        Me.ButtonGRLB.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel11.Controls.Add(Me.ButtonGRLST)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Controls.Add(Me.ButtonGRLB1000)
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.ButtonGRLB800)
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Location = New System.Drawing.Point(66, 162)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1163, 258)
        Me.Panel11.TabIndex = 1
        '
        'ButtonGRLST
        '
        Me.ButtonGRLST.Enabled = False
        Me.ButtonGRLST.Location = New System.Drawing.Point(878, 166)
        Me.ButtonGRLST.Name = "ButtonGRLST"
        Me.ButtonGRLST.Size = New System.Drawing.Size(135, 46)
        Me.ButtonGRLST.TabIndex = 23
        Me.ButtonGRLST.TabStop = False
        Me.ButtonGRLST.Text = "Bezahle jetzt deine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Steuer zum Basicpaket"
        Me.ButtonGRLST.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(820, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(244, 75)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "STEUERERSATZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "200,00 EURYPOM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 MONAT" &
    " STEUERFREI"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonGRLB1000
        '
        Me.ButtonGRLB1000.Enabled = False
        Me.ButtonGRLB1000.Location = New System.Drawing.Point(518, 172)
        Me.ButtonGRLB1000.Name = "ButtonGRLB1000"
        Me.ButtonGRLB1000.Size = New System.Drawing.Size(135, 46)
        Me.ButtonGRLB1000.TabIndex = 13
        Me.ButtonGRLB1000.TabStop = False
        Me.ButtonGRLB1000.Text = "Kaufe jetzt Basic 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 1200,00 EURYPOM"
        Me.ButtonGRLB1000.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(470, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(227, 125)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Basic 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Model 1000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computerhost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.200,00 EURYPOM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CloneHost für" &
    " 1 Monat"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonGRLB800
        '
        Me.ButtonGRLB800.Enabled = False
        Me.ButtonGRLB800.Location = New System.Drawing.Point(155, 172)
        Me.ButtonGRLB800.Name = "ButtonGRLB800"
        Me.ButtonGRLB800.Size = New System.Drawing.Size(135, 46)
        Me.ButtonGRLB800.TabIndex = 2
        Me.ButtonGRLB800.TabStop = False
        Me.ButtonGRLB800.Text = "Kaufe jetzt Basic 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 800,00 EURYPOM"
        Me.ButtonGRLB800.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(107, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(227, 125)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Basic 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Model 800" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computerhost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "800,00 EURYPOM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CloneHost für 1 M" &
    "onat"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.grleu
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(26, 23)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(181, 108)
        Me.PictureBox22.TabIndex = 0
        Me.PictureBox22.TabStop = False
        '
        'WEB1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.web2
        Me.Controls.Add(Me.PanelPBSEI)
        Me.Controls.Add(Me.PanelCZWDW)
        Me.Controls.Add(Me.PanelMW)
        Me.Controls.Add(Me.PanelGRL)
        Me.Controls.Add(Me.PanelDPI)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBoxMWD)
        Me.Controls.Add(Me.PictureBoxCZwdw)
        Me.Controls.Add(Me.PictureBoxMX)
        Me.Controls.Add(Me.PictureBoxPBSEuI)
        Me.Controls.Add(Me.PictureBoxHOGS)
        Me.Controls.Add(Me.PictureBoxDPIIN)
        Me.Controls.Add(Me.PictureBoxAlli)
        Me.Controls.Add(Me.PictureBoxXLIFE)
        Me.Controls.Add(Me.PictureBoxGLEU)
        Me.Controls.Add(Me.PictureBoxDTHP)
        Me.Name = "WEB1"
        Me.Size = New System.Drawing.Size(1360, 654)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBoxAlli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDPIIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHOGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPBSEuI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMWD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCZwdw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDTHP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxXLIFE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxGLEU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCZWDW.ResumeLayout(False)
        Me.PanelCZWDW.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPBSEI.ResumeLayout(False)
        Me.PanelPBSEI.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMW.ResumeLayout(False)
        Me.PanelMW.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDPI.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGRL.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelWIEURYPOM As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxAlli As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDPIIN As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxHOGS As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPBSEuI As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMX As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMWD As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCZwdw As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDTHP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxXLIFE As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxGLEU As System.Windows.Forms.PictureBox
    Friend WithEvents PanelCZWDW As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelPBSEI As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSEIWEB As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSEI5EU As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonDOWNLSEI As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelMW As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ButtonMWB As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Labelmw24 As System.Windows.Forms.Label
    Friend WithEvents ButtonRA As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Labelmw1w As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonMWRT As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelDPI As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonDPIB As System.Windows.Forms.Button
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PanelGRL As System.Windows.Forms.Panel
    Friend WithEvents ButtonGRLB As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ButtonGRLB800 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonGRLST As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButtonGRLB1000 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButtonGRLKRI As System.Windows.Forms.Button
    Friend WithEvents LabelGRLKRI As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
