' A user control for exchanging balances held on Form1. Eypom buys cz, euryp or traffic plus
' treue, and a chain turns endd into eurypom, eurypom into quarz, and quarz back into eypom. It
' also switches between three panels. Every click handler first takes a 250 traffic fee, shows the
' new traffic and calls Form1.upatcha.uppa. It then changes the Form1 counters, and most handlers
' call Eypombass so the buttons match the new balances. All state lives on Form1. Each handler
' ends by moving focus to ButtonSelect.
Partial Public Class CZTransfer
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies the Form1 counters into the labels, then enables each exchange button only when its
    ''' source balance covers the amount its handler subtracts. For example, eypom 49 disables
    ''' ButtonCZ2 (cost 50) but keeps ButtonCZ1 (cost 20) enabled. Run it after any balance change
    ''' so a click can never drive a counter below the button's cost.
    ''' </summary>
    Public Sub Eypombass()
        LabelTreue.Text = Form1.treue
        Labeltreue2.Text = Form1.treue
        LabelEYPOM.Text = Form1.eypom
        LabelQuarz.Text = Form1.quarz
        LabelEND.Text = Form1.endd
        Form1.eurypomaktu()


        ' Each threshold equals that button's subtraction: CZ 20/50/100, EURYP 10/20/50 and
        ' TRAFFIC 1/5/10 eypom.
        If Form1.eypom < 20 Then
            ButtonCZ1.Enabled = False
        Else
            ButtonCZ1.Enabled = True
        End If

        If Form1.eypom < 50 Then
            ButtonCZ2.Enabled = False
        Else
            ButtonCZ2.Enabled = True
        End If

        If Form1.eypom < 100 Then
            ButtonCZ3.Enabled = False
        Else
            ButtonCZ3.Enabled = True
        End If

        If Form1.eypom < 10 Then
            ButtonEURYP1.Enabled = False
        Else
            ButtonEURYP1.Enabled = True
        End If

        If Form1.eypom < 20 Then
            ButtonEURYP2.Enabled = False
        Else
            ButtonEURYP2.Enabled = True
        End If

        If Form1.eypom < 50 Then
            ButtonEURYP3.Enabled = False
        Else
            ButtonEURYP3.Enabled = True
        End If

        If Form1.eypom < 1 Then
            ButtonTRAFFIC1.Enabled = False
        Else
            ButtonTRAFFIC1.Enabled = True
        End If

        If Form1.eypom < 5 Then
            ButtonTRAFFIC2.Enabled = False
        Else
            ButtonTRAFFIC2.Enabled = True
        End If

        If Form1.eypom < 10 Then
            ButtonTRAFFIC3.Enabled = False
        Else
            ButtonTRAFFIC3.Enabled = True
        End If

        ' These three buttons test other balances: 1000 eurypom for quarz, 10 quarz for eypom, and
        ' 10000 endd for eurypom.
        If Form1.eurypom < 1000 Then
            ButtonQEURYPOM.Enabled = False
        Else
            ButtonQEURYPOM.Enabled = True
        End If

        If Form1.quarz < 10 Then
            ButtonQEYPOM.Enabled = False
        Else
            ButtonQEYPOM.Enabled = True
        End If

        If Form1.endd < 10000 Then
            ButtonENDEU.Enabled = False
        Else
            ButtonENDEU.Enabled = True
        End If

        ' Refreshes Form1's own cz and traffic labels as well, so the main form reflects trades
        ' made here.
        Form1.LabelCZ1.Text = Form1.cz
        Form1.LabelTraffic1.Text = Form1.traffic
        LabelEURYP.Text = Form1.euryp

    End Sub




    ''' <summary>
    ''' Trades 20 eypom for 20000 cz, a rate of 1000 cz per eypom shared by ButtonCZ2 and ButtonCZ3.
    ''' </summary>
    Private Sub ButtonCZ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZ1.Click
        ' The 250 fee is deducted and displayed before the trade itself, and every handler in this
        ' control repeats these first three lines.
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 20
        Form1.cz = Form1.cz + 20000
        ' Eypombass must follow the subtraction. With eypom 25, the result 5 disables all CZ
        ' buttons while ButtonTRAFFIC2 (cost 5) stays enabled.
        Eypombass()
        Form1.czbassa()
        Form1.bar()

        ButtonSelect.Select()
    End Sub

    Private Sub ButtonCZ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZ2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 50
        Form1.cz = Form1.cz + 50000
        Eypombass()
        Form1.czbassa()
        Form1.bar()

        ButtonSelect.Select()
    End Sub

    Private Sub ButtonCZ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZ3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 100
        Form1.cz = Form1.cz + 100000
        Eypombass()
        Form1.czbassa()
        Form1.bar()

        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Trades 10 eypom for 100 euryp at 10 euryp per eypom, then lets Form1.bbus react through
    ''' eurypbbubassa.
    ''' </summary>
    Private Sub ButtonEURYP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEURYP1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 10
        Form1.euryp = Form1.euryp + 100

        Eypombass()
        Form1.bar()
        Form1.bbus.eurypbbubassa()
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonEURYP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEURYP2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 20
        Form1.euryp = Form1.euryp + 200

        Eypombass()
        Form1.bar()
        Form1.bbus.eurypbbubassa()
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonEURYP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEURYP3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 50
        Form1.euryp = Form1.euryp + 500

        Eypombass()
        Form1.bar()
        Form1.bbus.eurypbbubassa()
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Net traffic change is 1000000 − 250 = 999750, plus 10 treue for 1 eypom. upatcha.uppa runs a
    ''' second time after the gain has been added.
    ''' </summary>
    Private Sub ButtonTRAFFIC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTRAFFIC1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 1
        Form1.traffic = Form1.traffic + 1000000
        Form1.treue = Form1.treue + 10

        Eypombass()
        Form1.bar()
        Form1.upatcha.uppa()
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Pays 6000000 traffic and 70 treue for 5 eypom, which is 1.2 million traffic and 14 treue per
    ''' eypom, better than ButtonTRAFFIC1.
    ''' </summary>
    Private Sub ButtonTRAFFIC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTRAFFIC2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 5
        Form1.traffic = Form1.traffic + 6000000
        Form1.treue = Form1.treue + 70

        Eypombass()
        Form1.bar()
        Form1.upatcha.uppa()
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Pays 14000000 traffic and 160 treue for 10 eypom, which is 1.4 million traffic and 16 treue
    ''' per eypom, the best traffic rate.
    ''' </summary>
    Private Sub ButtonTRAFFIC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTRAFFIC3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eypom = Form1.eypom - 10
        Form1.traffic = Form1.traffic + 14000000
        Form1.treue = Form1.treue + 160

        Eypombass()
        Form1.bar()
        Form1.upatcha.uppa()
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Converts 10000 endd into 1000 eurypom. It calls banka.endbassa and eurypomaktu instead of
    ''' Eypombass, so it also skips Form1.bar.
    ''' </summary>
    Private Sub ButtonENDEU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonENDEU.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.endd = Form1.endd - 10000
        Form1.banka.endbassa()
        Form1.eurypom = Form1.eurypom + 1000
        Form1.eurypomaktu()

        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Converts 1000 eurypom into 10 quarz. With the next handler, this closes the chain where
    ''' 10000 endd ends up as 10 eypom.
    ''' </summary>
    Private Sub ButtonQEURYPOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQEURYPOM.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.eurypom = Form1.eurypom - 1000
        Form1.quarz = Form1.quarz + 10

        Eypombass()
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Converts 10 quarz into 10 eypom one to one, which makes eypom available again for the CZ,
    ''' EURYP and TRAFFIC buttons.
    ''' </summary>
    Private Sub ButtonQEYPOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQEYPOM.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.quarz = Form1.quarz - 10
        Form1.eypom = Form1.eypom + 10

        Eypombass()
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Exactly one of the three panels is visible, and its button is disabled so the open panel
    ''' cannot be chosen again. Even switching panels costs the 250 traffic fee.
    ''' </summary>
    Private Sub ButtonP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonP1.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonP1.Enabled = False
        ButtonP2.Enabled = True
        ButtonSET.Enabled = True
        PanelP1.Visible = True
        PanelP2.Visible = False
        PanelSET.Visible = False
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonP2.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonP1.Enabled = True
        ButtonP2.Enabled = False
        ButtonSET.Enabled = True
        PanelP1.Visible = False
        PanelP2.Visible = True
        PanelSET.Visible = False
        Form1.bar()
        ButtonSelect.Select()
    End Sub

    Private Sub ButtonSET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSET.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ButtonP1.Enabled = True
        ButtonP2.Enabled = True
        ButtonSET.Enabled = False
        PanelP1.Visible = False
        PanelP2.Visible = False
        PanelSET.Visible = True
        Form1.bar()
        ButtonSelect.Select()
    End Sub

End Class
