<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class czeventa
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
        Me.Buttoneve = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Buttoneve
        '
        Me.Buttoneve.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttoneve.Location = New System.Drawing.Point(20, 17)
        Me.Buttoneve.Name = "Buttoneve"
        Me.Buttoneve.Size = New System.Drawing.Size(242, 130)
        Me.Buttoneve.TabIndex = 0
        Me.Buttoneve.Text = "Welretro Transfer"
        Me.Buttoneve.UseVisualStyleBackColor = True
        '
        'czeventa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Controls.Add(Me.Buttoneve)
        Me.Name = "czeventa"
        Me.Size = New System.Drawing.Size(1360, 654)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Buttoneve As System.Windows.Forms.Button
End Class
