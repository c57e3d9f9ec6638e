<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BBU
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelCIV = New System.Windows.Forms.Panel()
        Me.PanelCIV1 = New System.Windows.Forms.Panel()
        Me.ButtonBBUCIV6 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV5 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV4 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV3 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV2 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV1 = New System.Windows.Forms.Button()
        Me.PanelCIV2 = New System.Windows.Forms.Panel()
        Me.ButtonBBUCIV12 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV9 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV11 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV8 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV10 = New System.Windows.Forms.Button()
        Me.ButtonBBUCIV7 = New System.Windows.Forms.Button()
        Me.LabelCIVHEAD2 = New System.Windows.Forms.Label()
        Me.LabelCIVHEAD1 = New System.Windows.Forms.Label()
        Me.ButtonCIV = New System.Windows.Forms.Button()
        Me.ButtonSCIV = New System.Windows.Forms.Button()
        Me.ButtonED = New System.Windows.Forms.Button()
        Me.LabelEURYP = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelCIV.SuspendLayout()
        Me.PanelCIV1.SuspendLayout()
        Me.PanelCIV2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Modern No. 20", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Plum
        Me.Label1.Location = New System.Drawing.Point(294, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(767, 65)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bestellung beim Universum"
        '
        'PanelCIV
        '
        Me.PanelCIV.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCIV.Controls.Add(Me.PanelCIV1)
        Me.PanelCIV.Controls.Add(Me.PanelCIV2)
        Me.PanelCIV.Controls.Add(Me.LabelCIVHEAD2)
        Me.PanelCIV.Controls.Add(Me.LabelCIVHEAD1)
        Me.PanelCIV.Location = New System.Drawing.Point(60, 156)
        Me.PanelCIV.Name = "PanelCIV"
        Me.PanelCIV.Size = New System.Drawing.Size(1242, 433)
        Me.PanelCIV.TabIndex = 1
        '
        'PanelCIV1
        '
        Me.PanelCIV1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCIV1.Controls.Add(Me.ButtonBBUCIV6)
        Me.PanelCIV1.Controls.Add(Me.ButtonBBUCIV5)
        Me.PanelCIV1.Controls.Add(Me.ButtonBBUCIV4)
        Me.PanelCIV1.Controls.Add(Me.ButtonBBUCIV3)
        Me.PanelCIV1.Controls.Add(Me.ButtonBBUCIV2)
        Me.PanelCIV1.Controls.Add(Me.ButtonBBUCIV1)
        Me.PanelCIV1.Location = New System.Drawing.Point(9, 31)
        Me.PanelCIV1.Name = "PanelCIV1"
        Me.PanelCIV1.Size = New System.Drawing.Size(1224, 393)
        Me.PanelCIV1.TabIndex = 6
        '
        'ButtonBBUCIV6
        '
        Me.ButtonBBUCIV6.Enabled = False
        Me.ButtonBBUCIV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV6.Location = New System.Drawing.Point(837, 0)
        Me.ButtonBBUCIV6.Name = "ButtonBBUCIV6"
        Me.ButtonBBUCIV6.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV6.TabIndex = 5
        Me.ButtonBBUCIV6.Text = "Kaufe jetzt das CS Sonderpaket" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 500 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "40 CIV 70% - CS4 " & _
            "Pakete"
        Me.ButtonBBUCIV6.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV5
        '
        Me.ButtonBBUCIV5.Enabled = False
        Me.ButtonBBUCIV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV5.Location = New System.Drawing.Point(837, 205)
        Me.ButtonBBUCIV5.Name = "ButtonBBUCIV5"
        Me.ButtonBBUCIV5.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV5.TabIndex = 4
        Me.ButtonBBUCIV5.Text = "Kaufe jetzt das Big Buisnes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seller Mega 1000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 x CIV Package Seller1" & _
            "000000 30%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 1000 EURYP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ButtonBBUCIV5.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV4
        '
        Me.ButtonBBUCIV4.Enabled = False
        Me.ButtonBBUCIV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV4.Location = New System.Drawing.Point(438, 0)
        Me.ButtonBBUCIV4.Name = "ButtonBBUCIV4"
        Me.ButtonBBUCIV4.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV4.TabIndex = 3
        Me.ButtonBBUCIV4.Text = "Kaufe jetzt das CS Sonderpaket" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 1000 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30 CIV 50% - CS2 P" & _
            "akete"
        Me.ButtonBBUCIV4.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV3
        '
        Me.ButtonBBUCIV3.Enabled = False
        Me.ButtonBBUCIV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV3.Location = New System.Drawing.Point(438, 205)
        Me.ButtonBBUCIV3.Name = "ButtonBBUCIV3"
        Me.ButtonBBUCIV3.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV3.TabIndex = 2
        Me.ButtonBBUCIV3.Text = "Kaufe jetzt das JOKER Big Pack" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 1500 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5x CIV Package Jok" & _
            "er 5 30%"
        Me.ButtonBBUCIV3.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV2
        '
        Me.ButtonBBUCIV2.Enabled = False
        Me.ButtonBBUCIV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV2.Location = New System.Drawing.Point(36, 205)
        Me.ButtonBBUCIV2.Name = "ButtonBBUCIV2"
        Me.ButtonBBUCIV2.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV2.TabIndex = 1
        Me.ButtonBBUCIV2.Text = "Kaufe jetzt das CS Sonderpaket" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 500 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8 CIV 30% - CS3 Pak" & _
            "ete"
        Me.ButtonBBUCIV2.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV1
        '
        Me.ButtonBBUCIV1.Enabled = False
        Me.ButtonBBUCIV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV1.Location = New System.Drawing.Point(36, 0)
        Me.ButtonBBUCIV1.Name = "ButtonBBUCIV1"
        Me.ButtonBBUCIV1.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV1.TabIndex = 0
        Me.ButtonBBUCIV1.Text = "Kaufe jetzt das BBU Starterpaket" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 2000 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9 bis 13 CIV 30" & _
            "% - CS5 Pakete"
        Me.ButtonBBUCIV1.UseVisualStyleBackColor = True
        '
        'PanelCIV2
        '
        Me.PanelCIV2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelCIV2.Controls.Add(Me.ButtonBBUCIV12)
        Me.PanelCIV2.Controls.Add(Me.ButtonBBUCIV9)
        Me.PanelCIV2.Controls.Add(Me.ButtonBBUCIV11)
        Me.PanelCIV2.Controls.Add(Me.ButtonBBUCIV8)
        Me.PanelCIV2.Controls.Add(Me.ButtonBBUCIV10)
        Me.PanelCIV2.Controls.Add(Me.ButtonBBUCIV7)
        Me.PanelCIV2.Location = New System.Drawing.Point(9, 31)
        Me.PanelCIV2.Name = "PanelCIV2"
        Me.PanelCIV2.Size = New System.Drawing.Size(1224, 393)
        Me.PanelCIV2.TabIndex = 9
        Me.PanelCIV2.Visible = False
        '
        'ButtonBBUCIV12
        '
        Me.ButtonBBUCIV12.Enabled = False
        Me.ButtonBBUCIV12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV12.Location = New System.Drawing.Point(837, 205)
        Me.ButtonBBUCIV12.Name = "ButtonBBUCIV12"
        Me.ButtonBBUCIV12.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV12.TabIndex = 5
        Me.ButtonBBUCIV12.Text = "Kaufe jetzt das OPZXT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GAMING SPECIAL Package" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 200 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10x " & _
            "CIV Package OPZXT 30%"
        Me.ButtonBBUCIV12.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV9
        '
        Me.ButtonBBUCIV9.Enabled = False
        Me.ButtonBBUCIV9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV9.Location = New System.Drawing.Point(837, 0)
        Me.ButtonBBUCIV9.Name = "ButtonBBUCIV9"
        Me.ButtonBBUCIV9.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV9.TabIndex = 4
        Me.ButtonBBUCIV9.Text = "Kaufe jetzt das ERBE 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 600 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3x CIV Package Jok" & _
            "er 3 50%"
        Me.ButtonBBUCIV9.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV11
        '
        Me.ButtonBBUCIV11.Enabled = False
        Me.ButtonBBUCIV11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV11.Location = New System.Drawing.Point(438, 205)
        Me.ButtonBBUCIV11.Name = "ButtonBBUCIV11"
        Me.ButtonBBUCIV11.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV11.TabIndex = 3
        Me.ButtonBBUCIV11.Text = "Kaufe jetzt das ERBE 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 1000 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3x CIV Package Jok" & _
            "er 5 50%"
        Me.ButtonBBUCIV11.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV8
        '
        Me.ButtonBBUCIV8.Enabled = False
        Me.ButtonBBUCIV8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV8.Location = New System.Drawing.Point(438, 0)
        Me.ButtonBBUCIV8.Name = "ButtonBBUCIV8"
        Me.ButtonBBUCIV8.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV8.TabIndex = 2
        Me.ButtonBBUCIV8.Text = "Kaufe jetzt das ERBE 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 400 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3x CIV Package Joker " & _
            "2 50%"
        Me.ButtonBBUCIV8.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV10
        '
        Me.ButtonBBUCIV10.Enabled = False
        Me.ButtonBBUCIV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV10.Location = New System.Drawing.Point(36, 205)
        Me.ButtonBBUCIV10.Name = "ButtonBBUCIV10"
        Me.ButtonBBUCIV10.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV10.TabIndex = 1
        Me.ButtonBBUCIV10.Text = "Kaufe jetzt das ERBE 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 800 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3x CIV Package Jok" & _
            "er 4 50%"
        Me.ButtonBBUCIV10.UseVisualStyleBackColor = True
        '
        'ButtonBBUCIV7
        '
        Me.ButtonBBUCIV7.Enabled = False
        Me.ButtonBBUCIV7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBBUCIV7.Location = New System.Drawing.Point(36, 0)
        Me.ButtonBBUCIV7.Name = "ButtonBBUCIV7"
        Me.ButtonBBUCIV7.Size = New System.Drawing.Size(367, 188)
        Me.ButtonBBUCIV7.TabIndex = 0
        Me.ButtonBBUCIV7.Text = "Kaufe jetzt das ERBE 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für 200 EURYP und sicher dir" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3x CIV Package Joker " & _
            "1 50%"
        Me.ButtonBBUCIV7.UseVisualStyleBackColor = True
        '
        'LabelCIVHEAD2
        '
        Me.LabelCIVHEAD2.AutoSize = True
        Me.LabelCIVHEAD2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelCIVHEAD2.Location = New System.Drawing.Point(71, 10)
        Me.LabelCIVHEAD2.Name = "LabelCIVHEAD2"
        Me.LabelCIVHEAD2.Size = New System.Drawing.Size(13, 13)
        Me.LabelCIVHEAD2.TabIndex = 8
        Me.LabelCIVHEAD2.Text = "2"
        '
        'LabelCIVHEAD1
        '
        Me.LabelCIVHEAD1.AutoSize = True
        Me.LabelCIVHEAD1.ForeColor = System.Drawing.Color.Gold
        Me.LabelCIVHEAD1.Location = New System.Drawing.Point(52, 10)
        Me.LabelCIVHEAD1.Name = "LabelCIVHEAD1"
        Me.LabelCIVHEAD1.Size = New System.Drawing.Size(13, 13)
        Me.LabelCIVHEAD1.TabIndex = 7
        Me.LabelCIVHEAD1.Text = "1"
        '
        'ButtonCIV
        '
        Me.ButtonCIV.Enabled = False
        Me.ButtonCIV.Location = New System.Drawing.Point(110, 120)
        Me.ButtonCIV.Name = "ButtonCIV"
        Me.ButtonCIV.Size = New System.Drawing.Size(83, 39)
        Me.ButtonCIV.TabIndex = 2
        Me.ButtonCIV.Text = "CIV"
        Me.ButtonCIV.UseVisualStyleBackColor = True
        '
        'ButtonSCIV
        '
        Me.ButtonSCIV.Enabled = False
        Me.ButtonSCIV.Location = New System.Drawing.Point(230, 120)
        Me.ButtonSCIV.Name = "ButtonSCIV"
        Me.ButtonSCIV.Size = New System.Drawing.Size(83, 39)
        Me.ButtonSCIV.TabIndex = 3
        Me.ButtonSCIV.Text = "SCIV"
        Me.ButtonSCIV.UseVisualStyleBackColor = True
        '
        'ButtonED
        '
        Me.ButtonED.Enabled = False
        Me.ButtonED.Location = New System.Drawing.Point(351, 120)
        Me.ButtonED.Name = "ButtonED"
        Me.ButtonED.Size = New System.Drawing.Size(83, 39)
        Me.ButtonED.TabIndex = 4
        Me.ButtonED.Text = "EPIC DROPS"
        Me.ButtonED.UseVisualStyleBackColor = True
        '
        'LabelEURYP
        '
        Me.LabelEURYP.AutoSize = True
        Me.LabelEURYP.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelEURYP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelEURYP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEURYP.Location = New System.Drawing.Point(141, 12)
        Me.LabelEURYP.MinimumSize = New System.Drawing.Size(120, 0)
        Me.LabelEURYP.Name = "LabelEURYP"
        Me.LabelEURYP.Size = New System.Drawing.Size(120, 27)
        Me.LabelEURYP.TabIndex = 9
        Me.LabelEURYP.Text = "0"
        Me.LabelEURYP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(118, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 24)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "x"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label12.Location = New System.Drawing.Point(3, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 33)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "EURYP"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.LabelEURYP)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Location = New System.Drawing.Point(60, 596)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 48)
        Me.Panel1.TabIndex = 10
        '
        'BBU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelCIV)
        Me.Controls.Add(Me.ButtonED)
        Me.Controls.Add(Me.ButtonSCIV)
        Me.Controls.Add(Me.ButtonCIV)
        Me.Controls.Add(Me.Label1)
        Me.Name = "BBU"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.PanelCIV.ResumeLayout(False)
        Me.PanelCIV.PerformLayout()
        Me.PanelCIV1.ResumeLayout(False)
        Me.PanelCIV2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelCIV As System.Windows.Forms.Panel
    Friend WithEvents ButtonBBUCIV1 As System.Windows.Forms.Button
    Friend WithEvents ButtonCIV As System.Windows.Forms.Button
    Friend WithEvents ButtonSCIV As System.Windows.Forms.Button
    Friend WithEvents ButtonED As System.Windows.Forms.Button
    Friend WithEvents LabelEURYP As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonBBUCIV2 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV3 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV4 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV6 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV5 As System.Windows.Forms.Button
    Friend WithEvents LabelCIVHEAD2 As System.Windows.Forms.Label
    Friend WithEvents LabelCIVHEAD1 As System.Windows.Forms.Label
    Friend WithEvents PanelCIV1 As System.Windows.Forms.Panel
    Friend WithEvents PanelCIV2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonBBUCIV12 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV9 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV11 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV8 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV10 As System.Windows.Forms.Button
    Friend WithEvents ButtonBBUCIV7 As System.Windows.Forms.Button

End Class
