<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class START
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(START))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelSTART5 = New System.Windows.Forms.Panel()
        Me.ButtonSPENDE3 = New System.Windows.Forms.Button()
        Me.ButtonSPENDE2 = New System.Windows.Forms.Button()
        Me.Labelgespendet = New System.Windows.Forms.Label()
        Me.ButtonSPENDE1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelTreue = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelSTART2 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelSTART3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelSTART4 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanelSTART1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.PanelSTART5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSTART2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSTART3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSTART4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSTART1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(53, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 563)
        Me.Panel1.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(46, 469)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(170, 53)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "(LEER)"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(46, 410)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(170, 53)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "(LEER)"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(46, 351)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(170, 53)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "SPENDEN"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(46, 292)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(170, 53)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Settings"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(46, 233)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 53)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "ACCOUNT"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(46, 174)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 53)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Über Welretro"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(46, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 53)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Welretro Client" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Software"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(242, 73)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "START"
        '
        'PanelSTART5
        '
        Me.PanelSTART5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSTART5.Controls.Add(Me.ButtonSPENDE3)
        Me.PanelSTART5.Controls.Add(Me.ButtonSPENDE2)
        Me.PanelSTART5.Controls.Add(Me.Labelgespendet)
        Me.PanelSTART5.Controls.Add(Me.ButtonSPENDE1)
        Me.PanelSTART5.Controls.Add(Me.Panel2)
        Me.PanelSTART5.Controls.Add(Me.Label14)
        Me.PanelSTART5.Controls.Add(Me.Label13)
        Me.PanelSTART5.Location = New System.Drawing.Point(371, 43)
        Me.PanelSTART5.Name = "PanelSTART5"
        Me.PanelSTART5.Size = New System.Drawing.Size(940, 563)
        Me.PanelSTART5.TabIndex = 1
        Me.PanelSTART5.Visible = False
        '
        'ButtonSPENDE3
        '
        Me.ButtonSPENDE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSPENDE3.Location = New System.Drawing.Point(600, 299)
        Me.ButtonSPENDE3.Name = "ButtonSPENDE3"
        Me.ButtonSPENDE3.Size = New System.Drawing.Size(212, 90)
        Me.ButtonSPENDE3.TabIndex = 10
        Me.ButtonSPENDE3.Text = "SPENDE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "500 CZ"
        Me.ButtonSPENDE3.UseVisualStyleBackColor = True
        '
        'ButtonSPENDE2
        '
        Me.ButtonSPENDE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSPENDE2.Location = New System.Drawing.Point(363, 299)
        Me.ButtonSPENDE2.Name = "ButtonSPENDE2"
        Me.ButtonSPENDE2.Size = New System.Drawing.Size(212, 90)
        Me.ButtonSPENDE2.TabIndex = 9
        Me.ButtonSPENDE2.Text = "SPENDE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "200 CZ"
        Me.ButtonSPENDE2.UseVisualStyleBackColor = True
        '
        'Labelgespendet
        '
        Me.Labelgespendet.AutoSize = True
        Me.Labelgespendet.Font = New System.Drawing.Font("Cooper Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgespendet.Location = New System.Drawing.Point(231, 434)
        Me.Labelgespendet.MinimumSize = New System.Drawing.Size(480, 0)
        Me.Labelgespendet.Name = "Labelgespendet"
        Me.Labelgespendet.Size = New System.Drawing.Size(480, 42)
        Me.Labelgespendet.TabIndex = 7
        Me.Labelgespendet.Text = "Gespendet: 0 CZ"
        Me.Labelgespendet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonSPENDE1
        '
        Me.ButtonSPENDE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSPENDE1.Location = New System.Drawing.Point(127, 299)
        Me.ButtonSPENDE1.Name = "ButtonSPENDE1"
        Me.ButtonSPENDE1.Size = New System.Drawing.Size(212, 90)
        Me.ButtonSPENDE1.TabIndex = 6
        Me.ButtonSPENDE1.Text = "SPENDE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100 CZ"
        Me.ButtonSPENDE1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.LabelTreue)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Location = New System.Drawing.Point(34, 480)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 57)
        Me.Panel2.TabIndex = 5
        Me.Panel2.Visible = False
        '
        'LabelTreue
        '
        Me.LabelTreue.AutoSize = True
        Me.LabelTreue.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelTreue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTreue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTreue.Location = New System.Drawing.Point(70, 14)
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
        Me.PictureBox6.Location = New System.Drawing.Point(11, 7)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 37)
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(47, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 24)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "x"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(247, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(442, 62)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "SPENDE jetzt CZ!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der gespendete Betrag wird notiert!"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(220, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(508, 108)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "SPENDEN"
        '
        'PanelSTART2
        '
        Me.PanelSTART2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSTART2.Controls.Add(Me.PictureBox3)
        Me.PanelSTART2.Controls.Add(Me.PictureBox2)
        Me.PanelSTART2.Controls.Add(Me.Label6)
        Me.PanelSTART2.Controls.Add(Me.Label5)
        Me.PanelSTART2.Location = New System.Drawing.Point(371, 43)
        Me.PanelSTART2.Name = "PanelSTART2"
        Me.PanelSTART2.Size = New System.Drawing.Size(940, 563)
        Me.PanelSTART2.TabIndex = 2
        Me.PanelSTART2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.CUE
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(499, 397)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(253, 119)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.MICROGENCO
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(197, 397)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(247, 119)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(93, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(749, 200)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(100, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(752, 108)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Über Welretro!!!"
        '
        'PanelSTART3
        '
        Me.PanelSTART3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSTART3.Controls.Add(Me.Label9)
        Me.PanelSTART3.Controls.Add(Me.Label8)
        Me.PanelSTART3.Controls.Add(Me.PictureBox4)
        Me.PanelSTART3.Controls.Add(Me.Label7)
        Me.PanelSTART3.Location = New System.Drawing.Point(371, 43)
        Me.PanelSTART3.Name = "PanelSTART3"
        Me.PanelSTART3.Size = New System.Drawing.Size(940, 563)
        Me.PanelSTART3.TabIndex = 3
        Me.PanelSTART3.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(168, 352)
        Me.Label9.MinimumSize = New System.Drawing.Size(595, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(629, 55)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "BESTELLUNG: XXL PAKET"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(168, 258)
        Me.Label8.MinimumSize = New System.Drawing.Size(595, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(595, 55)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "NAME: SAMPLEUSER0001"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox4.Location = New System.Drawing.Point(34, 144)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(873, 16)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(519, 108)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "ACCOUNT"
        '
        'PanelSTART4
        '
        Me.PanelSTART4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSTART4.Controls.Add(Me.Label12)
        Me.PanelSTART4.Controls.Add(Me.Label11)
        Me.PanelSTART4.Controls.Add(Me.PictureBox5)
        Me.PanelSTART4.Controls.Add(Me.Label10)
        Me.PanelSTART4.Location = New System.Drawing.Point(371, 43)
        Me.PanelSTART4.Name = "PanelSTART4"
        Me.PanelSTART4.Size = New System.Drawing.Size(940, 563)
        Me.PanelSTART4.TabIndex = 4
        Me.PanelSTART4.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(190, 426)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(546, 39)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "AUFLÖSUNG/SCREEN 1360x768"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(102, 355)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(741, 25)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Welretro Client Software 1.5.1.2 (Keine Einstellungen/Optionen vorhanden!)"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.WELRETRO3__2_
        Me.PictureBox5.Location = New System.Drawing.Point(421, 274)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(105, 22)
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(51, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(844, 108)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "EINSTELLUNGEN"
        '
        'PanelSTART1
        '
        Me.PanelSTART1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSTART1.Controls.Add(Me.PictureBox1)
        Me.PanelSTART1.Controls.Add(Me.Label4)
        Me.PanelSTART1.Controls.Add(Me.Label3)
        Me.PanelSTART1.Controls.Add(Me.Label2)
        Me.PanelSTART1.Location = New System.Drawing.Point(371, 43)
        Me.PanelSTART1.Name = "PanelSTART1"
        Me.PanelSTART1.Size = New System.Drawing.Size(940, 563)
        Me.PanelSTART1.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.CZZZ
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(311, 352)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(314, 164)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(73, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(820, 111)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Es gab schon vorherige Versionen von Welretro Client!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diese Version b" & _
            "asiert auf Microsoft .NET Framework 2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und wurde in Visual Studio" & _
            " 2010 erstellt!"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(185, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(590, 42)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Dies ist Version 1.5.2 mit Update 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(893, 55)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Wilkommen bei Welretro Clientsoftware!"
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(3, 3)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSelect.TabIndex = 6
        Me.ButtonSelect.Text = "SELECT"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        Me.ButtonSelect.Visible = False
        '
        'START
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.PanelSTART4)
        Me.Controls.Add(Me.PanelSTART3)
        Me.Controls.Add(Me.PanelSTART2)
        Me.Controls.Add(Me.PanelSTART1)
        Me.Controls.Add(Me.PanelSTART5)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "START"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelSTART5.ResumeLayout(False)
        Me.PanelSTART5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSTART2.ResumeLayout(False)
        Me.PanelSTART2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSTART3.ResumeLayout(False)
        Me.PanelSTART3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSTART4.ResumeLayout(False)
        Me.PanelSTART4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSTART1.ResumeLayout(False)
        Me.PanelSTART1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelSTART5 As System.Windows.Forms.Panel
    Friend WithEvents PanelSTART2 As System.Windows.Forms.Panel
    Friend WithEvents PanelSTART3 As System.Windows.Forms.Panel
    Friend WithEvents PanelSTART4 As System.Windows.Forms.Panel
    Friend WithEvents PanelSTART1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonSPENDE1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelTreue As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonSPENDE3 As System.Windows.Forms.Button
    Friend WithEvents ButtonSPENDE2 As System.Windows.Forms.Button
    Friend WithEvents Labelgespendet As System.Windows.Forms.Label

End Class
