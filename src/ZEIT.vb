''' <summary>
''' Two timers each count their own ticks in a public counter, show the count in a label, and switch
''' off once the count equals a fixed limit.
''' </summary>
Public Class ZEIT
    Public sekunden As Integer
    Public intervall240 As Integer

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        sekunden += 1
        Label2.Text = "Konsole läuft seit " & sekunden & " Sekunden"
        ' The timer stops on the tick where the counter reaches this value exactly.
        If sekunden = 2592000 Then
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        intervall240 += 1
        Label5.Text = "Konsole läuft seit " & intervall240 & " (Zeiteinheit Intervall 240)"
        ' This uses the same stop rule as the first timer, with its own limit.
        If intervall240 = 9849600 Then
            Timer2.Enabled = False
        End If
    End Sub

End Class
