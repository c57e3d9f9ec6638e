' Declares a Windows Forms user control that holds child controls (picture boxes, labels, buttons,
' panels and one timer) along with public flags and counters that other code can read and set. The
' constructor runs InitializeComponent once, and Dispose releases the components container before
' handing off to the base control's cleanup. The DesignerGenerated attribute marks the class as
' maintained by the Windows Forms Designer, so designer-managed members can be rewritten when the
' designer regenerates them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CYDATO
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields reachable from other code in the same assembly. WithEvents lets
    ''' handler methods bind through Handles clauses, and assigning a new object to one of these
    ''' fields moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents PictureBoxlm3x2y As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxlm4x2y As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxlm3x3y As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxlm4x1y As System.Windows.Forms.PictureBox
    Friend WithEvents Buttonlminfo As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch the controls
    ''' here without marshalling. It does not tick until it is enabled or started.
    ''' </summary>
    Friend WithEvents TimerLM21AP As System.Windows.Forms.Timer
    Friend WithEvents PanelLMIM As System.Windows.Forms.Panel
    Friend WithEvents PanelLMI2 As System.Windows.Forms.Panel
    Friend WithEvents PanelLMI3 As System.Windows.Forms.Panel
    Friend WithEvents PanelLMI4 As System.Windows.Forms.Panel
    Friend WithEvents PanelLMI5 As System.Windows.Forms.Panel
    Friend WithEvents PanelLMI7 As System.Windows.Forms.Panel
    Friend WithEvents ButtonLMIV As System.Windows.Forms.Button
    Friend WithEvents ButtonLMIR As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PanelLMI6 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelLMI1 As System.Windows.Forms.Panel
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label

    ''' <summary>
    ''' The five bassics flags are public fields rather than properties, so any caller can change
    ''' them and nothing is notified. Each starts False until some code sets it.
    ''' </summary>
    Public bassics1 As Boolean = False
    Public bassics2 As Boolean = False
    Public bassics3 As Boolean = False
    Public bassics4 As Boolean = False
    Public bassics5 As Boolean = False

    ''' <summary>
    ''' The bassimult flags follow the same pattern as the bassics group: five public Booleans, all
    ''' False at construction, with no change notification.
    ''' </summary>
    Public bassimult1 As Boolean = False
    Public bassimult2 As Boolean = False
    Public bassimult3 As Boolean = False
    Public bassimult4 As Boolean = False
    Public bassimult5 As Boolean = False

    ''' <summary>
    ''' lmsw starts False. lmt has no initializer, so it holds the Integer default of 0 until it is
    ''' assigned.
    ''' </summary>
    Public lmsw As Boolean = False
    Public lmt As Integer
    ''' <summary>
    ''' lminfoswitcher starts at 1 rather than the Integer default of 0, so code that reads it
    ''' before any assignment sees 1.
    ''' </summary>
    Public lminfoswitcher As Integer = 1

    ''' <summary>
    ''' Every control field above is Nothing until something assigns it. The constructor calls
    ''' InitializeComponent so that its setup has run before any caller uses the control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'The control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs even if disposing the components
        ' container throws, so the base control's cleanup is never skipped.
        Try
            ' When disposing is False the call comes from finalization, and managed objects such
            ' as the container should not be touched. The Nothing check covers the case where the
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class cleanup runs last, after this class's own resources are released.
            ' This keeps the order of derived cleanup first and base cleanup second.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
