Partial Class CYDATO
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CYDATO))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSLOT6 = New System.Windows.Forms.Button()
        Me.ButtonSLOT5 = New System.Windows.Forms.Button()
        Me.ButtonSLOT4 = New System.Windows.Forms.Button()
        Me.ButtonSLOT3 = New System.Windows.Forms.Button()
        Me.ButtonSLOT2 = New System.Windows.Forms.Button()
        Me.ButtonSLOT1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PanelLMIM = New System.Windows.Forms.Panel()
        Me.PanelLMI7 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PanelLMI6 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PanelLMI5 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PanelLMI4 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PanelLMI3 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PanelLMI2 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PanelLMI1 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.ButtonLMIV = New System.Windows.Forms.Button()
        Me.ButtonLMIR = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBoxlm1x1y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm1x2y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm1x3y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm2x1y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm5x3y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm2x2y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm5x2y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm2x3y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm5x1y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm3x1y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm4x3y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm3x2y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm4x2y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm3x3y = New System.Windows.Forms.PictureBox()
        Me.PictureBoxlm4x1y = New System.Windows.Forms.PictureBox()
        Me.Buttonlminfo = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Labelgalifes = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Labelgaei = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Labelgabonus = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Labelgewian = New System.Windows.Forms.Label()
        Me.Labelgacs5 = New System.Windows.Forms.Label()
        Me.Labelgacs4 = New System.Windows.Forms.Label()
        Me.Labelgacs3 = New System.Windows.Forms.Label()
        Me.Labelgacs2 = New System.Windows.Forms.Label()
        Me.Labelgacs1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Labelgamacht = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Labelgacz = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonLMautoplay = New System.Windows.Forms.Button()
        Me.Buttonlm20 = New System.Windows.Forms.Button()
        Me.Buttonlm10 = New System.Windows.Forms.Button()
        Me.Buttonlm5 = New System.Windows.Forms.Button()
        Me.Buttonlm2 = New System.Windows.Forms.Button()
        Me.Buttonlm1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabellmCS5T = New System.Windows.Forms.Label()
        Me.LabellmCS4T = New System.Windows.Forms.Label()
        Me.LabellmCS3T = New System.Windows.Forms.Label()
        Me.LabellmCS2T = New System.Windows.Forms.Label()
        Me.LabellmCS1T = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButtonlmCS5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonlmCS4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonlmCS3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonlmCS2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonlmCS1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TimerLM21AP = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelLMIM.SuspendLayout()
        Me.PanelLMI7.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLMI6.SuspendLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLMI5.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLMI4.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLMI3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLMI2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLMI1.SuspendLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBoxlm1x1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm1x2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm1x3y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm2x1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm5x3y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm2x2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm5x2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm2x3y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm5x1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm3x1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm4x3y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm3x2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm4x2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm3x3y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxlm4x1y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.ButtonSLOT6)
        Me.Panel1.Controls.Add(Me.ButtonSLOT5)
        Me.Panel1.Controls.Add(Me.ButtonSLOT4)
        Me.Panel1.Controls.Add(Me.ButtonSLOT3)
        Me.Panel1.Controls.Add(Me.ButtonSLOT2)
        Me.Panel1.Controls.Add(Me.ButtonSLOT1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1360, 48)
        Me.Panel1.TabIndex = 0
        '
        'ButtonSLOT6
        '
        Me.ButtonSLOT6.Enabled = False
        Me.ButtonSLOT6.Location = New System.Drawing.Point(414, 3)
        Me.ButtonSLOT6.Name = "ButtonSLOT6"
        Me.ButtonSLOT6.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSLOT6.TabIndex = 6
        Me.ButtonSLOT6.TabStop = False
        Me.ButtonSLOT6.UseVisualStyleBackColor = True
        '
        'ButtonSLOT5
        '
        Me.ButtonSLOT5.Enabled = False
        Me.ButtonSLOT5.Location = New System.Drawing.Point(366, 3)
        Me.ButtonSLOT5.Name = "ButtonSLOT5"
        Me.ButtonSLOT5.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSLOT5.TabIndex = 5
        Me.ButtonSLOT5.TabStop = False
        Me.ButtonSLOT5.UseVisualStyleBackColor = True
        '
        'ButtonSLOT4
        '
        Me.ButtonSLOT4.Enabled = False
        Me.ButtonSLOT4.Location = New System.Drawing.Point(318, 3)
        Me.ButtonSLOT4.Name = "ButtonSLOT4"
        Me.ButtonSLOT4.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSLOT4.TabIndex = 4
        Me.ButtonSLOT4.TabStop = False
        Me.ButtonSLOT4.UseVisualStyleBackColor = True
        '
        'ButtonSLOT3
        '
        Me.ButtonSLOT3.Enabled = False
        Me.ButtonSLOT3.Location = New System.Drawing.Point(270, 3)
        Me.ButtonSLOT3.Name = "ButtonSLOT3"
        Me.ButtonSLOT3.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSLOT3.TabIndex = 3
        Me.ButtonSLOT3.TabStop = False
        Me.ButtonSLOT3.UseVisualStyleBackColor = True
        '
        'ButtonSLOT2
        '
        Me.ButtonSLOT2.Enabled = False
        Me.ButtonSLOT2.Location = New System.Drawing.Point(222, 3)
        Me.ButtonSLOT2.Name = "ButtonSLOT2"
        Me.ButtonSLOT2.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSLOT2.TabIndex = 2
        Me.ButtonSLOT2.TabStop = False
        Me.ButtonSLOT2.UseVisualStyleBackColor = True
        '
        'ButtonSLOT1
        '
        Me.ButtonSLOT1.BackgroundImage = My.Resources.Resources.LM21
        Me.ButtonSLOT1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSLOT1.Enabled = False
        Me.ButtonSLOT1.Location = New System.Drawing.Point(174, 3)
        Me.ButtonSLOT1.Name = "ButtonSLOT1"
        Me.ButtonSLOT1.Size = New System.Drawing.Size(42, 42)
        Me.ButtonSLOT1.TabIndex = 1
        Me.ButtonSLOT1.TabStop = False
        Me.ButtonSLOT1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Mistral", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CYDATO"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(0, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1360, 606)
        Me.Panel2.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightGreen
        Me.Panel5.Controls.Add(Me.PanelLMIM)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Buttonlminfo)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(470, 120)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(846, 448)
        Me.Panel5.TabIndex = 4
        '
        'PanelLMIM
        '
        Me.PanelLMIM.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PanelLMIM.Controls.Add(Me.PanelLMI1)
        Me.PanelLMIM.Controls.Add(Me.PanelLMI7)
        Me.PanelLMIM.Controls.Add(Me.PanelLMI6)
        Me.PanelLMIM.Controls.Add(Me.PanelLMI5)
        Me.PanelLMIM.Controls.Add(Me.PanelLMI4)
        Me.PanelLMIM.Controls.Add(Me.PanelLMI3)
        Me.PanelLMIM.Controls.Add(Me.PanelLMI2)
        Me.PanelLMIM.Controls.Add(Me.ButtonLMIV)
        Me.PanelLMIM.Controls.Add(Me.ButtonLMIR)
        Me.PanelLMIM.Location = New System.Drawing.Point(95, 114)
        Me.PanelLMIM.Name = "PanelLMIM"
        Me.PanelLMIM.Size = New System.Drawing.Size(660, 305)
        Me.PanelLMIM.TabIndex = 21
        Me.PanelLMIM.Visible = False
        '
        'PanelLMI7
        '
        Me.PanelLMI7.BackColor = System.Drawing.Color.Lime
        Me.PanelLMI7.Controls.Add(Me.Label64)
        Me.PanelLMI7.Controls.Add(Me.Label65)
        Me.PanelLMI7.Controls.Add(Me.PictureBox36)
        Me.PanelLMI7.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI7.Name = "PanelLMI7"
        Me.PanelLMI7.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI7.TabIndex = 27
        Me.PanelLMI7.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(257, 167)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(73, 20)
        Me.Label64.TabIndex = 11
        Me.Label64.Text = "Pro Slot"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(261, 136)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 20)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "2 : 939"
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImage = My.Resources.Resources.lifep1
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Location = New System.Drawing.Point(241, 19)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox36.TabIndex = 9
        Me.PictureBox36.TabStop = False
        '
        'PanelLMI6
        '
        Me.PanelLMI6.BackColor = System.Drawing.SystemColors.Control
        Me.PanelLMI6.Controls.Add(Me.Label62)
        Me.PanelLMI6.Controls.Add(Me.Label63)
        Me.PanelLMI6.Controls.Add(Me.PictureBox35)
        Me.PanelLMI6.Controls.Add(Me.Label59)
        Me.PanelLMI6.Controls.Add(Me.Label60)
        Me.PanelLMI6.Controls.Add(Me.PictureBox33)
        Me.PanelLMI6.Controls.Add(Me.Label56)
        Me.PanelLMI6.Controls.Add(Me.Label58)
        Me.PanelLMI6.Controls.Add(Me.PictureBox32)
        Me.PanelLMI6.Controls.Add(Me.Label54)
        Me.PanelLMI6.Controls.Add(Me.Label55)
        Me.PanelLMI6.Controls.Add(Me.PictureBox31)
        Me.PanelLMI6.Controls.Add(Me.Label57)
        Me.PanelLMI6.Controls.Add(Me.Label61)
        Me.PanelLMI6.Controls.Add(Me.PictureBox34)
        Me.PanelLMI6.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI6.Name = "PanelLMI6"
        Me.PanelLMI6.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI6.TabIndex = 28
        Me.PanelLMI6.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(454, 147)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(73, 20)
        Me.Label62.TabIndex = 44
        Me.Label62.Text = "Pro Slot"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(452, 118)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 20)
        Me.Label63.TabIndex = 43
        Me.Label63.Text = "1 : 4695"
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImage = My.Resources.Resources.CZ21cs5
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Location = New System.Drawing.Point(454, 35)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(71, 70)
        Me.PictureBox35.TabIndex = 42
        Me.PictureBox35.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(359, 147)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(73, 20)
        Me.Label59.TabIndex = 41
        Me.Label59.Text = "Pro Slot"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(357, 118)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(74, 20)
        Me.Label60.TabIndex = 40
        Me.Label60.Text = "1 : 4695"
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImage = My.Resources.Resources.CZ21cs4
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Location = New System.Drawing.Point(359, 35)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(71, 70)
        Me.PictureBox33.TabIndex = 39
        Me.PictureBox33.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(261, 147)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(73, 20)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "Pro Slot"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(259, 118)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 20)
        Me.Label58.TabIndex = 37
        Me.Label58.Text = "1 : 4695"
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImage = My.Resources.Resources.CZ21cs3
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(261, 35)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(71, 70)
        Me.PictureBox32.TabIndex = 36
        Me.PictureBox32.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(162, 147)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(73, 20)
        Me.Label54.TabIndex = 35
        Me.Label54.Text = "Pro Slot"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(160, 118)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 20)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "1 : 4695"
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImage = My.Resources.Resources.CZ21cs2
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Location = New System.Drawing.Point(162, 35)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(71, 70)
        Me.PictureBox31.TabIndex = 33
        Me.PictureBox31.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(62, 147)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(73, 20)
        Me.Label57.TabIndex = 32
        Me.Label57.Text = "Pro Slot"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(60, 118)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(74, 20)
        Me.Label61.TabIndex = 28
        Me.Label61.Text = "1 : 4695"
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImage = My.Resources.Resources.CZ21cs1
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.Location = New System.Drawing.Point(62, 35)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(71, 70)
        Me.PictureBox34.TabIndex = 24
        Me.PictureBox34.TabStop = False
        '
        'PanelLMI5
        '
        Me.PanelLMI5.BackColor = System.Drawing.Color.DarkKhaki
        Me.PanelLMI5.Controls.Add(Me.Label53)
        Me.PanelLMI5.Controls.Add(Me.Label52)
        Me.PanelLMI5.Controls.Add(Me.Label51)
        Me.PanelLMI5.Controls.Add(Me.Label50)
        Me.PanelLMI5.Controls.Add(Me.Label49)
        Me.PanelLMI5.Controls.Add(Me.Label48)
        Me.PanelLMI5.Controls.Add(Me.Label47)
        Me.PanelLMI5.Controls.Add(Me.Label46)
        Me.PanelLMI5.Controls.Add(Me.PictureBox25)
        Me.PanelLMI5.Controls.Add(Me.PictureBox26)
        Me.PanelLMI5.Controls.Add(Me.PictureBox27)
        Me.PanelLMI5.Controls.Add(Me.PictureBox28)
        Me.PanelLMI5.Controls.Add(Me.PictureBox29)
        Me.PanelLMI5.Controls.Add(Me.PictureBox30)
        Me.PanelLMI5.Controls.Add(Me.PictureBox24)
        Me.PanelLMI5.Controls.Add(Me.PictureBox22)
        Me.PanelLMI5.Controls.Add(Me.PictureBox23)
        Me.PanelLMI5.Controls.Add(Me.PictureBox21)
        Me.PanelLMI5.Controls.Add(Me.PictureBox20)
        Me.PanelLMI5.Controls.Add(Me.PictureBox19)
        Me.PanelLMI5.Controls.Add(Me.Label42)
        Me.PanelLMI5.Controls.Add(Me.Label43)
        Me.PanelLMI5.Controls.Add(Me.Label44)
        Me.PanelLMI5.Controls.Add(Me.Label45)
        Me.PanelLMI5.Controls.Add(Me.PictureBox17)
        Me.PanelLMI5.Controls.Add(Me.PictureBox18)
        Me.PanelLMI5.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI5.Name = "PanelLMI5"
        Me.PanelLMI5.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI5.TabIndex = 26
        Me.PanelLMI5.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(404, 140)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(176, 48)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "Bei mehr Symbolen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+ 1x"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(129, 140)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(176, 48)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "Bei mehr Symbolen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100xCZ 100xMacht"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(521, 95)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(46, 33)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "4x"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(497, 58)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(46, 33)
        Me.Label50.TabIndex = 56
        Me.Label50.Text = "3x"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(468, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 33)
        Me.Label49.TabIndex = 55
        Me.Label49.Text = "2x"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(219, 106)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(100, 13)
        Me.Label48.TabIndex = 54
        Me.Label48.Text = "100xCZ 100xMacht"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(191, 68)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 13)
        Me.Label47.TabIndex = 53
        Me.Label47.Text = "50xCZ 50xMacht"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(168, 30)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(88, 13)
        Me.Label46.TabIndex = 52
        Me.Label46.Text = "20xCZ 20xMacht"
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImage = CType(resources.GetObject("PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(191, 96)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox25.TabIndex = 51
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImage = CType(resources.GetObject("PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(162, 96)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox26.TabIndex = 50
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImage = CType(resources.GetObject("PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(162, 58)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox27.TabIndex = 49
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImage = CType(resources.GetObject("PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(133, 96)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox28.TabIndex = 48
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImage = CType(resources.GetObject("PictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(133, 58)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox29.TabIndex = 47
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImage = CType(resources.GetObject("PictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(133, 20)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox30.TabIndex = 46
        Me.PictureBox30.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(497, 96)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox24.TabIndex = 45
        Me.PictureBox24.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(468, 96)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox22.TabIndex = 44
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(468, 58)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox23.TabIndex = 43
        Me.PictureBox23.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(439, 96)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox21.TabIndex = 42
        Me.PictureBox21.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(439, 58)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox20.TabIndex = 41
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(439, 20)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(23, 32)
        Me.PictureBox19.TabIndex = 40
        Me.PictureBox19.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(329, 167)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(73, 20)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "Pro Slot"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(36, 167)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(73, 20)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "Pro Slot"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(337, 136)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 20)
        Me.Label44.TabIndex = 37
        Me.Label44.Text = "3 : 939"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(39, 136)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 20)
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "3 : 939"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.bon1
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(325, 19)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox17.TabIndex = 35
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.Sca1
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(20, 19)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox18.TabIndex = 34
        Me.PictureBox18.TabStop = False
        '
        'PanelLMI4
        '
        Me.PanelLMI4.BackColor = System.Drawing.Color.SeaGreen
        Me.PanelLMI4.Controls.Add(Me.Label34)
        Me.PanelLMI4.Controls.Add(Me.Label35)
        Me.PanelLMI4.Controls.Add(Me.Label36)
        Me.PanelLMI4.Controls.Add(Me.Label37)
        Me.PanelLMI4.Controls.Add(Me.Label38)
        Me.PanelLMI4.Controls.Add(Me.Label39)
        Me.PanelLMI4.Controls.Add(Me.Label40)
        Me.PanelLMI4.Controls.Add(Me.Label41)
        Me.PanelLMI4.Controls.Add(Me.PictureBox13)
        Me.PanelLMI4.Controls.Add(Me.PictureBox14)
        Me.PanelLMI4.Controls.Add(Me.PictureBox15)
        Me.PanelLMI4.Controls.Add(Me.PictureBox16)
        Me.PanelLMI4.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI4.Name = "PanelLMI4"
        Me.PanelLMI4.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI4.TabIndex = 25
        Me.PanelLMI4.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(449, 168)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(73, 20)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "Pro Slot"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(323, 167)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(73, 20)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "Pro Slot"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(198, 168)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 20)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "Pro Slot"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(69, 168)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(73, 20)
        Me.Label37.TabIndex = 32
        Me.Label37.Text = "Pro Slot"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(447, 139)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 20)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "20  : 939"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(317, 136)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(89, 20)
        Me.Label39.TabIndex = 30
        Me.Label39.Text = "60    : 939"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(184, 137)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(89, 20)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "90    : 939"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(59, 137)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(94, 20)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "140   : 939"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.eip10
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(431, 20)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox13.TabIndex = 27
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.eip5
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(306, 20)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox14.TabIndex = 26
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.eip2
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(181, 20)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox15.TabIndex = 25
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.eip1
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(56, 20)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox16.TabIndex = 24
        Me.PictureBox16.TabStop = False
        '
        'PanelLMI3
        '
        Me.PanelLMI3.BackColor = System.Drawing.Color.Violet
        Me.PanelLMI3.Controls.Add(Me.Label24)
        Me.PanelLMI3.Controls.Add(Me.Label25)
        Me.PanelLMI3.Controls.Add(Me.Label27)
        Me.PanelLMI3.Controls.Add(Me.Label29)
        Me.PanelLMI3.Controls.Add(Me.Label30)
        Me.PanelLMI3.Controls.Add(Me.Label31)
        Me.PanelLMI3.Controls.Add(Me.Label32)
        Me.PanelLMI3.Controls.Add(Me.Label33)
        Me.PanelLMI3.Controls.Add(Me.PictureBox9)
        Me.PanelLMI3.Controls.Add(Me.PictureBox10)
        Me.PanelLMI3.Controls.Add(Me.PictureBox11)
        Me.PanelLMI3.Controls.Add(Me.PictureBox12)
        Me.PanelLMI3.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI3.Name = "PanelLMI3"
        Me.PanelLMI3.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI3.TabIndex = 23
        Me.PanelLMI3.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(447, 168)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(73, 20)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "Pro Slot"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(322, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 20)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "Pro Slot"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(199, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(73, 20)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "Pro Slot"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(70, 168)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 20)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Pro Slot"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(443, 139)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 20)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "20   : 939"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(313, 139)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 20)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "60   :  939"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(196, 137)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(79, 20)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "90  : 939"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(61, 137)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(94, 20)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "140   : 939"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.Mightp10
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(431, 20)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox9.TabIndex = 15
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.Mightp5
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(306, 20)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox10.TabIndex = 14
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.Mightp2
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(181, 20)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox11.TabIndex = 13
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.Mightp1
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(56, 20)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox12.TabIndex = 12
        Me.PictureBox12.TabStop = False
        '
        'PanelLMI2
        '
        Me.PanelLMI2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelLMI2.Controls.Add(Me.Label22)
        Me.PanelLMI2.Controls.Add(Me.Label21)
        Me.PanelLMI2.Controls.Add(Me.Label20)
        Me.PanelLMI2.Controls.Add(Me.Label19)
        Me.PanelLMI2.Controls.Add(Me.Label18)
        Me.PanelLMI2.Controls.Add(Me.Label17)
        Me.PanelLMI2.Controls.Add(Me.Label10)
        Me.PanelLMI2.Controls.Add(Me.Label9)
        Me.PanelLMI2.Controls.Add(Me.PictureBox8)
        Me.PanelLMI2.Controls.Add(Me.PictureBox7)
        Me.PanelLMI2.Controls.Add(Me.PictureBox6)
        Me.PanelLMI2.Controls.Add(Me.PictureBox5)
        Me.PanelLMI2.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI2.Name = "PanelLMI2"
        Me.PanelLMI2.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI2.TabIndex = 22
        Me.PanelLMI2.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(444, 165)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 20)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Pro Slot"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(321, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 20)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Pro Slot"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(199, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(73, 20)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Pro Slot"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(71, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 20)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Pro Slot"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(442, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 20)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "20  : 939"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(317, 138)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 20)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "60  : 939"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(197, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 20)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "90  : 939"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(61, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 20)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "140  : 939"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.CZp10
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(431, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox8.TabIndex = 3
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.CZp5
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(306, 20)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.CZp2
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(181, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.CZp1
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(56, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 98)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'PanelLMI1
        '
        Me.PanelLMI1.BackColor = System.Drawing.Color.SpringGreen
        Me.PanelLMI1.Controls.Add(Me.Label66)
        Me.PanelLMI1.Controls.Add(Me.Label74)
        Me.PanelLMI1.Controls.Add(Me.PictureBox49)
        Me.PanelLMI1.Location = New System.Drawing.Point(38, 29)
        Me.PanelLMI1.Name = "PanelLMI1"
        Me.PanelLMI1.Size = New System.Drawing.Size(583, 206)
        Me.PanelLMI1.TabIndex = 60
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(197, 162)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(183, 20)
        Me.Label66.TabIndex = 40
        Me.Label66.Text = "80% GEWINNANTEIL"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(198, 131)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(176, 20)
        Me.Label74.TabIndex = 39
        Me.Label74.Text = "1 Rolle 10000 Traffic"
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImage = My.Resources.Resources.LM21
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox49.Location = New System.Drawing.Point(232, 30)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(102, 82)
        Me.PictureBox49.TabIndex = 35
        Me.PictureBox49.TabStop = False
        '
        'ButtonLMIV
        '
        Me.ButtonLMIV.Location = New System.Drawing.Point(526, 249)
        Me.ButtonLMIV.Name = "ButtonLMIV"
        Me.ButtonLMIV.Size = New System.Drawing.Size(75, 42)
        Me.ButtonLMIV.TabIndex = 24
        Me.ButtonLMIV.TabStop = False
        Me.ButtonLMIV.Text = ">>>>>>>>>>"
        Me.ButtonLMIV.UseVisualStyleBackColor = True
        '
        'ButtonLMIR
        '
        Me.ButtonLMIR.Enabled = False
        Me.ButtonLMIR.Location = New System.Drawing.Point(55, 249)
        Me.ButtonLMIR.Name = "ButtonLMIR"
        Me.ButtonLMIR.Size = New System.Drawing.Size(75, 42)
        Me.ButtonLMIR.TabIndex = 23
        Me.ButtonLMIR.TabStop = False
        Me.ButtonLMIR.Text = "<<<<<<<<<<"
        Me.ButtonLMIR.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.Controls.Add(Me.PictureBoxlm1x1y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm1x2y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm1x3y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm2x1y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm5x3y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm2x2y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm5x2y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm2x3y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm5x1y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm3x1y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm4x3y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm3x2y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm4x2y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm3x3y)
        Me.Panel7.Controls.Add(Me.PictureBoxlm4x1y)
        Me.Panel7.Location = New System.Drawing.Point(164, 114)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(518, 305)
        Me.Panel7.TabIndex = 20
        '
        'PictureBoxlm1x1y
        '
        Me.PictureBoxlm1x1y.BackgroundImage = My.Resources.Resources.LM21
        Me.PictureBoxlm1x1y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm1x1y.Location = New System.Drawing.Point(16, 13)
        Me.PictureBoxlm1x1y.Name = "PictureBoxlm1x1y"
        Me.PictureBoxlm1x1y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm1x1y.TabIndex = 2
        Me.PictureBoxlm1x1y.TabStop = False
        '
        'PictureBoxlm1x2y
        '
        Me.PictureBoxlm1x2y.BackgroundImage = CType(resources.GetObject("PictureBoxlm1x2y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm1x2y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm1x2y.Location = New System.Drawing.Point(16, 110)
        Me.PictureBoxlm1x2y.Name = "PictureBoxlm1x2y"
        Me.PictureBoxlm1x2y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm1x2y.TabIndex = 3
        Me.PictureBoxlm1x2y.TabStop = False
        '
        'PictureBoxlm1x3y
        '
        Me.PictureBoxlm1x3y.BackgroundImage = CType(resources.GetObject("PictureBoxlm1x3y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm1x3y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm1x3y.Location = New System.Drawing.Point(16, 207)
        Me.PictureBoxlm1x3y.Name = "PictureBoxlm1x3y"
        Me.PictureBoxlm1x3y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm1x3y.TabIndex = 4
        Me.PictureBoxlm1x3y.TabStop = False
        '
        'PictureBoxlm2x1y
        '
        Me.PictureBoxlm2x1y.BackgroundImage = CType(resources.GetObject("PictureBoxlm2x1y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm2x1y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm2x1y.Location = New System.Drawing.Point(117, 13)
        Me.PictureBoxlm2x1y.Name = "PictureBoxlm2x1y"
        Me.PictureBoxlm2x1y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm2x1y.TabIndex = 5
        Me.PictureBoxlm2x1y.TabStop = False
        '
        'PictureBoxlm5x3y
        '
        Me.PictureBoxlm5x3y.BackgroundImage = CType(resources.GetObject("PictureBoxlm5x3y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm5x3y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm5x3y.Location = New System.Drawing.Point(419, 207)
        Me.PictureBoxlm5x3y.Name = "PictureBoxlm5x3y"
        Me.PictureBoxlm5x3y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm5x3y.TabIndex = 16
        Me.PictureBoxlm5x3y.TabStop = False
        '
        'PictureBoxlm2x2y
        '
        Me.PictureBoxlm2x2y.BackgroundImage = CType(resources.GetObject("PictureBoxlm2x2y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm2x2y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm2x2y.Location = New System.Drawing.Point(117, 110)
        Me.PictureBoxlm2x2y.Name = "PictureBoxlm2x2y"
        Me.PictureBoxlm2x2y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm2x2y.TabIndex = 6
        Me.PictureBoxlm2x2y.TabStop = False
        '
        'PictureBoxlm5x2y
        '
        Me.PictureBoxlm5x2y.BackgroundImage = CType(resources.GetObject("PictureBoxlm5x2y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm5x2y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm5x2y.Location = New System.Drawing.Point(419, 110)
        Me.PictureBoxlm5x2y.Name = "PictureBoxlm5x2y"
        Me.PictureBoxlm5x2y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm5x2y.TabIndex = 15
        Me.PictureBoxlm5x2y.TabStop = False
        '
        'PictureBoxlm2x3y
        '
        Me.PictureBoxlm2x3y.BackgroundImage = CType(resources.GetObject("PictureBoxlm2x3y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm2x3y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm2x3y.Location = New System.Drawing.Point(117, 207)
        Me.PictureBoxlm2x3y.Name = "PictureBoxlm2x3y"
        Me.PictureBoxlm2x3y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm2x3y.TabIndex = 7
        Me.PictureBoxlm2x3y.TabStop = False
        '
        'PictureBoxlm5x1y
        '
        Me.PictureBoxlm5x1y.BackgroundImage = CType(resources.GetObject("PictureBoxlm5x1y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm5x1y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm5x1y.Location = New System.Drawing.Point(419, 13)
        Me.PictureBoxlm5x1y.Name = "PictureBoxlm5x1y"
        Me.PictureBoxlm5x1y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm5x1y.TabIndex = 14
        Me.PictureBoxlm5x1y.TabStop = False
        '
        'PictureBoxlm3x1y
        '
        Me.PictureBoxlm3x1y.BackgroundImage = CType(resources.GetObject("PictureBoxlm3x1y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm3x1y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm3x1y.Location = New System.Drawing.Point(217, 13)
        Me.PictureBoxlm3x1y.Name = "PictureBoxlm3x1y"
        Me.PictureBoxlm3x1y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm3x1y.TabIndex = 8
        Me.PictureBoxlm3x1y.TabStop = False
        '
        'PictureBoxlm4x3y
        '
        Me.PictureBoxlm4x3y.BackgroundImage = CType(resources.GetObject("PictureBoxlm4x3y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm4x3y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm4x3y.Location = New System.Drawing.Point(318, 207)
        Me.PictureBoxlm4x3y.Name = "PictureBoxlm4x3y"
        Me.PictureBoxlm4x3y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm4x3y.TabIndex = 13
        Me.PictureBoxlm4x3y.TabStop = False
        '
        'PictureBoxlm3x2y
        '
        Me.PictureBoxlm3x2y.BackgroundImage = CType(resources.GetObject("PictureBoxlm3x2y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm3x2y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm3x2y.Location = New System.Drawing.Point(217, 110)
        Me.PictureBoxlm3x2y.Name = "PictureBoxlm3x2y"
        Me.PictureBoxlm3x2y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm3x2y.TabIndex = 9
        Me.PictureBoxlm3x2y.TabStop = False
        '
        'PictureBoxlm4x2y
        '
        Me.PictureBoxlm4x2y.BackgroundImage = CType(resources.GetObject("PictureBoxlm4x2y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm4x2y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm4x2y.Location = New System.Drawing.Point(318, 110)
        Me.PictureBoxlm4x2y.Name = "PictureBoxlm4x2y"
        Me.PictureBoxlm4x2y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm4x2y.TabIndex = 12
        Me.PictureBoxlm4x2y.TabStop = False
        '
        'PictureBoxlm3x3y
        '
        Me.PictureBoxlm3x3y.BackgroundImage = CType(resources.GetObject("PictureBoxlm3x3y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm3x3y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm3x3y.Location = New System.Drawing.Point(217, 207)
        Me.PictureBoxlm3x3y.Name = "PictureBoxlm3x3y"
        Me.PictureBoxlm3x3y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm3x3y.TabIndex = 10
        Me.PictureBoxlm3x3y.TabStop = False
        '
        'PictureBoxlm4x1y
        '
        Me.PictureBoxlm4x1y.BackgroundImage = CType(resources.GetObject("PictureBoxlm4x1y.BackgroundImage"), System.Drawing.Image)
        Me.PictureBoxlm4x1y.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxlm4x1y.Location = New System.Drawing.Point(318, 13)
        Me.PictureBoxlm4x1y.Name = "PictureBoxlm4x1y"
        Me.PictureBoxlm4x1y.Size = New System.Drawing.Size(84, 84)
        Me.PictureBoxlm4x1y.TabIndex = 11
        Me.PictureBoxlm4x1y.TabStop = False
        '
        'Buttonlminfo
        '
        Me.Buttonlminfo.Location = New System.Drawing.Point(3, 405)
        Me.Buttonlminfo.Name = "Buttonlminfo"
        Me.Buttonlminfo.Size = New System.Drawing.Size(60, 40)
        Me.Buttonlminfo.TabIndex = 1
        Me.Buttonlminfo.TabStop = False
        Me.Buttonlminfo.Text = "INFO"
        Me.Buttonlminfo.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Controls.Add(Me.Labelgalifes)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.Labelgaei)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Labelgabonus)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Labelgewian)
        Me.Panel6.Controls.Add(Me.Labelgacs5)
        Me.Panel6.Controls.Add(Me.Labelgacs4)
        Me.Panel6.Controls.Add(Me.Labelgacs3)
        Me.Panel6.Controls.Add(Me.Labelgacs2)
        Me.Panel6.Controls.Add(Me.Labelgacs1)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Labelgamacht)
        Me.Panel6.Controls.Add(Me.PictureBox4)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Labelgacz)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(846, 91)
        Me.Panel6.TabIndex = 0
        '
        'Labelgalifes
        '
        Me.Labelgalifes.AutoSize = True
        Me.Labelgalifes.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgalifes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgalifes.Location = New System.Drawing.Point(531, 60)
        Me.Labelgalifes.MinimumSize = New System.Drawing.Size(80, 0)
        Me.Labelgalifes.Name = "Labelgalifes"
        Me.Labelgalifes.Size = New System.Drawing.Size(80, 25)
        Me.Labelgalifes.TabIndex = 22
        Me.Labelgalifes.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(422, 60)
        Me.Label28.MinimumSize = New System.Drawing.Size(103, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 25)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "LIFES x"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelgaei
        '
        Me.Labelgaei.AutoSize = True
        Me.Labelgaei.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgaei.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgaei.Location = New System.Drawing.Point(531, 35)
        Me.Labelgaei.MinimumSize = New System.Drawing.Size(80, 0)
        Me.Labelgaei.Name = "Labelgaei"
        Me.Labelgaei.Size = New System.Drawing.Size(80, 25)
        Me.Labelgaei.TabIndex = 20
        Me.Labelgaei.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(422, 35)
        Me.Label26.MinimumSize = New System.Drawing.Size(103, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(103, 25)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "EI x"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelgabonus
        '
        Me.Labelgabonus.AutoSize = True
        Me.Labelgabonus.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgabonus.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgabonus.Location = New System.Drawing.Point(531, 10)
        Me.Labelgabonus.MinimumSize = New System.Drawing.Size(80, 0)
        Me.Labelgabonus.Name = "Labelgabonus"
        Me.Labelgabonus.Size = New System.Drawing.Size(80, 25)
        Me.Labelgabonus.TabIndex = 18
        Me.Labelgabonus.Text = "1x"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(422, 10)
        Me.Label23.MinimumSize = New System.Drawing.Size(103, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 25)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "BONUS"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelgewian
        '
        Me.Labelgewian.AutoSize = True
        Me.Labelgewian.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgewian.Location = New System.Drawing.Point(22, 10)
        Me.Labelgewian.Name = "Labelgewian"
        Me.Labelgewian.Size = New System.Drawing.Size(160, 20)
        Me.Labelgewian.TabIndex = 16
        Me.Labelgewian.Text = "GEWINNANZEIGE"
        '
        'Labelgacs5
        '
        Me.Labelgacs5.AutoSize = True
        Me.Labelgacs5.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgacs5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgacs5.Location = New System.Drawing.Point(781, 71)
        Me.Labelgacs5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.Labelgacs5.Name = "Labelgacs5"
        Me.Labelgacs5.Size = New System.Drawing.Size(50, 13)
        Me.Labelgacs5.TabIndex = 15
        Me.Labelgacs5.Text = "0"
        Me.Labelgacs5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelgacs4
        '
        Me.Labelgacs4.AutoSize = True
        Me.Labelgacs4.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgacs4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgacs4.Location = New System.Drawing.Point(781, 56)
        Me.Labelgacs4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.Labelgacs4.Name = "Labelgacs4"
        Me.Labelgacs4.Size = New System.Drawing.Size(50, 13)
        Me.Labelgacs4.TabIndex = 14
        Me.Labelgacs4.Text = "0"
        Me.Labelgacs4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelgacs3
        '
        Me.Labelgacs3.AutoSize = True
        Me.Labelgacs3.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgacs3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgacs3.Location = New System.Drawing.Point(781, 41)
        Me.Labelgacs3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.Labelgacs3.Name = "Labelgacs3"
        Me.Labelgacs3.Size = New System.Drawing.Size(50, 13)
        Me.Labelgacs3.TabIndex = 13
        Me.Labelgacs3.Text = "0"
        Me.Labelgacs3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelgacs2
        '
        Me.Labelgacs2.AutoSize = True
        Me.Labelgacs2.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgacs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgacs2.Location = New System.Drawing.Point(781, 26)
        Me.Labelgacs2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.Labelgacs2.Name = "Labelgacs2"
        Me.Labelgacs2.Size = New System.Drawing.Size(50, 13)
        Me.Labelgacs2.TabIndex = 12
        Me.Labelgacs2.Text = "0"
        Me.Labelgacs2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelgacs1
        '
        Me.Labelgacs1.AutoSize = True
        Me.Labelgacs1.BackColor = System.Drawing.SystemColors.Control
        Me.Labelgacs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgacs1.Location = New System.Drawing.Point(781, 11)
        Me.Labelgacs1.MinimumSize = New System.Drawing.Size(50, 0)
        Me.Labelgacs1.Name = "Labelgacs1"
        Me.Labelgacs1.Size = New System.Drawing.Size(50, 13)
        Me.Labelgacs1.TabIndex = 11
        Me.Labelgacs1.Text = "0"
        Me.Labelgacs1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(629, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "CS5 Tickets Gewonnen x"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(629, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "CS4 Tickets Gewonnen x"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(629, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "CS3 Tickets Gewonnen x"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(629, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "CS2 Tickets Gewonnen x"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(629, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "CS1 Tickets Gewonnen x"
        '
        'Labelgamacht
        '
        Me.Labelgamacht.AutoSize = True
        Me.Labelgamacht.BackColor = System.Drawing.Color.Yellow
        Me.Labelgamacht.Font = New System.Drawing.Font("Lucida Sans Typewriter", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgamacht.Location = New System.Drawing.Point(296, 44)
        Me.Labelgamacht.MinimumSize = New System.Drawing.Size(100, 30)
        Me.Labelgamacht.Name = "Labelgamacht"
        Me.Labelgamacht.Size = New System.Drawing.Size(100, 30)
        Me.Labelgamacht.TabIndex = 5
        Me.Labelgamacht.Text = "0"
        Me.Labelgamacht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(226, 37)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 38)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(269, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 25)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "x"
        '
        'Labelgacz
        '
        Me.Labelgacz.AutoSize = True
        Me.Labelgacz.BackColor = System.Drawing.Color.Yellow
        Me.Labelgacz.Font = New System.Drawing.Font("Lucida Sans Typewriter", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgacz.Location = New System.Drawing.Point(97, 44)
        Me.Labelgacz.MinimumSize = New System.Drawing.Size(100, 30)
        Me.Labelgacz.Name = "Labelgacz"
        Me.Labelgacz.Size = New System.Drawing.Size(100, 30)
        Me.Labelgacz.TabIndex = 2
        Me.Labelgacz.Text = "0"
        Me.Labelgacz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.CZ1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(26, 38)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 38)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(69, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 25)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "x"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel3.Controls.Add(Me.ButtonLMautoplay)
        Me.Panel3.Controls.Add(Me.Buttonlm20)
        Me.Panel3.Controls.Add(Me.Buttonlm10)
        Me.Panel3.Controls.Add(Me.Buttonlm5)
        Me.Panel3.Controls.Add(Me.Buttonlm2)
        Me.Panel3.Controls.Add(Me.Buttonlm1)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(42, 281)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(404, 287)
        Me.Panel3.TabIndex = 3
        '
        'ButtonLMautoplay
        '
        Me.ButtonLMautoplay.Enabled = False
        Me.ButtonLMautoplay.Location = New System.Drawing.Point(111, 231)
        Me.ButtonLMautoplay.Name = "ButtonLMautoplay"
        Me.ButtonLMautoplay.Size = New System.Drawing.Size(192, 36)
        Me.ButtonLMautoplay.TabIndex = 7
        Me.ButtonLMautoplay.TabStop = False
        Me.ButtonLMautoplay.Text = "AUTOPLAY START/STOP"
        Me.ButtonLMautoplay.UseVisualStyleBackColor = True
        '
        'Buttonlm20
        '
        Me.Buttonlm20.Location = New System.Drawing.Point(318, 26)
        Me.Buttonlm20.Name = "Buttonlm20"
        Me.Buttonlm20.Size = New System.Drawing.Size(58, 40)
        Me.Buttonlm20.TabIndex = 6
        Me.Buttonlm20.TabStop = False
        Me.Buttonlm20.Text = "20x"
        Me.Buttonlm20.UseVisualStyleBackColor = True
        '
        'Buttonlm10
        '
        Me.Buttonlm10.Location = New System.Drawing.Point(247, 26)
        Me.Buttonlm10.Name = "Buttonlm10"
        Me.Buttonlm10.Size = New System.Drawing.Size(58, 40)
        Me.Buttonlm10.TabIndex = 5
        Me.Buttonlm10.TabStop = False
        Me.Buttonlm10.Text = "10x"
        Me.Buttonlm10.UseVisualStyleBackColor = True
        '
        'Buttonlm5
        '
        Me.Buttonlm5.Location = New System.Drawing.Point(176, 26)
        Me.Buttonlm5.Name = "Buttonlm5"
        Me.Buttonlm5.Size = New System.Drawing.Size(58, 40)
        Me.Buttonlm5.TabIndex = 4
        Me.Buttonlm5.TabStop = False
        Me.Buttonlm5.Text = "5x"
        Me.Buttonlm5.UseVisualStyleBackColor = True
        '
        'Buttonlm2
        '
        Me.Buttonlm2.Location = New System.Drawing.Point(103, 26)
        Me.Buttonlm2.Name = "Buttonlm2"
        Me.Buttonlm2.Size = New System.Drawing.Size(58, 40)
        Me.Buttonlm2.TabIndex = 3
        Me.Buttonlm2.TabStop = False
        Me.Buttonlm2.Text = "2x"
        Me.Buttonlm2.UseVisualStyleBackColor = True
        '
        'Buttonlm1
        '
        Me.Buttonlm1.Location = New System.Drawing.Point(31, 26)
        Me.Buttonlm1.Name = "Buttonlm1"
        Me.Buttonlm1.Size = New System.Drawing.Size(58, 40)
        Me.Buttonlm1.TabIndex = 2
        Me.Buttonlm1.TabStop = False
        Me.Buttonlm1.Text = "1x"
        Me.Buttonlm1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.LabellmCS5T)
        Me.Panel4.Controls.Add(Me.LabellmCS4T)
        Me.Panel4.Controls.Add(Me.LabellmCS3T)
        Me.Panel4.Controls.Add(Me.LabellmCS2T)
        Me.Panel4.Controls.Add(Me.LabellmCS1T)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.RadioButtonlmCS5)
        Me.Panel4.Controls.Add(Me.RadioButtonlmCS4)
        Me.Panel4.Controls.Add(Me.RadioButtonlmCS3)
        Me.Panel4.Controls.Add(Me.RadioButtonlmCS2)
        Me.Panel4.Controls.Add(Me.RadioButtonlmCS1)
        Me.Panel4.Location = New System.Drawing.Point(111, 86)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(192, 139)
        Me.Panel4.TabIndex = 1
        '
        'LabellmCS5T
        '
        Me.LabellmCS5T.AutoSize = True
        Me.LabellmCS5T.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabellmCS5T.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabellmCS5T.Location = New System.Drawing.Point(12, 109)
        Me.LabellmCS5T.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabellmCS5T.Name = "LabellmCS5T"
        Me.LabellmCS5T.Size = New System.Drawing.Size(100, 16)
        Me.LabellmCS5T.TabIndex = 14
        Me.LabellmCS5T.Text = "0"
        Me.LabellmCS5T.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabellmCS4T
        '
        Me.LabellmCS4T.AutoSize = True
        Me.LabellmCS4T.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabellmCS4T.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabellmCS4T.Location = New System.Drawing.Point(12, 86)
        Me.LabellmCS4T.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabellmCS4T.Name = "LabellmCS4T"
        Me.LabellmCS4T.Size = New System.Drawing.Size(100, 16)
        Me.LabellmCS4T.TabIndex = 13
        Me.LabellmCS4T.Text = "0"
        Me.LabellmCS4T.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabellmCS3T
        '
        Me.LabellmCS3T.AutoSize = True
        Me.LabellmCS3T.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabellmCS3T.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabellmCS3T.Location = New System.Drawing.Point(12, 63)
        Me.LabellmCS3T.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabellmCS3T.Name = "LabellmCS3T"
        Me.LabellmCS3T.Size = New System.Drawing.Size(100, 16)
        Me.LabellmCS3T.TabIndex = 12
        Me.LabellmCS3T.Text = "0"
        Me.LabellmCS3T.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabellmCS2T
        '
        Me.LabellmCS2T.AutoSize = True
        Me.LabellmCS2T.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabellmCS2T.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabellmCS2T.Location = New System.Drawing.Point(12, 40)
        Me.LabellmCS2T.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabellmCS2T.Name = "LabellmCS2T"
        Me.LabellmCS2T.Size = New System.Drawing.Size(100, 16)
        Me.LabellmCS2T.TabIndex = 11
        Me.LabellmCS2T.Text = "0"
        Me.LabellmCS2T.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabellmCS1T
        '
        Me.LabellmCS1T.AutoSize = True
        Me.LabellmCS1T.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabellmCS1T.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabellmCS1T.Location = New System.Drawing.Point(12, 16)
        Me.LabellmCS1T.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabellmCS1T.Name = "LabellmCS1T"
        Me.LabellmCS1T.Size = New System.Drawing.Size(100, 16)
        Me.LabellmCS1T.TabIndex = 10
        Me.LabellmCS1T.Text = "0"
        Me.LabellmCS1T.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(118, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "x"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(118, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "x"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(118, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "x"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(118, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "x"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(118, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "x"
        '
        'RadioButtonlmCS5
        '
        Me.RadioButtonlmCS5.AutoSize = True
        Me.RadioButtonlmCS5.Location = New System.Drawing.Point(136, 107)
        Me.RadioButtonlmCS5.Name = "RadioButtonlmCS5"
        Me.RadioButtonlmCS5.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonlmCS5.TabIndex = 4
        Me.RadioButtonlmCS5.Text = "CS5"
        Me.RadioButtonlmCS5.UseVisualStyleBackColor = True
        '
        'RadioButtonlmCS4
        '
        Me.RadioButtonlmCS4.AutoSize = True
        Me.RadioButtonlmCS4.Location = New System.Drawing.Point(136, 84)
        Me.RadioButtonlmCS4.Name = "RadioButtonlmCS4"
        Me.RadioButtonlmCS4.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonlmCS4.TabIndex = 3
        Me.RadioButtonlmCS4.Text = "CS4"
        Me.RadioButtonlmCS4.UseVisualStyleBackColor = True
        '
        'RadioButtonlmCS3
        '
        Me.RadioButtonlmCS3.AutoSize = True
        Me.RadioButtonlmCS3.Location = New System.Drawing.Point(136, 61)
        Me.RadioButtonlmCS3.Name = "RadioButtonlmCS3"
        Me.RadioButtonlmCS3.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonlmCS3.TabIndex = 2
        Me.RadioButtonlmCS3.Text = "CS3"
        Me.RadioButtonlmCS3.UseVisualStyleBackColor = True
        '
        'RadioButtonlmCS2
        '
        Me.RadioButtonlmCS2.AutoSize = True
        Me.RadioButtonlmCS2.Location = New System.Drawing.Point(136, 38)
        Me.RadioButtonlmCS2.Name = "RadioButtonlmCS2"
        Me.RadioButtonlmCS2.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonlmCS2.TabIndex = 1
        Me.RadioButtonlmCS2.Text = "CS2"
        Me.RadioButtonlmCS2.UseVisualStyleBackColor = True
        '
        'RadioButtonlmCS1
        '
        Me.RadioButtonlmCS1.AutoSize = True
        Me.RadioButtonlmCS1.Location = New System.Drawing.Point(136, 15)
        Me.RadioButtonlmCS1.Name = "RadioButtonlmCS1"
        Me.RadioButtonlmCS1.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonlmCS1.TabIndex = 0
        Me.RadioButtonlmCS1.Text = "CS1"
        Me.RadioButtonlmCS1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Operation_Renravik_Lucky_Machine_2_1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(42, 120)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(404, 143)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(30, 102)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1286, 10)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Niagara Solid", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(12, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(481, 103)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "LUCKY MACHINE 2.1"
        '
        'TimerLM21AP
        '
        Me.TimerLM21AP.Interval = 498
        '
        'CYDATO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CYDATO"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.PanelLMIM.ResumeLayout(False)
        Me.PanelLMI7.ResumeLayout(False)
        Me.PanelLMI7.PerformLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLMI6.ResumeLayout(False)
        Me.PanelLMI6.PerformLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLMI5.ResumeLayout(False)
        Me.PanelLMI5.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLMI4.ResumeLayout(False)
        Me.PanelLMI4.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLMI3.ResumeLayout(False)
        Me.PanelLMI3.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLMI2.ResumeLayout(False)
        Me.PanelLMI2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLMI1.ResumeLayout(False)
        Me.PanelLMI1.PerformLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBoxlm1x1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm1x2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm1x3y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm2x1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm5x3y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm2x2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm5x2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm2x3y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm5x1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm3x1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm4x3y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm3x2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm4x2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm3x3y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxlm4x1y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
