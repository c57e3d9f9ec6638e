' Part of the main form that builds one instance of each companion form or helper class when the
' form is created, keeps public flags and counters with their starting values, and frees designer
' components on disposal.
Option Explicit On
Option Strict On
Imports System

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------{Diverse Settings}-------------------------------------------------------------
    Public startloading As New STARTLOAD()
    ''' <summary>
    ''' Each instance is public and made once per Form1, so other code reaches the same object
    ''' through this form.
    ''' </summary>
    Public starter As New START()
    Public neuigkeiten As New Nachrichten()
    Public webbi1 As New WEB1()
    Public banka As New BANK()
    Public cydatos As New CYDATO()
    Public forums As New Forum
    Public civs As New CIV
    Public laborys As New LABOR()
    Public czfls As New CZfL()
    Public bbus As New BBU()
    Public spiel As New Spiele()
    Public shopi As New SHOP()
    Public zeiti As New ZEIT()
    Public alienei As New ALIEN()
    Public charged As New CHARGER()
    Public porno As New PORN()
    Public welretrotransfer As New CZTransfer()
    Public welretroeve As New czeventa()
    Public czte As Boolean = True
    Public upatcha As New UPATCH()
    Public moddd As New MODES()

    '------------------------------------------------------------{Radio Switcher}-------------------------------------------------------------

    Public radioswitcher As Boolean = False
    Public radiochannela1 As Integer = 1

    '------------------------------------------------------------{Laserplasma Spiel}-------------------------------------------------------------

    Public laserplasma As Integer = 500

#Region " Windows Form Designer generated code "

    Public eurypom As Integer = 0
    Public lucky As Boolean = False
    Public luckyb As Boolean = False
    Public luckys As Integer = 0

#End Region

    ''' <summary>
    ''' Field initializers run right after MyBase.New, so every instance above exists before
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are freed only on an explicit Dispose call, where disposing is
            ' True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
