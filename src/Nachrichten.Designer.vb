<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nachrichten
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panelnewsfl1 = New System.Windows.Forms.Panel()
        Me.Buttonnews6 = New System.Windows.Forms.Button()
        Me.Buttonnews5 = New System.Windows.Forms.Button()
        Me.Buttonnews4 = New System.Windows.Forms.Button()
        Me.Buttonnews3 = New System.Windows.Forms.Button()
        Me.Buttonnews2 = New System.Windows.Forms.Button()
        Me.Buttonnews1 = New System.Windows.Forms.Button()
        Me.PanelNews1 = New System.Windows.Forms.Panel()
        Me.PanelNEWS2 = New System.Windows.Forms.Panel()
        Me.PanelNEWS3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panelnewsfl3 = New System.Windows.Forms.Panel()
        Me.Buttonnews18 = New System.Windows.Forms.Button()
        Me.Buttonnews17 = New System.Windows.Forms.Button()
        Me.Buttonnews16 = New System.Windows.Forms.Button()
        Me.Buttonnews15 = New System.Windows.Forms.Button()
        Me.Buttonnews14 = New System.Windows.Forms.Button()
        Me.Buttonnews13 = New System.Windows.Forms.Button()
        Me.Panelnewsfl2 = New System.Windows.Forms.Panel()
        Me.Buttonnews12 = New System.Windows.Forms.Button()
        Me.Buttonnews11 = New System.Windows.Forms.Button()
        Me.Buttonnews10 = New System.Windows.Forms.Button()
        Me.Buttonnews9 = New System.Windows.Forms.Button()
        Me.Buttonnews8 = New System.Windows.Forms.Button()
        Me.Buttonnews7 = New System.Windows.Forms.Button()
        Me.ButtonWR = New System.Windows.Forms.Button()
        Me.ButtonWL = New System.Windows.Forms.Button()
        Me.ButtonSELECT = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelnewsfl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panelnewsfl3.SuspendLayout()
        Me.Panelnewsfl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 108)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "NEWS"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.Location = New System.Drawing.Point(33, 126)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1300, 10)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Panelnewsfl1
        '
        Me.Panelnewsfl1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panelnewsfl1.Controls.Add(Me.Buttonnews6)
        Me.Panelnewsfl1.Controls.Add(Me.Buttonnews5)
        Me.Panelnewsfl1.Controls.Add(Me.Buttonnews4)
        Me.Panelnewsfl1.Controls.Add(Me.Buttonnews3)
        Me.Panelnewsfl1.Controls.Add(Me.Buttonnews2)
        Me.Panelnewsfl1.Controls.Add(Me.Buttonnews1)
        Me.Panelnewsfl1.Location = New System.Drawing.Point(82, 0)
        Me.Panelnewsfl1.Name = "Panelnewsfl1"
        Me.Panelnewsfl1.Size = New System.Drawing.Size(1130, 125)
        Me.Panelnewsfl1.TabIndex = 2
        '
        'Buttonnews6
        '
        Me.Buttonnews6.Enabled = False
        Me.Buttonnews6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews6.Location = New System.Drawing.Point(944, 3)
        Me.Buttonnews6.Name = "Buttonnews6"
        Me.Buttonnews6.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews6.TabIndex = 8
        Me.Buttonnews6.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welretro schenkt dir"
        Me.Buttonnews6.UseVisualStyleBackColor = True
        Me.Buttonnews6.Visible = False
        '
        'Buttonnews5
        '
        Me.Buttonnews5.Enabled = False
        Me.Buttonnews5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews5.Location = New System.Drawing.Point(756, 3)
        Me.Buttonnews5.Name = "Buttonnews5"
        Me.Buttonnews5.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews5.TabIndex = 7
        Me.Buttonnews5.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Zeit kehrt zurück"
        Me.Buttonnews5.UseVisualStyleBackColor = True
        Me.Buttonnews5.Visible = False
        '
        'Buttonnews4
        '
        Me.Buttonnews4.Enabled = False
        Me.Buttonnews4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews4.Location = New System.Drawing.Point(568, 3)
        Me.Buttonnews4.Name = "Buttonnews4"
        Me.Buttonnews4.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews4.TabIndex = 6
        Me.Buttonnews4.Text = "NEWS 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neues aus dem WEB"
        Me.Buttonnews4.UseVisualStyleBackColor = True
        Me.Buttonnews4.Visible = False
        '
        'Buttonnews3
        '
        Me.Buttonnews3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews3.Location = New System.Drawing.Point(380, 3)
        Me.Buttonnews3.Name = "Buttonnews3"
        Me.Buttonnews3.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews3.TabIndex = 5
        Me.Buttonnews3.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cydato Port ist" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "noch Liquider "
        Me.Buttonnews3.UseVisualStyleBackColor = True
        '
        'Buttonnews2
        '
        Me.Buttonnews2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews2.Location = New System.Drawing.Point(193, 3)
        Me.Buttonnews2.Name = "Buttonnews2"
        Me.Buttonnews2.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews2.TabIndex = 4
        Me.Buttonnews2.Text = "NEWS 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neue Games" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Update 2"
        Me.Buttonnews2.UseVisualStyleBackColor = True
        '
        'Buttonnews1
        '
        Me.Buttonnews1.Enabled = False
        Me.Buttonnews1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews1.Location = New System.Drawing.Point(5, 3)
        Me.Buttonnews1.Name = "Buttonnews1"
        Me.Buttonnews1.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews1.TabIndex = 3
        Me.Buttonnews1.Text = "NEWS 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gute Versorgung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bis UPDATE 2"
        Me.Buttonnews1.UseVisualStyleBackColor = True
        '
        'PanelNews1
        '
        Me.PanelNews1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelNews1.Location = New System.Drawing.Point(33, 273)
        Me.PanelNews1.Name = "PanelNews1"
        Me.PanelNews1.Size = New System.Drawing.Size(1300, 353)
        Me.PanelNews1.TabIndex = 3
        '
        'PanelNEWS2
        '
        Me.PanelNEWS2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelNEWS2.Location = New System.Drawing.Point(33, 273)
        Me.PanelNEWS2.Name = "PanelNEWS2"
        Me.PanelNEWS2.Size = New System.Drawing.Size(1300, 353)
        Me.PanelNEWS2.TabIndex = 4
        '
        'PanelNEWS3
        '
        Me.PanelNEWS3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelNEWS3.Location = New System.Drawing.Point(33, 273)
        Me.PanelNEWS3.Name = "PanelNEWS3"
        Me.PanelNEWS3.Size = New System.Drawing.Size(1300, 353)
        Me.PanelNEWS3.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel2.Controls.Add(Me.Panelnewsfl1)
        Me.Panel2.Controls.Add(Me.Panelnewsfl3)
        Me.Panel2.Controls.Add(Me.Panelnewsfl2)
        Me.Panel2.Controls.Add(Me.ButtonWR)
        Me.Panel2.Controls.Add(Me.ButtonWL)
        Me.Panel2.Location = New System.Drawing.Point(33, 142)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1300, 125)
        Me.Panel2.TabIndex = 6
        '
        'Panelnewsfl3
        '
        Me.Panelnewsfl3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panelnewsfl3.Controls.Add(Me.Buttonnews18)
        Me.Panelnewsfl3.Controls.Add(Me.Buttonnews17)
        Me.Panelnewsfl3.Controls.Add(Me.Buttonnews16)
        Me.Panelnewsfl3.Controls.Add(Me.Buttonnews15)
        Me.Panelnewsfl3.Controls.Add(Me.Buttonnews14)
        Me.Panelnewsfl3.Controls.Add(Me.Buttonnews13)
        Me.Panelnewsfl3.Location = New System.Drawing.Point(82, 0)
        Me.Panelnewsfl3.Name = "Panelnewsfl3"
        Me.Panelnewsfl3.Size = New System.Drawing.Size(1130, 125)
        Me.Panelnewsfl3.TabIndex = 6
        '
        'Buttonnews18
        '
        Me.Buttonnews18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews18.Location = New System.Drawing.Point(944, 3)
        Me.Buttonnews18.Name = "Buttonnews18"
        Me.Buttonnews18.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews18.TabIndex = 8
        Me.Buttonnews18.TabStop = False
        Me.Buttonnews18.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welretro schenkt dir"
        Me.Buttonnews18.UseVisualStyleBackColor = True
        Me.Buttonnews18.Visible = False
        '
        'Buttonnews17
        '
        Me.Buttonnews17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews17.Location = New System.Drawing.Point(756, 3)
        Me.Buttonnews17.Name = "Buttonnews17"
        Me.Buttonnews17.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews17.TabIndex = 7
        Me.Buttonnews17.TabStop = False
        Me.Buttonnews17.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Zeit kehrt zurück"
        Me.Buttonnews17.UseVisualStyleBackColor = True
        Me.Buttonnews17.Visible = False
        '
        'Buttonnews16
        '
        Me.Buttonnews16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews16.Location = New System.Drawing.Point(568, 3)
        Me.Buttonnews16.Name = "Buttonnews16"
        Me.Buttonnews16.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews16.TabIndex = 6
        Me.Buttonnews16.TabStop = False
        Me.Buttonnews16.Text = "NEWS 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neues aus dem WEB"
        Me.Buttonnews16.UseVisualStyleBackColor = True
        Me.Buttonnews16.Visible = False
        '
        'Buttonnews15
        '
        Me.Buttonnews15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews15.Location = New System.Drawing.Point(380, 3)
        Me.Buttonnews15.Name = "Buttonnews15"
        Me.Buttonnews15.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews15.TabIndex = 5
        Me.Buttonnews15.TabStop = False
        Me.Buttonnews15.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cydato Port ist" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "noch Liquider "
        Me.Buttonnews15.UseVisualStyleBackColor = True
        '
        'Buttonnews14
        '
        Me.Buttonnews14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews14.Location = New System.Drawing.Point(193, 3)
        Me.Buttonnews14.Name = "Buttonnews14"
        Me.Buttonnews14.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews14.TabIndex = 4
        Me.Buttonnews14.TabStop = False
        Me.Buttonnews14.Text = "NEWS 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neue Games" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Update 2"
        Me.Buttonnews14.UseVisualStyleBackColor = True
        '
        'Buttonnews13
        '
        Me.Buttonnews13.Enabled = False
        Me.Buttonnews13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews13.Location = New System.Drawing.Point(5, 3)
        Me.Buttonnews13.Name = "Buttonnews13"
        Me.Buttonnews13.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews13.TabIndex = 3
        Me.Buttonnews13.TabStop = False
        Me.Buttonnews13.Text = "NEWS 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gute Versorgung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bis UPDATE 2"
        Me.Buttonnews13.UseVisualStyleBackColor = True
        '
        'Panelnewsfl2
        '
        Me.Panelnewsfl2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panelnewsfl2.Controls.Add(Me.Buttonnews12)
        Me.Panelnewsfl2.Controls.Add(Me.Buttonnews11)
        Me.Panelnewsfl2.Controls.Add(Me.Buttonnews10)
        Me.Panelnewsfl2.Controls.Add(Me.Buttonnews9)
        Me.Panelnewsfl2.Controls.Add(Me.Buttonnews8)
        Me.Panelnewsfl2.Controls.Add(Me.Buttonnews7)
        Me.Panelnewsfl2.Location = New System.Drawing.Point(82, 0)
        Me.Panelnewsfl2.Name = "Panelnewsfl2"
        Me.Panelnewsfl2.Size = New System.Drawing.Size(1130, 125)
        Me.Panelnewsfl2.TabIndex = 5
        '
        'Buttonnews12
        '
        Me.Buttonnews12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews12.Location = New System.Drawing.Point(944, 3)
        Me.Buttonnews12.Name = "Buttonnews12"
        Me.Buttonnews12.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews12.TabIndex = 8
        Me.Buttonnews12.TabStop = False
        Me.Buttonnews12.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Welretro schenkt dir"
        Me.Buttonnews12.UseVisualStyleBackColor = True
        Me.Buttonnews12.Visible = False
        '
        'Buttonnews11
        '
        Me.Buttonnews11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews11.Location = New System.Drawing.Point(756, 3)
        Me.Buttonnews11.Name = "Buttonnews11"
        Me.Buttonnews11.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews11.TabIndex = 7
        Me.Buttonnews11.TabStop = False
        Me.Buttonnews11.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Zeit kehrt zurück"
        Me.Buttonnews11.UseVisualStyleBackColor = True
        Me.Buttonnews11.Visible = False
        '
        'Buttonnews10
        '
        Me.Buttonnews10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews10.Location = New System.Drawing.Point(568, 3)
        Me.Buttonnews10.Name = "Buttonnews10"
        Me.Buttonnews10.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews10.TabIndex = 6
        Me.Buttonnews10.TabStop = False
        Me.Buttonnews10.Text = "NEWS 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neues aus dem WEB"
        Me.Buttonnews10.UseVisualStyleBackColor = True
        Me.Buttonnews10.Visible = False
        '
        'Buttonnews9
        '
        Me.Buttonnews9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews9.Location = New System.Drawing.Point(380, 3)
        Me.Buttonnews9.Name = "Buttonnews9"
        Me.Buttonnews9.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews9.TabIndex = 5
        Me.Buttonnews9.TabStop = False
        Me.Buttonnews9.Text = "NEWS 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cydato Port ist" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "noch Liquider "
        Me.Buttonnews9.UseVisualStyleBackColor = True
        Me.Buttonnews9.Visible = False
        '
        'Buttonnews8
        '
        Me.Buttonnews8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews8.Location = New System.Drawing.Point(193, 3)
        Me.Buttonnews8.Name = "Buttonnews8"
        Me.Buttonnews8.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews8.TabIndex = 4
        Me.Buttonnews8.TabStop = False
        Me.Buttonnews8.Text = "NEWS 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Neue Games" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Update 2"
        Me.Buttonnews8.UseVisualStyleBackColor = True
        Me.Buttonnews8.Visible = False
        '
        'Buttonnews7
        '
        Me.Buttonnews7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonnews7.Location = New System.Drawing.Point(5, 3)
        Me.Buttonnews7.Name = "Buttonnews7"
        Me.Buttonnews7.Size = New System.Drawing.Size(182, 119)
        Me.Buttonnews7.TabIndex = 3
        Me.Buttonnews7.TabStop = False
        Me.Buttonnews7.Text = "NEWS 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gute Versorgung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bis UPDATE 2"
        Me.Buttonnews7.UseVisualStyleBackColor = True
        Me.Buttonnews7.Visible = False
        '
        'ButtonWR
        '
        Me.ButtonWR.Enabled = False
        Me.ButtonWR.Location = New System.Drawing.Point(1233, 3)
        Me.ButtonWR.Name = "ButtonWR"
        Me.ButtonWR.Size = New System.Drawing.Size(61, 119)
        Me.ButtonWR.TabIndex = 4
        Me.ButtonWR.TabStop = False
        Me.ButtonWR.Text = ">>>"
        Me.ButtonWR.UseVisualStyleBackColor = True
        '
        'ButtonWL
        '
        Me.ButtonWL.Enabled = False
        Me.ButtonWL.Location = New System.Drawing.Point(6, 3)
        Me.ButtonWL.Name = "ButtonWL"
        Me.ButtonWL.Size = New System.Drawing.Size(61, 119)
        Me.ButtonWL.TabIndex = 3
        Me.ButtonWL.Text = "<<<"
        Me.ButtonWL.UseVisualStyleBackColor = True
        '
        'ButtonSELECT
        '
        Me.ButtonSELECT.Location = New System.Drawing.Point(495, 76)
        Me.ButtonSELECT.Name = "ButtonSELECT"
        Me.ButtonSELECT.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSELECT.TabIndex = 7
        Me.ButtonSELECT.Text = "Button6"
        Me.ButtonSELECT.UseVisualStyleBackColor = True
        Me.ButtonSELECT.Visible = False
        '
        'Nachrichten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.ButtonSELECT)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelNews1)
        Me.Controls.Add(Me.PanelNEWS3)
        Me.Controls.Add(Me.PanelNEWS2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Nachrichten"
        Me.Size = New System.Drawing.Size(1360, 654)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelnewsfl1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panelnewsfl3.ResumeLayout(False)
        Me.Panelnewsfl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panelnewsfl1 As System.Windows.Forms.Panel
    Friend WithEvents Buttonnews3 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews2 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews1 As System.Windows.Forms.Button
    Friend WithEvents PanelNews1 As System.Windows.Forms.Panel
    Friend WithEvents PanelNEWS2 As System.Windows.Forms.Panel
    Friend WithEvents PanelNEWS3 As System.Windows.Forms.Panel
    Friend WithEvents Buttonnews6 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews5 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews4 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonWR As System.Windows.Forms.Button
    Friend WithEvents ButtonWL As System.Windows.Forms.Button
    Friend WithEvents ButtonSELECT As System.Windows.Forms.Button
    Friend WithEvents Panelnewsfl2 As System.Windows.Forms.Panel
    Friend WithEvents Buttonnews12 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews11 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews10 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews9 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews8 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews7 As System.Windows.Forms.Button
    Friend WithEvents Panelnewsfl3 As System.Windows.Forms.Panel
    Friend WithEvents Buttonnews18 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews17 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews16 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews15 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews14 As System.Windows.Forms.Button
    Friend WithEvents Buttonnews13 As System.Windows.Forms.Button

End Class
