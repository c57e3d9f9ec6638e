''' <summary>
''' Handles Buttoneve: charges 250 from Form1.traffic, replaces everything in Form1.MiddleScreen
''' with welretrotransfer, sets Form1.czte, then calls Form1.bar.
''' </summary>
Public Class czeventa

    Private Sub Buttoneve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttoneve.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.MiddleScreen.Controls.Clear()
        Form1.MiddleScreen.Controls.Add(Form1.welretrotransfer)

        Form1.czte = True


        Form1.bar()
    End Sub
End Class
