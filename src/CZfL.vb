''' <summary>
''' A Windows Forms window with two panels that trades and gambles the lives count kept on Form1.
''' The Life panel's buttons exchange lives for cz at 1000 cz per life, in steps of 1, 10 and 100.
''' The Wetten panel's ten buttons each stake 10 lives for a random return of 5 to 14. Every trade
''' and bet handler first takes 250 from Form1.traffic, shows the new value and calls
''' Form1.upatcha.uppa(). It then changes Form1's counters, calls lifebassa to re-gate the buttons
''' from the new count, and hands focus back to Form1.ButtonSelect. Apart from the generator and the
''' last win, all state lives on Form1.
''' </summary>
Public Class CZfL
    ''' <summary>
    ''' A single generator created with the form and reused by every bet handler, so successive
    ''' clicks continue one sequence instead of starting a new one.
    ''' </summary>
    Public one As New Random
    ''' <summary>
    ''' Keeps the last bet's draw after the handler returns; it always holds a value from 5 to 14
    ''' once a bet has run.
    ''' </summary>
    Public onewin As Integer

    ''' <summary>
    ''' Shows the Life panel and disables its own button, so exactly one of the two panel buttons is
    ''' clickable at any time.
    ''' </summary>
    Private Sub ButtonLife_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLife.Click
        Me.PanelLife.Visible = True
        Me.PanelWetten.Visible = False
        Me.ButtonLife.Enabled = False
        Me.ButtonWetten.Enabled = True
        ' Moves focus back to the main form's button after every click here, so this window's
        ' buttons do not keep focus.
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Mirror of the Life switch: the Wetten panel is shown, and only the Life button stays
    ''' enabled.
    ''' </summary>
    Private Sub ButtonWetten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten.Click
        Me.PanelLife.Visible = False
        Me.PanelWetten.Visible = True
        Me.ButtonLife.Enabled = True
        Me.ButtonWetten.Enabled = False
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Recomputes which sell and bet buttons are usable from Form1.lifes alone. Every handler calls
    ''' it after changing lives, so a button that would drive the count below the amount it removes
    ''' is disabled. The buy buttons are not toggled here.
    ''' </summary>
    Public Sub lifebassa()
        ' The count is converted to text implicitly for the label.
        LabelLife.Text = Form1.lifes
        If Form1.lifes >= 1 Then
            Buttonlifevk1.Enabled = True
        Else
            Buttonlifevk1.Enabled = False
        End If
        ' Selling 10 needs at least 10 lives. With 9 lives, vk1 stays enabled but vk10 and vk100
        ' are disabled.
        If Form1.lifes >= 10 Then
            Buttonlifevk10.Enabled = True
        Else
            Buttonlifevk10.Enabled = False
        End If
        If Form1.lifes >= 100 Then
            Buttonlifevk100.Enabled = True
        Else
            Buttonlifevk100.Enabled = False
        End If
        ' All ten bet buttons share the threshold of 10 because each bet removes 10 lives. They
        ' switch on and off together.
        If Form1.lifes >= 10 Then
            ButtonWetten0.Enabled = True
        Else
            ButtonWetten0.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten1.Enabled = True
        Else
            ButtonWetten1.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten2.Enabled = True
        Else
            ButtonWetten2.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten3.Enabled = True
        Else
            ButtonWetten3.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten4.Enabled = True
        Else
            ButtonWetten4.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten5.Enabled = True
        Else
            ButtonWetten5.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten6.Enabled = True
        Else
            ButtonWetten6.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten7.Enabled = True
        Else
            ButtonWetten7.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten8.Enabled = True
        Else
            ButtonWetten8.Enabled = False
        End If
        If Form1.lifes >= 10 Then
            ButtonWetten9.Enabled = True
        Else
            ButtonWetten9.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Sells one life for 1000 cz. The same 250 traffic is charged whatever the amount traded.
    ''' </summary>
    Private Sub Buttonlifevk1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlifevk1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 1000
        ' cz is changed before czbassa runs, so Form1's display reflects the new amount.
        Form1.czbassa()
        Form1.lifes = Form1.lifes - 1
        ' lifes must be updated before this call, or the buttons would be gated on the old count.
        Me.lifebassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Buys one life for 1000 cz, the reverse of vk1. lifebassa then enables vk1 because the count
    ''' has risen by at least one.
    ''' </summary>
    Private Sub Buttonlifek1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlifek1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 1000
        Form1.czbassa()
        Form1.lifes = Form1.lifes + 1
        Me.lifebassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Buys 100 lives for 100000 cz, keeping the rate of 1000 cz per life.
    ''' </summary>
    Private Sub Buttonlifek100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlifek100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 100000
        Form1.czbassa()
        Form1.lifes = Form1.lifes + 100
        Me.lifebassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Sells 100 lives for 100000 cz. For example, with 100 lives the count drops to 0 and cz rises
    ''' by 100000. lifebassa then disables every sell and bet button.
    ''' </summary>
    Private Sub Buttonlifevk100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlifevk100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 100000
        Form1.czbassa()
        Form1.lifes = Form1.lifes - 100
        Me.lifebassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Buys 10 lives for 10000 cz.
    ''' </summary>
    Private Sub Buttonlifek10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlifek10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 10000
        Form1.czbassa()
        Form1.lifes = Form1.lifes + 10
        Me.lifebassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Sells 10 lives for 10000 cz. It is only clickable while lifes is at least 10.
    ''' </summary>
    Private Sub Buttonlifevk10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonlifevk10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz + 10000
        Form1.czbassa()
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Each bet follows the same pattern; only the number of draws differs between buttons.
    ''' </summary>
    Private Sub ButtonWetten0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten0.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' Random.Next(5, 15) excludes its upper bound, so each draw lies between 5 and 14. Only
        ' the last of these five draws is kept; the earlier ones just advance the generator.
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        ' Net effect is onewin minus 10, so a bet changes lives by -5 to +4. For example, 20 lives
        ' and a draw of 7 leave 17.
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        ' Unlike the trade handlers, this handler does not call Form1.bar().
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Eight draws, and again only the last value counts toward the win shown and added.
    ''' </summary>
    Private Sub ButtonWetten1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Ten draws, keeping only the last.
    ''' </summary>
    Private Sub ButtonWetten2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        ' The stake is removed before the win is added, the reverse of the other bets. Integer
        ' addition gives the same final count either way.
        Form1.lifes = Form1.lifes - 10
        Form1.lifes = Form1.lifes + onewin
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Three draws; the third is the one paid out.
    ''' </summary>
    Private Sub ButtonWetten3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Four draws; the fourth is paid out.
    ''' </summary>
    Private Sub ButtonWetten4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten4.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Nine draws; the ninth is paid out.
    ''' </summary>
    Private Sub ButtonWetten5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten5.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Two draws; the second is paid out.
    ''' </summary>
    Private Sub ButtonWetten6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten6.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Six draws; the sixth is paid out.
    ''' </summary>
    Private Sub ButtonWetten7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten7.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Eight draws; the eighth is paid out.
    ''' </summary>
    Private Sub ButtonWetten8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten8.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Seven draws; the seventh is paid out. The stake and re-gating follow the same rules as the
    ''' other bets.
    ''' </summary>
    Private Sub ButtonWetten9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWetten9.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        onewin = one.Next(5, 15)
        Label4.Text = "Du hast " & onewin & " Life Gewonnen!"
        Form1.lifes = Form1.lifes + onewin
        Form1.lifes = Form1.lifes - 10
        Me.lifebassa()
        Form1.ButtonSelect.Select()
    End Sub

End Class
