Partial Class CIV
    Inherits System.Windows.Forms.UserControl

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

    Public civrandis As New Random
    Public czciv30l As Integer = civrandis.Next(0, 4)
    Public czciv50l As Integer = civrandis.Next(0, 4)
    Public czciv70l As Integer = civrandis.Next(0, 4)

    Public machtciv30l As Integer = civrandis.Next(0, 4)
    Public machtciv50l As Integer = civrandis.Next(0, 4)
    Public machtciv70l As Integer = civrandis.Next(0, 4)

    Public eiciv30l As Integer = civrandis.Next(0, 4)
    Public eiciv50l As Integer = civrandis.Next(0, 4)
    Public eiciv70l As Integer = civrandis.Next(0, 4)
End Class
