<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SHOP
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
        Me.ButtonGAME = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelJOKER = New System.Windows.Forms.Panel
        Me.PanelJokerSt5 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonJokerSt5p10V = New System.Windows.Forms.Button
        Me.ButtonJokerSt5p100 = New System.Windows.Forms.Button
        Me.ButtonJokerSt5p10 = New System.Windows.Forms.Button
        Me.ButtonJokerSt5p1 = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.LabelSHOPJST5 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PanelJokerSt4 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonJokerSt4p10V = New System.Windows.Forms.Button
        Me.ButtonJokerSt4p100 = New System.Windows.Forms.Button
        Me.ButtonJokerSt4p10 = New System.Windows.Forms.Button
        Me.ButtonJokerSt4p1 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.LabelSHOPJST4 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PanelJokerSt3 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonJokerSt3p10V = New System.Windows.Forms.Button
        Me.ButtonJokerSt3p100 = New System.Windows.Forms.Button
        Me.ButtonJokerSt3p10 = New System.Windows.Forms.Button
        Me.ButtonJokerSt3p1 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.LabelSHOPJST3 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PanelJokerSt2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonJokerSt2p10V = New System.Windows.Forms.Button
        Me.ButtonJokerSt2p100 = New System.Windows.Forms.Button
        Me.ButtonJokerSt2p10 = New System.Windows.Forms.Button
        Me.ButtonJokerSt2p1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelSHOPJST2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PanelJokerSt1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonJokerSt1p10V = New System.Windows.Forms.Button
        Me.ButtonJokerSt1p100 = New System.Windows.Forms.Button
        Me.ButtonJokerSt1p10 = New System.Windows.Forms.Button
        Me.ButtonJokerSt1p1 = New System.Windows.Forms.Button
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.LabelSHOPJST1 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.ButtonJoker = New System.Windows.Forms.Button
        Me.PanelGame = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButtongameOPZXT10V = New System.Windows.Forms.Button
        Me.ButtongameOPZXT100 = New System.Windows.Forms.Button
        Me.ButtongameOPZXT10 = New System.Windows.Forms.Button
        Me.ButtongameOPZXT1 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.LabelgameOPZXT = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelJOKER.SuspendLayout()
        Me.PanelJokerSt5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelJokerSt4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelJokerSt3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelJokerSt2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelJokerSt1.SuspendLayout()
        Me.Panel25.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGame.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonGAME
        '
        Me.ButtonGAME.Enabled = False
        Me.ButtonGAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGAME.Location = New System.Drawing.Point(85, 134)
        Me.ButtonGAME.Name = "ButtonGAME"
        Me.ButtonGAME.Size = New System.Drawing.Size(111, 47)
        Me.ButtonGAME.TabIndex = 11
        Me.ButtonGAME.TabStop = False
        Me.ButtonGAME.Text = "GAME"
        Me.ButtonGAME.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(39, 94)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1285, 6)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 73)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "SHOP"
        '
        'PanelJOKER
        '
        Me.PanelJOKER.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelJOKER.Controls.Add(Me.PanelJokerSt5)
        Me.PanelJOKER.Controls.Add(Me.PanelJokerSt4)
        Me.PanelJOKER.Controls.Add(Me.PanelJokerSt3)
        Me.PanelJOKER.Controls.Add(Me.PanelJokerSt2)
        Me.PanelJOKER.Controls.Add(Me.PanelJokerSt1)
        Me.PanelJOKER.Location = New System.Drawing.Point(39, 173)
        Me.PanelJOKER.Name = "PanelJOKER"
        Me.PanelJOKER.Size = New System.Drawing.Size(1285, 447)
        Me.PanelJOKER.TabIndex = 14
        Me.PanelJOKER.Visible = False
        '
        'PanelJokerSt5
        '
        Me.PanelJokerSt5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelJokerSt5.Controls.Add(Me.Label9)
        Me.PanelJokerSt5.Controls.Add(Me.ButtonJokerSt5p10V)
        Me.PanelJokerSt5.Controls.Add(Me.ButtonJokerSt5p100)
        Me.PanelJokerSt5.Controls.Add(Me.ButtonJokerSt5p10)
        Me.PanelJokerSt5.Controls.Add(Me.ButtonJokerSt5p1)
        Me.PanelJokerSt5.Controls.Add(Me.Panel8)
        Me.PanelJokerSt5.Controls.Add(Me.PictureBox5)
        Me.PanelJokerSt5.Location = New System.Drawing.Point(1048, 25)
        Me.PanelJokerSt5.Name = "PanelJokerSt5"
        Me.PanelJokerSt5.Size = New System.Drawing.Size(200, 401)
        Me.PanelJokerSt5.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(53, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 33)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Stufe 5"
        '
        'ButtonJokerSt5p10V
        '
        Me.ButtonJokerSt5p10V.Enabled = False
        Me.ButtonJokerSt5p10V.Location = New System.Drawing.Point(31, 337)
        Me.ButtonJokerSt5p10V.Name = "ButtonJokerSt5p10V"
        Me.ButtonJokerSt5p10V.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt5p10V.TabIndex = 6
        Me.ButtonJokerSt5p10V.TabStop = False
        Me.ButtonJokerSt5p10V.Text = "10 Joker Stufe 5 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7500 CZ Verkaufen"
        Me.ButtonJokerSt5p10V.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt5p100
        '
        Me.ButtonJokerSt5p100.Enabled = False
        Me.ButtonJokerSt5p100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonJokerSt5p100.Name = "ButtonJokerSt5p100"
        Me.ButtonJokerSt5p100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt5p100.TabIndex = 5
        Me.ButtonJokerSt5p100.TabStop = False
        Me.ButtonJokerSt5p100.Text = "100 Joker Stufe 5 für 250000 CZ Kaufen"
        Me.ButtonJokerSt5p100.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt5p10
        '
        Me.ButtonJokerSt5p10.Enabled = False
        Me.ButtonJokerSt5p10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonJokerSt5p10.Name = "ButtonJokerSt5p10"
        Me.ButtonJokerSt5p10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt5p10.TabIndex = 4
        Me.ButtonJokerSt5p10.TabStop = False
        Me.ButtonJokerSt5p10.Text = "10 Joker Stufe 5 für 25000 CZ Kaufen"
        Me.ButtonJokerSt5p10.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt5p1
        '
        Me.ButtonJokerSt5p1.Enabled = False
        Me.ButtonJokerSt5p1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonJokerSt5p1.Name = "ButtonJokerSt5p1"
        Me.ButtonJokerSt5p1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt5p1.TabIndex = 3
        Me.ButtonJokerSt5p1.TabStop = False
        Me.ButtonJokerSt5p1.Text = "1 Joker Stufe 5 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2500 CZ Kaufen"
        Me.ButtonJokerSt5p1.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel8.Controls.Add(Me.LabelSHOPJST5)
        Me.Panel8.Location = New System.Drawing.Point(31, 147)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(140, 39)
        Me.Panel8.TabIndex = 2
        '
        'LabelSHOPJST5
        '
        Me.LabelSHOPJST5.AutoSize = True
        Me.LabelSHOPJST5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelSHOPJST5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSHOPJST5.Location = New System.Drawing.Point(8, 7)
        Me.LabelSHOPJST5.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelSHOPJST5.Name = "LabelSHOPJST5"
        Me.LabelSHOPJST5.Size = New System.Drawing.Size(124, 25)
        Me.LabelSHOPJST5.TabIndex = 1
        Me.LabelSHOPJST5.Text = "0"
        Me.LabelSHOPJST5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.AH1yellow
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(69, 62)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(65, 74)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'PanelJokerSt4
        '
        Me.PanelJokerSt4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelJokerSt4.Controls.Add(Me.Label7)
        Me.PanelJokerSt4.Controls.Add(Me.ButtonJokerSt4p10V)
        Me.PanelJokerSt4.Controls.Add(Me.ButtonJokerSt4p100)
        Me.PanelJokerSt4.Controls.Add(Me.ButtonJokerSt4p10)
        Me.PanelJokerSt4.Controls.Add(Me.ButtonJokerSt4p1)
        Me.PanelJokerSt4.Controls.Add(Me.Panel6)
        Me.PanelJokerSt4.Controls.Add(Me.PictureBox4)
        Me.PanelJokerSt4.Location = New System.Drawing.Point(799, 25)
        Me.PanelJokerSt4.Name = "PanelJokerSt4"
        Me.PanelJokerSt4.Size = New System.Drawing.Size(200, 401)
        Me.PanelJokerSt4.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 33)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Stufe 4"
        '
        'ButtonJokerSt4p10V
        '
        Me.ButtonJokerSt4p10V.Enabled = False
        Me.ButtonJokerSt4p10V.Location = New System.Drawing.Point(31, 337)
        Me.ButtonJokerSt4p10V.Name = "ButtonJokerSt4p10V"
        Me.ButtonJokerSt4p10V.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt4p10V.TabIndex = 6
        Me.ButtonJokerSt4p10V.TabStop = False
        Me.ButtonJokerSt4p10V.Text = "10 Joker Stufe 4 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6000 CZ Verkaufen"
        Me.ButtonJokerSt4p10V.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt4p100
        '
        Me.ButtonJokerSt4p100.Enabled = False
        Me.ButtonJokerSt4p100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonJokerSt4p100.Name = "ButtonJokerSt4p100"
        Me.ButtonJokerSt4p100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt4p100.TabIndex = 5
        Me.ButtonJokerSt4p100.TabStop = False
        Me.ButtonJokerSt4p100.Text = "100 Joker Stufe 4 für 200000 CZ Kaufen"
        Me.ButtonJokerSt4p100.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt4p10
        '
        Me.ButtonJokerSt4p10.Enabled = False
        Me.ButtonJokerSt4p10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonJokerSt4p10.Name = "ButtonJokerSt4p10"
        Me.ButtonJokerSt4p10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt4p10.TabIndex = 4
        Me.ButtonJokerSt4p10.TabStop = False
        Me.ButtonJokerSt4p10.Text = "10 Joker Stufe 4 für 20000 CZ Kaufen"
        Me.ButtonJokerSt4p10.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt4p1
        '
        Me.ButtonJokerSt4p1.Enabled = False
        Me.ButtonJokerSt4p1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonJokerSt4p1.Name = "ButtonJokerSt4p1"
        Me.ButtonJokerSt4p1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt4p1.TabIndex = 3
        Me.ButtonJokerSt4p1.TabStop = False
        Me.ButtonJokerSt4p1.Text = "1 Joker Stufe 4 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2000 CZ Kaufen"
        Me.ButtonJokerSt4p1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Controls.Add(Me.LabelSHOPJST4)
        Me.Panel6.Location = New System.Drawing.Point(31, 147)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(140, 39)
        Me.Panel6.TabIndex = 2
        '
        'LabelSHOPJST4
        '
        Me.LabelSHOPJST4.AutoSize = True
        Me.LabelSHOPJST4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelSHOPJST4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSHOPJST4.Location = New System.Drawing.Point(8, 7)
        Me.LabelSHOPJST4.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelSHOPJST4.Name = "LabelSHOPJST4"
        Me.LabelSHOPJST4.Size = New System.Drawing.Size(124, 25)
        Me.LabelSHOPJST4.TabIndex = 1
        Me.LabelSHOPJST4.Text = "0"
        Me.LabelSHOPJST4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.AH1green
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(69, 62)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(65, 74)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'PanelJokerSt3
        '
        Me.PanelJokerSt3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelJokerSt3.Controls.Add(Me.Label5)
        Me.PanelJokerSt3.Controls.Add(Me.ButtonJokerSt3p10V)
        Me.PanelJokerSt3.Controls.Add(Me.ButtonJokerSt3p100)
        Me.PanelJokerSt3.Controls.Add(Me.ButtonJokerSt3p10)
        Me.PanelJokerSt3.Controls.Add(Me.ButtonJokerSt3p1)
        Me.PanelJokerSt3.Controls.Add(Me.Panel4)
        Me.PanelJokerSt3.Controls.Add(Me.PictureBox3)
        Me.PanelJokerSt3.Location = New System.Drawing.Point(546, 25)
        Me.PanelJokerSt3.Name = "PanelJokerSt3"
        Me.PanelJokerSt3.Size = New System.Drawing.Size(200, 401)
        Me.PanelJokerSt3.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 33)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Stufe 3"
        '
        'ButtonJokerSt3p10V
        '
        Me.ButtonJokerSt3p10V.Enabled = False
        Me.ButtonJokerSt3p10V.Location = New System.Drawing.Point(31, 337)
        Me.ButtonJokerSt3p10V.Name = "ButtonJokerSt3p10V"
        Me.ButtonJokerSt3p10V.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt3p10V.TabIndex = 6
        Me.ButtonJokerSt3p10V.TabStop = False
        Me.ButtonJokerSt3p10V.Text = "10 Joker Stufe 3 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4500 CZ Verkaufen"
        Me.ButtonJokerSt3p10V.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt3p100
        '
        Me.ButtonJokerSt3p100.Enabled = False
        Me.ButtonJokerSt3p100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonJokerSt3p100.Name = "ButtonJokerSt3p100"
        Me.ButtonJokerSt3p100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt3p100.TabIndex = 5
        Me.ButtonJokerSt3p100.TabStop = False
        Me.ButtonJokerSt3p100.Text = "100 Joker Stufe 3 für 150000 CZ Kaufen"
        Me.ButtonJokerSt3p100.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt3p10
        '
        Me.ButtonJokerSt3p10.Enabled = False
        Me.ButtonJokerSt3p10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonJokerSt3p10.Name = "ButtonJokerSt3p10"
        Me.ButtonJokerSt3p10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt3p10.TabIndex = 4
        Me.ButtonJokerSt3p10.TabStop = False
        Me.ButtonJokerSt3p10.Text = "10 Joker Stufe 3 für 15000 CZ Kaufen"
        Me.ButtonJokerSt3p10.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt3p1
        '
        Me.ButtonJokerSt3p1.Enabled = False
        Me.ButtonJokerSt3p1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonJokerSt3p1.Name = "ButtonJokerSt3p1"
        Me.ButtonJokerSt3p1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt3p1.TabIndex = 3
        Me.ButtonJokerSt3p1.TabStop = False
        Me.ButtonJokerSt3p1.Text = "1 Joker Stufe 3 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1500 CZ Kaufen"
        Me.ButtonJokerSt3p1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Controls.Add(Me.LabelSHOPJST3)
        Me.Panel4.Location = New System.Drawing.Point(31, 147)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(140, 39)
        Me.Panel4.TabIndex = 2
        '
        'LabelSHOPJST3
        '
        Me.LabelSHOPJST3.AutoSize = True
        Me.LabelSHOPJST3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelSHOPJST3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSHOPJST3.Location = New System.Drawing.Point(8, 7)
        Me.LabelSHOPJST3.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelSHOPJST3.Name = "LabelSHOPJST3"
        Me.LabelSHOPJST3.Size = New System.Drawing.Size(124, 25)
        Me.LabelSHOPJST3.TabIndex = 1
        Me.LabelSHOPJST3.Text = "0"
        Me.LabelSHOPJST3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.AH1brown
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(69, 62)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(65, 74)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PanelJokerSt2
        '
        Me.PanelJokerSt2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelJokerSt2.Controls.Add(Me.Label3)
        Me.PanelJokerSt2.Controls.Add(Me.ButtonJokerSt2p10V)
        Me.PanelJokerSt2.Controls.Add(Me.ButtonJokerSt2p100)
        Me.PanelJokerSt2.Controls.Add(Me.ButtonJokerSt2p10)
        Me.PanelJokerSt2.Controls.Add(Me.ButtonJokerSt2p1)
        Me.PanelJokerSt2.Controls.Add(Me.Panel2)
        Me.PanelJokerSt2.Controls.Add(Me.PictureBox2)
        Me.PanelJokerSt2.Location = New System.Drawing.Point(289, 25)
        Me.PanelJokerSt2.Name = "PanelJokerSt2"
        Me.PanelJokerSt2.Size = New System.Drawing.Size(200, 401)
        Me.PanelJokerSt2.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(53, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 33)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Stufe 2"
        '
        'ButtonJokerSt2p10V
        '
        Me.ButtonJokerSt2p10V.Enabled = False
        Me.ButtonJokerSt2p10V.Location = New System.Drawing.Point(31, 337)
        Me.ButtonJokerSt2p10V.Name = "ButtonJokerSt2p10V"
        Me.ButtonJokerSt2p10V.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt2p10V.TabIndex = 6
        Me.ButtonJokerSt2p10V.TabStop = False
        Me.ButtonJokerSt2p10V.Text = "10 Joker Stufe 2 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3000 CZ Verkaufen"
        Me.ButtonJokerSt2p10V.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt2p100
        '
        Me.ButtonJokerSt2p100.Enabled = False
        Me.ButtonJokerSt2p100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonJokerSt2p100.Name = "ButtonJokerSt2p100"
        Me.ButtonJokerSt2p100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt2p100.TabIndex = 5
        Me.ButtonJokerSt2p100.TabStop = False
        Me.ButtonJokerSt2p100.Text = "100 Joker Stufe 2 für 100000 CZ Kaufen"
        Me.ButtonJokerSt2p100.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt2p10
        '
        Me.ButtonJokerSt2p10.Enabled = False
        Me.ButtonJokerSt2p10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonJokerSt2p10.Name = "ButtonJokerSt2p10"
        Me.ButtonJokerSt2p10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt2p10.TabIndex = 4
        Me.ButtonJokerSt2p10.TabStop = False
        Me.ButtonJokerSt2p10.Text = "10 Joker Stufe 2 für 10000 CZ Kaufen"
        Me.ButtonJokerSt2p10.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt2p1
        '
        Me.ButtonJokerSt2p1.Enabled = False
        Me.ButtonJokerSt2p1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonJokerSt2p1.Name = "ButtonJokerSt2p1"
        Me.ButtonJokerSt2p1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt2p1.TabIndex = 3
        Me.ButtonJokerSt2p1.TabStop = False
        Me.ButtonJokerSt2p1.Text = "1 Joker Stufe 2 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000 CZ Kaufen"
        Me.ButtonJokerSt2p1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.Add(Me.LabelSHOPJST2)
        Me.Panel2.Location = New System.Drawing.Point(31, 147)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(140, 39)
        Me.Panel2.TabIndex = 2
        '
        'LabelSHOPJST2
        '
        Me.LabelSHOPJST2.AutoSize = True
        Me.LabelSHOPJST2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelSHOPJST2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSHOPJST2.Location = New System.Drawing.Point(8, 7)
        Me.LabelSHOPJST2.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelSHOPJST2.Name = "LabelSHOPJST2"
        Me.LabelSHOPJST2.Size = New System.Drawing.Size(124, 25)
        Me.LabelSHOPJST2.TabIndex = 1
        Me.LabelSHOPJST2.Text = "0"
        Me.LabelSHOPJST2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.AH1blue
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(69, 62)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(65, 74)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PanelJokerSt1
        '
        Me.PanelJokerSt1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelJokerSt1.Controls.Add(Me.Label2)
        Me.PanelJokerSt1.Controls.Add(Me.ButtonJokerSt1p10V)
        Me.PanelJokerSt1.Controls.Add(Me.ButtonJokerSt1p100)
        Me.PanelJokerSt1.Controls.Add(Me.ButtonJokerSt1p10)
        Me.PanelJokerSt1.Controls.Add(Me.ButtonJokerSt1p1)
        Me.PanelJokerSt1.Controls.Add(Me.Panel25)
        Me.PanelJokerSt1.Controls.Add(Me.PictureBox16)
        Me.PanelJokerSt1.Location = New System.Drawing.Point(33, 25)
        Me.PanelJokerSt1.Name = "PanelJokerSt1"
        Me.PanelJokerSt1.Size = New System.Drawing.Size(200, 401)
        Me.PanelJokerSt1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 33)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Stufe 1"
        '
        'ButtonJokerSt1p10V
        '
        Me.ButtonJokerSt1p10V.Enabled = False
        Me.ButtonJokerSt1p10V.Location = New System.Drawing.Point(31, 337)
        Me.ButtonJokerSt1p10V.Name = "ButtonJokerSt1p10V"
        Me.ButtonJokerSt1p10V.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt1p10V.TabIndex = 6
        Me.ButtonJokerSt1p10V.TabStop = False
        Me.ButtonJokerSt1p10V.Text = "10 Joker Stufe 1 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1500 CZ Verkaufen"
        Me.ButtonJokerSt1p10V.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt1p100
        '
        Me.ButtonJokerSt1p100.Enabled = False
        Me.ButtonJokerSt1p100.Location = New System.Drawing.Point(31, 289)
        Me.ButtonJokerSt1p100.Name = "ButtonJokerSt1p100"
        Me.ButtonJokerSt1p100.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt1p100.TabIndex = 5
        Me.ButtonJokerSt1p100.TabStop = False
        Me.ButtonJokerSt1p100.Text = "100 Joker Stufe 1 für 50000 CZ Kaufen"
        Me.ButtonJokerSt1p100.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt1p10
        '
        Me.ButtonJokerSt1p10.Enabled = False
        Me.ButtonJokerSt1p10.Location = New System.Drawing.Point(31, 240)
        Me.ButtonJokerSt1p10.Name = "ButtonJokerSt1p10"
        Me.ButtonJokerSt1p10.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt1p10.TabIndex = 4
        Me.ButtonJokerSt1p10.TabStop = False
        Me.ButtonJokerSt1p10.Text = "10 Joker Stufe 1 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5000 CZ Kaufen"
        Me.ButtonJokerSt1p10.UseVisualStyleBackColor = True
        '
        'ButtonJokerSt1p1
        '
        Me.ButtonJokerSt1p1.Enabled = False
        Me.ButtonJokerSt1p1.Location = New System.Drawing.Point(31, 192)
        Me.ButtonJokerSt1p1.Name = "ButtonJokerSt1p1"
        Me.ButtonJokerSt1p1.Size = New System.Drawing.Size(140, 42)
        Me.ButtonJokerSt1p1.TabIndex = 3
        Me.ButtonJokerSt1p1.TabStop = False
        Me.ButtonJokerSt1p1.Text = "1 Joker Stufe 1 für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500 CZ Kaufen"
        Me.ButtonJokerSt1p1.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel25.Controls.Add(Me.LabelSHOPJST1)
        Me.Panel25.Location = New System.Drawing.Point(31, 147)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(140, 39)
        Me.Panel25.TabIndex = 2
        '
        'LabelSHOPJST1
        '
        Me.LabelSHOPJST1.AutoSize = True
        Me.LabelSHOPJST1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelSHOPJST1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSHOPJST1.Location = New System.Drawing.Point(8, 7)
        Me.LabelSHOPJST1.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelSHOPJST1.Name = "LabelSHOPJST1"
        Me.LabelSHOPJST1.Size = New System.Drawing.Size(124, 25)
        Me.LabelSHOPJST1.TabIndex = 1
        Me.LabelSHOPJST1.Text = "0"
        Me.LabelSHOPJST1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.AH1red
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(69, 62)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(65, 74)
        Me.PictureBox16.TabIndex = 0
        Me.PictureBox16.TabStop = False
        '
        'ButtonJoker
        '
        Me.ButtonJoker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonJoker.Location = New System.Drawing.Point(227, 134)
        Me.ButtonJoker.Name = "ButtonJoker"
        Me.ButtonJoker.Size = New System.Drawing.Size(111, 47)
        Me.ButtonJoker.TabIndex = 15
        Me.ButtonJoker.TabStop = False
        Me.ButtonJoker.Text = "JOKER"
        Me.ButtonJoker.UseVisualStyleBackColor = True
        '
        'PanelGame
        '
        Me.PanelGame.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelGame.Controls.Add(Me.Panel3)
        Me.PanelGame.Location = New System.Drawing.Point(39, 173)
        Me.PanelGame.Name = "PanelGame"
        Me.PanelGame.Size = New System.Drawing.Size(1285, 447)
        Me.PanelGame.TabIndex = 16
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.ButtongameOPZXT10V)
        Me.Panel3.Controls.Add(Me.ButtongameOPZXT100)
        Me.Panel3.Controls.Add(Me.ButtongameOPZXT10)
        Me.Panel3.Controls.Add(Me.ButtongameOPZXT1)
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Location = New System.Drawing.Point(33, 25)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 401)
        Me.Panel3.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 66)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "OPZXT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tickets"
        '
        'ButtongameOPZXT10V
        '
        Me.ButtongameOPZXT10V.Enabled = False
        Me.ButtongameOPZXT10V.Location = New System.Drawing.Point(31, 337)
        Me.ButtongameOPZXT10V.Name = "ButtongameOPZXT10V"
        Me.ButtongameOPZXT10V.Size = New System.Drawing.Size(140, 42)
        Me.ButtongameOPZXT10V.TabIndex = 6
        Me.ButtongameOPZXT10V.TabStop = False
        Me.ButtongameOPZXT10V.Text = "10 Tickets für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30 CZ Verkaufen"
        Me.ButtongameOPZXT10V.UseVisualStyleBackColor = True
        '
        'ButtongameOPZXT100
        '
        Me.ButtongameOPZXT100.Enabled = False
        Me.ButtongameOPZXT100.Location = New System.Drawing.Point(31, 289)
        Me.ButtongameOPZXT100.Name = "ButtongameOPZXT100"
        Me.ButtongameOPZXT100.Size = New System.Drawing.Size(140, 42)
        Me.ButtongameOPZXT100.TabIndex = 5
        Me.ButtongameOPZXT100.TabStop = False
        Me.ButtongameOPZXT100.Text = "100 Tickets für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1000 CZ Kaufen"
        Me.ButtongameOPZXT100.UseVisualStyleBackColor = True
        '
        'ButtongameOPZXT10
        '
        Me.ButtongameOPZXT10.Enabled = False
        Me.ButtongameOPZXT10.Location = New System.Drawing.Point(31, 240)
        Me.ButtongameOPZXT10.Name = "ButtongameOPZXT10"
        Me.ButtongameOPZXT10.Size = New System.Drawing.Size(140, 42)
        Me.ButtongameOPZXT10.TabIndex = 4
        Me.ButtongameOPZXT10.TabStop = False
        Me.ButtongameOPZXT10.Text = "10 Tickets für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100 CZ Kaufen"
        Me.ButtongameOPZXT10.UseVisualStyleBackColor = True
        '
        'ButtongameOPZXT1
        '
        Me.ButtongameOPZXT1.Enabled = False
        Me.ButtongameOPZXT1.Location = New System.Drawing.Point(31, 192)
        Me.ButtongameOPZXT1.Name = "ButtongameOPZXT1"
        Me.ButtongameOPZXT1.Size = New System.Drawing.Size(140, 42)
        Me.ButtongameOPZXT1.TabIndex = 3
        Me.ButtongameOPZXT1.TabStop = False
        Me.ButtongameOPZXT1.Text = "1 Ticket für" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10 CZ Kaufen"
        Me.ButtongameOPZXT1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel5.Controls.Add(Me.LabelgameOPZXT)
        Me.Panel5.Location = New System.Drawing.Point(31, 147)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(140, 39)
        Me.Panel5.TabIndex = 2
        '
        'LabelgameOPZXT
        '
        Me.LabelgameOPZXT.AutoSize = True
        Me.LabelgameOPZXT.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelgameOPZXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelgameOPZXT.Location = New System.Drawing.Point(8, 7)
        Me.LabelgameOPZXT.MinimumSize = New System.Drawing.Size(124, 0)
        Me.LabelgameOPZXT.Name = "LabelgameOPZXT"
        Me.LabelgameOPZXT.Size = New System.Drawing.Size(124, 25)
        Me.LabelgameOPZXT.TabIndex = 1
        Me.LabelgameOPZXT.Text = "0"
        Me.LabelgameOPZXT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.ZXchip
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(48, 85)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(106, 55)
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'SHOP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.PanelJOKER)
        Me.Controls.Add(Me.PanelGame)
        Me.Controls.Add(Me.ButtonJoker)
        Me.Controls.Add(Me.ButtonGAME)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "SHOP"
        Me.Size = New System.Drawing.Size(1360, 654)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelJOKER.ResumeLayout(False)
        Me.PanelJokerSt5.ResumeLayout(False)
        Me.PanelJokerSt5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelJokerSt4.ResumeLayout(False)
        Me.PanelJokerSt4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelJokerSt3.ResumeLayout(False)
        Me.PanelJokerSt3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelJokerSt2.ResumeLayout(False)
        Me.PanelJokerSt2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelJokerSt1.ResumeLayout(False)
        Me.PanelJokerSt1.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGame.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGAME As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelJOKER As System.Windows.Forms.Panel
    Friend WithEvents PanelJokerSt1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonJokerSt1p10V As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt1p100 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt1p10 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt1p1 As System.Windows.Forms.Button
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents LabelSHOPJST1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonJoker As System.Windows.Forms.Button
    Friend WithEvents PanelJokerSt2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonJokerSt2p10V As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt2p100 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt2p10 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt2p1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelSHOPJST2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelJokerSt4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonJokerSt4p10V As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt4p100 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt4p10 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt4p1 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelSHOPJST4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelJokerSt3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonJokerSt3p10V As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt3p100 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt3p10 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt3p1 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelSHOPJST3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelJokerSt5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonJokerSt5p10V As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt5p100 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt5p10 As System.Windows.Forms.Button
    Friend WithEvents ButtonJokerSt5p1 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents LabelSHOPJST5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelGame As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtongameOPZXT10V As System.Windows.Forms.Button
    Friend WithEvents ButtongameOPZXT100 As System.Windows.Forms.Button
    Friend WithEvents ButtongameOPZXT10 As System.Windows.Forms.Button
    Friend WithEvents ButtongameOPZXT1 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LabelgameOPZXT As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

End Class
