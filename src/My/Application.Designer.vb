Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZaltaZo._5._1._2.Form1
        End Sub
    End Class
End Namespace
