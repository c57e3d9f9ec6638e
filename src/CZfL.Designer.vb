<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CZfL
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
        Me.PanelLife = New System.Windows.Forms.Panel
        Me.Buttonlifek10 = New System.Windows.Forms.Button
        Me.Buttonlifevk10 = New System.Windows.Forms.Button
        Me.Buttonlifek100 = New System.Windows.Forms.Button
        Me.Buttonlifevk100 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Buttonlifek1 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Buttonlifevk1 = New System.Windows.Forms.Button
        Me.ButtonLife = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelLife = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ButtonWetten = New System.Windows.Forms.Button
        Me.PanelWetten = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonWetten0 = New System.Windows.Forms.Button
        Me.ButtonWetten1 = New System.Windows.Forms.Button
        Me.ButtonWetten2 = New System.Windows.Forms.Button
        Me.ButtonWetten3 = New System.Windows.Forms.Button
        Me.ButtonWetten4 = New System.Windows.Forms.Button
        Me.ButtonWetten5 = New System.Windows.Forms.Button
        Me.ButtonWetten6 = New System.Windows.Forms.Button
        Me.ButtonWetten7 = New System.Windows.Forms.Button
        Me.ButtonWetten8 = New System.Windows.Forms.Button
        Me.ButtonWetten9 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelLife.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWetten.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Mistral", 26.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "WELRETRO for Life"
        '
        'PanelLife
        '
        Me.PanelLife.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelLife.Controls.Add(Me.Buttonlifek10)
        Me.PanelLife.Controls.Add(Me.Buttonlifevk10)
        Me.PanelLife.Controls.Add(Me.Buttonlifek100)
        Me.PanelLife.Controls.Add(Me.Buttonlifevk100)
        Me.PanelLife.Controls.Add(Me.PictureBox3)
        Me.PanelLife.Controls.Add(Me.Buttonlifek1)
        Me.PanelLife.Controls.Add(Me.PictureBox2)
        Me.PanelLife.Controls.Add(Me.Buttonlifevk1)
        Me.PanelLife.Location = New System.Drawing.Point(47, 142)
        Me.PanelLife.Name = "PanelLife"
        Me.PanelLife.Size = New System.Drawing.Size(1262, 428)
        Me.PanelLife.TabIndex = 1
        '
        'Buttonlifek10
        '
        Me.Buttonlifek10.Location = New System.Drawing.Point(190, 30)
        Me.Buttonlifek10.Name = "Buttonlifek10"
        Me.Buttonlifek10.Size = New System.Drawing.Size(136, 96)
        Me.Buttonlifek10.TabIndex = 7
        Me.Buttonlifek10.TabStop = False
        Me.Buttonlifek10.Text = "10 Life für 10000 CZ Kaufen"
        Me.Buttonlifek10.UseVisualStyleBackColor = True
        '
        'Buttonlifevk10
        '
        Me.Buttonlifevk10.Location = New System.Drawing.Point(304, 140)
        Me.Buttonlifevk10.Name = "Buttonlifevk10"
        Me.Buttonlifevk10.Size = New System.Drawing.Size(136, 96)
        Me.Buttonlifevk10.TabIndex = 6
        Me.Buttonlifevk10.TabStop = False
        Me.Buttonlifevk10.Text = "10 Life für 10000 CZ Verkaufen"
        Me.Buttonlifevk10.UseVisualStyleBackColor = True
        '
        'Buttonlifek100
        '
        Me.Buttonlifek100.Location = New System.Drawing.Point(344, 30)
        Me.Buttonlifek100.Name = "Buttonlifek100"
        Me.Buttonlifek100.Size = New System.Drawing.Size(136, 96)
        Me.Buttonlifek100.TabIndex = 5
        Me.Buttonlifek100.TabStop = False
        Me.Buttonlifek100.Text = "100 Life für 100000 CZ Kaufen"
        Me.Buttonlifek100.UseVisualStyleBackColor = True
        '
        'Buttonlifevk100
        '
        Me.Buttonlifevk100.Location = New System.Drawing.Point(459, 140)
        Me.Buttonlifevk100.Name = "Buttonlifevk100"
        Me.Buttonlifevk100.Size = New System.Drawing.Size(136, 96)
        Me.Buttonlifevk100.TabIndex = 4
        Me.Buttonlifevk100.TabStop = False
        Me.Buttonlifevk100.Text = "100 Life für 100000 CZ Verkaufen"
        Me.Buttonlifevk100.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.lifep1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(500, 30)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(95, 96)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'Buttonlifek1
        '
        Me.Buttonlifek1.Location = New System.Drawing.Point(36, 30)
        Me.Buttonlifek1.Name = "Buttonlifek1"
        Me.Buttonlifek1.Size = New System.Drawing.Size(136, 96)
        Me.Buttonlifek1.TabIndex = 2
        Me.Buttonlifek1.TabStop = False
        Me.Buttonlifek1.Text = "1 Life für 1000 CZ Kaufen"
        Me.Buttonlifek1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.lifep1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(36, 140)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(95, 96)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Buttonlifevk1
        '
        Me.Buttonlifevk1.Location = New System.Drawing.Point(149, 140)
        Me.Buttonlifevk1.Name = "Buttonlifevk1"
        Me.Buttonlifevk1.Size = New System.Drawing.Size(136, 96)
        Me.Buttonlifevk1.TabIndex = 0
        Me.Buttonlifevk1.TabStop = False
        Me.Buttonlifevk1.Text = "1 Life für 1000 CZ Verkaufen"
        Me.Buttonlifevk1.UseVisualStyleBackColor = True
        '
        'ButtonLife
        '
        Me.ButtonLife.Enabled = False
        Me.ButtonLife.Location = New System.Drawing.Point(83, 95)
        Me.ButtonLife.Name = "ButtonLife"
        Me.ButtonLife.Size = New System.Drawing.Size(99, 55)
        Me.ButtonLife.TabIndex = 2
        Me.ButtonLife.TabStop = False
        Me.ButtonLife.Text = "Life"
        Me.ButtonLife.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.Add(Me.LabelLife)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Location = New System.Drawing.Point(47, 576)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(289, 61)
        Me.Panel2.TabIndex = 3
        '
        'LabelLife
        '
        Me.LabelLife.AutoSize = True
        Me.LabelLife.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLife.Location = New System.Drawing.Point(97, 11)
        Me.LabelLife.MinimumSize = New System.Drawing.Size(180, 0)
        Me.LabelLife.Name = "LabelLife"
        Me.LabelLife.Size = New System.Drawing.Size(180, 39)
        Me.LabelLife.TabIndex = 2
        Me.LabelLife.Text = "0"
        Me.LabelLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(61, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 42)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "x"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.lifep1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(54, 55)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ButtonWetten
        '
        Me.ButtonWetten.Location = New System.Drawing.Point(213, 95)
        Me.ButtonWetten.Name = "ButtonWetten"
        Me.ButtonWetten.Size = New System.Drawing.Size(99, 55)
        Me.ButtonWetten.TabIndex = 4
        Me.ButtonWetten.TabStop = False
        Me.ButtonWetten.Text = "Wetten"
        Me.ButtonWetten.UseVisualStyleBackColor = True
        '
        'PanelWetten
        '
        Me.PanelWetten.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelWetten.Controls.Add(Me.Label4)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten9)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten8)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten7)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten6)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten5)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten4)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten3)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten2)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten1)
        Me.PanelWetten.Controls.Add(Me.ButtonWetten0)
        Me.PanelWetten.Controls.Add(Me.Label3)
        Me.PanelWetten.Location = New System.Drawing.Point(47, 142)
        Me.PanelWetten.Name = "PanelWetten"
        Me.PanelWetten.Size = New System.Drawing.Size(1262, 428)
        Me.PanelWetten.TabIndex = 5
        Me.PanelWetten.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(125, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(901, 39)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Wette 10 Life auf eine von 10 Zahlen und erhalte 5-14 Life"
        '
        'ButtonWetten0
        '
        Me.ButtonWetten0.Enabled = False
        Me.ButtonWetten0.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten0.Location = New System.Drawing.Point(102, 140)
        Me.ButtonWetten0.Name = "ButtonWetten0"
        Me.ButtonWetten0.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten0.TabIndex = 1
        Me.ButtonWetten0.TabStop = False
        Me.ButtonWetten0.Text = "0"
        Me.ButtonWetten0.UseVisualStyleBackColor = True
        '
        'ButtonWetten1
        '
        Me.ButtonWetten1.Enabled = False
        Me.ButtonWetten1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten1.Location = New System.Drawing.Point(209, 140)
        Me.ButtonWetten1.Name = "ButtonWetten1"
        Me.ButtonWetten1.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten1.TabIndex = 2
        Me.ButtonWetten1.TabStop = False
        Me.ButtonWetten1.Text = "1"
        Me.ButtonWetten1.UseVisualStyleBackColor = True
        '
        'ButtonWetten2
        '
        Me.ButtonWetten2.Enabled = False
        Me.ButtonWetten2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten2.Location = New System.Drawing.Point(316, 140)
        Me.ButtonWetten2.Name = "ButtonWetten2"
        Me.ButtonWetten2.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten2.TabIndex = 3
        Me.ButtonWetten2.TabStop = False
        Me.ButtonWetten2.Text = "2"
        Me.ButtonWetten2.UseVisualStyleBackColor = True
        '
        'ButtonWetten3
        '
        Me.ButtonWetten3.Enabled = False
        Me.ButtonWetten3.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten3.Location = New System.Drawing.Point(423, 140)
        Me.ButtonWetten3.Name = "ButtonWetten3"
        Me.ButtonWetten3.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten3.TabIndex = 4
        Me.ButtonWetten3.TabStop = False
        Me.ButtonWetten3.Text = "3"
        Me.ButtonWetten3.UseVisualStyleBackColor = True
        '
        'ButtonWetten4
        '
        Me.ButtonWetten4.Enabled = False
        Me.ButtonWetten4.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten4.Location = New System.Drawing.Point(528, 140)
        Me.ButtonWetten4.Name = "ButtonWetten4"
        Me.ButtonWetten4.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten4.TabIndex = 5
        Me.ButtonWetten4.TabStop = False
        Me.ButtonWetten4.Text = "4"
        Me.ButtonWetten4.UseVisualStyleBackColor = True
        '
        'ButtonWetten5
        '
        Me.ButtonWetten5.Enabled = False
        Me.ButtonWetten5.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten5.Location = New System.Drawing.Point(637, 140)
        Me.ButtonWetten5.Name = "ButtonWetten5"
        Me.ButtonWetten5.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten5.TabIndex = 6
        Me.ButtonWetten5.TabStop = False
        Me.ButtonWetten5.Text = "5"
        Me.ButtonWetten5.UseVisualStyleBackColor = True
        '
        'ButtonWetten6
        '
        Me.ButtonWetten6.Enabled = False
        Me.ButtonWetten6.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten6.Location = New System.Drawing.Point(743, 140)
        Me.ButtonWetten6.Name = "ButtonWetten6"
        Me.ButtonWetten6.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten6.TabIndex = 7
        Me.ButtonWetten6.TabStop = False
        Me.ButtonWetten6.Text = "6"
        Me.ButtonWetten6.UseVisualStyleBackColor = True
        '
        'ButtonWetten7
        '
        Me.ButtonWetten7.Enabled = False
        Me.ButtonWetten7.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten7.Location = New System.Drawing.Point(850, 140)
        Me.ButtonWetten7.Name = "ButtonWetten7"
        Me.ButtonWetten7.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten7.TabIndex = 8
        Me.ButtonWetten7.TabStop = False
        Me.ButtonWetten7.Text = "7"
        Me.ButtonWetten7.UseVisualStyleBackColor = True
        '
        'ButtonWetten8
        '
        Me.ButtonWetten8.Enabled = False
        Me.ButtonWetten8.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten8.Location = New System.Drawing.Point(959, 140)
        Me.ButtonWetten8.Name = "ButtonWetten8"
        Me.ButtonWetten8.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten8.TabIndex = 9
        Me.ButtonWetten8.TabStop = False
        Me.ButtonWetten8.Text = "8"
        Me.ButtonWetten8.UseVisualStyleBackColor = True
        '
        'ButtonWetten9
        '
        Me.ButtonWetten9.Enabled = False
        Me.ButtonWetten9.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWetten9.Location = New System.Drawing.Point(1069, 140)
        Me.ButtonWetten9.Name = "ButtonWetten9"
        Me.ButtonWetten9.Size = New System.Drawing.Size(75, 72)
        Me.ButtonWetten9.TabIndex = 10
        Me.ButtonWetten9.TabStop = False
        Me.ButtonWetten9.Text = "9"
        Me.ButtonWetten9.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(183, 293)
        Me.Label4.MinimumSize = New System.Drawing.Size(900, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(900, 39)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Wähle eine Zahl und Wette!"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CZfL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.PanelWetten)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelLife)
        Me.Controls.Add(Me.ButtonWetten)
        Me.Controls.Add(Me.ButtonLife)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CZfL"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.PanelLife.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWetten.ResumeLayout(False)
        Me.PanelWetten.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelLife As System.Windows.Forms.Panel
    Friend WithEvents ButtonLife As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLife As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Buttonlifevk1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Buttonlifek1 As System.Windows.Forms.Button
    Friend WithEvents Buttonlifek100 As System.Windows.Forms.Button
    Friend WithEvents Buttonlifevk100 As System.Windows.Forms.Button
    Friend WithEvents Buttonlifek10 As System.Windows.Forms.Button
    Friend WithEvents Buttonlifevk10 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten As System.Windows.Forms.Button
    Friend WithEvents PanelWetten As System.Windows.Forms.Panel
    Friend WithEvents ButtonWetten0 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonWetten9 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten8 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten7 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten6 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten5 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten4 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten3 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten2 As System.Windows.Forms.Button
    Friend WithEvents ButtonWetten1 As System.Windows.Forms.Button

End Class
