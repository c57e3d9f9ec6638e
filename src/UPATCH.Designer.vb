<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UPATCH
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonUpdate2 = New System.Windows.Forms.Button()
        Me.Buttonpatch1p4 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Buttonpatch1p3 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Buttonpatch1p2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Buttonpatch1p1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Labellp = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonSELECT = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(497, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "UPDATER/PATCHER"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(67, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(589, 37)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Welretro Client Software 1.5.2 Update 1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Controls.Add(Me.ButtonUpdate2)
        Me.Panel1.Controls.Add(Me.Buttonpatch1p4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Buttonpatch1p3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Buttonpatch1p2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Buttonpatch1p1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(103, 152)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1163, 420)
        Me.Panel1.TabIndex = 2
        '
        'ButtonUpdate2
        '
        Me.ButtonUpdate2.Enabled = False
        Me.ButtonUpdate2.Font = New System.Drawing.Font("Magneto", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUpdate2.Location = New System.Drawing.Point(370, 349)
        Me.ButtonUpdate2.Name = "ButtonUpdate2"
        Me.ButtonUpdate2.Size = New System.Drawing.Size(422, 37)
        Me.ButtonUpdate2.TabIndex = 9
        Me.ButtonUpdate2.TabStop = False
        Me.ButtonUpdate2.Text = "UPDATE 2 - 2000 LP - 30.000.000 Traffic"
        Me.ButtonUpdate2.UseVisualStyleBackColor = True
        '
        'Buttonpatch1p4
        '
        Me.Buttonpatch1p4.Enabled = False
        Me.Buttonpatch1p4.Location = New System.Drawing.Point(867, 278)
        Me.Buttonpatch1p4.Name = "Buttonpatch1p4"
        Me.Buttonpatch1p4.Size = New System.Drawing.Size(215, 33)
        Me.Buttonpatch1p4.TabIndex = 8
        Me.Buttonpatch1p4.TabStop = False
        Me.Buttonpatch1p4.Text = "Jetzt Patchen"
        Me.Buttonpatch1p4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(82, 278)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(741, 33)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "- Glücksbringer jetzt verfügbar! 200 LP 5.000.000 Traffic"
        '
        'Buttonpatch1p3
        '
        Me.Buttonpatch1p3.Enabled = False
        Me.Buttonpatch1p3.Location = New System.Drawing.Point(867, 211)
        Me.Buttonpatch1p3.Name = "Buttonpatch1p3"
        Me.Buttonpatch1p3.Size = New System.Drawing.Size(215, 33)
        Me.Buttonpatch1p3.TabIndex = 6
        Me.Buttonpatch1p3.TabStop = False
        Me.Buttonpatch1p3.Text = "Jetzt Patchen"
        Me.Buttonpatch1p3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(82, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(754, 33)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "- Neue Pornmodelle verfügbar! 100 LP 10.000.000 Traffic"
        '
        'Buttonpatch1p2
        '
        Me.Buttonpatch1p2.Enabled = False
        Me.Buttonpatch1p2.Location = New System.Drawing.Point(867, 145)
        Me.Buttonpatch1p2.Name = "Buttonpatch1p2"
        Me.Buttonpatch1p2.Size = New System.Drawing.Size(215, 33)
        Me.Buttonpatch1p2.TabIndex = 4
        Me.Buttonpatch1p2.TabStop = False
        Me.Buttonpatch1p2.Text = "Jetzt Patchen"
        Me.Buttonpatch1p2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(82, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(691, 33)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "- Neue Messages verfügbar! 80 LP 3.000.000 Traffic"
        '
        'Buttonpatch1p1
        '
        Me.Buttonpatch1p1.Enabled = False
        Me.Buttonpatch1p1.Location = New System.Drawing.Point(867, 82)
        Me.Buttonpatch1p1.Name = "Buttonpatch1p1"
        Me.Buttonpatch1p1.Size = New System.Drawing.Size(215, 33)
        Me.Buttonpatch1p1.TabIndex = 2
        Me.Buttonpatch1p1.TabStop = False
        Me.Buttonpatch1p1.Text = "Jetzt Patchen"
        Me.Buttonpatch1p1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(82, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(703, 33)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "- Neue Webinhalte verfügbar! 50 LP 2.000.000 Traffic"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 42)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "PATCHER"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.laserplasma
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(46, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 25)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "x"
        '
        'Labellp
        '
        Me.Labellp.AutoSize = True
        Me.Labellp.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Labellp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labellp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labellp.Location = New System.Drawing.Point(4, 4)
        Me.Labellp.MinimumSize = New System.Drawing.Size(100, 2)
        Me.Labellp.Name = "Labellp"
        Me.Labellp.Size = New System.Drawing.Size(100, 27)
        Me.Labellp.TabIndex = 5
        Me.Labellp.Text = "0"
        Me.Labellp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel2.Controls.Add(Me.Labellp)
        Me.Panel2.Location = New System.Drawing.Point(76, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(108, 35)
        Me.Panel2.TabIndex = 6
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(28, 589)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(191, 45)
        Me.Panel3.TabIndex = 7
        '
        'ButtonSELECT
        '
        Me.ButtonSELECT.Location = New System.Drawing.Point(740, 34)
        Me.ButtonSELECT.Name = "ButtonSELECT"
        Me.ButtonSELECT.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSELECT.TabIndex = 8
        Me.ButtonSELECT.Text = "Button1"
        Me.ButtonSELECT.UseVisualStyleBackColor = True
        Me.ButtonSELECT.Visible = False
        '
        'UPATCH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.ButtonSELECT)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "UPATCH"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonUpdate2 As System.Windows.Forms.Button
    Friend WithEvents Buttonpatch1p4 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Buttonpatch1p3 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Buttonpatch1p2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Buttonpatch1p1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Labellp As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSELECT As System.Windows.Forms.Button

End Class
