Partial Class CZTransfer
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Buttonevent = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelQuarz = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelEND = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonENDEU = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ButtonCZ3 = New System.Windows.Forms.Button()
        Me.ButtonCZ2 = New System.Windows.Forms.Button()
        Me.ButtonCZ1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelEURYP = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ButtonEURYP3 = New System.Windows.Forms.Button()
        Me.ButtonEURYP2 = New System.Windows.Forms.Button()
        Me.ButtonEURYP1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelTreue = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonTRAFFIC3 = New System.Windows.Forms.Button()
        Me.ButtonTRAFFIC2 = New System.Windows.Forms.Button()
        Me.ButtonTRAFFIC1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelEYPOM = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ButtonQEYPOM = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelQuarz = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonQEURYPOM = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelQEURYPOM = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonQuarz = New System.Windows.Forms.Button()
        Me.ButtonTreue = New System.Windows.Forms.Button()
        Me.ButtonDrop = New System.Windows.Forms.Button()
        Me.PanelTreue = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Labeltreue2 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelDrops = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Labeltdeurypom = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PanelP1 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.LabelP1Item6 = New System.Windows.Forms.Label()
        Me.ButtonP1item6cz = New System.Windows.Forms.Button()
        Me.ButtonP1item6E = New System.Windows.Forms.Button()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.LabelP1Item5 = New System.Windows.Forms.Label()
        Me.ButtonP1item5cz = New System.Windows.Forms.Button()
        Me.ButtonP1item5E = New System.Windows.Forms.Button()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.LabelP1Item4 = New System.Windows.Forms.Label()
        Me.ButtonP1item4cz = New System.Windows.Forms.Button()
        Me.ButtonP1item4E = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.LabelP1Item3 = New System.Windows.Forms.Label()
        Me.ButtonP1item3cz = New System.Windows.Forms.Button()
        Me.ButtonP1item3E = New System.Windows.Forms.Button()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LabelP1Item2 = New System.Windows.Forms.Label()
        Me.ButtonP1item2cz = New System.Windows.Forms.Button()
        Me.ButtonP1item2E = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.LabelP1Item1 = New System.Windows.Forms.Label()
        Me.ButtonP1item1cz = New System.Windows.Forms.Button()
        Me.ButtonP1item1E = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PanelP2 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.LabelP2Item5 = New System.Windows.Forms.Label()
        Me.ButtonP2item5cz = New System.Windows.Forms.Button()
        Me.ButtonP2item5E = New System.Windows.Forms.Button()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.LabelP2Item6 = New System.Windows.Forms.Label()
        Me.ButtonP2item6E = New System.Windows.Forms.Button()
        Me.ButtonP2item6cz = New System.Windows.Forms.Button()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.LabelP2Item4 = New System.Windows.Forms.Label()
        Me.ButtonP2item4cz = New System.Windows.Forms.Button()
        Me.ButtonP2item4E = New System.Windows.Forms.Button()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.LabelP2Item3 = New System.Windows.Forms.Label()
        Me.ButtonP2item3cz = New System.Windows.Forms.Button()
        Me.ButtonP2item3E = New System.Windows.Forms.Button()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.LabelP2Item2 = New System.Windows.Forms.Label()
        Me.ButtonP2item2cz = New System.Windows.Forms.Button()
        Me.ButtonP2item2E = New System.Windows.Forms.Button()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.LabelP2Item1 = New System.Windows.Forms.Label()
        Me.ButtonP2item1cz = New System.Windows.Forms.Button()
        Me.ButtonP2item1E = New System.Windows.Forms.Button()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PanelSET = New System.Windows.Forms.Panel()
        Me.ButtonP2 = New System.Windows.Forms.Button()
        Me.ButtonSET = New System.Windows.Forms.Button()
        Me.ButtonP1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelQuarz.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTreue.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDrops.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelP1.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelP2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Buttonevent
        '
        Me.Buttonevent.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonevent.Location = New System.Drawing.Point(1035, 14)
        Me.Buttonevent.Name = "Buttonevent"
        Me.Buttonevent.Size = New System.Drawing.Size(307, 79)
        Me.Buttonevent.TabIndex = 0
        Me.Buttonevent.Text = "Welretro Event"
        Me.Buttonevent.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Magneto", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 44)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Welretro Transfer"
        '
        'PanelQuarz
        '
        Me.PanelQuarz.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelQuarz.Controls.Add(Me.PictureBox5)
        Me.PanelQuarz.Controls.Add(Me.Panel8)
        Me.PanelQuarz.Controls.Add(Me.ButtonENDEU)
        Me.PanelQuarz.Controls.Add(Me.Panel7)
        Me.PanelQuarz.Controls.Add(Me.Panel6)
        Me.PanelQuarz.Controls.Add(Me.Panel5)
        Me.PanelQuarz.Controls.Add(Me.Panel4)
        Me.PanelQuarz.Controls.Add(Me.Panel3)
        Me.PanelQuarz.Controls.Add(Me.ButtonQEYPOM)
        Me.PanelQuarz.Controls.Add(Me.Panel2)
        Me.PanelQuarz.Controls.Add(Me.ButtonQEURYPOM)
        Me.PanelQuarz.Controls.Add(Me.Panel1)
        Me.PanelQuarz.Location = New System.Drawing.Point(43, 168)
        Me.PanelQuarz.Name = "PanelQuarz"
        Me.PanelQuarz.Size = New System.Drawing.Size(1267, 447)
        Me.PanelQuarz.TabIndex = 3
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.CZ21
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(36, 73)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(168, 181)
        Me.PictureBox5.TabIndex = 26
        Me.PictureBox5.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.LabelEND)
        Me.Panel8.Controls.Add(Me.PictureBox4)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Location = New System.Drawing.Point(998, 183)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(229, 89)
        Me.Panel8.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(77, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 31)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "END"
        '
        'LabelEND
        '
        Me.LabelEND.AutoSize = True
        Me.LabelEND.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelEND.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEND.Location = New System.Drawing.Point(92, 44)
        Me.LabelEND.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelEND.Name = "LabelEND"
        Me.LabelEND.Size = New System.Drawing.Size(120, 27)
        Me.LabelEND.TabIndex = 4
        Me.LabelEND.Text = "0"
        Me.LabelEND.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Unendlich
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(11, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(59, 37)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(70, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 24)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "x"
        '
        'ButtonENDEU
        '
        Me.ButtonENDEU.Location = New System.Drawing.Point(1023, 290)
        Me.ButtonENDEU.Name = "ButtonENDEU"
        Me.ButtonENDEU.Size = New System.Drawing.Size(182, 61)
        Me.ButtonENDEU.TabIndex = 24
        Me.ButtonENDEU.TabStop = False
        Me.ButtonENDEU.Text = "-10.000 END" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+10.00 EURYPOM"
        Me.ButtonENDEU.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel7.Controls.Add(Me.ButtonCZ3)
        Me.Panel7.Controls.Add(Me.ButtonCZ2)
        Me.Panel7.Controls.Add(Me.ButtonCZ1)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Location = New System.Drawing.Point(244, 25)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(201, 278)
        Me.Panel7.TabIndex = 22
        '
        'ButtonCZ3
        '
        Me.ButtonCZ3.Location = New System.Drawing.Point(11, 206)
        Me.ButtonCZ3.Name = "ButtonCZ3"
        Me.ButtonCZ3.Size = New System.Drawing.Size(182, 61)
        Me.ButtonCZ3.TabIndex = 3
        Me.ButtonCZ3.TabStop = False
        Me.ButtonCZ3.Text = "+100.000 CZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 100 EYPOM"
        Me.ButtonCZ3.UseVisualStyleBackColor = True
        '
        'ButtonCZ2
        '
        Me.ButtonCZ2.Location = New System.Drawing.Point(11, 132)
        Me.ButtonCZ2.Name = "ButtonCZ2"
        Me.ButtonCZ2.Size = New System.Drawing.Size(182, 61)
        Me.ButtonCZ2.TabIndex = 2
        Me.ButtonCZ2.TabStop = False
        Me.ButtonCZ2.Text = "+50.000 CZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 50 EYPOM"
        Me.ButtonCZ2.UseVisualStyleBackColor = True
        '
        'ButtonCZ1
        '
        Me.ButtonCZ1.Location = New System.Drawing.Point(11, 58)
        Me.ButtonCZ1.Name = "ButtonCZ1"
        Me.ButtonCZ1.Size = New System.Drawing.Size(182, 61)
        Me.ButtonCZ1.TabIndex = 1
        Me.ButtonCZ1.TabStop = False
        Me.ButtonCZ1.Text = "+20.000 CZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 20 EYPOM"
        Me.ButtonCZ1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(72, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 33)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "CZ"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.Controls.Add(Me.LabelEURYP)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.ButtonEURYP3)
        Me.Panel6.Controls.Add(Me.ButtonEURYP2)
        Me.Panel6.Controls.Add(Me.ButtonEURYP1)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Location = New System.Drawing.Point(490, 25)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(201, 278)
        Me.Panel6.TabIndex = 23
        '
        'LabelEURYP
        '
        Me.LabelEURYP.AutoSize = True
        Me.LabelEURYP.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelEURYP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelEURYP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEURYP.Location = New System.Drawing.Point(44, 44)
        Me.LabelEURYP.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelEURYP.Name = "LabelEURYP"
        Me.LabelEURYP.Size = New System.Drawing.Size(120, 27)
        Me.LabelEURYP.TabIndex = 6
        Me.LabelEURYP.Text = "0"
        Me.LabelEURYP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(21, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 24)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "x"
        '
        'ButtonEURYP3
        '
        Me.ButtonEURYP3.Location = New System.Drawing.Point(11, 210)
        Me.ButtonEURYP3.Name = "ButtonEURYP3"
        Me.ButtonEURYP3.Size = New System.Drawing.Size(182, 61)
        Me.ButtonEURYP3.TabIndex = 3
        Me.ButtonEURYP3.TabStop = False
        Me.ButtonEURYP3.Text = "+500 EURYP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 50 EYPOM"
        Me.ButtonEURYP3.UseVisualStyleBackColor = True
        '
        'ButtonEURYP2
        '
        Me.ButtonEURYP2.Location = New System.Drawing.Point(11, 143)
        Me.ButtonEURYP2.Name = "ButtonEURYP2"
        Me.ButtonEURYP2.Size = New System.Drawing.Size(182, 61)
        Me.ButtonEURYP2.TabIndex = 2
        Me.ButtonEURYP2.TabStop = False
        Me.ButtonEURYP2.Text = "+200 EURYP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 20 EYPOM"
        Me.ButtonEURYP2.UseVisualStyleBackColor = True
        '
        'ButtonEURYP1
        '
        Me.ButtonEURYP1.Location = New System.Drawing.Point(11, 76)
        Me.ButtonEURYP1.Name = "ButtonEURYP1"
        Me.ButtonEURYP1.Size = New System.Drawing.Size(182, 61)
        Me.ButtonEURYP1.TabIndex = 1
        Me.ButtonEURYP1.TabStop = False
        Me.ButtonEURYP1.Text = "+100 EURYP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 10 EYPOM"
        Me.ButtonEURYP1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label12.Location = New System.Drawing.Point(45, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 33)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "EURYP"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.LabelTreue)
        Me.Panel5.Controls.Add(Me.PictureBox6)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Location = New System.Drawing.Point(1012, 56)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 89)
        Me.Panel5.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(45, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 31)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "TREUE"
        '
        'LabelTreue
        '
        Me.LabelTreue.AutoSize = True
        Me.LabelTreue.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelTreue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTreue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTreue.Location = New System.Drawing.Point(70, 44)
        Me.LabelTreue.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelTreue.Name = "LabelTreue"
        Me.LabelTreue.Size = New System.Drawing.Size(120, 27)
        Me.LabelTreue.TabIndex = 4
        Me.LabelTreue.Text = "0"
        Me.LabelTreue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.tip1
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(11, 40)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 37)
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(47, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 24)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "x"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Controls.Add(Me.ButtonTRAFFIC3)
        Me.Panel4.Controls.Add(Me.ButtonTRAFFIC2)
        Me.Panel4.Controls.Add(Me.ButtonTRAFFIC1)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Location = New System.Drawing.Point(737, 25)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(201, 278)
        Me.Panel4.TabIndex = 21
        '
        'ButtonTRAFFIC3
        '
        Me.ButtonTRAFFIC3.Location = New System.Drawing.Point(11, 201)
        Me.ButtonTRAFFIC3.Name = "ButtonTRAFFIC3"
        Me.ButtonTRAFFIC3.Size = New System.Drawing.Size(182, 61)
        Me.ButtonTRAFFIC3.TabIndex = 3
        Me.ButtonTRAFFIC3.TabStop = False
        Me.ButtonTRAFFIC3.Text = "+14.000.000 Traffic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 10 EYPOM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+160 Treue"
        Me.ButtonTRAFFIC3.UseVisualStyleBackColor = True
        '
        'ButtonTRAFFIC2
        '
        Me.ButtonTRAFFIC2.Location = New System.Drawing.Point(11, 126)
        Me.ButtonTRAFFIC2.Name = "ButtonTRAFFIC2"
        Me.ButtonTRAFFIC2.Size = New System.Drawing.Size(182, 61)
        Me.ButtonTRAFFIC2.TabIndex = 2
        Me.ButtonTRAFFIC2.TabStop = False
        Me.ButtonTRAFFIC2.Text = "+6.000.000 Traffic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 5 EYPOM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+70 Treue"
        Me.ButtonTRAFFIC2.UseVisualStyleBackColor = True
        '
        'ButtonTRAFFIC1
        '
        Me.ButtonTRAFFIC1.Location = New System.Drawing.Point(11, 52)
        Me.ButtonTRAFFIC1.Name = "ButtonTRAFFIC1"
        Me.ButtonTRAFFIC1.Size = New System.Drawing.Size(182, 61)
        Me.ButtonTRAFFIC1.TabIndex = 1
        Me.ButtonTRAFFIC1.TabStop = False
        Me.ButtonTRAFFIC1.Text = "+1.000.000 Traffic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 1 EYPOM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+10 Treue"
        Me.ButtonTRAFFIC1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label10.Location = New System.Drawing.Point(45, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 33)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Traffic"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.LabelEYPOM)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Location = New System.Drawing.Point(36, 357)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(288, 61)
        Me.Panel3.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(6, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 25)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "EYPOM"
        '
        'LabelEYPOM
        '
        Me.LabelEYPOM.AutoSize = True
        Me.LabelEYPOM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEYPOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEYPOM.Location = New System.Drawing.Point(171, 16)
        Me.LabelEYPOM.MinimumSize = New System.Drawing.Size(100, 2)
        Me.LabelEYPOM.Name = "LabelEYPOM"
        Me.LabelEYPOM.Size = New System.Drawing.Size(100, 27)
        Me.LabelEYPOM.TabIndex = 19
        Me.LabelEYPOM.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.Location = New System.Drawing.Point(141, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 31)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "x"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Kerngut
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(106, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 34)
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'ButtonQEYPOM
        '
        Me.ButtonQEYPOM.Enabled = False
        Me.ButtonQEYPOM.Location = New System.Drawing.Point(343, 368)
        Me.ButtonQEYPOM.Name = "ButtonQEYPOM"
        Me.ButtonQEYPOM.Size = New System.Drawing.Size(185, 42)
        Me.ButtonQEYPOM.TabIndex = 19
        Me.ButtonQEYPOM.TabStop = False
        Me.ButtonQEYPOM.Text = "10 Eypom <<< 10 Quarz"
        Me.ButtonQEYPOM.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.LabelQuarz)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(555, 336)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(194, 82)
        Me.Panel2.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(45, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 31)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "QUARZ"
        '
        'LabelQuarz
        '
        Me.LabelQuarz.AutoSize = True
        Me.LabelQuarz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelQuarz.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQuarz.Location = New System.Drawing.Point(79, 41)
        Me.LabelQuarz.MinimumSize = New System.Drawing.Size(100, 2)
        Me.LabelQuarz.Name = "LabelQuarz"
        Me.LabelQuarz.Size = New System.Drawing.Size(100, 27)
        Me.LabelQuarz.TabIndex = 19
        Me.LabelQuarz.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Location = New System.Drawing.Point(49, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 31)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "x"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.BROWN
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(14, 37)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 34)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'ButtonQEURYPOM
        '
        Me.ButtonQEURYPOM.Enabled = False
        Me.ButtonQEURYPOM.Location = New System.Drawing.Point(777, 367)
        Me.ButtonQEURYPOM.Name = "ButtonQEURYPOM"
        Me.ButtonQEURYPOM.Size = New System.Drawing.Size(185, 42)
        Me.ButtonQEURYPOM.TabIndex = 16
        Me.ButtonQEURYPOM.TabStop = False
        Me.ButtonQEURYPOM.Text = "10 Quarz <<< 10.00 EURYPOM"
        Me.ButtonQEURYPOM.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LabelQEURYPOM)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(992, 367)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(238, 42)
        Me.Panel1.TabIndex = 15
        '
        'LabelQEURYPOM
        '
        Me.LabelQEURYPOM.AutoSize = True
        Me.LabelQEURYPOM.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelQEURYPOM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelQEURYPOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQEURYPOM.Location = New System.Drawing.Point(139, 12)
        Me.LabelQEURYPOM.MinimumSize = New System.Drawing.Size(80, 2)
        Me.LabelQEURYPOM.Name = "LabelQEURYPOM"
        Me.LabelQEURYPOM.Size = New System.Drawing.Size(80, 18)
        Me.LabelQEURYPOM.TabIndex = 14
        Me.LabelQEURYPOM.Text = "0.00"
        Me.LabelQEURYPOM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(17, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "EURYPOM"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.eurypom
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(102, 10)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.TabIndex = 12
        Me.PictureBox14.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(125, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "x"
        '
        'ButtonQuarz
        '
        Me.ButtonQuarz.Enabled = False
        Me.ButtonQuarz.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuarz.Location = New System.Drawing.Point(79, 114)
        Me.ButtonQuarz.Name = "ButtonQuarz"
        Me.ButtonQuarz.Size = New System.Drawing.Size(117, 61)
        Me.ButtonQuarz.TabIndex = 4
        Me.ButtonQuarz.TabStop = False
        Me.ButtonQuarz.Text = "Quarz"
        Me.ButtonQuarz.UseVisualStyleBackColor = True
        '
        'ButtonTreue
        '
        Me.ButtonTreue.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTreue.Location = New System.Drawing.Point(224, 114)
        Me.ButtonTreue.Name = "ButtonTreue"
        Me.ButtonTreue.Size = New System.Drawing.Size(117, 61)
        Me.ButtonTreue.TabIndex = 5
        Me.ButtonTreue.TabStop = False
        Me.ButtonTreue.Text = "Treue"
        Me.ButtonTreue.UseVisualStyleBackColor = True
        '
        'ButtonDrop
        '
        Me.ButtonDrop.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrop.Location = New System.Drawing.Point(369, 114)
        Me.ButtonDrop.Name = "ButtonDrop"
        Me.ButtonDrop.Size = New System.Drawing.Size(117, 61)
        Me.ButtonDrop.TabIndex = 6
        Me.ButtonDrop.TabStop = False
        Me.ButtonDrop.Text = "Drops"
        Me.ButtonDrop.UseVisualStyleBackColor = True
        '
        'PanelTreue
        '
        Me.PanelTreue.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelTreue.Controls.Add(Me.PictureBox8)
        Me.PanelTreue.Controls.Add(Me.Panel9)
        Me.PanelTreue.Controls.Add(Me.Label3)
        Me.PanelTreue.Location = New System.Drawing.Point(43, 168)
        Me.PanelTreue.Name = "PanelTreue"
        Me.PanelTreue.Size = New System.Drawing.Size(1267, 447)
        Me.PanelTreue.TabIndex = 4
        Me.PanelTreue.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox8.Location = New System.Drawing.Point(74, 114)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1124, 10)
        Me.PictureBox8.TabIndex = 24
        Me.PictureBox8.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.Controls.Add(Me.Labeltreue2)
        Me.Panel9.Controls.Add(Me.PictureBox7)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Location = New System.Drawing.Point(85, 146)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(200, 55)
        Me.Panel9.TabIndex = 23
        '
        'Labeltreue2
        '
        Me.Labeltreue2.AutoSize = True
        Me.Labeltreue2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Labeltreue2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Labeltreue2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltreue2.Location = New System.Drawing.Point(70, 13)
        Me.Labeltreue2.MinimumSize = New System.Drawing.Size(120, 0)
        Me.Labeltreue2.Name = "Labeltreue2"
        Me.Labeltreue2.Size = New System.Drawing.Size(120, 27)
        Me.Labeltreue2.TabIndex = 4
        Me.Labeltreue2.Text = "0"
        Me.Labeltreue2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.tip1
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(11, 9)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 37)
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(47, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 24)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "x"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(61, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(249, 73)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "TREUE"
        '
        'PanelDrops
        '
        Me.PanelDrops.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelDrops.Controls.Add(Me.Panel22)
        Me.PanelDrops.Controls.Add(Me.PanelP2)
        Me.PanelDrops.Controls.Add(Me.PanelP1)
        Me.PanelDrops.Controls.Add(Me.PanelSET)
        Me.PanelDrops.Controls.Add(Me.ButtonP2)
        Me.PanelDrops.Controls.Add(Me.ButtonSET)
        Me.PanelDrops.Controls.Add(Me.ButtonP1)
        Me.PanelDrops.Controls.Add(Me.Label5)
        Me.PanelDrops.Location = New System.Drawing.Point(43, 168)
        Me.PanelDrops.Name = "PanelDrops"
        Me.PanelDrops.Size = New System.Drawing.Size(1267, 447)
        Me.PanelDrops.TabIndex = 7
        Me.PanelDrops.Visible = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel22.Controls.Add(Me.Labeltdeurypom)
        Me.Panel22.Controls.Add(Me.Label20)
        Me.Panel22.Controls.Add(Me.PictureBox22)
        Me.Panel22.Controls.Add(Me.Label21)
        Me.Panel22.Location = New System.Drawing.Point(634, 32)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(238, 42)
        Me.Panel22.TabIndex = 16
        '
        'Labeltdeurypom
        '
        Me.Labeltdeurypom.AutoSize = True
        Me.Labeltdeurypom.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Labeltdeurypom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labeltdeurypom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltdeurypom.Location = New System.Drawing.Point(139, 12)
        Me.Labeltdeurypom.MinimumSize = New System.Drawing.Size(80, 2)
        Me.Labeltdeurypom.Name = "Labeltdeurypom"
        Me.Labeltdeurypom.Size = New System.Drawing.Size(80, 18)
        Me.Labeltdeurypom.TabIndex = 14
        Me.Labeltdeurypom.Text = "0.00"
        Me.Labeltdeurypom.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(17, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 16)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "EURYPOM"
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.eurypom
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(102, 10)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox22.TabIndex = 12
        Me.PictureBox22.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(125, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "x"
        '
        'PanelP1
        '
        Me.PanelP1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelP1.Controls.Add(Me.Panel13)
        Me.PanelP1.Controls.Add(Me.Panel14)
        Me.PanelP1.Controls.Add(Me.Panel15)
        Me.PanelP1.Controls.Add(Me.Panel12)
        Me.PanelP1.Controls.Add(Me.Panel11)
        Me.PanelP1.Controls.Add(Me.Panel10)
        Me.PanelP1.Location = New System.Drawing.Point(49, 118)
        Me.PanelP1.Name = "PanelP1"
        Me.PanelP1.Size = New System.Drawing.Size(1163, 281)
        Me.PanelP1.TabIndex = 6
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel13.Controls.Add(Me.LabelP1Item6)
        Me.Panel13.Controls.Add(Me.ButtonP1item6cz)
        Me.Panel13.Controls.Add(Me.ButtonP1item6E)
        Me.Panel13.Controls.Add(Me.PictureBox12)
        Me.Panel13.Location = New System.Drawing.Point(963, 55)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(143, 170)
        Me.Panel13.TabIndex = 5
        '
        'LabelP1Item6
        '
        Me.LabelP1Item6.AutoSize = True
        Me.LabelP1Item6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1Item6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1Item6.Location = New System.Drawing.Point(73, 83)
        Me.LabelP1Item6.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP1Item6.Name = "LabelP1Item6"
        Me.LabelP1Item6.Size = New System.Drawing.Size(50, 22)
        Me.LabelP1Item6.TabIndex = 3
        Me.LabelP1Item6.Text = "x0"
        Me.LabelP1Item6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP1item6cz
        '
        Me.ButtonP1item6cz.Enabled = False
        Me.ButtonP1item6cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP1item6cz.Name = "ButtonP1item6cz"
        Me.ButtonP1item6cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item6cz.TabIndex = 2
        Me.ButtonP1item6cz.TabStop = False
        Me.ButtonP1item6cz.Text = "+900 CZ"
        Me.ButtonP1item6cz.UseVisualStyleBackColor = True
        '
        'ButtonP1item6E
        '
        Me.ButtonP1item6E.Enabled = False
        Me.ButtonP1item6E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP1item6E.Name = "ButtonP1item6E"
        Me.ButtonP1item6E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item6E.TabIndex = 1
        Me.ButtonP1item6E.TabStop = False
        Me.ButtonP1item6E.Text = "+0.90 EURYPOM"
        Me.ButtonP1item6E.UseVisualStyleBackColor = True
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.Flask8
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel14.Controls.Add(Me.LabelP1Item5)
        Me.Panel14.Controls.Add(Me.ButtonP1item5cz)
        Me.Panel14.Controls.Add(Me.ButtonP1item5E)
        Me.Panel14.Controls.Add(Me.PictureBox13)
        Me.Panel14.Location = New System.Drawing.Point(782, 55)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(143, 170)
        Me.Panel14.TabIndex = 4
        '
        'LabelP1Item5
        '
        Me.LabelP1Item5.AutoSize = True
        Me.LabelP1Item5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1Item5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1Item5.Location = New System.Drawing.Point(73, 83)
        Me.LabelP1Item5.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP1Item5.Name = "LabelP1Item5"
        Me.LabelP1Item5.Size = New System.Drawing.Size(50, 22)
        Me.LabelP1Item5.TabIndex = 3
        Me.LabelP1Item5.Text = "x0"
        Me.LabelP1Item5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP1item5cz
        '
        Me.ButtonP1item5cz.Enabled = False
        Me.ButtonP1item5cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP1item5cz.Name = "ButtonP1item5cz"
        Me.ButtonP1item5cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item5cz.TabIndex = 2
        Me.ButtonP1item5cz.TabStop = False
        Me.ButtonP1item5cz.Text = "+700 CZ"
        Me.ButtonP1item5cz.UseVisualStyleBackColor = True
        '
        'ButtonP1item5E
        '
        Me.ButtonP1item5E.Enabled = False
        Me.ButtonP1item5E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP1item5E.Name = "ButtonP1item5E"
        Me.ButtonP1item5E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item5E.TabIndex = 1
        Me.ButtonP1item5E.TabStop = False
        Me.ButtonP1item5E.Text = "+0.70 EURYPOM"
        Me.ButtonP1item5E.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.Flask4
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel15.Controls.Add(Me.LabelP1Item4)
        Me.Panel15.Controls.Add(Me.ButtonP1item4cz)
        Me.Panel15.Controls.Add(Me.ButtonP1item4E)
        Me.Panel15.Controls.Add(Me.PictureBox15)
        Me.Panel15.Location = New System.Drawing.Point(602, 55)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(143, 170)
        Me.Panel15.TabIndex = 3
        '
        'LabelP1Item4
        '
        Me.LabelP1Item4.AutoSize = True
        Me.LabelP1Item4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1Item4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1Item4.Location = New System.Drawing.Point(73, 83)
        Me.LabelP1Item4.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP1Item4.Name = "LabelP1Item4"
        Me.LabelP1Item4.Size = New System.Drawing.Size(50, 22)
        Me.LabelP1Item4.TabIndex = 3
        Me.LabelP1Item4.Text = "x0"
        Me.LabelP1Item4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP1item4cz
        '
        Me.ButtonP1item4cz.Enabled = False
        Me.ButtonP1item4cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP1item4cz.Name = "ButtonP1item4cz"
        Me.ButtonP1item4cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item4cz.TabIndex = 2
        Me.ButtonP1item4cz.TabStop = False
        Me.ButtonP1item4cz.Text = "+500 CZ"
        Me.ButtonP1item4cz.UseVisualStyleBackColor = True
        '
        'ButtonP1item4E
        '
        Me.ButtonP1item4E.Enabled = False
        Me.ButtonP1item4E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP1item4E.Name = "ButtonP1item4E"
        Me.ButtonP1item4E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item4E.TabIndex = 1
        Me.ButtonP1item4E.TabStop = False
        Me.ButtonP1item4E.Text = "+0.50 EURYPOM"
        Me.ButtonP1item4E.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.Flask1
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox15.TabIndex = 0
        Me.PictureBox15.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel12.Controls.Add(Me.LabelP1Item3)
        Me.Panel12.Controls.Add(Me.ButtonP1item3cz)
        Me.Panel12.Controls.Add(Me.ButtonP1item3E)
        Me.Panel12.Controls.Add(Me.PictureBox11)
        Me.Panel12.Location = New System.Drawing.Point(419, 55)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(143, 170)
        Me.Panel12.TabIndex = 2
        '
        'LabelP1Item3
        '
        Me.LabelP1Item3.AutoSize = True
        Me.LabelP1Item3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1Item3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1Item3.Location = New System.Drawing.Point(73, 83)
        Me.LabelP1Item3.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP1Item3.Name = "LabelP1Item3"
        Me.LabelP1Item3.Size = New System.Drawing.Size(50, 22)
        Me.LabelP1Item3.TabIndex = 3
        Me.LabelP1Item3.Text = "x0"
        Me.LabelP1Item3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP1item3cz
        '
        Me.ButtonP1item3cz.Enabled = False
        Me.ButtonP1item3cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP1item3cz.Name = "ButtonP1item3cz"
        Me.ButtonP1item3cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item3cz.TabIndex = 2
        Me.ButtonP1item3cz.TabStop = False
        Me.ButtonP1item3cz.Text = "+300 CZ"
        Me.ButtonP1item3cz.UseVisualStyleBackColor = True
        '
        'ButtonP1item3E
        '
        Me.ButtonP1item3E.Enabled = False
        Me.ButtonP1item3E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP1item3E.Name = "ButtonP1item3E"
        Me.ButtonP1item3E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item3E.TabIndex = 1
        Me.ButtonP1item3E.TabStop = False
        Me.ButtonP1item3E.Text = "+0.30 EURYPOM"
        Me.ButtonP1item3E.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.Flask9
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel11.Controls.Add(Me.LabelP1Item2)
        Me.Panel11.Controls.Add(Me.ButtonP1item2cz)
        Me.Panel11.Controls.Add(Me.ButtonP1item2E)
        Me.Panel11.Controls.Add(Me.PictureBox10)
        Me.Panel11.Location = New System.Drawing.Point(238, 55)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(143, 170)
        Me.Panel11.TabIndex = 1
        '
        'LabelP1Item2
        '
        Me.LabelP1Item2.AutoSize = True
        Me.LabelP1Item2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1Item2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1Item2.Location = New System.Drawing.Point(73, 83)
        Me.LabelP1Item2.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP1Item2.Name = "LabelP1Item2"
        Me.LabelP1Item2.Size = New System.Drawing.Size(50, 22)
        Me.LabelP1Item2.TabIndex = 3
        Me.LabelP1Item2.Text = "x0"
        Me.LabelP1Item2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP1item2cz
        '
        Me.ButtonP1item2cz.Enabled = False
        Me.ButtonP1item2cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP1item2cz.Name = "ButtonP1item2cz"
        Me.ButtonP1item2cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item2cz.TabIndex = 2
        Me.ButtonP1item2cz.TabStop = False
        Me.ButtonP1item2cz.Text = "+200 CZ"
        Me.ButtonP1item2cz.UseVisualStyleBackColor = True
        '
        'ButtonP1item2E
        '
        Me.ButtonP1item2E.Enabled = False
        Me.ButtonP1item2E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP1item2E.Name = "ButtonP1item2E"
        Me.ButtonP1item2E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item2E.TabIndex = 1
        Me.ButtonP1item2E.TabStop = False
        Me.ButtonP1item2E.Text = "+0.20 EURYPOM"
        Me.ButtonP1item2E.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.Flask6
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel10.Controls.Add(Me.LabelP1Item1)
        Me.Panel10.Controls.Add(Me.ButtonP1item1cz)
        Me.Panel10.Controls.Add(Me.ButtonP1item1E)
        Me.Panel10.Controls.Add(Me.PictureBox9)
        Me.Panel10.Location = New System.Drawing.Point(58, 55)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(143, 170)
        Me.Panel10.TabIndex = 0
        '
        'LabelP1Item1
        '
        Me.LabelP1Item1.AutoSize = True
        Me.LabelP1Item1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP1Item1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1Item1.Location = New System.Drawing.Point(73, 83)
        Me.LabelP1Item1.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP1Item1.Name = "LabelP1Item1"
        Me.LabelP1Item1.Size = New System.Drawing.Size(50, 22)
        Me.LabelP1Item1.TabIndex = 3
        Me.LabelP1Item1.Text = "x0"
        Me.LabelP1Item1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP1item1cz
        '
        Me.ButtonP1item1cz.Enabled = False
        Me.ButtonP1item1cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP1item1cz.Name = "ButtonP1item1cz"
        Me.ButtonP1item1cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item1cz.TabIndex = 2
        Me.ButtonP1item1cz.TabStop = False
        Me.ButtonP1item1cz.Text = "+100 CZ"
        Me.ButtonP1item1cz.UseVisualStyleBackColor = True
        '
        'ButtonP1item1E
        '
        Me.ButtonP1item1E.Enabled = False
        Me.ButtonP1item1E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP1item1E.Name = "ButtonP1item1E"
        Me.ButtonP1item1E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP1item1E.TabIndex = 1
        Me.ButtonP1item1E.TabStop = False
        Me.ButtonP1item1E.Text = "+0.10 EURYPOM"
        Me.ButtonP1item1E.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.Flask
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'PanelP2
        '
        Me.PanelP2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelP2.Controls.Add(Me.Panel17)
        Me.PanelP2.Controls.Add(Me.Panel16)
        Me.PanelP2.Controls.Add(Me.Panel18)
        Me.PanelP2.Controls.Add(Me.Panel19)
        Me.PanelP2.Controls.Add(Me.Panel20)
        Me.PanelP2.Controls.Add(Me.Panel21)
        Me.PanelP2.Location = New System.Drawing.Point(49, 118)
        Me.PanelP2.Name = "PanelP2"
        Me.PanelP2.Size = New System.Drawing.Size(1163, 281)
        Me.PanelP2.TabIndex = 5
        Me.PanelP2.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel17.Controls.Add(Me.LabelP2Item5)
        Me.Panel17.Controls.Add(Me.ButtonP2item5cz)
        Me.Panel17.Controls.Add(Me.ButtonP2item5E)
        Me.Panel17.Controls.Add(Me.PictureBox17)
        Me.Panel17.Location = New System.Drawing.Point(782, 55)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(143, 170)
        Me.Panel17.TabIndex = 10
        '
        'LabelP2Item5
        '
        Me.LabelP2Item5.AutoSize = True
        Me.LabelP2Item5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP2Item5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2Item5.Location = New System.Drawing.Point(73, 83)
        Me.LabelP2Item5.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP2Item5.Name = "LabelP2Item5"
        Me.LabelP2Item5.Size = New System.Drawing.Size(50, 22)
        Me.LabelP2Item5.TabIndex = 3
        Me.LabelP2Item5.Text = "x0"
        Me.LabelP2Item5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP2item5cz
        '
        Me.ButtonP2item5cz.Enabled = False
        Me.ButtonP2item5cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP2item5cz.Name = "ButtonP2item5cz"
        Me.ButtonP2item5cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item5cz.TabIndex = 2
        Me.ButtonP2item5cz.TabStop = False
        Me.ButtonP2item5cz.Text = "+5000 CZ"
        Me.ButtonP2item5cz.UseVisualStyleBackColor = True
        '
        'ButtonP2item5E
        '
        Me.ButtonP2item5E.Enabled = False
        Me.ButtonP2item5E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP2item5E.Name = "ButtonP2item5E"
        Me.ButtonP2item5E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item5E.TabIndex = 1
        Me.ButtonP2item5E.TabStop = False
        Me.ButtonP2item5E.Text = "+5.00 EURYPOM"
        Me.ButtonP2item5E.UseVisualStyleBackColor = True
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.urfire
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel16.Controls.Add(Me.LabelP2Item6)
        Me.Panel16.Controls.Add(Me.ButtonP2item6E)
        Me.Panel16.Controls.Add(Me.ButtonP2item6cz)
        Me.Panel16.Controls.Add(Me.PictureBox16)
        Me.Panel16.Location = New System.Drawing.Point(963, 55)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(143, 170)
        Me.Panel16.TabIndex = 11
        '
        'LabelP2Item6
        '
        Me.LabelP2Item6.AutoSize = True
        Me.LabelP2Item6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP2Item6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2Item6.Location = New System.Drawing.Point(73, 83)
        Me.LabelP2Item6.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP2Item6.Name = "LabelP2Item6"
        Me.LabelP2Item6.Size = New System.Drawing.Size(50, 22)
        Me.LabelP2Item6.TabIndex = 3
        Me.LabelP2Item6.Text = "x0"
        Me.LabelP2Item6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP2item6E
        '
        Me.ButtonP2item6E.Enabled = False
        Me.ButtonP2item6E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP2item6E.Name = "ButtonP2item6E"
        Me.ButtonP2item6E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item6E.TabIndex = 1
        Me.ButtonP2item6E.TabStop = False
        Me.ButtonP2item6E.Text = "+6.00 EURYPOM"
        Me.ButtonP2item6E.UseVisualStyleBackColor = True
        '
        'ButtonP2item6cz
        '
        Me.ButtonP2item6cz.Enabled = False
        Me.ButtonP2item6cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP2item6cz.Name = "ButtonP2item6cz"
        Me.ButtonP2item6cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item6cz.TabIndex = 2
        Me.ButtonP2item6cz.TabStop = False
        Me.ButtonP2item6cz.Text = "+6000 CZ"
        Me.ButtonP2item6cz.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.Goldkarren12
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox16.TabIndex = 0
        Me.PictureBox16.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel18.Controls.Add(Me.LabelP2Item4)
        Me.Panel18.Controls.Add(Me.ButtonP2item4cz)
        Me.Panel18.Controls.Add(Me.ButtonP2item4E)
        Me.Panel18.Controls.Add(Me.PictureBox18)
        Me.Panel18.Location = New System.Drawing.Point(602, 55)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(143, 170)
        Me.Panel18.TabIndex = 9
        '
        'LabelP2Item4
        '
        Me.LabelP2Item4.AutoSize = True
        Me.LabelP2Item4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP2Item4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2Item4.Location = New System.Drawing.Point(73, 83)
        Me.LabelP2Item4.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP2Item4.Name = "LabelP2Item4"
        Me.LabelP2Item4.Size = New System.Drawing.Size(50, 22)
        Me.LabelP2Item4.TabIndex = 3
        Me.LabelP2Item4.Text = "x0"
        Me.LabelP2Item4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP2item4cz
        '
        Me.ButtonP2item4cz.Enabled = False
        Me.ButtonP2item4cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP2item4cz.Name = "ButtonP2item4cz"
        Me.ButtonP2item4cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item4cz.TabIndex = 2
        Me.ButtonP2item4cz.TabStop = False
        Me.ButtonP2item4cz.Text = "+4000 CZ"
        Me.ButtonP2item4cz.UseVisualStyleBackColor = True
        '
        'ButtonP2item4E
        '
        Me.ButtonP2item4E.Enabled = False
        Me.ButtonP2item4E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP2item4E.Name = "ButtonP2item4E"
        Me.ButtonP2item4E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item4E.TabIndex = 1
        Me.ButtonP2item4E.TabStop = False
        Me.ButtonP2item4E.Text = "+4.00 EURYPOM"
        Me.ButtonP2item4E.UseVisualStyleBackColor = True
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.urquell
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel19.Controls.Add(Me.LabelP2Item3)
        Me.Panel19.Controls.Add(Me.ButtonP2item3cz)
        Me.Panel19.Controls.Add(Me.ButtonP2item3E)
        Me.Panel19.Controls.Add(Me.PictureBox19)
        Me.Panel19.Location = New System.Drawing.Point(419, 55)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(143, 170)
        Me.Panel19.TabIndex = 8
        '
        'LabelP2Item3
        '
        Me.LabelP2Item3.AutoSize = True
        Me.LabelP2Item3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP2Item3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2Item3.Location = New System.Drawing.Point(73, 83)
        Me.LabelP2Item3.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP2Item3.Name = "LabelP2Item3"
        Me.LabelP2Item3.Size = New System.Drawing.Size(50, 22)
        Me.LabelP2Item3.TabIndex = 3
        Me.LabelP2Item3.Text = "x0"
        Me.LabelP2Item3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP2item3cz
        '
        Me.ButtonP2item3cz.Enabled = False
        Me.ButtonP2item3cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP2item3cz.Name = "ButtonP2item3cz"
        Me.ButtonP2item3cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item3cz.TabIndex = 2
        Me.ButtonP2item3cz.TabStop = False
        Me.ButtonP2item3cz.Text = "+3000 CZ"
        Me.ButtonP2item3cz.UseVisualStyleBackColor = True
        '
        'ButtonP2item3E
        '
        Me.ButtonP2item3E.Enabled = False
        Me.ButtonP2item3E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP2item3E.Name = "ButtonP2item3E"
        Me.ButtonP2item3E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item3E.TabIndex = 1
        Me.ButtonP2item3E.TabStop = False
        Me.ButtonP2item3E.Text = "+3.00 EURYPOM"
        Me.ButtonP2item3E.UseVisualStyleBackColor = True
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.tipiq
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox19.TabIndex = 0
        Me.PictureBox19.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel20.Controls.Add(Me.LabelP2Item2)
        Me.Panel20.Controls.Add(Me.ButtonP2item2cz)
        Me.Panel20.Controls.Add(Me.ButtonP2item2E)
        Me.Panel20.Controls.Add(Me.PictureBox20)
        Me.Panel20.Location = New System.Drawing.Point(238, 55)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(143, 170)
        Me.Panel20.TabIndex = 7
        '
        'LabelP2Item2
        '
        Me.LabelP2Item2.AutoSize = True
        Me.LabelP2Item2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP2Item2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2Item2.Location = New System.Drawing.Point(73, 83)
        Me.LabelP2Item2.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP2Item2.Name = "LabelP2Item2"
        Me.LabelP2Item2.Size = New System.Drawing.Size(50, 22)
        Me.LabelP2Item2.TabIndex = 3
        Me.LabelP2Item2.Text = "x0"
        Me.LabelP2Item2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP2item2cz
        '
        Me.ButtonP2item2cz.Enabled = False
        Me.ButtonP2item2cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP2item2cz.Name = "ButtonP2item2cz"
        Me.ButtonP2item2cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item2cz.TabIndex = 2
        Me.ButtonP2item2cz.TabStop = False
        Me.ButtonP2item2cz.Text = "+2000 CZ"
        Me.ButtonP2item2cz.UseVisualStyleBackColor = True
        '
        'ButtonP2item2E
        '
        Me.ButtonP2item2E.Enabled = False
        Me.ButtonP2item2E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP2item2E.Name = "ButtonP2item2E"
        Me.ButtonP2item2E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item2E.TabIndex = 1
        Me.ButtonP2item2E.TabStop = False
        Me.ButtonP2item2E.Text = "+2.00 EURYPOM"
        Me.ButtonP2item2E.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.stone
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox20.TabIndex = 0
        Me.PictureBox20.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel21.Controls.Add(Me.LabelP2Item1)
        Me.Panel21.Controls.Add(Me.ButtonP2item1cz)
        Me.Panel21.Controls.Add(Me.ButtonP2item1E)
        Me.Panel21.Controls.Add(Me.PictureBox21)
        Me.Panel21.Location = New System.Drawing.Point(58, 55)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(143, 170)
        Me.Panel21.TabIndex = 6
        '
        'LabelP2Item1
        '
        Me.LabelP2Item1.AutoSize = True
        Me.LabelP2Item1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelP2Item1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2Item1.Location = New System.Drawing.Point(73, 83)
        Me.LabelP2Item1.MinimumSize = New System.Drawing.Size(50, 2)
        Me.LabelP2Item1.Name = "LabelP2Item1"
        Me.LabelP2Item1.Size = New System.Drawing.Size(50, 22)
        Me.LabelP2Item1.TabIndex = 3
        Me.LabelP2Item1.Text = "x0"
        Me.LabelP2Item1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonP2item1cz
        '
        Me.ButtonP2item1cz.Enabled = False
        Me.ButtonP2item1cz.Location = New System.Drawing.Point(14, 141)
        Me.ButtonP2item1cz.Name = "ButtonP2item1cz"
        Me.ButtonP2item1cz.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item1cz.TabIndex = 2
        Me.ButtonP2item1cz.TabStop = False
        Me.ButtonP2item1cz.Text = "+1000 CZ"
        Me.ButtonP2item1cz.UseVisualStyleBackColor = True
        '
        'ButtonP2item1E
        '
        Me.ButtonP2item1E.Enabled = False
        Me.ButtonP2item1E.Location = New System.Drawing.Point(14, 112)
        Me.ButtonP2item1E.Name = "ButtonP2item1E"
        Me.ButtonP2item1E.Size = New System.Drawing.Size(115, 23)
        Me.ButtonP2item1E.TabIndex = 1
        Me.ButtonP2item1E.TabStop = False
        Me.ButtonP2item1E.Text = "+1.00 EURYPOM"
        Me.ButtonP2item1E.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.hammer
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(21, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(103, 94)
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'PanelSET
        '
        Me.PanelSET.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelSET.Location = New System.Drawing.Point(49, 118)
        Me.PanelSET.Name = "PanelSET"
        Me.PanelSET.Size = New System.Drawing.Size(1163, 281)
        Me.PanelSET.TabIndex = 1
        Me.PanelSET.Visible = False
        '
        'ButtonP2
        '
        Me.ButtonP2.Location = New System.Drawing.Point(223, 77)
        Me.ButtonP2.Name = "ButtonP2"
        Me.ButtonP2.Size = New System.Drawing.Size(75, 47)
        Me.ButtonP2.TabIndex = 3
        Me.ButtonP2.Text = "P2"
        Me.ButtonP2.UseVisualStyleBackColor = True
        '
        'ButtonSET
        '
        Me.ButtonSET.Location = New System.Drawing.Point(362, 77)
        Me.ButtonSET.Name = "ButtonSET"
        Me.ButtonSET.Size = New System.Drawing.Size(75, 47)
        Me.ButtonSET.TabIndex = 4
        Me.ButtonSET.Text = "SET"
        Me.ButtonSET.UseVisualStyleBackColor = True
        '
        'ButtonP1
        '
        Me.ButtonP1.Enabled = False
        Me.ButtonP1.Location = New System.Drawing.Point(89, 77)
        Me.ButtonP1.Name = "ButtonP1"
        Me.ButtonP1.Size = New System.Drawing.Size(75, 47)
        Me.ButtonP1.TabIndex = 2
        Me.ButtonP1.Text = "P1"
        Me.ButtonP1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(40, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 39)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Tansfer Drops"
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(414, 14)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSelect.TabIndex = 8
        Me.ButtonSelect.Text = "SELECT"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        Me.ButtonSelect.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(43, 83)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(891, 10)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'CZTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.PanelQuarz)
        Me.Controls.Add(Me.PanelDrops)
        Me.Controls.Add(Me.PanelTreue)
        Me.Controls.Add(Me.ButtonDrop)
        Me.Controls.Add(Me.ButtonTreue)
        Me.Controls.Add(Me.ButtonQuarz)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Buttonevent)
        Me.Name = "CZTransfer"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.PanelQuarz.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTreue.ResumeLayout(False)
        Me.PanelTreue.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDrops.ResumeLayout(False)
        Me.PanelDrops.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelP1.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelP2.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
