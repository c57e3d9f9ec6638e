<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LABOR
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose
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
        Me.PanelL2 = New System.Windows.Forms.Panel()
        Me.LabelL1 = New System.Windows.Forms.Label()
        Me.LabelL2 = New System.Windows.Forms.Label()
        Me.PanelL1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelL3 = New System.Windows.Forms.Panel()
        Me.LabelL3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelL2.SuspendLayout()
        Me.PanelL1.SuspendLayout()
        Me.PanelL3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Magneto", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 58)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Labor"
        '
        'PanelL2
        '
        Me.PanelL2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelL2.Controls.Add(Me.PictureBox2)
        Me.PanelL2.Location = New System.Drawing.Point(57, 126)
        Me.PanelL2.Name = "PanelL2"
        Me.PanelL2.Size = New System.Drawing.Size(1247, 475)
        Me.PanelL2.TabIndex = 2
        Me.PanelL2.Visible = False
        '
        'LabelL1
        '
        Me.LabelL1.AutoSize = True
        Me.LabelL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL1.ForeColor = System.Drawing.Color.Gold
        Me.LabelL1.Location = New System.Drawing.Point(77, 99)
        Me.LabelL1.Name = "LabelL1"
        Me.LabelL1.Size = New System.Drawing.Size(18, 20)
        Me.LabelL1.TabIndex = 3
        Me.LabelL1.Text = "1"
        '
        'LabelL2
        '
        Me.LabelL2.AutoSize = True
        Me.LabelL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL2.Location = New System.Drawing.Point(101, 99)
        Me.LabelL2.Name = "LabelL2"
        Me.LabelL2.Size = New System.Drawing.Size(18, 20)
        Me.LabelL2.TabIndex = 4
        Me.LabelL2.Text = "2"
        '
        'PanelL1
        '
        Me.PanelL1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelL1.Controls.Add(Me.Label5)
        Me.PanelL1.Controls.Add(Me.Label4)
        Me.PanelL1.Controls.Add(Me.Label3)
        Me.PanelL1.Controls.Add(Me.Label2)
        Me.PanelL1.Location = New System.Drawing.Point(57, 126)
        Me.PanelL1.Name = "PanelL1"
        Me.PanelL1.Size = New System.Drawing.Size(1247, 475)
        Me.PanelL1.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(78, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(920, 33)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "- Bezahle bis zu 120% der Regulären Preise und erhalte ein VIP Level"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(78, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(933, 33)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "- Erhalte CIV [30%, 50%, 70%] und erhalte 80% des Regulären Preises"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(78, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(455, 33)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "- Spiele die Spiele und habe Spaß"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(432, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(406, 55)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "GAMES, CIV, VIP"
        '
        'PanelL3
        '
        Me.PanelL3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelL3.Controls.Add(Me.PictureBox3)
        Me.PanelL3.Location = New System.Drawing.Point(57, 126)
        Me.PanelL3.Name = "PanelL3"
        Me.PanelL3.Size = New System.Drawing.Size(1247, 475)
        Me.PanelL3.TabIndex = 6
        Me.PanelL3.Visible = False
        '
        'LabelL3
        '
        Me.LabelL3.AutoSize = True
        Me.LabelL3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelL3.Location = New System.Drawing.Point(125, 99)
        Me.LabelL3.Name = "LabelL3"
        Me.LabelL3.Size = New System.Drawing.Size(18, 20)
        Me.LabelL3.TabIndex = 7
        Me.LabelL3.Text = "3"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.PIET
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(196, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(857, 435)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.EI_PL_CP
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(335, 87)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(584, 295)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(32, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1287, 10)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LABOR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.LabelL3)
        Me.Controls.Add(Me.PanelL3)
        Me.Controls.Add(Me.PanelL2)
        Me.Controls.Add(Me.PanelL1)
        Me.Controls.Add(Me.LabelL2)
        Me.Controls.Add(Me.LabelL1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "LABOR"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.PanelL2.ResumeLayout(False)
        Me.PanelL1.ResumeLayout(False)
        Me.PanelL1.PerformLayout()
        Me.PanelL3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelL2 As System.Windows.Forms.Panel
    Friend WithEvents LabelL1 As System.Windows.Forms.Label
    Friend WithEvents LabelL2 As System.Windows.Forms.Label
    Friend WithEvents PanelL1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelL3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelL3 As System.Windows.Forms.Label

End Class
