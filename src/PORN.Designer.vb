<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PORN
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.PanelMODEL = New System.Windows.Forms.Panel()
        Me.Panelmodel4 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PanelModel2 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PanelModel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PanelModel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Labeltab4 = New System.Windows.Forms.Label()
        Me.Labeltab3 = New System.Windows.Forms.Label()
        Me.Labeltab2 = New System.Windows.Forms.Label()
        Me.Labeltab1 = New System.Windows.Forms.Label()
        Me.PanelDrops = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonPD3EURYPOM = New System.Windows.Forms.Button()
        Me.ButtonPD3CZ = New System.Windows.Forms.Button()
        Me.ButtonPD3EI = New System.Windows.Forms.Button()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonPD2EURYPOM = New System.Windows.Forms.Button()
        Me.ButtonPD2CZ = New System.Windows.Forms.Button()
        Me.ButtonPD2EI = New System.Windows.Forms.Button()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.LabelWIUDD1 = New System.Windows.Forms.Label()
        Me.ButtonPD1EURYPOM = New System.Windows.Forms.Button()
        Me.ButtonPD1CZ = New System.Windows.Forms.Button()
        Me.ButtonPD1EI = New System.Windows.Forms.Button()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ButtonEIVERKAUFEN2 = New System.Windows.Forms.Button()
        Me.ButtonEIKAUFEN2 = New System.Windows.Forms.Button()
        Me.ButtonEIVERKAUFEN = New System.Windows.Forms.Button()
        Me.ButtonEIKAUFEN = New System.Windows.Forms.Button()
        Me.LabelEI1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PanelSHOP = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButtonShop5 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ButtonShop4 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ButtonShop3 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonShop2 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonShop1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.LabelEI2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.ButtonMODEL = New System.Windows.Forms.Button()
        Me.ButtonSHOP = New System.Windows.Forms.Button()
        Me.ButtonDROPS = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.PanelMODEL.SuspendLayout()
        Me.Panelmodel4.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelModel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelModel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelModel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDrops.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSHOP.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Controls.Add(Me.ButtonSelect)
        Me.Panel1.Controls.Add(Me.PanelDrops)
        Me.Panel1.Controls.Add(Me.PanelMODEL)
        Me.Panel1.Controls.Add(Me.PanelSHOP)
        Me.Panel1.Controls.Add(Me.ButtonMODEL)
        Me.Panel1.Controls.Add(Me.ButtonSHOP)
        Me.Panel1.Controls.Add(Me.ButtonDROPS)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(45, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1267, 567)
        Me.Panel1.TabIndex = 0
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(490, 46)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSelect.TabIndex = 8
        Me.ButtonSelect.Text = "SELECT"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        Me.ButtonSelect.Visible = False
        '
        'PanelMODEL
        '
        Me.PanelMODEL.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelMODEL.Controls.Add(Me.Panelmodel4)
        Me.PanelMODEL.Controls.Add(Me.PanelModel2)
        Me.PanelMODEL.Controls.Add(Me.PanelModel1)
        Me.PanelMODEL.Controls.Add(Me.PanelModel3)
        Me.PanelMODEL.Controls.Add(Me.Labeltab4)
        Me.PanelMODEL.Controls.Add(Me.Labeltab3)
        Me.PanelMODEL.Controls.Add(Me.Labeltab2)
        Me.PanelMODEL.Controls.Add(Me.Labeltab1)
        Me.PanelMODEL.Location = New System.Drawing.Point(41, 175)
        Me.PanelMODEL.Name = "PanelMODEL"
        Me.PanelMODEL.Size = New System.Drawing.Size(1185, 349)
        Me.PanelMODEL.TabIndex = 7
        Me.PanelMODEL.Visible = False
        '
        'Panelmodel4
        '
        Me.Panelmodel4.Controls.Add(Me.Panel15)
        Me.Panelmodel4.Controls.Add(Me.Panel16)
        Me.Panelmodel4.Controls.Add(Me.Button13)
        Me.Panelmodel4.Controls.Add(Me.Panel17)
        Me.Panelmodel4.Controls.Add(Me.Button14)
        Me.Panelmodel4.Controls.Add(Me.Panel18)
        Me.Panelmodel4.Controls.Add(Me.Button15)
        Me.Panelmodel4.Controls.Add(Me.Button16)
        Me.Panelmodel4.Location = New System.Drawing.Point(54, 33)
        Me.Panelmodel4.Name = "Panelmodel4"
        Me.Panelmodel4.Size = New System.Drawing.Size(1086, 275)
        Me.Panelmodel4.TabIndex = 17
        Me.Panelmodel4.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel15.Controls.Add(Me.PictureBox14)
        Me.Panel15.Location = New System.Drawing.Point(53, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(203, 246)
        Me.Panel15.TabIndex = 8
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model2
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox14.Location = New System.Drawing.Point(15, 57)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(175, 132)
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel16.Controls.Add(Me.PictureBox15)
        Me.Panel16.Location = New System.Drawing.Point(831, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(203, 246)
        Me.Panel16.TabIndex = 9
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources._11111
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox15.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox15.TabIndex = 0
        Me.PictureBox15.TabStop = False
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(53, 245)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(203, 30)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "200.000.000.000.000$"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel17.Controls.Add(Me.PictureBox16)
        Me.Panel17.Location = New System.Drawing.Point(566, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(203, 246)
        Me.Panel17.TabIndex = 9
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model13
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox16.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox16.TabIndex = 0
        Me.PictureBox16.TabStop = False
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.Location = New System.Drawing.Point(310, 245)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(203, 30)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "200.000.000.000.000$"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel18.Controls.Add(Me.PictureBox17)
        Me.Panel18.Location = New System.Drawing.Point(310, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(203, 246)
        Me.Panel18.TabIndex = 9
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model12
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox17.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Location = New System.Drawing.Point(566, 245)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(203, 30)
        Me.Button15.TabIndex = 5
        Me.Button15.Text = "200.000.000.000.000$"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(831, 245)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(203, 30)
        Me.Button16.TabIndex = 7
        Me.Button16.Text = "$$$$$$$$"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'PanelModel2
        '
        Me.PanelModel2.Controls.Add(Me.Panel8)
        Me.PanelModel2.Controls.Add(Me.Panel9)
        Me.PanelModel2.Controls.Add(Me.Button5)
        Me.PanelModel2.Controls.Add(Me.Panel10)
        Me.PanelModel2.Controls.Add(Me.Button6)
        Me.PanelModel2.Controls.Add(Me.Panel11)
        Me.PanelModel2.Controls.Add(Me.Button7)
        Me.PanelModel2.Controls.Add(Me.Button8)
        Me.PanelModel2.Location = New System.Drawing.Point(54, 33)
        Me.PanelModel2.Name = "PanelModel2"
        Me.PanelModel2.Size = New System.Drawing.Size(1086, 275)
        Me.PanelModel2.TabIndex = 15
        Me.PanelModel2.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel8.Controls.Add(Me.PictureBox5)
        Me.Panel8.Location = New System.Drawing.Point(53, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(203, 246)
        Me.Panel8.TabIndex = 8
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model4
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox5.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel9.Controls.Add(Me.PictureBox7)
        Me.Panel9.Location = New System.Drawing.Point(831, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(203, 246)
        Me.Panel9.TabIndex = 9
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.JOL
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox7.Location = New System.Drawing.Point(44, 7)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(117, 236)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(53, 245)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(203, 30)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "200.000.000.000.000$"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel10.Controls.Add(Me.PictureBox8)
        Me.Panel10.Location = New System.Drawing.Point(566, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(203, 246)
        Me.Panel10.TabIndex = 9
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources._11111
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox8.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(310, 245)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(203, 30)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "200.000.000.000.000$"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel11.Controls.Add(Me.PictureBox9)
        Me.Panel11.Location = New System.Drawing.Point(310, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(203, 246)
        Me.Panel11.TabIndex = 9
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model8
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox9.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(566, 245)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(203, 30)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "$$$$$$$$"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(831, 245)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(203, 30)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "1.000.000.000.000.000$$$"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PanelModel1
        '
        Me.PanelModel1.Controls.Add(Me.Panel2)
        Me.PanelModel1.Controls.Add(Me.Panel5)
        Me.PanelModel1.Controls.Add(Me.Button1)
        Me.PanelModel1.Controls.Add(Me.Panel4)
        Me.PanelModel1.Controls.Add(Me.Button2)
        Me.PanelModel1.Controls.Add(Me.Panel3)
        Me.PanelModel1.Controls.Add(Me.Button3)
        Me.PanelModel1.Controls.Add(Me.Button4)
        Me.PanelModel1.Location = New System.Drawing.Point(54, 33)
        Me.PanelModel1.Name = "PanelModel1"
        Me.PanelModel1.Size = New System.Drawing.Size(1086, 275)
        Me.PanelModel1.TabIndex = 10
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(53, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(203, 246)
        Me.Panel2.TabIndex = 8
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Location = New System.Drawing.Point(831, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(203, 246)
        Me.Panel5.TabIndex = 9
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model3
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(53, 245)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(203, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "200.000.000.000.000$"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Location = New System.Drawing.Point(566, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(203, 246)
        Me.Panel4.TabIndex = 9
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model11
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(310, 245)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(203, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "200.000.000.000.000$"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Location = New System.Drawing.Point(310, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(203, 246)
        Me.Panel3.TabIndex = 9
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model10
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(566, 245)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(203, 30)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "200.000.000.000.000$"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(831, 245)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(203, 30)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "200.000.000.000.000$"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PanelModel3
        '
        Me.PanelModel3.Controls.Add(Me.Panel7)
        Me.PanelModel3.Controls.Add(Me.Panel12)
        Me.PanelModel3.Controls.Add(Me.Button9)
        Me.PanelModel3.Controls.Add(Me.Panel13)
        Me.PanelModel3.Controls.Add(Me.Button10)
        Me.PanelModel3.Controls.Add(Me.Panel14)
        Me.PanelModel3.Controls.Add(Me.Button11)
        Me.PanelModel3.Controls.Add(Me.Button12)
        Me.PanelModel3.Location = New System.Drawing.Point(54, 33)
        Me.PanelModel3.Name = "PanelModel3"
        Me.PanelModel3.Size = New System.Drawing.Size(1086, 275)
        Me.PanelModel3.TabIndex = 16
        Me.PanelModel3.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel7.Controls.Add(Me.PictureBox10)
        Me.Panel7.Location = New System.Drawing.Point(53, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(203, 246)
        Me.Panel7.TabIndex = 8
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model9
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox10.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel12.Controls.Add(Me.PictureBox11)
        Me.Panel12.Location = New System.Drawing.Point(831, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(203, 246)
        Me.Panel12.TabIndex = 9
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model6
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox11.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(53, 245)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(203, 30)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "200.000.000.000.000$"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel13.Controls.Add(Me.PictureBox12)
        Me.Panel13.Location = New System.Drawing.Point(566, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(203, 246)
        Me.Panel13.TabIndex = 9
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model5
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox12.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(310, 245)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(203, 30)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "200.000.000.000.000$"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel14.Controls.Add(Me.PictureBox13)
        Me.Panel14.Location = New System.Drawing.Point(310, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(203, 246)
        Me.Panel14.TabIndex = 9
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.model7
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox13.Location = New System.Drawing.Point(25, 7)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(158, 236)
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(566, 245)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(203, 30)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "200.000.000.000.000$"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(831, 245)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(203, 30)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "200.000.000.000.000$"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Labeltab4
        '
        Me.Labeltab4.AutoSize = True
        Me.Labeltab4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Labeltab4.ForeColor = System.Drawing.Color.Black
        Me.Labeltab4.Location = New System.Drawing.Point(117, 14)
        Me.Labeltab4.Name = "Labeltab4"
        Me.Labeltab4.Size = New System.Drawing.Size(13, 13)
        Me.Labeltab4.TabIndex = 14
        Me.Labeltab4.Text = "4"
        Me.Labeltab4.Visible = False
        '
        'Labeltab3
        '
        Me.Labeltab3.AutoSize = True
        Me.Labeltab3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Labeltab3.ForeColor = System.Drawing.Color.Black
        Me.Labeltab3.Location = New System.Drawing.Point(98, 14)
        Me.Labeltab3.Name = "Labeltab3"
        Me.Labeltab3.Size = New System.Drawing.Size(13, 13)
        Me.Labeltab3.TabIndex = 13
        Me.Labeltab3.Text = "3"
        Me.Labeltab3.Visible = False
        '
        'Labeltab2
        '
        Me.Labeltab2.AutoSize = True
        Me.Labeltab2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Labeltab2.ForeColor = System.Drawing.Color.Black
        Me.Labeltab2.Location = New System.Drawing.Point(79, 14)
        Me.Labeltab2.Name = "Labeltab2"
        Me.Labeltab2.Size = New System.Drawing.Size(13, 13)
        Me.Labeltab2.TabIndex = 12
        Me.Labeltab2.Text = "2"
        '
        'Labeltab1
        '
        Me.Labeltab1.AutoSize = True
        Me.Labeltab1.ForeColor = System.Drawing.Color.Gold
        Me.Labeltab1.Location = New System.Drawing.Point(60, 14)
        Me.Labeltab1.Name = "Labeltab1"
        Me.Labeltab1.Size = New System.Drawing.Size(13, 13)
        Me.Labeltab1.TabIndex = 11
        Me.Labeltab1.Text = "1"
        '
        'PanelDrops
        '
        Me.PanelDrops.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelDrops.Controls.Add(Me.Panel22)
        Me.PanelDrops.Controls.Add(Me.Panel21)
        Me.PanelDrops.Controls.Add(Me.Panel20)
        Me.PanelDrops.Controls.Add(Me.Panel6)
        Me.PanelDrops.Location = New System.Drawing.Point(41, 175)
        Me.PanelDrops.Name = "PanelDrops"
        Me.PanelDrops.Size = New System.Drawing.Size(1185, 349)
        Me.PanelDrops.TabIndex = 2
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel22.Controls.Add(Me.Label5)
        Me.Panel22.Controls.Add(Me.ButtonPD3EURYPOM)
        Me.Panel22.Controls.Add(Me.ButtonPD3CZ)
        Me.Panel22.Controls.Add(Me.ButtonPD3EI)
        Me.Panel22.Controls.Add(Me.PictureBox22)
        Me.Panel22.Location = New System.Drawing.Point(950, 24)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(201, 295)
        Me.Panel22.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(120, 137)
        Me.Label5.MinimumSize = New System.Drawing.Size(43, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "x0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPD3EURYPOM
        '
        Me.ButtonPD3EURYPOM.Enabled = False
        Me.ButtonPD3EURYPOM.Location = New System.Drawing.Point(39, 244)
        Me.ButtonPD3EURYPOM.Name = "ButtonPD3EURYPOM"
        Me.ButtonPD3EURYPOM.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD3EURYPOM.TabIndex = 3
        Me.ButtonPD3EURYPOM.TabStop = False
        Me.ButtonPD3EURYPOM.Text = "Verkaufe für 1.00 EURYPOM"
        Me.ButtonPD3EURYPOM.UseVisualStyleBackColor = True
        '
        'ButtonPD3CZ
        '
        Me.ButtonPD3CZ.Enabled = False
        Me.ButtonPD3CZ.Location = New System.Drawing.Point(39, 206)
        Me.ButtonPD3CZ.Name = "ButtonPD3CZ"
        Me.ButtonPD3CZ.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD3CZ.TabIndex = 2
        Me.ButtonPD3CZ.TabStop = False
        Me.ButtonPD3CZ.Text = "Verkaufe für 1000 CZ"
        Me.ButtonPD3CZ.UseVisualStyleBackColor = True
        '
        'ButtonPD3EI
        '
        Me.ButtonPD3EI.Enabled = False
        Me.ButtonPD3EI.Location = New System.Drawing.Point(39, 168)
        Me.ButtonPD3EI.Name = "ButtonPD3EI"
        Me.ButtonPD3EI.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD3EI.TabIndex = 1
        Me.ButtonPD3EI.TabStop = False
        Me.ButtonPD3EI.Text = "Verkaufe für 1000 EI"
        Me.ButtonPD3EI.UseVisualStyleBackColor = True
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.Eye1
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(39, 33)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(124, 124)
        Me.PictureBox22.TabIndex = 0
        Me.PictureBox22.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel21.Controls.Add(Me.Label4)
        Me.Panel21.Controls.Add(Me.ButtonPD2EURYPOM)
        Me.Panel21.Controls.Add(Me.ButtonPD2CZ)
        Me.Panel21.Controls.Add(Me.ButtonPD2EI)
        Me.Panel21.Controls.Add(Me.PictureBox21)
        Me.Panel21.Location = New System.Drawing.Point(718, 24)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(201, 295)
        Me.Panel21.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(120, 137)
        Me.Label4.MinimumSize = New System.Drawing.Size(43, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "x0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPD2EURYPOM
        '
        Me.ButtonPD2EURYPOM.Enabled = False
        Me.ButtonPD2EURYPOM.Location = New System.Drawing.Point(39, 244)
        Me.ButtonPD2EURYPOM.Name = "ButtonPD2EURYPOM"
        Me.ButtonPD2EURYPOM.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD2EURYPOM.TabIndex = 3
        Me.ButtonPD2EURYPOM.TabStop = False
        Me.ButtonPD2EURYPOM.Text = "Verkaufe für 0.50 EURYPOM"
        Me.ButtonPD2EURYPOM.UseVisualStyleBackColor = True
        '
        'ButtonPD2CZ
        '
        Me.ButtonPD2CZ.Enabled = False
        Me.ButtonPD2CZ.Location = New System.Drawing.Point(39, 206)
        Me.ButtonPD2CZ.Name = "ButtonPD2CZ"
        Me.ButtonPD2CZ.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD2CZ.TabIndex = 2
        Me.ButtonPD2CZ.TabStop = False
        Me.ButtonPD2CZ.Text = "Verkaufe für 500 CZ"
        Me.ButtonPD2CZ.UseVisualStyleBackColor = True
        '
        'ButtonPD2EI
        '
        Me.ButtonPD2EI.Enabled = False
        Me.ButtonPD2EI.Location = New System.Drawing.Point(39, 168)
        Me.ButtonPD2EI.Name = "ButtonPD2EI"
        Me.ButtonPD2EI.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD2EI.TabIndex = 1
        Me.ButtonPD2EI.TabStop = False
        Me.ButtonPD2EI.Text = "Verkaufe für 500 EI"
        Me.ButtonPD2EI.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.Flask_s3
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(39, 33)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(124, 124)
        Me.PictureBox21.TabIndex = 0
        Me.PictureBox21.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel20.Controls.Add(Me.LabelWIUDD1)
        Me.Panel20.Controls.Add(Me.ButtonPD1EURYPOM)
        Me.Panel20.Controls.Add(Me.ButtonPD1CZ)
        Me.Panel20.Controls.Add(Me.ButtonPD1EI)
        Me.Panel20.Controls.Add(Me.PictureBox20)
        Me.Panel20.Location = New System.Drawing.Point(486, 24)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(201, 295)
        Me.Panel20.TabIndex = 1
        '
        'LabelWIUDD1
        '
        Me.LabelWIUDD1.AutoSize = True
        Me.LabelWIUDD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWIUDD1.Location = New System.Drawing.Point(120, 137)
        Me.LabelWIUDD1.MinimumSize = New System.Drawing.Size(43, 0)
        Me.LabelWIUDD1.Name = "LabelWIUDD1"
        Me.LabelWIUDD1.Size = New System.Drawing.Size(43, 20)
        Me.LabelWIUDD1.TabIndex = 4
        Me.LabelWIUDD1.Text = "x0"
        Me.LabelWIUDD1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPD1EURYPOM
        '
        Me.ButtonPD1EURYPOM.Enabled = False
        Me.ButtonPD1EURYPOM.Location = New System.Drawing.Point(39, 244)
        Me.ButtonPD1EURYPOM.Name = "ButtonPD1EURYPOM"
        Me.ButtonPD1EURYPOM.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD1EURYPOM.TabIndex = 3
        Me.ButtonPD1EURYPOM.TabStop = False
        Me.ButtonPD1EURYPOM.Text = "Verkaufe für 0.25 EURYPOM"
        Me.ButtonPD1EURYPOM.UseVisualStyleBackColor = True
        '
        'ButtonPD1CZ
        '
        Me.ButtonPD1CZ.Enabled = False
        Me.ButtonPD1CZ.Location = New System.Drawing.Point(39, 206)
        Me.ButtonPD1CZ.Name = "ButtonPD1CZ"
        Me.ButtonPD1CZ.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD1CZ.TabIndex = 2
        Me.ButtonPD1CZ.TabStop = False
        Me.ButtonPD1CZ.Text = "Verkaufe für 250 CZ"
        Me.ButtonPD1CZ.UseVisualStyleBackColor = True
        '
        'ButtonPD1EI
        '
        Me.ButtonPD1EI.Enabled = False
        Me.ButtonPD1EI.Location = New System.Drawing.Point(39, 168)
        Me.ButtonPD1EI.Name = "ButtonPD1EI"
        Me.ButtonPD1EI.Size = New System.Drawing.Size(124, 34)
        Me.ButtonPD1EI.TabIndex = 1
        Me.ButtonPD1EI.TabStop = False
        Me.ButtonPD1EI.Text = "Verkaufe für 250 EI"
        Me.ButtonPD1EI.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.quipiq
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(39, 33)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(124, 124)
        Me.PictureBox20.TabIndex = 0
        Me.PictureBox20.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel6.Controls.Add(Me.ButtonEIVERKAUFEN2)
        Me.Panel6.Controls.Add(Me.ButtonEIKAUFEN2)
        Me.Panel6.Controls.Add(Me.ButtonEIVERKAUFEN)
        Me.Panel6.Controls.Add(Me.ButtonEIKAUFEN)
        Me.Panel6.Controls.Add(Me.LabelEI1)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.PictureBox18)
        Me.Panel6.Location = New System.Drawing.Point(36, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(418, 295)
        Me.Panel6.TabIndex = 0
        '
        'ButtonEIVERKAUFEN2
        '
        Me.ButtonEIVERKAUFEN2.Enabled = False
        Me.ButtonEIVERKAUFEN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEIVERKAUFEN2.Location = New System.Drawing.Point(221, 192)
        Me.ButtonEIVERKAUFEN2.Name = "ButtonEIVERKAUFEN2"
        Me.ButtonEIVERKAUFEN2.Size = New System.Drawing.Size(187, 89)
        Me.ButtonEIVERKAUFEN2.TabIndex = 8
        Me.ButtonEIVERKAUFEN2.TabStop = False
        Me.ButtonEIVERKAUFEN2.Text = "VERKAUFE" & vbCrLf & "EI x 10000" & vbCrLf & "+ 10000 CZ"
        Me.ButtonEIVERKAUFEN2.UseVisualStyleBackColor = True
        '
        'ButtonEIKAUFEN2
        '
        Me.ButtonEIKAUFEN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEIKAUFEN2.Location = New System.Drawing.Point(221, 90)
        Me.ButtonEIKAUFEN2.Name = "ButtonEIKAUFEN2"
        Me.ButtonEIKAUFEN2.Size = New System.Drawing.Size(187, 89)
        Me.ButtonEIKAUFEN2.TabIndex = 7
        Me.ButtonEIKAUFEN2.TabStop = False
        Me.ButtonEIKAUFEN2.Text = "KAUFE " & vbCrLf & "EI x 10000" & vbCrLf & "- 10000 CZ"
        Me.ButtonEIKAUFEN2.UseVisualStyleBackColor = True
        '
        'ButtonEIVERKAUFEN
        '
        Me.ButtonEIVERKAUFEN.Enabled = False
        Me.ButtonEIVERKAUFEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEIVERKAUFEN.Location = New System.Drawing.Point(21, 192)
        Me.ButtonEIVERKAUFEN.Name = "ButtonEIVERKAUFEN"
        Me.ButtonEIVERKAUFEN.Size = New System.Drawing.Size(187, 89)
        Me.ButtonEIVERKAUFEN.TabIndex = 6
        Me.ButtonEIVERKAUFEN.TabStop = False
        Me.ButtonEIVERKAUFEN.Text = "VERKAUFE " & vbCrLf & "EI x 1000" & vbCrLf & "+ 1000 CZ"
        Me.ButtonEIVERKAUFEN.UseVisualStyleBackColor = True
        '
        'ButtonEIKAUFEN
        '
        Me.ButtonEIKAUFEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEIKAUFEN.Location = New System.Drawing.Point(21, 90)
        Me.ButtonEIKAUFEN.Name = "ButtonEIKAUFEN"
        Me.ButtonEIKAUFEN.Size = New System.Drawing.Size(187, 89)
        Me.ButtonEIKAUFEN.TabIndex = 5
        Me.ButtonEIKAUFEN.TabStop = False
        Me.ButtonEIKAUFEN.Text = "KAUFE " & vbCrLf & "EI x 1000" & vbCrLf & "- 1000 CZ"
        Me.ButtonEIKAUFEN.UseVisualStyleBackColor = True
        '
        'LabelEI1
        '
        Me.LabelEI1.AutoSize = True
        Me.LabelEI1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelEI1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEI1.Location = New System.Drawing.Point(178, 10)
        Me.LabelEI1.MinimumSize = New System.Drawing.Size(230, 2)
        Me.LabelEI1.Name = "LabelEI1"
        Me.LabelEI1.Size = New System.Drawing.Size(230, 44)
        Me.LabelEI1.TabIndex = 4
        Me.LabelEI1.Text = "0"
        Me.LabelEI1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(133, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 55)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "x"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 55)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "EI"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.ei4
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(74, 5)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox18.TabIndex = 1
        Me.PictureBox18.TabStop = False
        '
        'PanelSHOP
        '
        Me.PanelSHOP.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelSHOP.Controls.Add(Me.Label8)
        Me.PanelSHOP.Controls.Add(Me.Panel27)
        Me.PanelSHOP.Controls.Add(Me.Panel26)
        Me.PanelSHOP.Controls.Add(Me.Panel25)
        Me.PanelSHOP.Controls.Add(Me.Panel24)
        Me.PanelSHOP.Controls.Add(Me.Panel23)
        Me.PanelSHOP.Controls.Add(Me.Panel19)
        Me.PanelSHOP.Location = New System.Drawing.Point(41, 175)
        Me.PanelSHOP.Name = "PanelSHOP"
        Me.PanelSHOP.Size = New System.Drawing.Size(1185, 349)
        Me.PanelSHOP.TabIndex = 6
        Me.PanelSHOP.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Monotype Corsiva", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(478, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(663, 36)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Projektonisches Gehirn - ATOM NUKULAR - 5 Potenzen"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel27.Controls.Add(Me.Label22)
        Me.Panel27.Controls.Add(Me.Label23)
        Me.Panel27.Controls.Add(Me.ButtonShop5)
        Me.Panel27.Controls.Add(Me.Label13)
        Me.Panel27.Location = New System.Drawing.Point(933, 111)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(205, 205)
        Me.Panel27.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(50, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(115, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "20,00 PORN POTENZ"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(60, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 39)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Eine Einheit genügt" & vbCrLf & "in etwa für eine" & vbCrLf & "stärkere Potenz!"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonShop5
        '
        Me.ButtonShop5.Enabled = False
        Me.ButtonShop5.Location = New System.Drawing.Point(34, 88)
        Me.ButtonShop5.Name = "ButtonShop5"
        Me.ButtonShop5.Size = New System.Drawing.Size(145, 23)
        Me.ButtonShop5.TabIndex = 13
        Me.ButtonShop5.TabStop = False
        Me.ButtonShop5.Text = "20000 EI"
        Me.ButtonShop5.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(54, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 40)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Potenz E" & vbCrLf & "Porn Potenz"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel26.Controls.Add(Me.Label20)
        Me.Panel26.Controls.Add(Me.Label21)
        Me.Panel26.Controls.Add(Me.ButtonShop4)
        Me.Panel26.Controls.Add(Me.Label12)
        Me.Panel26.Location = New System.Drawing.Point(715, 111)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(205, 205)
        Me.Panel26.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(54, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(109, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "2,40 PORN POTENZ"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(53, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 65)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Die Plusquameffekt" & vbCrLf & "Formel geht weit über" & vbCrLf & "den Normalen Wert der" & vbCrLf & "benötigten Potenzen" & vbCrLf & "hinaus! (Bei 3-5)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonShop4
        '
        Me.ButtonShop4.Enabled = False
        Me.ButtonShop4.Location = New System.Drawing.Point(35, 88)
        Me.ButtonShop4.Name = "ButtonShop4"
        Me.ButtonShop4.Size = New System.Drawing.Size(145, 23)
        Me.ButtonShop4.TabIndex = 10
        Me.ButtonShop4.TabStop = False
        Me.ButtonShop4.Text = "4000 EI"
        Me.ButtonShop4.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(45, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 40)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Potenz D" & vbCrLf & "Plusquameffekt"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel25.Controls.Add(Me.Label19)
        Me.Panel25.Controls.Add(Me.Label18)
        Me.Panel25.Controls.Add(Me.ButtonShop3)
        Me.Panel25.Controls.Add(Me.Label11)
        Me.Panel25.Location = New System.Drawing.Point(495, 111)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(205, 205)
        Me.Panel25.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(54, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "0,60 PORN POTENZ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(40, 121)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(142, 65)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Die Reguläre Formel sind" & vbCrLf & "1200 EI pro 0,60 PORN" & vbCrLf & "POTENZ. Wenige Potenzen" & vbCrLf & "reichen aus um einen" & vbCrLf & "Mittelwert zu erfassen!"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonShop3
        '
        Me.ButtonShop3.Enabled = False
        Me.ButtonShop3.Location = New System.Drawing.Point(35, 87)
        Me.ButtonShop3.Name = "ButtonShop3"
        Me.ButtonShop3.Size = New System.Drawing.Size(145, 23)
        Me.ButtonShop3.TabIndex = 7
        Me.ButtonShop3.TabStop = False
        Me.ButtonShop3.Text = "1200 EI"
        Me.ButtonShop3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(67, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 40)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Potenz C " & vbCrLf & "Regulär"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel24.Controls.Add(Me.Label16)
        Me.Panel24.Controls.Add(Me.ButtonShop2)
        Me.Panel24.Controls.Add(Me.Label17)
        Me.Panel24.Controls.Add(Me.Label10)
        Me.Panel24.Location = New System.Drawing.Point(274, 111)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(205, 205)
        Me.Panel24.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(39, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 65)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "In der Basiskohle Formel" & vbCrLf & "lässt sich mit wenigen" & vbCrLf & "Potenzen schon ein" & vbCrLf & "klaren Wert der Basiskohle" & vbCrLf & "Reduzieren!"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonShop2
        '
        Me.ButtonShop2.Enabled = False
        Me.ButtonShop2.Location = New System.Drawing.Point(32, 87)
        Me.ButtonShop2.Name = "ButtonShop2"
        Me.ButtonShop2.Size = New System.Drawing.Size(145, 23)
        Me.ButtonShop2.TabIndex = 5
        Me.ButtonShop2.TabStop = False
        Me.ButtonShop2.Text = "400 EI"
        Me.ButtonShop2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(53, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(109, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "0,14 PORN POTENZ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(62, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 40)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Potenz B" & vbCrLf & "Basiskohle"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel23.Controls.Add(Me.Label15)
        Me.Panel23.Controls.Add(Me.ButtonShop1)
        Me.Panel23.Controls.Add(Me.Label14)
        Me.Panel23.Controls.Add(Me.Label9)
        Me.Panel23.Location = New System.Drawing.Point(52, 111)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(205, 205)
        Me.Panel23.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(58, 119)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 78)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Die Seelenformel" & vbCrLf & "bleibt einzigartig" & vbCrLf & "im Gehalt und ist" & vbCrLf & "nur zur einzelnen" & vbCrLf & "Anwendung im" & vbCrLf & "Gebrauch!"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonShop1
        '
        Me.ButtonShop1.Enabled = False
        Me.ButtonShop1.Location = New System.Drawing.Point(30, 89)
        Me.ButtonShop1.Name = "ButtonShop1"
        Me.ButtonShop1.Size = New System.Drawing.Size(145, 23)
        Me.ButtonShop1.TabIndex = 2
        Me.ButtonShop1.TabStop = False
        Me.ButtonShop1.Text = "200 EI"
        Me.ButtonShop1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(51, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "0,02 PORN POTENZ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(54, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 40)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Potenz A" & vbCrLf & "Seelenformel"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel19.Controls.Add(Me.LabelEI2)
        Me.Panel19.Controls.Add(Me.Label6)
        Me.Panel19.Controls.Add(Me.Label7)
        Me.Panel19.Controls.Add(Me.PictureBox19)
        Me.Panel19.Location = New System.Drawing.Point(36, 24)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(418, 63)
        Me.Panel19.TabIndex = 1
        '
        'LabelEI2
        '
        Me.LabelEI2.AutoSize = True
        Me.LabelEI2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LabelEI2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEI2.Location = New System.Drawing.Point(178, 10)
        Me.LabelEI2.MinimumSize = New System.Drawing.Size(230, 2)
        Me.LabelEI2.Name = "LabelEI2"
        Me.LabelEI2.Size = New System.Drawing.Size(230, 44)
        Me.LabelEI2.TabIndex = 4
        Me.LabelEI2.Text = "0"
        Me.LabelEI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(133, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 55)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "x"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 55)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "EI"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = Global.ZaltaZo._5._1._2.My.Resources.Resources.ei4
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(74, 5)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox19.TabIndex = 1
        Me.PictureBox19.TabStop = False
        '
        'ButtonMODEL
        '
        Me.ButtonMODEL.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMODEL.Location = New System.Drawing.Point(273, 137)
        Me.ButtonMODEL.Name = "ButtonMODEL"
        Me.ButtonMODEL.Size = New System.Drawing.Size(75, 49)
        Me.ButtonMODEL.TabIndex = 5
        Me.ButtonMODEL.Text = "MODEL"
        Me.ButtonMODEL.UseVisualStyleBackColor = True
        '
        'ButtonSHOP
        '
        Me.ButtonSHOP.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSHOP.Location = New System.Drawing.Point(173, 137)
        Me.ButtonSHOP.Name = "ButtonSHOP"
        Me.ButtonSHOP.Size = New System.Drawing.Size(75, 49)
        Me.ButtonSHOP.TabIndex = 4
        Me.ButtonSHOP.Text = "SHOP"
        Me.ButtonSHOP.UseVisualStyleBackColor = True
        '
        'ButtonDROPS
        '
        Me.ButtonDROPS.Enabled = False
        Me.ButtonDROPS.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDROPS.Location = New System.Drawing.Point(74, 137)
        Me.ButtonDROPS.Name = "ButtonDROPS"
        Me.ButtonDROPS.Size = New System.Drawing.Size(75, 49)
        Me.ButtonDROPS.TabIndex = 3
        Me.ButtonDROPS.Text = "DROP"
        Me.ButtonDROPS.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(40, 134, 43)
        Me.PictureBox1.Location = New System.Drawing.Point(41, 115)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1185, 10)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Matura MT Script Capitals", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(43, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 85)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PORN"
        '
        'PORN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PORN"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelMODEL.ResumeLayout(False)
        Me.PanelMODEL.PerformLayout()
        Me.Panelmodel4.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelModel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelModel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelModel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDrops.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSHOP.ResumeLayout(False)
        Me.PanelSHOP.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelDrops As System.Windows.Forms.Panel
    Friend WithEvents ButtonMODEL As System.Windows.Forms.Button
    Friend WithEvents ButtonSHOP As System.Windows.Forms.Button
    Friend WithEvents ButtonDROPS As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelMODEL As System.Windows.Forms.Panel
    Friend WithEvents PanelSHOP As System.Windows.Forms.Panel
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Labeltab4 As System.Windows.Forms.Label
    Friend WithEvents Labeltab3 As System.Windows.Forms.Label
    Friend WithEvents Labeltab2 As System.Windows.Forms.Label
    Friend WithEvents Labeltab1 As System.Windows.Forms.Label
    Friend WithEvents PanelModel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelModel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PanelModel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Panelmodel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonEIVERKAUFEN As System.Windows.Forms.Button
    Friend WithEvents ButtonEIKAUFEN As System.Windows.Forms.Button
    Friend WithEvents LabelEI1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents LabelEI2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPD1EURYPOM As System.Windows.Forms.Button
    Friend WithEvents ButtonPD1CZ As System.Windows.Forms.Button
    Friend WithEvents ButtonPD1EI As System.Windows.Forms.Button
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPD3EURYPOM As System.Windows.Forms.Button
    Friend WithEvents ButtonPD3CZ As System.Windows.Forms.Button
    Friend WithEvents ButtonPD3EI As System.Windows.Forms.Button
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents ButtonPD2EURYPOM As System.Windows.Forms.Button
    Friend WithEvents ButtonPD2CZ As System.Windows.Forms.Button
    Friend WithEvents ButtonPD2EI As System.Windows.Forms.Button
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelWIUDD1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonShop5 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ButtonShop4 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButtonShop3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ButtonShop2 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonShop1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonEIVERKAUFEN2 As System.Windows.Forms.Button
    Friend WithEvents ButtonEIKAUFEN2 As System.Windows.Forms.Button
End Class
