<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Spiele
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonAnd = New System.Windows.Forms.Button()
        Me.ButtonGE = New System.Windows.Forms.Button()
        Me.ButtonRA = New System.Windows.Forms.Button()
        Me.ButtonXF = New System.Windows.Forms.Button()
        Me.ButtonWC = New System.Windows.Forms.Button()
        Me.ButtonZX = New System.Windows.Forms.Button()
        Me.Buttonhum = New System.Windows.Forms.Button()
        Me.ButtonDH = New System.Windows.Forms.Button()
        Me.ButtonHog = New System.Windows.Forms.Button()
        Me.ButtonC923 = New System.Windows.Forms.Button()
        Me.ButtonPVPM = New System.Windows.Forms.Button()
        Me.PanelPVPM = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelC923 = New System.Windows.Forms.Panel()
        Me.Panelhog = New System.Windows.Forms.Panel()
        Me.PanelDH = New System.Windows.Forms.Panel()
        Me.Panelhum = New System.Windows.Forms.Panel()
        Me.PanelZX = New System.Windows.Forms.Panel()
        Me.PanelZXin = New System.Windows.Forms.Panel()
        Me.PanelZXMAIN = New System.Windows.Forms.Panel()
        Me.PanelOPZXPIN = New System.Windows.Forms.Panel()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PanelZXcards = New System.Windows.Forms.Panel()
        Me.PanelZXKS = New System.Windows.Forms.Panel()
        Me.PanelZXKardel = New System.Windows.Forms.Panel()
        Me.ButtonZXPINI = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Labelopzxtt = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelZXPINT = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonZXPINStart = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelZXPINS = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonZXS3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXS2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXS1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXS0 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelZXPINJ5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelZXPINJ4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelZXPINJ3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelZXPINJ1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelZXPINJ2 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonZXPINJ5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXPINJ4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXPINJ3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXPINJ2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXPINJ1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonZXPINJ0 = New System.Windows.Forms.RadioButton()
        Me.PictureBoxOPZXTG = New System.Windows.Forms.PictureBox()
        Me.ButtonZXKar = New System.Windows.Forms.Button()
        Me.ButtonZXKS = New System.Windows.Forms.Button()
        Me.ButtonZXcards = New System.Windows.Forms.Button()
        Me.ButtonZXPin = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PanelWC = New System.Windows.Forms.Panel()
        Me.PanelXF = New System.Windows.Forms.Panel()
        Me.PanelRA = New System.Windows.Forms.Panel()
        Me.PanelGE = New System.Windows.Forms.Panel()
        Me.PanelAnd = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.PanelPVPM.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelZX.SuspendLayout()
        Me.PanelZXin.SuspendLayout()
        Me.PanelZXMAIN.SuspendLayout()
        Me.PanelOPZXPIN.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOPZXTG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.ButtonAnd)
        Me.Panel1.Controls.Add(Me.ButtonGE)
        Me.Panel1.Controls.Add(Me.ButtonRA)
        Me.Panel1.Controls.Add(Me.ButtonXF)
        Me.Panel1.Controls.Add(Me.ButtonWC)
        Me.Panel1.Controls.Add(Me.ButtonZX)
        Me.Panel1.Controls.Add(Me.Buttonhum)
        Me.Panel1.Controls.Add(Me.ButtonDH)
        Me.Panel1.Controls.Add(Me.ButtonHog)
        Me.Panel1.Controls.Add(Me.ButtonC923)
        Me.Panel1.Controls.Add(Me.ButtonPVPM)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1360, 56)
        Me.Panel1.TabIndex = 0
        '
        'ButtonAnd
        '
        Me.ButtonAnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonAnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAnd.Location = New System.Drawing.Point(523, 3)
        Me.ButtonAnd.Name = "ButtonAnd"
        Me.ButtonAnd.Size = New System.Drawing.Size(50, 50)
        Me.ButtonAnd.TabIndex = 11
        Me.ButtonAnd.TabStop = False
        Me.ButtonAnd.Text = "Andere" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klassiker"
        Me.ButtonAnd.UseVisualStyleBackColor = True
        '
        'ButtonGE
        '
        Me.ButtonGE.BackgroundImage = My.Resources.Resources.GalaxyExpress
        Me.ButtonGE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonGE.Location = New System.Drawing.Point(471, 3)
        Me.ButtonGE.Name = "ButtonGE"
        Me.ButtonGE.Size = New System.Drawing.Size(50, 50)
        Me.ButtonGE.TabIndex = 10
        Me.ButtonGE.TabStop = False
        Me.ButtonGE.UseVisualStyleBackColor = True
        '
        'ButtonRA
        '
        Me.ButtonRA.BackgroundImage = My.Resources.Resources.Ripp
        Me.ButtonRA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRA.Location = New System.Drawing.Point(419, 3)
        Me.ButtonRA.Name = "ButtonRA"
        Me.ButtonRA.Size = New System.Drawing.Size(50, 50)
        Me.ButtonRA.TabIndex = 9
        Me.ButtonRA.TabStop = False
        Me.ButtonRA.UseVisualStyleBackColor = True
        '
        'ButtonXF
        '
        Me.ButtonXF.BackgroundImage = My.Resources.Resources.XCOMF
        Me.ButtonXF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonXF.Location = New System.Drawing.Point(367, 3)
        Me.ButtonXF.Name = "ButtonXF"
        Me.ButtonXF.Size = New System.Drawing.Size(50, 50)
        Me.ButtonXF.TabIndex = 8
        Me.ButtonXF.TabStop = False
        Me.ButtonXF.UseVisualStyleBackColor = True
        '
        'ButtonWC
        '
        Me.ButtonWC.BackgroundImage = My.Resources.Resources.WC
        Me.ButtonWC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWC.Location = New System.Drawing.Point(315, 3)
        Me.ButtonWC.Name = "ButtonWC"
        Me.ButtonWC.Size = New System.Drawing.Size(50, 50)
        Me.ButtonWC.TabIndex = 7
        Me.ButtonWC.TabStop = False
        Me.ButtonWC.UseVisualStyleBackColor = True
        '
        'ButtonZX
        '
        Me.ButtonZX.BackgroundImage = My.Resources.Resources.ZXchip
        Me.ButtonZX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonZX.Location = New System.Drawing.Point(263, 3)
        Me.ButtonZX.Name = "ButtonZX"
        Me.ButtonZX.Size = New System.Drawing.Size(50, 50)
        Me.ButtonZX.TabIndex = 6
        Me.ButtonZX.TabStop = False
        Me.ButtonZX.UseVisualStyleBackColor = True
        '
        'Buttonhum
        '
        Me.Buttonhum.BackgroundImage = My.Resources.Resources.HUM
        Me.Buttonhum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Buttonhum.Location = New System.Drawing.Point(211, 3)
        Me.Buttonhum.Name = "Buttonhum"
        Me.Buttonhum.Size = New System.Drawing.Size(50, 50)
        Me.Buttonhum.TabIndex = 5
        Me.Buttonhum.TabStop = False
        Me.Buttonhum.UseVisualStyleBackColor = True
        '
        'ButtonDH
        '
        Me.ButtonDH.BackColor = System.Drawing.Color.White
        Me.ButtonDH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonDH.Font = New System.Drawing.Font("Monotype Corsiva", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDH.Location = New System.Drawing.Point(159, 3)
        Me.ButtonDH.Name = "ButtonDH"
        Me.ButtonDH.Size = New System.Drawing.Size(50, 50)
        Me.ButtonDH.TabIndex = 4
        Me.ButtonDH.TabStop = False
        Me.ButtonDH.Text = "Die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hogga"
        Me.ButtonDH.UseVisualStyleBackColor = False
        '
        'ButtonHog
        '
        Me.ButtonHog.BackgroundImage = My.Resources.Resources.Ham_of_God
        Me.ButtonHog.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonHog.Location = New System.Drawing.Point(107, 3)
        Me.ButtonHog.Name = "ButtonHog"
        Me.ButtonHog.Size = New System.Drawing.Size(50, 50)
        Me.ButtonHog.TabIndex = 3
        Me.ButtonHog.TabStop = False
        Me.ButtonHog.UseVisualStyleBackColor = True
        '
        'ButtonC923
        '
        Me.ButtonC923.BackgroundImage = My.Resources.Resources.Cyclo923
        Me.ButtonC923.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonC923.Location = New System.Drawing.Point(55, 3)
        Me.ButtonC923.Name = "ButtonC923"
        Me.ButtonC923.Size = New System.Drawing.Size(50, 50)
        Me.ButtonC923.TabIndex = 2
        Me.ButtonC923.TabStop = False
        Me.ButtonC923.UseVisualStyleBackColor = True
        '
        'ButtonPVPM
        '
        Me.ButtonPVPM.BackgroundImage = My.Resources.Resources.logo
        Me.ButtonPVPM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPVPM.Enabled = False
        Me.ButtonPVPM.Location = New System.Drawing.Point(3, 3)
        Me.ButtonPVPM.Name = "ButtonPVPM"
        Me.ButtonPVPM.Size = New System.Drawing.Size(50, 50)
        Me.ButtonPVPM.TabIndex = 1
        Me.ButtonPVPM.TabStop = False
        Me.ButtonPVPM.UseVisualStyleBackColor = True
        '
        'PanelPVPM
        '
        Me.PanelPVPM.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelPVPM.Controls.Add(Me.PictureBox1)
        Me.PanelPVPM.Location = New System.Drawing.Point(0, 56)
        Me.PanelPVPM.Name = "PanelPVPM"
        Me.PanelPVPM.Size = New System.Drawing.Size(1360, 598)
        Me.PanelPVPM.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.logo1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(5, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 102)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PanelC923
        '
        Me.PanelC923.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelC923.Location = New System.Drawing.Point(0, 56)
        Me.PanelC923.Name = "PanelC923"
        Me.PanelC923.Size = New System.Drawing.Size(1360, 598)
        Me.PanelC923.TabIndex = 2
        Me.PanelC923.Visible = False
        '
        'Panelhog
        '
        Me.Panelhog.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panelhog.Location = New System.Drawing.Point(0, 56)
        Me.Panelhog.Name = "Panelhog"
        Me.Panelhog.Size = New System.Drawing.Size(1360, 598)
        Me.Panelhog.TabIndex = 3
        Me.Panelhog.Visible = False
        '
        'PanelDH
        '
        Me.PanelDH.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelDH.Location = New System.Drawing.Point(0, 56)
        Me.PanelDH.Name = "PanelDH"
        Me.PanelDH.Size = New System.Drawing.Size(1360, 598)
        Me.PanelDH.TabIndex = 4
        Me.PanelDH.Visible = False
        '
        'Panelhum
        '
        Me.Panelhum.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panelhum.Location = New System.Drawing.Point(0, 56)
        Me.Panelhum.Name = "Panelhum"
        Me.Panelhum.Size = New System.Drawing.Size(1360, 598)
        Me.Panelhum.TabIndex = 5
        Me.Panelhum.Visible = False
        '
        'PanelZX
        '
        Me.PanelZX.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelZX.Controls.Add(Me.PanelZXin)
        Me.PanelZX.Location = New System.Drawing.Point(0, 56)
        Me.PanelZX.Name = "PanelZX"
        Me.PanelZX.Size = New System.Drawing.Size(1360, 598)
        Me.PanelZX.TabIndex = 6
        Me.PanelZX.Visible = False
        '
        'PanelZXin
        '
        Me.PanelZXin.BackColor = System.Drawing.Color.SeaGreen
        Me.PanelZXin.Controls.Add(Me.PanelZXMAIN)
        Me.PanelZXin.Controls.Add(Me.ButtonZXKar)
        Me.PanelZXin.Controls.Add(Me.ButtonZXKS)
        Me.PanelZXin.Controls.Add(Me.ButtonZXcards)
        Me.PanelZXin.Controls.Add(Me.ButtonZXPin)
        Me.PanelZXin.Controls.Add(Me.PictureBox2)
        Me.PanelZXin.Location = New System.Drawing.Point(19, 18)
        Me.PanelZXin.Name = "PanelZXin"
        Me.PanelZXin.Size = New System.Drawing.Size(1319, 562)
        Me.PanelZXin.TabIndex = 0
        '
        'PanelZXMAIN
        '
        Me.PanelZXMAIN.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PanelZXMAIN.Controls.Add(Me.PanelOPZXPIN)
        Me.PanelZXMAIN.Controls.Add(Me.PanelZXcards)
        Me.PanelZXMAIN.Controls.Add(Me.PanelZXKS)
        Me.PanelZXMAIN.Controls.Add(Me.PanelZXKardel)
        Me.PanelZXMAIN.Controls.Add(Me.ButtonZXPINI)
        Me.PanelZXMAIN.Controls.Add(Me.Panel4)
        Me.PanelZXMAIN.Controls.Add(Me.Panel3)
        Me.PanelZXMAIN.Controls.Add(Me.Panel2)
        Me.PanelZXMAIN.Controls.Add(Me.PictureBoxOPZXTG)
        Me.PanelZXMAIN.Location = New System.Drawing.Point(334, 13)
        Me.PanelZXMAIN.Name = "PanelZXMAIN"
        Me.PanelZXMAIN.Size = New System.Drawing.Size(972, 536)
        Me.PanelZXMAIN.TabIndex = 5
        '
        'PanelOPZXPIN
        '
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox17)
        Me.PanelOPZXPIN.Controls.Add(Me.Button1)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox13)
        Me.PanelOPZXPIN.Controls.Add(Me.Button2)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox18)
        Me.PanelOPZXPIN.Controls.Add(Me.Button3)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox11)
        Me.PanelOPZXPIN.Controls.Add(Me.Button4)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox29)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox4)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox14)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox5)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox28)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox6)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox10)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox7)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox21)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox8)
        Me.PanelOPZXPIN.Controls.Add(Me.Panel5)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox9)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox12)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox15)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox16)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox19)
        Me.PanelOPZXPIN.Controls.Add(Me.PictureBox20)
        Me.PanelOPZXPIN.Location = New System.Drawing.Point(268, 15)
        Me.PanelOPZXPIN.Name = "PanelOPZXPIN"
        Me.PanelOPZXPIN.Size = New System.Drawing.Size(682, 499)
        Me.PanelOPZXPIN.TabIndex = 29
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.Location = New System.Drawing.Point(291, 59)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox17.TabIndex = 18
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(43, 369)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 69)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Pin 1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox13.Location = New System.Drawing.Point(329, 61)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(9, 103)
        Me.PictureBox13.TabIndex = 14
        Me.PictureBox13.TabStop = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(213, 369)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 69)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Pin 2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.White
        Me.PictureBox18.Location = New System.Drawing.Point(459, 173)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox18.TabIndex = 19
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(379, 369)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 69)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Pin 3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox11.Location = New System.Drawing.Point(497, 155)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(9, 114)
        Me.PictureBox11.TabIndex = 12
        Me.PictureBox11.TabStop = False
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(549, 369)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 69)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Pin 4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox29.Location = New System.Drawing.Point(504, 260)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(87, 9)
        Me.PictureBox29.TabIndex = 28
        Me.PictureBox29.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox4.Location = New System.Drawing.Point(76, 269)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(9, 114)
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.Location = New System.Drawing.Point(123, 173)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox14.TabIndex = 15
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox5.Location = New System.Drawing.Point(246, 269)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(9, 114)
        Me.PictureBox5.TabIndex = 6
        Me.PictureBox5.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox28.Location = New System.Drawing.Point(336, 155)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(170, 9)
        Me.PictureBox28.TabIndex = 27
        Me.PictureBox28.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox6.Location = New System.Drawing.Point(412, 269)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(9, 114)
        Me.PictureBox6.TabIndex = 7
        Me.PictureBox6.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox10.Location = New System.Drawing.Point(161, 155)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(9, 114)
        Me.PictureBox10.TabIndex = 11
        Me.PictureBox10.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox7.Location = New System.Drawing.Point(582, 268)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(9, 114)
        Me.PictureBox7.TabIndex = 8
        Me.PictureBox7.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox21.Location = New System.Drawing.Point(168, 260)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(87, 9)
        Me.PictureBox21.TabIndex = 26
        Me.PictureBox21.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox8.Location = New System.Drawing.Point(76, 260)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(87, 9)
        Me.PictureBox8.TabIndex = 9
        Me.PictureBox8.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Location = New System.Drawing.Point(279, 196)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(126, 50)
        Me.Panel5.TabIndex = 25
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Drop Level:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "LUCK:"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox9.Location = New System.Drawing.Point(412, 260)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(87, 9)
        Me.PictureBox9.TabIndex = 10
        Me.PictureBox9.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureBox12.Location = New System.Drawing.Point(161, 155)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(170, 9)
        Me.PictureBox12.TabIndex = 13
        Me.PictureBox12.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.Location = New System.Drawing.Point(38, 282)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox15.TabIndex = 16
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.Location = New System.Drawing.Point(208, 282)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox16.TabIndex = 17
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.White
        Me.PictureBox19.Location = New System.Drawing.Point(374, 282)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox19.TabIndex = 20
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.White
        Me.PictureBox20.Location = New System.Drawing.Point(544, 282)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(85, 76)
        Me.PictureBox20.TabIndex = 21
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'PanelZXcards
        '
        Me.PanelZXcards.Location = New System.Drawing.Point(268, 15)
        Me.PanelZXcards.Name = "PanelZXcards"
        Me.PanelZXcards.Size = New System.Drawing.Size(682, 499)
        Me.PanelZXcards.TabIndex = 32
        Me.PanelZXcards.Visible = False
        '
        'PanelZXKS
        '
        Me.PanelZXKS.Location = New System.Drawing.Point(268, 15)
        Me.PanelZXKS.Name = "PanelZXKS"
        Me.PanelZXKS.Size = New System.Drawing.Size(682, 499)
        Me.PanelZXKS.TabIndex = 31
        Me.PanelZXKS.Visible = False
        '
        'PanelZXKardel
        '
        Me.PanelZXKardel.Location = New System.Drawing.Point(268, 15)
        Me.PanelZXKardel.Name = "PanelZXKardel"
        Me.PanelZXKardel.Size = New System.Drawing.Size(682, 499)
        Me.PanelZXKardel.TabIndex = 30
        Me.PanelZXKardel.Visible = False
        '
        'ButtonZXPINI
        '
        Me.ButtonZXPINI.Location = New System.Drawing.Point(170, 54)
        Me.ButtonZXPINI.Name = "ButtonZXPINI"
        Me.ButtonZXPINI.Size = New System.Drawing.Size(75, 40)
        Me.ButtonZXPINI.TabIndex = 24
        Me.ButtonZXPINI.Text = "INFO"
        Me.ButtonZXPINI.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Controls.Add(Me.Labelopzxtt)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.LabelZXPINT)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.ButtonZXPINStart)
        Me.Panel4.Location = New System.Drawing.Point(44, 415)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 99)
        Me.Panel4.TabIndex = 23
        '
        'Labelopzxtt
        '
        Me.Labelopzxtt.AutoSize = True
        Me.Labelopzxtt.Location = New System.Drawing.Point(34, 36)
        Me.Labelopzxtt.MinimumSize = New System.Drawing.Size(140, 0)
        Me.Labelopzxtt.Name = "Labelopzxtt"
        Me.Labelopzxtt.Size = New System.Drawing.Size(140, 13)
        Me.Labelopzxtt.TabIndex = 24
        Me.Labelopzxtt.Text = "5 x Tickets pro Spiel"
        Me.Labelopzxtt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(105, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "x"
        '
        'LabelZXPINT
        '
        Me.LabelZXPINT.AutoSize = True
        Me.LabelZXPINT.BackColor = System.Drawing.Color.White
        Me.LabelZXPINT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINT.Location = New System.Drawing.Point(121, 10)
        Me.LabelZXPINT.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINT.Name = "LabelZXPINT"
        Me.LabelZXPINT.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINT.TabIndex = 22
        Me.LabelZXPINT.Text = "0"
        Me.LabelZXPINT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "OPZXT Tickets"
        '
        'ButtonZXPINStart
        '
        Me.ButtonZXPINStart.Enabled = False
        Me.ButtonZXPINStart.Location = New System.Drawing.Point(3, 57)
        Me.ButtonZXPINStart.Name = "ButtonZXPINStart"
        Me.ButtonZXPINStart.Size = New System.Drawing.Size(194, 39)
        Me.ButtonZXPINStart.TabIndex = 0
        Me.ButtonZXPINStart.Text = "Spiel Starten"
        Me.ButtonZXPINStart.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.LabelZXPINS)
        Me.Panel3.Controls.Add(Me.PictureBox27)
        Me.Panel3.Controls.Add(Me.RadioButtonZXS3)
        Me.Panel3.Controls.Add(Me.RadioButtonZXS2)
        Me.Panel3.Controls.Add(Me.RadioButtonZXS1)
        Me.Panel3.Controls.Add(Me.RadioButtonZXS0)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(44, 318)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 91)
        Me.Panel3.TabIndex = 23
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(100, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "x"
        '
        'LabelZXPINS
        '
        Me.LabelZXPINS.AutoSize = True
        Me.LabelZXPINS.BackColor = System.Drawing.Color.White
        Me.LabelZXPINS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINS.Location = New System.Drawing.Point(116, 11)
        Me.LabelZXPINS.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINS.Name = "LabelZXPINS"
        Me.LabelZXPINS.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINS.TabIndex = 6
        Me.LabelZXPINS.Text = "0"
        Me.LabelZXPINS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = My.Resources.Resources.BS
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(73, 7)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(22, 19)
        Me.PictureBox27.TabIndex = 5
        Me.PictureBox27.TabStop = False
        '
        'RadioButtonZXS3
        '
        Me.RadioButtonZXS3.AutoSize = True
        Me.RadioButtonZXS3.Location = New System.Drawing.Point(140, 60)
        Me.RadioButtonZXS3.Name = "RadioButtonZXS3"
        Me.RadioButtonZXS3.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonZXS3.TabIndex = 4
        Me.RadioButtonZXS3.Text = "5000"
        Me.RadioButtonZXS3.UseVisualStyleBackColor = True
        '
        'RadioButtonZXS2
        '
        Me.RadioButtonZXS2.AutoSize = True
        Me.RadioButtonZXS2.Location = New System.Drawing.Point(79, 60)
        Me.RadioButtonZXS2.Name = "RadioButtonZXS2"
        Me.RadioButtonZXS2.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonZXS2.TabIndex = 3
        Me.RadioButtonZXS2.Text = "2500"
        Me.RadioButtonZXS2.UseVisualStyleBackColor = True
        '
        'RadioButtonZXS1
        '
        Me.RadioButtonZXS1.AutoSize = True
        Me.RadioButtonZXS1.Location = New System.Drawing.Point(16, 60)
        Me.RadioButtonZXS1.Name = "RadioButtonZXS1"
        Me.RadioButtonZXS1.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonZXS1.TabIndex = 2
        Me.RadioButtonZXS1.Text = "1000"
        Me.RadioButtonZXS1.UseVisualStyleBackColor = True
        '
        'RadioButtonZXS0
        '
        Me.RadioButtonZXS0.AutoSize = True
        Me.RadioButtonZXS0.Checked = True
        Me.RadioButtonZXS0.Location = New System.Drawing.Point(67, 34)
        Me.RadioButtonZXS0.Name = "RadioButtonZXS0"
        Me.RadioButtonZXS0.Size = New System.Drawing.Size(80, 17)
        Me.RadioButtonZXS0.TabIndex = 1
        Me.RadioButtonZXS0.TabStop = True
        Me.RadioButtonZXS0.Text = "Ohne Seller"
        Me.RadioButtonZXS0.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Seller"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.LabelZXPINJ5)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.LabelZXPINJ4)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.LabelZXPINJ3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.LabelZXPINJ1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.LabelZXPINJ2)
        Me.Panel2.Controls.Add(Me.PictureBox26)
        Me.Panel2.Controls.Add(Me.PictureBox25)
        Me.Panel2.Controls.Add(Me.PictureBox24)
        Me.Panel2.Controls.Add(Me.PictureBox23)
        Me.Panel2.Controls.Add(Me.PictureBox22)
        Me.Panel2.Controls.Add(Me.RadioButtonZXPINJ5)
        Me.Panel2.Controls.Add(Me.RadioButtonZXPINJ4)
        Me.Panel2.Controls.Add(Me.RadioButtonZXPINJ3)
        Me.Panel2.Controls.Add(Me.RadioButtonZXPINJ2)
        Me.Panel2.Controls.Add(Me.RadioButtonZXPINJ1)
        Me.Panel2.Controls.Add(Me.RadioButtonZXPINJ0)
        Me.Panel2.Location = New System.Drawing.Point(44, 161)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 151)
        Me.Panel2.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(121, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "x"
        '
        'LabelZXPINJ5
        '
        Me.LabelZXPINJ5.AutoSize = True
        Me.LabelZXPINJ5.BackColor = System.Drawing.Color.White
        Me.LabelZXPINJ5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINJ5.Location = New System.Drawing.Point(133, 126)
        Me.LabelZXPINJ5.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINJ5.Name = "LabelZXPINJ5"
        Me.LabelZXPINJ5.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINJ5.TabIndex = 20
        Me.LabelZXPINJ5.Text = "0"
        Me.LabelZXPINJ5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(121, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "x"
        '
        'LabelZXPINJ4
        '
        Me.LabelZXPINJ4.AutoSize = True
        Me.LabelZXPINJ4.BackColor = System.Drawing.Color.White
        Me.LabelZXPINJ4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINJ4.Location = New System.Drawing.Point(133, 104)
        Me.LabelZXPINJ4.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINJ4.Name = "LabelZXPINJ4"
        Me.LabelZXPINJ4.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINJ4.TabIndex = 18
        Me.LabelZXPINJ4.Text = "0"
        Me.LabelZXPINJ4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(121, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(12, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "x"
        '
        'LabelZXPINJ3
        '
        Me.LabelZXPINJ3.AutoSize = True
        Me.LabelZXPINJ3.BackColor = System.Drawing.Color.White
        Me.LabelZXPINJ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINJ3.Location = New System.Drawing.Point(133, 81)
        Me.LabelZXPINJ3.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINJ3.Name = "LabelZXPINJ3"
        Me.LabelZXPINJ3.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINJ3.TabIndex = 16
        Me.LabelZXPINJ3.Text = "0"
        Me.LabelZXPINJ3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(121, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "x"
        '
        'LabelZXPINJ1
        '
        Me.LabelZXPINJ1.AutoSize = True
        Me.LabelZXPINJ1.BackColor = System.Drawing.Color.White
        Me.LabelZXPINJ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINJ1.Location = New System.Drawing.Point(133, 35)
        Me.LabelZXPINJ1.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINJ1.Name = "LabelZXPINJ1"
        Me.LabelZXPINJ1.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINJ1.TabIndex = 14
        Me.LabelZXPINJ1.Text = "0"
        Me.LabelZXPINJ1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(121, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "x"
        '
        'LabelZXPINJ2
        '
        Me.LabelZXPINJ2.AutoSize = True
        Me.LabelZXPINJ2.BackColor = System.Drawing.Color.White
        Me.LabelZXPINJ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LabelZXPINJ2.Location = New System.Drawing.Point(133, 59)
        Me.LabelZXPINJ2.MinimumSize = New System.Drawing.Size(60, 0)
        Me.LabelZXPINJ2.Name = "LabelZXPINJ2"
        Me.LabelZXPINJ2.Size = New System.Drawing.Size(60, 13)
        Me.LabelZXPINJ2.TabIndex = 12
        Me.LabelZXPINJ2.Text = "0"
        Me.LabelZXPINJ2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = My.Resources.Resources.AH1yellow
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(105, 124)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(14, 18)
        Me.PictureBox26.TabIndex = 11
        Me.PictureBox26.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = My.Resources.Resources.AH1green
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(105, 101)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(14, 18)
        Me.PictureBox25.TabIndex = 10
        Me.PictureBox25.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.AH1brown
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(105, 78)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(14, 18)
        Me.PictureBox24.TabIndex = 9
        Me.PictureBox24.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.AH1blue
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(105, 55)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(14, 18)
        Me.PictureBox23.TabIndex = 8
        Me.PictureBox23.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.AH1red
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(105, 32)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(14, 18)
        Me.PictureBox22.TabIndex = 7
        Me.PictureBox22.TabStop = False
        '
        'RadioButtonZXPINJ5
        '
        Me.RadioButtonZXPINJ5.AutoSize = True
        Me.RadioButtonZXPINJ5.Location = New System.Drawing.Point(14, 124)
        Me.RadioButtonZXPINJ5.Name = "RadioButtonZXPINJ5"
        Me.RadioButtonZXPINJ5.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonZXPINJ5.TabIndex = 5
        Me.RadioButtonZXPINJ5.Text = "Joker Stufe 5"
        Me.RadioButtonZXPINJ5.UseVisualStyleBackColor = True
        '
        'RadioButtonZXPINJ4
        '
        Me.RadioButtonZXPINJ4.AutoSize = True
        Me.RadioButtonZXPINJ4.Location = New System.Drawing.Point(14, 101)
        Me.RadioButtonZXPINJ4.Name = "RadioButtonZXPINJ4"
        Me.RadioButtonZXPINJ4.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonZXPINJ4.TabIndex = 4
        Me.RadioButtonZXPINJ4.Text = "Joker Stufe 4"
        Me.RadioButtonZXPINJ4.UseVisualStyleBackColor = True
        '
        'RadioButtonZXPINJ3
        '
        Me.RadioButtonZXPINJ3.AutoSize = True
        Me.RadioButtonZXPINJ3.Location = New System.Drawing.Point(14, 78)
        Me.RadioButtonZXPINJ3.Name = "RadioButtonZXPINJ3"
        Me.RadioButtonZXPINJ3.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonZXPINJ3.TabIndex = 3
        Me.RadioButtonZXPINJ3.Text = "Joker Stufe 3"
        Me.RadioButtonZXPINJ3.UseVisualStyleBackColor = True
        '
        'RadioButtonZXPINJ2
        '
        Me.RadioButtonZXPINJ2.AutoSize = True
        Me.RadioButtonZXPINJ2.Location = New System.Drawing.Point(14, 55)
        Me.RadioButtonZXPINJ2.Name = "RadioButtonZXPINJ2"
        Me.RadioButtonZXPINJ2.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonZXPINJ2.TabIndex = 2
        Me.RadioButtonZXPINJ2.Text = "Joker Stufe 2"
        Me.RadioButtonZXPINJ2.UseVisualStyleBackColor = True
        '
        'RadioButtonZXPINJ1
        '
        Me.RadioButtonZXPINJ1.AutoSize = True
        Me.RadioButtonZXPINJ1.Location = New System.Drawing.Point(14, 32)
        Me.RadioButtonZXPINJ1.Name = "RadioButtonZXPINJ1"
        Me.RadioButtonZXPINJ1.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonZXPINJ1.TabIndex = 1
        Me.RadioButtonZXPINJ1.Text = "Joker Stufe 1"
        Me.RadioButtonZXPINJ1.UseVisualStyleBackColor = True
        '
        'RadioButtonZXPINJ0
        '
        Me.RadioButtonZXPINJ0.AutoSize = True
        Me.RadioButtonZXPINJ0.Checked = True
        Me.RadioButtonZXPINJ0.Location = New System.Drawing.Point(14, 9)
        Me.RadioButtonZXPINJ0.Name = "RadioButtonZXPINJ0"
        Me.RadioButtonZXPINJ0.Size = New System.Drawing.Size(80, 17)
        Me.RadioButtonZXPINJ0.TabIndex = 0
        Me.RadioButtonZXPINJ0.TabStop = True
        Me.RadioButtonZXPINJ0.Text = "Ohne Joker"
        Me.RadioButtonZXPINJ0.UseVisualStyleBackColor = True
        '
        'PictureBoxOPZXTG
        '
        Me.PictureBoxOPZXTG.BackgroundImage = My.Resources.Resources.thepin
        Me.PictureBoxOPZXTG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxOPZXTG.Location = New System.Drawing.Point(16, 15)
        Me.PictureBoxOPZXTG.Name = "PictureBoxOPZXTG"
        Me.PictureBoxOPZXTG.Size = New System.Drawing.Size(132, 119)
        Me.PictureBoxOPZXTG.TabIndex = 0
        Me.PictureBoxOPZXTG.TabStop = False
        '
        'ButtonZXKar
        '
        Me.ButtonZXKar.Location = New System.Drawing.Point(75, 485)
        Me.ButtonZXKar.Name = "ButtonZXKar"
        Me.ButtonZXKar.Size = New System.Drawing.Size(163, 48)
        Me.ButtonZXKar.TabIndex = 4
        Me.ButtonZXKar.TabStop = False
        Me.ButtonZXKar.Text = "Kardel"
        Me.ButtonZXKar.UseVisualStyleBackColor = True
        '
        'ButtonZXKS
        '
        Me.ButtonZXKS.Location = New System.Drawing.Point(75, 418)
        Me.ButtonZXKS.Name = "ButtonZXKS"
        Me.ButtonZXKS.Size = New System.Drawing.Size(163, 48)
        Me.ButtonZXKS.TabIndex = 3
        Me.ButtonZXKS.TabStop = False
        Me.ButtonZXKS.Text = "Kulti Score"
        Me.ButtonZXKS.UseVisualStyleBackColor = True
        '
        'ButtonZXcards
        '
        Me.ButtonZXcards.Location = New System.Drawing.Point(75, 351)
        Me.ButtonZXcards.Name = "ButtonZXcards"
        Me.ButtonZXcards.Size = New System.Drawing.Size(163, 48)
        Me.ButtonZXcards.TabIndex = 2
        Me.ButtonZXcards.TabStop = False
        Me.ButtonZXcards.Text = "Cards"
        Me.ButtonZXcards.UseVisualStyleBackColor = True
        '
        'ButtonZXPin
        '
        Me.ButtonZXPin.Enabled = False
        Me.ButtonZXPin.Location = New System.Drawing.Point(75, 286)
        Me.ButtonZXPin.Name = "ButtonZXPin"
        Me.ButtonZXPin.Size = New System.Drawing.Size(163, 48)
        Me.ButtonZXPin.TabIndex = 1
        Me.ButtonZXPin.TabStop = False
        Me.ButtonZXPin.Text = "The Pin"
        Me.ButtonZXPin.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.OperationZexcom
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(15, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(279, 258)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PanelWC
        '
        Me.PanelWC.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelWC.Location = New System.Drawing.Point(0, 56)
        Me.PanelWC.Name = "PanelWC"
        Me.PanelWC.Size = New System.Drawing.Size(1360, 598)
        Me.PanelWC.TabIndex = 7
        Me.PanelWC.Visible = False
        '
        'PanelXF
        '
        Me.PanelXF.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelXF.Location = New System.Drawing.Point(0, 56)
        Me.PanelXF.Name = "PanelXF"
        Me.PanelXF.Size = New System.Drawing.Size(1360, 598)
        Me.PanelXF.TabIndex = 8
        Me.PanelXF.Visible = False
        '
        'PanelRA
        '
        Me.PanelRA.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelRA.Location = New System.Drawing.Point(0, 56)
        Me.PanelRA.Name = "PanelRA"
        Me.PanelRA.Size = New System.Drawing.Size(1360, 598)
        Me.PanelRA.TabIndex = 9
        Me.PanelRA.Visible = False
        '
        'PanelGE
        '
        Me.PanelGE.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelGE.Location = New System.Drawing.Point(0, 56)
        Me.PanelGE.Name = "PanelGE"
        Me.PanelGE.Size = New System.Drawing.Size(1360, 598)
        Me.PanelGE.TabIndex = 10
        Me.PanelGE.Visible = False
        '
        'PanelAnd
        '
        Me.PanelAnd.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelAnd.Location = New System.Drawing.Point(0, 56)
        Me.PanelAnd.Name = "PanelAnd"
        Me.PanelAnd.Size = New System.Drawing.Size(1360, 598)
        Me.PanelAnd.TabIndex = 11
        Me.PanelAnd.Visible = False
        '
        'Spiele
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.PanelZX)
        Me.Controls.Add(Me.PanelPVPM)
        Me.Controls.Add(Me.PanelAnd)
        Me.Controls.Add(Me.PanelGE)
        Me.Controls.Add(Me.PanelRA)
        Me.Controls.Add(Me.PanelXF)
        Me.Controls.Add(Me.PanelWC)
        Me.Controls.Add(Me.Panelhum)
        Me.Controls.Add(Me.PanelDH)
        Me.Controls.Add(Me.Panelhog)
        Me.Controls.Add(Me.PanelC923)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Spiele"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.PanelPVPM.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelZX.ResumeLayout(False)
        Me.PanelZXin.ResumeLayout(False)
        Me.PanelZXMAIN.ResumeLayout(False)
        Me.PanelOPZXPIN.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOPZXTG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPVPM As System.Windows.Forms.Button
    Friend WithEvents ButtonAnd As System.Windows.Forms.Button
    Friend WithEvents ButtonGE As System.Windows.Forms.Button
    Friend WithEvents ButtonRA As System.Windows.Forms.Button
    Friend WithEvents ButtonXF As System.Windows.Forms.Button
    Friend WithEvents ButtonWC As System.Windows.Forms.Button
    Friend WithEvents ButtonZX As System.Windows.Forms.Button
    Friend WithEvents Buttonhum As System.Windows.Forms.Button
    Friend WithEvents ButtonDH As System.Windows.Forms.Button
    Friend WithEvents ButtonHog As System.Windows.Forms.Button
    Friend WithEvents ButtonC923 As System.Windows.Forms.Button
    Friend WithEvents PanelPVPM As System.Windows.Forms.Panel
    Friend WithEvents PanelC923 As System.Windows.Forms.Panel
    Friend WithEvents Panelhog As System.Windows.Forms.Panel
    Friend WithEvents PanelDH As System.Windows.Forms.Panel
    Friend WithEvents Panelhum As System.Windows.Forms.Panel
    Friend WithEvents PanelZX As System.Windows.Forms.Panel
    Friend WithEvents PanelWC As System.Windows.Forms.Panel
    Friend WithEvents PanelXF As System.Windows.Forms.Panel
    Friend WithEvents PanelRA As System.Windows.Forms.Panel
    Friend WithEvents PanelGE As System.Windows.Forms.Panel
    Friend WithEvents PanelAnd As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelZXin As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelZXMAIN As System.Windows.Forms.Panel
    Friend WithEvents ButtonZXKar As System.Windows.Forms.Button
    Friend WithEvents ButtonZXKS As System.Windows.Forms.Button
    Friend WithEvents ButtonZXcards As System.Windows.Forms.Button
    Friend WithEvents ButtonZXPin As System.Windows.Forms.Button
    Friend WithEvents PictureBoxOPZXTG As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonZXPINStart As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonZXPINJ5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXPINJ4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXPINJ3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXPINJ2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXPINJ1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXPINJ0 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Labelopzxtt As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINT As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINS As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonZXS3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXS1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonZXS0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINJ5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINJ4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINJ3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINJ1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelZXPINJ2 As System.Windows.Forms.Label
    Friend WithEvents ButtonZXPINI As System.Windows.Forms.Button
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PanelOPZXPIN As System.Windows.Forms.Panel
    Friend WithEvents PanelZXcards As System.Windows.Forms.Panel
    Friend WithEvents PanelZXKS As System.Windows.Forms.Panel
    Friend WithEvents PanelZXKardel As System.Windows.Forms.Panel

End Class
