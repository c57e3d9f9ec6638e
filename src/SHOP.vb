''' <summary>
''' Implements a shop window that trades amounts held on Form1 (OPZXT and joker1 through joker5)
''' against Form1.cz, and switches between a game panel and a joker panel. Every click handler runs
''' the same sequence: it deducts 250 from Form1.traffic, shows the new value, calls
''' Form1.upatcha.uppa(), changes the counts, refreshes the affected displays, then calls
''' Form1.bar() and returns focus to Form1.ButtonSelect. Joker changes always end in jokerbassa,
''' which refreshes the joker displays; OPZXT changes end in Form1.spiel.Ticketsbassa instead. All
''' state is read and written on Form1, so the SHOP instance holds none of its own.
''' </summary>
Public Class SHOP
    ''' <summary>
    ''' Refreshes everything that depends on the five joker counts and must run after any change to
    ''' them. It first sets whether each "sell 10" button can be clicked, then copies each count to
    ''' labels on this form, on Form1.spiel and on Form1.civs, and finally calls
    ''' OPZXT.opzxtopener().
    ''' </summary>
    Sub jokerbassa()

        ' A sell-10 button is enabled only while its count is at least 10, so that button cannot
        ' push the count below zero. For example, joker1 = 9 disables ButtonJokerSt1p10V, and
        ' buying one more (joker1 = 10) enables it again on the next refresh.
        If Form1.joker1 >= 10 Then
            ButtonJokerSt1p10V.Enabled = True
        Else
            ButtonJokerSt1p10V.Enabled = False
        End If
        If Form1.joker2 >= 10 Then
            ButtonJokerSt2p10V.Enabled = True
        Else
            ButtonJokerSt2p10V.Enabled = False
        End If
        If Form1.joker3 >= 10 Then
            ButtonJokerSt3p10V.Enabled = True
        Else
            ButtonJokerSt3p10V.Enabled = False
        End If
        If Form1.joker4 >= 10 Then
            ButtonJokerSt4p10V.Enabled = True
        Else
            ButtonJokerSt4p10V.Enabled = False
        End If
        If Form1.joker5 >= 10 Then
            ButtonJokerSt5p10V.Enabled = True
        Else
            ButtonJokerSt5p10V.Enabled = False
        End If
        ' The same five counts are written to three forms, so a new display of a joker count must
        ' be added here or it will go stale after purchases.
        LabelSHOPJST1.Text = Form1.joker1
        LabelSHOPJST2.Text = Form1.joker2
        LabelSHOPJST3.Text = Form1.joker3
        LabelSHOPJST4.Text = Form1.joker4
        LabelSHOPJST5.Text = Form1.joker5
        Form1.spiel.LabelZXPINJ1.Text = Form1.joker1
        Form1.spiel.LabelZXPINJ2.Text = Form1.joker2
        Form1.spiel.LabelZXPINJ3.Text = Form1.joker3
        Form1.spiel.LabelZXPINJ4.Text = Form1.joker4
        Form1.spiel.LabelZXPINJ5.Text = Form1.joker5

        Form1.civs.LabelJ1CIV.Text = Form1.joker1
        Form1.civs.LabelJ2CIV.Text = Form1.joker2
        Form1.civs.LabelJ3CIV.Text = Form1.joker3
        Form1.civs.LabelJ4CIV.Text = Form1.joker4
        Form1.civs.LabelJ5CIV.Text = Form1.joker5

        ' Runs last, after all labels already show the new counts.
        OPZXT.opzxtopener()

    End Sub

    ''' <summary>
    ''' Shows the game panel and hides the joker panel. Exactly one of ButtonGAME and ButtonJoker is
    ''' enabled, the one whose panel is hidden, so clicking the visible tab again does nothing.
    ''' Switching panels still costs 250 traffic, like every other action here.
    ''' </summary>
    Private Sub ButtonGAME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGAME.Click
        ' Every handler in this class starts with these three steps, and the label is updated
        ' right after the subtraction so it never shows a stale value.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PanelGame.Visible = True
        PanelJOKER.Visible = False
        ButtonGAME.Enabled = False
        ButtonJoker.Enabled = True
        ' Every handler in this class ends with these two calls, after the counts and labels have
        ' been updated.
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Mirror of ButtonGAME_Click: shows the joker panel and hands the enabled state back to
    ''' ButtonGAME.
    ''' </summary>
    Private Sub ButtonJoker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJoker.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        PanelGame.Visible = False
        PanelJOKER.Visible = True
        ButtonGAME.Enabled = True
        ButtonJoker.Enabled = False
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' OPZXT is bought at a fixed 10 cz each: +1 costs 10, +10 costs 100 and +100 costs 1000, so
    ''' this handler and the next two differ only in the amounts.
    ''' </summary>
    Private Sub ButtongameOPZXT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtongameOPZXT1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.OPZXT = Form1.OPZXT + 1
        Form1.cz = Form1.cz - 10
        ' czbassa runs after cz has changed and Ticketsbassa after OPZXT has changed, so both
        ' displays reflect the new totals.
        Form1.czbassa()
        Form1.spiel.Ticketsbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same as the +1 handler scaled by ten: 100 cz for 10 OPZXT.
    ''' </summary>
    Private Sub ButtongameOPZXT10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtongameOPZXT10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.OPZXT = Form1.OPZXT + 10
        Form1.cz = Form1.cz - 100
        Form1.czbassa()
        Form1.spiel.Ticketsbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Same as the +1 handler scaled by a hundred: 1000 cz for 100 OPZXT.
    ''' </summary>
    Private Sub ButtongameOPZXT100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtongameOPZXT100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.OPZXT = Form1.OPZXT + 100
        Form1.cz = Form1.cz - 1000
        Form1.czbassa()
        Form1.spiel.Ticketsbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Sells 10 OPZXT for 30 cz, which is 3 cz each against the 10 cz purchase price, so buying 10
    ''' and selling them back loses 70 cz plus two lots of 250 traffic.
    ''' </summary>
    Private Sub ButtongameOPZXT10V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtongameOPZXT10V.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.OPZXT = Form1.OPZXT - 10
        Form1.cz = Form1.cz + 30
        Form1.czbassa()
        Form1.spiel.Ticketsbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()

    End Sub

    ''' <summary>
    ''' Joker purchases are priced by tier: one joker of tier k costs 500 × k cz, so tier 1 costs
    ''' 500 and tier 5 costs 2500. The +10 and +100 handlers below charge exactly 10 and 100 times
    ''' that price, with no bulk discount.
    ''' </summary>
    Private Sub ButtonJokerSt1p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt1p1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker1 = Form1.joker1 + 1
        Form1.cz = Form1.cz - 500
        Form1.czbassa()
        ' jokerbassa must follow the count change so that the sell-10 button for this tier is
        ' enabled as soon as the count reaches 10.
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tier 2, one joker: 2 × 500 = 1000 cz.
    ''' </summary>
    Private Sub ButtonJokerSt2p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt2p1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker2 = Form1.joker2 + 1
        Form1.cz = Form1.cz - 1000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt3p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt3p1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker3 = Form1.joker3 + 1
        Form1.cz = Form1.cz - 1500
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tier 4, one joker: 4 × 500 = 2000 cz.
    ''' </summary>
    Private Sub ButtonJokerSt4p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt4p1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker4 = Form1.joker4 + 1
        Form1.cz = Form1.cz - 2000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt5p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt5p1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker5 = Form1.joker5 + 1
        Form1.cz = Form1.cz - 2500
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Ten jokers of tier k cost 5000 × k; for tier 1 that is 10 × 500 = 5000.
    ''' </summary>
    Private Sub ButtonJokerSt1p10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt1p10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker1 = Form1.joker1 + 10
        Form1.cz = Form1.cz - 5000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt2p10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt2p10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker2 = Form1.joker2 + 10
        Form1.cz = Form1.cz - 10000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tier 3, ten jokers: 3 × 5000 = 15000 cz.
    ''' </summary>
    Private Sub ButtonJokerSt3p10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt3p10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker3 = Form1.joker3 + 10
        Form1.cz = Form1.cz - 15000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt4p10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt4p10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker4 = Form1.joker4 + 10
        Form1.cz = Form1.cz - 20000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt5p10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt5p10.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker5 = Form1.joker5 + 10
        Form1.cz = Form1.cz - 25000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' A hundred jokers of tier k cost 50000 × k; for tier 1 that is 100 × 500 = 50000.
    ''' </summary>
    Private Sub ButtonJokerSt1p100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt1p100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker1 = Form1.joker1 + 100
        Form1.cz = Form1.cz - 50000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt2p100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt2p100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker2 = Form1.joker2 + 100
        Form1.cz = Form1.cz - 100000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt3p100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt3p100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker3 = Form1.joker3 + 100
        Form1.cz = Form1.cz - 150000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt4p100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt4p100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker4 = Form1.joker4 + 100
        Form1.cz = Form1.cz - 200000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tier 5, a hundred jokers: 5 × 50000 = 250000 cz, the largest single charge in this class.
    ''' </summary>
    Private Sub ButtonJokerSt5p100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt5p100.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker5 = Form1.joker5 + 100
        Form1.cz = Form1.cz - 250000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Selling 10 jokers of tier k returns 1500 × k cz, which is 150 × k each, 30% of the 500 × k
    ''' purchase price. For tier 1, buying 10 for 5000 and selling them back for 1500 loses 3500 cz.
    ''' </summary>
    Private Sub ButtonJokerSt1p10V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt1p10V.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker1 = Form1.joker1 - 10
        Form1.cz = Form1.cz + 1500
        Form1.czbassa()
        ' Refreshing here disables this button again if the count has dropped below 10. For
        ' example, 15 becomes 5 after a sale, so no further sale of 10 is possible.
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt2p10V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt2p10V.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker2 = Form1.joker2 - 10
        Form1.cz = Form1.cz + 3000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tier 3 sale: 3 × 1500 = 4500 cz returned for 10 jokers that cost 15000.
    ''' </summary>
    Private Sub ButtonJokerSt3p10V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt3p10V.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker3 = Form1.joker3 - 10
        Form1.cz = Form1.cz + 4500
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    Private Sub ButtonJokerSt4p10V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt4p10V.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker4 = Form1.joker4 - 10
        Form1.cz = Form1.cz + 6000
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Tier 5 sale: 5 × 1500 = 7500 cz back for 10 jokers that cost 25000.
    ''' </summary>
    Private Sub ButtonJokerSt5p10V_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJokerSt5p10V.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.joker5 = Form1.joker5 - 10
        Form1.cz = Form1.cz + 7500
        Form1.czbassa()
        jokerbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub
End Class
