<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BANK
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelMACHT = New System.Windows.Forms.Panel
        Me.ButtonCZM2 = New System.Windows.Forms.Button
        Me.ButtonME2 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Labelmacht2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonCZM = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelEND = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelMacht = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonME = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonMACHT = New System.Windows.Forms.Button
        Me.ButtonCSPORT = New System.Windows.Forms.Button
        Me.PanelCSPORT = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.ButtonCS5VKaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS5Kaufen100 = New System.Windows.Forms.Button
        Me.ButtonCS5Kaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS5Kaufen1 = New System.Windows.Forms.Button
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.LabelBankCS5 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.ButtonCS4VKaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS4Kaufen100 = New System.Windows.Forms.Button
        Me.ButtonCS4Kaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS4Kaufen1 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.LabelBankCS4 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.ButtonCS3VKaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS3Kaufen100 = New System.Windows.Forms.Button
        Me.ButtonCS3Kaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS3Kaufen1 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.LabelBankCS3 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ButtonCS2VKaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS2Kaufen100 = New System.Windows.Forms.Button
        Me.ButtonCS2Kaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS2Kaufen1 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.LabelBankCS2 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ButtonCS1VKaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS1Kaufen100 = New System.Windows.Forms.Button
        Me.ButtonCS1Kaufen10 = New System.Windows.Forms.Button
        Me.ButtonCS1Kaufen1 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.LabelBankCS1 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.ButtonBIGSELL = New System.Windows.Forms.Button
        Me.PanelBigSell = New System.Windows.Forms.Panel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Buttonbigsell3 = New System.Windows.Forms.Button
        Me.Buttonbigsell2 = New System.Windows.Forms.Button
        Me.Buttonbigsell1 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Labelbigsell = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelMACHT.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCSPORT.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBigSell.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 73)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "BANK"
        '
        'PanelMACHT
        '
        Me.PanelMACHT.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelMACHT.Controls.Add(Me.ButtonCZM2)
        Me.PanelMACHT.Controls.Add(Me.ButtonME2)
        Me.PanelMACHT.Controls.Add(Me.Panel2)
        Me.PanelMACHT.Controls.Add(Me.ButtonCZM)
        Me.PanelMACHT.Controls.Add(Me.Label8)
        Me.PanelMACHT.Controls.Add(Me.Panel8)
        Me.PanelMACHT.Controls.Add(Me.Panel1)
        Me.PanelMACHT.Controls.Add(Me.ButtonME)
        Me.PanelMACHT.Controls.Add(Me.Label3)
        Me.PanelMACHT.Location = New System.Drawing.Point(39, 173)
        Me.PanelMACHT.Name = "PanelMACHT"
        Me.PanelMACHT.Size = New System.Drawing.Size(1285, 447)
        Me.PanelMACHT.TabIndex = 2
        '
        'ButtonCZM2
        '
        Me.ButtonCZM2.Enabled = False
        Me.ButtonCZM2.Location = New System.Drawing.Point(288, 283)
        Me.ButtonCZM2.Name = "ButtonCZM2"
        Me.ButtonCZM2.Size = New System.Drawing.Size(187, 89)
        Me.ButtonCZM2.TabIndex = 31
        Me.ButtonCZM2.TabStop = False
        Me.ButtonCZM2.Text = "10000 MACHT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 10000 CZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kaufen"
        Me.ButtonCZM2.UseVisualStyleBackColor = True
        '
        'ButtonME2
        '
        Me.ButtonME2.Enabled = False
        Me.ButtonME2.Location = New System.Drawing.Point(293, 143)
        Me.ButtonME2.Name = "ButtonME2"
        Me.ButtonME2.Size = New System.Drawing.Size(167, 43)
        Me.ButtonME2.TabIndex = 30
        Me.ButtonME2.TabStop = False
        Me.ButtonME2.Text = "10000 Macht => 10000 END"
        Me.ButtonME2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Labelmacht2)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(497, 283)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(199, 89)
        Me.Panel2.TabIndex = 29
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "X"
        '
        'Labelmacht2
        '
        Me.Labelmacht2.AutoSize = True
        Me.Labelmacht2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Labelmacht2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelmacht2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmacht2.ForeColor = System.Drawing.Color.HotPink
        Me.Labelmacht2.Location = New System.Drawing.Point(66, 50)
        Me.Labelmacht2.MinimumSize = New System.Drawing.Size(122, 2)
        Me.Labelmacht2.Name = "Labelmacht2"
        Me.Labelmacht2.Size = New System.Drawing.Size(122, 27)
        Me.Labelmacht2.TabIndex = 3
        Me.Labelmacht2.Text = "0"
        Me.Labelmacht2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DeepPink
        Me.Label7.Location = New System.Drawing.Point(40, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 31)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "MACHT"
        '
        'ButtonCZM
        '
        Me.ButtonCZM.Enabled = False
        Me.ButtonCZM.Location = New System.Drawing.Point(80, 283)
        Me.ButtonCZM.Name = "ButtonCZM"
        Me.ButtonCZM.Size = New System.Drawing.Size(187, 89)
        Me.ButtonCZM.TabIndex = 28
        Me.ButtonCZM.TabStop = False
        Me.ButtonCZM.Text = "1000 MACHT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 1000 CZ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kaufen"
        Me.ButtonCZM.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(49, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(249, 31)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Kaufe Macht für CZ"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.LabelEND)
        Me.Panel8.Controls.Add(Me.PictureBox4)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Location = New System.Drawing.Point(474, 97)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(229, 89)
        Me.Panel8.TabIndex = 26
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.LabelMacht)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(80, 97)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(199, 89)
        Me.Panel1.TabIndex = 5
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Might
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(8, 49)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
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
        'LabelMacht
        '
        Me.LabelMacht.AutoSize = True
        Me.LabelMacht.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelMacht.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMacht.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMacht.ForeColor = System.Drawing.Color.HotPink
        Me.LabelMacht.Location = New System.Drawing.Point(66, 50)
        Me.LabelMacht.MinimumSize = New System.Drawing.Size(122, 2)
        Me.LabelMacht.Name = "LabelMacht"
        Me.LabelMacht.Size = New System.Drawing.Size(122, 27)
        Me.LabelMacht.TabIndex = 3
        Me.LabelMacht.Text = "0"
        Me.LabelMacht.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'ButtonME
        '
        Me.ButtonME.Enabled = False
        Me.ButtonME.Location = New System.Drawing.Point(293, 97)
        Me.ButtonME.Name = "ButtonME"
        Me.ButtonME.Size = New System.Drawing.Size(167, 43)
        Me.ButtonME.TabIndex = 2
        Me.ButtonME.TabStop = False
        Me.ButtonME.Text = "1000 Macht => 1000 END"
        Me.ButtonME.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(49, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(347, 31)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Tausche Macht gegen END"
        '
        'ButtonMACHT
        '
        Me.ButtonMACHT.Enabled = False
        Me.ButtonMACHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMACHT.Location = New System.Drawing.Point(85, 134)
        Me.ButtonMACHT.Name = "ButtonMACHT"
        Me.ButtonMACHT.Size = New System.Drawing.Size(111, 47)
        Me.ButtonMACHT.TabIndex = 3
        Me.ButtonMACHT.TabStop = False
        Me.ButtonMACHT.Text = "MACHT"
        Me.ButtonMACHT.UseVisualStyleBackColor = True
        '
        'ButtonCSPORT
        '
        Me.ButtonCSPORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCSPORT.Location = New System.Drawing.Point(226, 134)
        Me.ButtonCSPORT.Name = "ButtonCSPORT"
        Me.ButtonCSPORT.Size = New System.Drawing.Size(111, 47)
        Me.ButtonCSPORT.TabIndex = 4
        Me.ButtonCSPORT.TabStop = False
        Me.ButtonCSPORT.Text = "CS PORT"
        Me.ButtonCSPORT.UseVisualStyleBackColor = True
        '
        'PanelCSPORT
        '
        Me.PanelCSPORT.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCSPORT.Controls.Add(Me.Panel13)
        Me.PanelCSPORT.Controls.Add(Me.Panel11)
        Me.PanelCSPORT.Controls.Add(Me.Panel9)
        Me.PanelCSPORT.Controls.Add(Me.Panel6)
        Me.PanelCSPORT.Controls.Add(Me.Panel4)
        Me.PanelCSPORT.Location = New System.Drawing.Point(39, 173)
        Me.PanelCSPORT.Name = "PanelCSPORT"
        Me.PanelCSPORT.Size = New System.Drawing.Size(1285, 447)
        Me.PanelCSPORT.TabIndex = 5
        Me.PanelCSPORT.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel13.Controls.Add(Me.ButtonCS5VKaufen10)
        Me.Panel13.Controls.Add(Me.ButtonCS5Kaufen100)
        Me.Panel13.Controls.Add(Me.ButtonCS5Kaufen10)
        Me.Panel13.Controls.Add(Me.ButtonCS5Kaufen1)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.PictureBox11)
        Me.Panel13.Location = New System.Drawing.Point(1048, 25)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(200, 401)
        Me.Panel13.TabIndex = 7
        '
        'ButtonCS5VKaufen10
        '
        Me.ButtonCS5VKaufen10.Location = New System.Drawing.Point(31, 337)
        Me.ButtonCS5VKaufen10.Name = "ButtonCS5VKaufen10"
        Me.ButtonCS5VKaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS5VKaufen10.TabIndex = 6
        Me.ButtonCS5VKaufen10.TabStop = False
        Me.ButtonCS5VKaufen10.Text = "10 CS5 Ticket für 1500 CZ Verkaufen"
        Me.ButtonCS5VKaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS5Kaufen100
        '
        Me.ButtonCS5Kaufen100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonCS5Kaufen100.Name = "ButtonCS5Kaufen100"
        Me.ButtonCS5Kaufen100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS5Kaufen100.TabIndex = 5
        Me.ButtonCS5Kaufen100.TabStop = False
        Me.ButtonCS5Kaufen100.Text = "100 CS5 Ticket für 50000 CZ Kaufen"
        Me.ButtonCS5Kaufen100.UseVisualStyleBackColor = True
        '
        'ButtonCS5Kaufen10
        '
        Me.ButtonCS5Kaufen10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonCS5Kaufen10.Name = "ButtonCS5Kaufen10"
        Me.ButtonCS5Kaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS5Kaufen10.TabIndex = 4
        Me.ButtonCS5Kaufen10.TabStop = False
        Me.ButtonCS5Kaufen10.Text = "10 CS5 Ticket für 5000 CZ Kaufen"
        Me.ButtonCS5Kaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS5Kaufen1
        '
        Me.ButtonCS5Kaufen1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonCS5Kaufen1.Name = "ButtonCS5Kaufen1"
        Me.ButtonCS5Kaufen1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS5Kaufen1.TabIndex = 3
        Me.ButtonCS5Kaufen1.TabStop = False
        Me.ButtonCS5Kaufen1.Text = "1 CS5 Ticket für 500 CZ Kaufen"
        Me.ButtonCS5Kaufen1.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel14.Controls.Add(Me.LabelBankCS5)
        Me.Panel14.Location = New System.Drawing.Point(31, 147)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(140, 39)
        Me.Panel14.TabIndex = 2
        '
        'LabelBankCS5
        '
        Me.LabelBankCS5.AutoSize = True
        Me.LabelBankCS5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBankCS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBankCS5.Location = New System.Drawing.Point(8, 7)
        Me.LabelBankCS5.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelBankCS5.Name = "LabelBankCS5"
        Me.LabelBankCS5.Size = New System.Drawing.Size(124, 25)
        Me.LabelBankCS5.TabIndex = 1
        Me.LabelBankCS5.Text = "0"
        Me.LabelBankCS5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.CZCS5
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(31, 23)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(140, 118)
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel11.Controls.Add(Me.ButtonCS4VKaufen10)
        Me.Panel11.Controls.Add(Me.ButtonCS4Kaufen100)
        Me.Panel11.Controls.Add(Me.ButtonCS4Kaufen10)
        Me.Panel11.Controls.Add(Me.ButtonCS4Kaufen1)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.PictureBox10)
        Me.Panel11.Location = New System.Drawing.Point(799, 25)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(200, 401)
        Me.Panel11.TabIndex = 7
        '
        'ButtonCS4VKaufen10
        '
        Me.ButtonCS4VKaufen10.Location = New System.Drawing.Point(31, 337)
        Me.ButtonCS4VKaufen10.Name = "ButtonCS4VKaufen10"
        Me.ButtonCS4VKaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS4VKaufen10.TabIndex = 6
        Me.ButtonCS4VKaufen10.TabStop = False
        Me.ButtonCS4VKaufen10.Text = "10 CS4 Ticket für 1200 CZ Verkaufen"
        Me.ButtonCS4VKaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS4Kaufen100
        '
        Me.ButtonCS4Kaufen100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonCS4Kaufen100.Name = "ButtonCS4Kaufen100"
        Me.ButtonCS4Kaufen100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS4Kaufen100.TabIndex = 5
        Me.ButtonCS4Kaufen100.TabStop = False
        Me.ButtonCS4Kaufen100.Text = "100 CS4 Ticket für 40000 CZ Kaufen"
        Me.ButtonCS4Kaufen100.UseVisualStyleBackColor = True
        '
        'ButtonCS4Kaufen10
        '
        Me.ButtonCS4Kaufen10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonCS4Kaufen10.Name = "ButtonCS4Kaufen10"
        Me.ButtonCS4Kaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS4Kaufen10.TabIndex = 4
        Me.ButtonCS4Kaufen10.TabStop = False
        Me.ButtonCS4Kaufen10.Text = "10 CS4 Ticket für 4000 CZ Kaufen"
        Me.ButtonCS4Kaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS4Kaufen1
        '
        Me.ButtonCS4Kaufen1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonCS4Kaufen1.Name = "ButtonCS4Kaufen1"
        Me.ButtonCS4Kaufen1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS4Kaufen1.TabIndex = 3
        Me.ButtonCS4Kaufen1.TabStop = False
        Me.ButtonCS4Kaufen1.Text = "1 CS4 Ticket für 400 CZ Kaufen"
        Me.ButtonCS4Kaufen1.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel12.Controls.Add(Me.LabelBankCS4)
        Me.Panel12.Location = New System.Drawing.Point(31, 147)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(140, 39)
        Me.Panel12.TabIndex = 2
        '
        'LabelBankCS4
        '
        Me.LabelBankCS4.AutoSize = True
        Me.LabelBankCS4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBankCS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBankCS4.Location = New System.Drawing.Point(8, 7)
        Me.LabelBankCS4.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelBankCS4.Name = "LabelBankCS4"
        Me.LabelBankCS4.Size = New System.Drawing.Size(124, 25)
        Me.LabelBankCS4.TabIndex = 1
        Me.LabelBankCS4.Text = "0"
        Me.LabelBankCS4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.CZCS4
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(31, 23)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(140, 118)
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel9.Controls.Add(Me.ButtonCS3VKaufen10)
        Me.Panel9.Controls.Add(Me.ButtonCS3Kaufen100)
        Me.Panel9.Controls.Add(Me.ButtonCS3Kaufen10)
        Me.Panel9.Controls.Add(Me.ButtonCS3Kaufen1)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.PictureBox9)
        Me.Panel9.Location = New System.Drawing.Point(546, 25)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(200, 401)
        Me.Panel9.TabIndex = 7
        '
        'ButtonCS3VKaufen10
        '
        Me.ButtonCS3VKaufen10.Location = New System.Drawing.Point(31, 337)
        Me.ButtonCS3VKaufen10.Name = "ButtonCS3VKaufen10"
        Me.ButtonCS3VKaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS3VKaufen10.TabIndex = 6
        Me.ButtonCS3VKaufen10.TabStop = False
        Me.ButtonCS3VKaufen10.Text = "10 CS3 Ticket für 900 CZ Verkaufen"
        Me.ButtonCS3VKaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS3Kaufen100
        '
        Me.ButtonCS3Kaufen100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonCS3Kaufen100.Name = "ButtonCS3Kaufen100"
        Me.ButtonCS3Kaufen100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS3Kaufen100.TabIndex = 5
        Me.ButtonCS3Kaufen100.TabStop = False
        Me.ButtonCS3Kaufen100.Text = "100 CS3 Ticket für 30000 CZ Kaufen"
        Me.ButtonCS3Kaufen100.UseVisualStyleBackColor = True
        '
        'ButtonCS3Kaufen10
        '
        Me.ButtonCS3Kaufen10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonCS3Kaufen10.Name = "ButtonCS3Kaufen10"
        Me.ButtonCS3Kaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS3Kaufen10.TabIndex = 4
        Me.ButtonCS3Kaufen10.TabStop = False
        Me.ButtonCS3Kaufen10.Text = "10 CS3 Ticket für 3000 CZ Kaufen"
        Me.ButtonCS3Kaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS3Kaufen1
        '
        Me.ButtonCS3Kaufen1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonCS3Kaufen1.Name = "ButtonCS3Kaufen1"
        Me.ButtonCS3Kaufen1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS3Kaufen1.TabIndex = 3
        Me.ButtonCS3Kaufen1.TabStop = False
        Me.ButtonCS3Kaufen1.Text = "1 CS3 Ticket für 300 CZ Kaufen"
        Me.ButtonCS3Kaufen1.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel10.Controls.Add(Me.LabelBankCS3)
        Me.Panel10.Location = New System.Drawing.Point(31, 147)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(140, 39)
        Me.Panel10.TabIndex = 2
        '
        'LabelBankCS3
        '
        Me.LabelBankCS3.AutoSize = True
        Me.LabelBankCS3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBankCS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBankCS3.Location = New System.Drawing.Point(8, 7)
        Me.LabelBankCS3.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelBankCS3.Name = "LabelBankCS3"
        Me.LabelBankCS3.Size = New System.Drawing.Size(124, 25)
        Me.LabelBankCS3.TabIndex = 1
        Me.LabelBankCS3.Text = "0"
        Me.LabelBankCS3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.CZCS3
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(31, 23)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(140, 118)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.Controls.Add(Me.ButtonCS2VKaufen10)
        Me.Panel6.Controls.Add(Me.ButtonCS2Kaufen100)
        Me.Panel6.Controls.Add(Me.ButtonCS2Kaufen10)
        Me.Panel6.Controls.Add(Me.ButtonCS2Kaufen1)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.PictureBox8)
        Me.Panel6.Location = New System.Drawing.Point(289, 25)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(200, 401)
        Me.Panel6.TabIndex = 1
        '
        'ButtonCS2VKaufen10
        '
        Me.ButtonCS2VKaufen10.Location = New System.Drawing.Point(31, 337)
        Me.ButtonCS2VKaufen10.Name = "ButtonCS2VKaufen10"
        Me.ButtonCS2VKaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS2VKaufen10.TabIndex = 6
        Me.ButtonCS2VKaufen10.TabStop = False
        Me.ButtonCS2VKaufen10.Text = "10 CS2 Ticket für 600 CZ Verkaufen"
        Me.ButtonCS2VKaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS2Kaufen100
        '
        Me.ButtonCS2Kaufen100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonCS2Kaufen100.Name = "ButtonCS2Kaufen100"
        Me.ButtonCS2Kaufen100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS2Kaufen100.TabIndex = 5
        Me.ButtonCS2Kaufen100.TabStop = False
        Me.ButtonCS2Kaufen100.Text = "100 CS2 Ticket für 20000 CZ Kaufen"
        Me.ButtonCS2Kaufen100.UseVisualStyleBackColor = True
        '
        'ButtonCS2Kaufen10
        '
        Me.ButtonCS2Kaufen10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonCS2Kaufen10.Name = "ButtonCS2Kaufen10"
        Me.ButtonCS2Kaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS2Kaufen10.TabIndex = 4
        Me.ButtonCS2Kaufen10.TabStop = False
        Me.ButtonCS2Kaufen10.Text = "10 CS2 Ticket für 2000 CZ Kaufen"
        Me.ButtonCS2Kaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS2Kaufen1
        '
        Me.ButtonCS2Kaufen1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonCS2Kaufen1.Name = "ButtonCS2Kaufen1"
        Me.ButtonCS2Kaufen1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS2Kaufen1.TabIndex = 3
        Me.ButtonCS2Kaufen1.TabStop = False
        Me.ButtonCS2Kaufen1.Text = "1 CS2 Ticket für 200 CZ Kaufen"
        Me.ButtonCS2Kaufen1.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel7.Controls.Add(Me.LabelBankCS2)
        Me.Panel7.Location = New System.Drawing.Point(31, 147)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(140, 39)
        Me.Panel7.TabIndex = 2
        '
        'LabelBankCS2
        '
        Me.LabelBankCS2.AutoSize = True
        Me.LabelBankCS2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBankCS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBankCS2.Location = New System.Drawing.Point(8, 7)
        Me.LabelBankCS2.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelBankCS2.Name = "LabelBankCS2"
        Me.LabelBankCS2.Size = New System.Drawing.Size(124, 25)
        Me.LabelBankCS2.TabIndex = 1
        Me.LabelBankCS2.Text = "0"
        Me.LabelBankCS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.CZCS2
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(31, 23)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(140, 118)
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Controls.Add(Me.ButtonCS1VKaufen10)
        Me.Panel4.Controls.Add(Me.ButtonCS1Kaufen100)
        Me.Panel4.Controls.Add(Me.ButtonCS1Kaufen10)
        Me.Panel4.Controls.Add(Me.ButtonCS1Kaufen1)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.PictureBox7)
        Me.Panel4.Location = New System.Drawing.Point(33, 25)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 401)
        Me.Panel4.TabIndex = 0
        '
        'ButtonCS1VKaufen10
        '
        Me.ButtonCS1VKaufen10.Location = New System.Drawing.Point(31, 337)
        Me.ButtonCS1VKaufen10.Name = "ButtonCS1VKaufen10"
        Me.ButtonCS1VKaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS1VKaufen10.TabIndex = 6
        Me.ButtonCS1VKaufen10.TabStop = False
        Me.ButtonCS1VKaufen10.Text = "10 CS1 Ticket für 300 CZ Verkaufen"
        Me.ButtonCS1VKaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS1Kaufen100
        '
        Me.ButtonCS1Kaufen100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonCS1Kaufen100.Name = "ButtonCS1Kaufen100"
        Me.ButtonCS1Kaufen100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS1Kaufen100.TabIndex = 5
        Me.ButtonCS1Kaufen100.TabStop = False
        Me.ButtonCS1Kaufen100.Text = "100 CS1 Ticket für 10000 CZ Kaufen"
        Me.ButtonCS1Kaufen100.UseVisualStyleBackColor = True
        '
        'ButtonCS1Kaufen10
        '
        Me.ButtonCS1Kaufen10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonCS1Kaufen10.Name = "ButtonCS1Kaufen10"
        Me.ButtonCS1Kaufen10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS1Kaufen10.TabIndex = 4
        Me.ButtonCS1Kaufen10.TabStop = False
        Me.ButtonCS1Kaufen10.Text = "10 CS1 Ticket für 1000 CZ Kaufen"
        Me.ButtonCS1Kaufen10.UseVisualStyleBackColor = True
        '
        'ButtonCS1Kaufen1
        '
        Me.ButtonCS1Kaufen1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonCS1Kaufen1.Name = "ButtonCS1Kaufen1"
        Me.ButtonCS1Kaufen1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonCS1Kaufen1.TabIndex = 3
        Me.ButtonCS1Kaufen1.TabStop = False
        Me.ButtonCS1Kaufen1.Text = "1 CS1 Ticket für 100 CZ Kaufen"
        Me.ButtonCS1Kaufen1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel5.Controls.Add(Me.LabelBankCS1)
        Me.Panel5.Location = New System.Drawing.Point(31, 147)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(140, 39)
        Me.Panel5.TabIndex = 2
        '
        'LabelBankCS1
        '
        Me.LabelBankCS1.AutoSize = True
        Me.LabelBankCS1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelBankCS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBankCS1.Location = New System.Drawing.Point(8, 7)
        Me.LabelBankCS1.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelBankCS1.Name = "LabelBankCS1"
        Me.LabelBankCS1.Size = New System.Drawing.Size(124, 25)
        Me.LabelBankCS1.TabIndex = 1
        Me.LabelBankCS1.Text = "0"
        Me.LabelBankCS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.CZCS1
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(31, 23)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(140, 118)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'ButtonBIGSELL
        '
        Me.ButtonBIGSELL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBIGSELL.Location = New System.Drawing.Point(366, 134)
        Me.ButtonBIGSELL.Name = "ButtonBIGSELL"
        Me.ButtonBIGSELL.Size = New System.Drawing.Size(111, 47)
        Me.ButtonBIGSELL.TabIndex = 6
        Me.ButtonBIGSELL.TabStop = False
        Me.ButtonBIGSELL.Text = "BIG SELL"
        Me.ButtonBIGSELL.UseVisualStyleBackColor = True
        '
        'PanelBigSell
        '
        Me.PanelBigSell.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelBigSell.Controls.Add(Me.PictureBox6)
        Me.PanelBigSell.Controls.Add(Me.Label13)
        Me.PanelBigSell.Controls.Add(Me.Label12)
        Me.PanelBigSell.Controls.Add(Me.Buttonbigsell3)
        Me.PanelBigSell.Controls.Add(Me.Buttonbigsell2)
        Me.PanelBigSell.Controls.Add(Me.Buttonbigsell1)
        Me.PanelBigSell.Controls.Add(Me.Panel3)
        Me.PanelBigSell.Controls.Add(Me.Label9)
        Me.PanelBigSell.Controls.Add(Me.Label6)
        Me.PanelBigSell.Controls.Add(Me.PictureBox5)
        Me.PanelBigSell.Location = New System.Drawing.Point(39, 173)
        Me.PanelBigSell.Name = "PanelBigSell"
        Me.PanelBigSell.Size = New System.Drawing.Size(1285, 447)
        Me.PanelBigSell.TabIndex = 7
        Me.PanelBigSell.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox6.Location = New System.Drawing.Point(55, 98)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(1176, 4)
        Me.PictureBox6.TabIndex = 13
        Me.PictureBox6.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.PaleGreen
        Me.Label13.Location = New System.Drawing.Point(883, 226)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 25)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "20% Bonus"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.PaleGreen
        Me.Label12.Location = New System.Drawing.Point(698, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 25)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "10% Bonus"
        '
        'Buttonbigsell3
        '
        Me.Buttonbigsell3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonbigsell3.Location = New System.Drawing.Point(869, 260)
        Me.Buttonbigsell3.Name = "Buttonbigsell3"
        Me.Buttonbigsell3.Size = New System.Drawing.Size(163, 124)
        Me.Buttonbigsell3.TabIndex = 10
        Me.Buttonbigsell3.TabStop = False
        Me.Buttonbigsell3.Text = "100000 BIGSELL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 30000 CZ Kaufen"
        Me.Buttonbigsell3.UseVisualStyleBackColor = True
        '
        'Buttonbigsell2
        '
        Me.Buttonbigsell2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonbigsell2.Location = New System.Drawing.Point(681, 260)
        Me.Buttonbigsell2.Name = "Buttonbigsell2"
        Me.Buttonbigsell2.Size = New System.Drawing.Size(163, 124)
        Me.Buttonbigsell2.TabIndex = 9
        Me.Buttonbigsell2.TabStop = False
        Me.Buttonbigsell2.Text = "10000 BIGSELL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 3200 CZ Kaufen"
        Me.Buttonbigsell2.UseVisualStyleBackColor = True
        '
        'Buttonbigsell1
        '
        Me.Buttonbigsell1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonbigsell1.Location = New System.Drawing.Point(493, 260)
        Me.Buttonbigsell1.Name = "Buttonbigsell1"
        Me.Buttonbigsell1.Size = New System.Drawing.Size(163, 124)
        Me.Buttonbigsell1.TabIndex = 8
        Me.Buttonbigsell1.TabStop = False
        Me.Buttonbigsell1.Text = "1000 BIGSELL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 350 CZ Kaufen"
        Me.Buttonbigsell1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.Controls.Add(Me.Labelbigsell)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Location = New System.Drawing.Point(272, 354)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(180, 41)
        Me.Panel3.TabIndex = 7
        '
        'Labelbigsell
        '
        Me.Labelbigsell.AutoSize = True
        Me.Labelbigsell.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Labelbigsell.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelbigsell.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelbigsell.Location = New System.Drawing.Point(29, 3)
        Me.Labelbigsell.MinimumSize = New System.Drawing.Size(147, 2)
        Me.Labelbigsell.Name = "Labelbigsell"
        Me.Labelbigsell.Size = New System.Drawing.Size(147, 35)
        Me.Labelbigsell.TabIndex = 1
        Me.Labelbigsell.Text = "0"
        Me.Labelbigsell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "X"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(466, 166)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(274, 39)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "BigSeller Kaufen"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(326, 73)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "BIG SELL"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.BS
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(272, 170)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(180, 180)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(39, 94)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1285, 6)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'BANK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.PanelCSPORT)
        Me.Controls.Add(Me.PanelMACHT)
        Me.Controls.Add(Me.PanelBigSell)
        Me.Controls.Add(Me.ButtonBIGSELL)
        Me.Controls.Add(Me.ButtonCSPORT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonMACHT)
        Me.Name = "BANK"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.PanelMACHT.ResumeLayout(False)
        Me.PanelMACHT.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCSPORT.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBigSell.ResumeLayout(False)
        Me.PanelBigSell.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelMACHT As System.Windows.Forms.Panel
    Friend WithEvents ButtonMACHT As System.Windows.Forms.Button
    Friend WithEvents ButtonCSPORT As System.Windows.Forms.Button
    Friend WithEvents PanelCSPORT As System.Windows.Forms.Panel
    Friend WithEvents ButtonBIGSELL As System.Windows.Forms.Button
    Friend WithEvents PanelBigSell As System.Windows.Forms.Panel
    Friend WithEvents LabelMacht As System.Windows.Forms.Label
    Friend WithEvents ButtonME As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelEND As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Labelmacht2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonCZM As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Labelbigsell As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Buttonbigsell3 As System.Windows.Forms.Button
    Friend WithEvents Buttonbigsell2 As System.Windows.Forms.Button
    Friend WithEvents Buttonbigsell1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCS5VKaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS5Kaufen100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS5Kaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS5Kaufen1 As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents LabelBankCS5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCS4VKaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS4Kaufen100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS4Kaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS4Kaufen1 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents LabelBankCS4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCS3VKaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS3Kaufen100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS3Kaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS3Kaufen1 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents LabelBankCS3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCS2VKaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS2Kaufen100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS2Kaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS2Kaufen1 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LabelBankCS2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCS1VKaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS1Kaufen100 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS1Kaufen10 As System.Windows.Forms.Button
    Friend WithEvents ButtonCS1Kaufen1 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LabelBankCS1 As System.Windows.Forms.Label
    Friend WithEvents ButtonME2 As System.Windows.Forms.Button
    Friend WithEvents ButtonCZM2 As System.Windows.Forms.Button

End Class
