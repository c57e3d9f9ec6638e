<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CZTransfer
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Buttonevent As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelQuarz As System.Windows.Forms.Panel
    Friend WithEvents ButtonQuarz As System.Windows.Forms.Button
    Friend WithEvents ButtonTreue As System.Windows.Forms.Button
    Friend WithEvents ButtonDrop As System.Windows.Forms.Button
    Friend WithEvents PanelTreue As System.Windows.Forms.Panel
    Friend WithEvents PanelDrops As System.Windows.Forms.Panel
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonQEURYPOM As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelQEURYPOM As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelQuarz As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEYPOM As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonQEYPOM As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonTRAFFIC3 As System.Windows.Forms.Button
    Friend WithEvents ButtonTRAFFIC2 As System.Windows.Forms.Button
    Friend WithEvents ButtonTRAFFIC1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelEND As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ButtonENDEU As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCZ3 As System.Windows.Forms.Button
    Friend WithEvents ButtonCZ2 As System.Windows.Forms.Button
    Friend WithEvents ButtonCZ1 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButtonEURYP3 As System.Windows.Forms.Button
    Friend WithEvents ButtonEURYP2 As System.Windows.Forms.Button
    Friend WithEvents ButtonEURYP1 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelTreue As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEURYP As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Labeltreue2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelP1 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents ButtonP1item1E As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelP2 As System.Windows.Forms.Panel
    Friend WithEvents PanelSET As System.Windows.Forms.Panel
    Friend WithEvents ButtonP2 As System.Windows.Forms.Button
    Friend WithEvents ButtonSET As System.Windows.Forms.Button
    Friend WithEvents ButtonP1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonP1item1cz As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents LabelP1Item2 As System.Windows.Forms.Label
    Friend WithEvents ButtonP1item2cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP1item2E As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelP1Item1 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents LabelP1Item3 As System.Windows.Forms.Label
    Friend WithEvents ButtonP1item3cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP1item3E As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents LabelP1Item6 As System.Windows.Forms.Label
    Friend WithEvents ButtonP1item6cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP1item6E As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents LabelP1Item5 As System.Windows.Forms.Label
    Friend WithEvents ButtonP1item5cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP1item5E As System.Windows.Forms.Button
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents LabelP1Item4 As System.Windows.Forms.Label
    Friend WithEvents ButtonP1item4cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP1item4E As System.Windows.Forms.Button
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents LabelP2Item6 As System.Windows.Forms.Label
    Friend WithEvents ButtonP2item6cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP2item6E As System.Windows.Forms.Button
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents LabelP2Item5 As System.Windows.Forms.Label
    Friend WithEvents ButtonP2item5cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP2item5E As System.Windows.Forms.Button
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents LabelP2Item4 As System.Windows.Forms.Label
    Friend WithEvents ButtonP2item4cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP2item4E As System.Windows.Forms.Button
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents LabelP2Item3 As System.Windows.Forms.Label
    Friend WithEvents ButtonP2item3cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP2item3E As System.Windows.Forms.Button
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents LabelP2Item2 As System.Windows.Forms.Label
    Friend WithEvents ButtonP2item2cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP2item2E As System.Windows.Forms.Button
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents LabelP2Item1 As System.Windows.Forms.Label
    Friend WithEvents ButtonP2item1cz As System.Windows.Forms.Button
    Friend WithEvents ButtonP2item1E As System.Windows.Forms.Button
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Labeltdeurypom As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
