' A user control whose click handlers each spend the shared values held on the default Form1
' instance, then ask Form1 to refresh. Every handler starts the same way: it takes 250 from
' Form1.traffic, shows the new value in LabelTraffic1, and calls Form1.upatcha.uppa(). The
' purchase buttons then lower one unqualified counter by 1, take a fixed amount from Form1.cz, and
' add to one Form1 total. The three LabelBJCIV labels instead switch which of three PanelJCIV
' panels is shown. Every handler ends by calling Form1.bar() and then ButtonSelect.Select().
Partial Public Class CIV
  Inherits System.Windows.Forms.UserControl

  ''' <summary>
  ''' Trades 35000 from cz for 100 added to Form1.cs5, lowering cs570l by one.
  ''' </summary>
  Private Sub ButtonCS5CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCS5CIV70.Click
    ' Each handler in this class pays the same 250 traffic, whatever the action. A click on
    ' ButtonCS5CIV70 with traffic at 1000 leaves 750.
    Form1.traffic = Form1.traffic - 250
    ' Assigning the number to Text relies on Visual Basic's implicit numeric-to-string conversion.
    Form1.LabelTraffic1.Text = Form1.traffic
    ' Called only after traffic and its label are updated, in every handler here.
    Form1.upatcha.uppa()
    ' This handler does not check the counter before lowering it.
    cs570l = cs570l - 1
    Form1.cs5 = Form1.cs5 + 100
    Form1.cz = Form1.cz - 35000
    ' czbassa runs after cz has changed, so it acts on the reduced value.
    Form1.czbassa()
    ' Unlike the OPZXT and joker buttons, this one calls cydatobassa rather than Ticketsbassa or
    ' jokerbassa.
    Form1.cydatos.cydatobassa()
    Form1.bar()
    ' Moving focus to ButtonSelect means the clicked control does not keep the focus afterwards.
    Form1.ButtonSelect.Select()
  End Sub

  ''' <summary>
  ''' The OPZXT buttons all add 1000 to Form1.OPZXT and differ only in cost, which is 100 times the
  ''' suffix. For example, 30 gives 3000.
  ''' </summary>
  Private Sub ButtonOPZXT30CIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOPZXT30CIV.Click
    Form1.traffic = Form1.traffic - 250
    Form1.LabelTraffic1.Text = Form1.traffic
    Form1.upatcha.uppa()
    ' Each OPZXT size has its own counter, so this click changes OPZXT30 only.
    OPZXT30 = OPZXT30 - 1
    Form1.OPZXT = Form1.OPZXT + 1000
    Form1.cz = Form1.cz - 3000
    Form1.czbassa()
    ' Ticketsbassa follows czbassa, so both see the updated values.
    Form1.spiel.Ticketsbassa()
    Form1.bar()
    Form1.ButtonSelect.Select()
  End Sub

  ''' <summary>
  ''' Same as the 30 button, except that the cost is 50 × 100 = 5000.
  ''' </summary>
  Private Sub ButtonOPZXT50CIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOPZXT50CIV.Click
    Form1.traffic = Form1.traffic - 250
    Form1.LabelTraffic1.Text = Form1.traffic
    Form1.upatcha.uppa()
    OPZXT50 = OPZXT50 - 1
    Form1.OPZXT = Form1.OPZXT + 1000
    Form1.cz = Form1.cz - 5000
    Form1.czbassa()
    Form1.spiel.Ticketsbassa()
    Form1.bar()
    Form1.ButtonSelect.Select()
  End Sub

  ''' <summary>
  ''' Same again, with a cost of 70 × 100 = 7000.
  ''' </summary>
  Private Sub ButtonOPZXT70CIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOPZXT70CIV.Click
    Form1.traffic = Form1.traffic - 250
    Form1.LabelTraffic1.Text = Form1.traffic
    Form1.upatcha.uppa()
    OPZXT70 = OPZXT70 - 1
    Form1.OPZXT = Form1.OPZXT + 1000
    Form1.cz = Form1.cz - 7000
    Form1.czbassa()
    Form1.spiel.Ticketsbassa()
    Form1.bar()
    Form1.ButtonSelect.Select()
  End Sub

  ''' <summary>
  ''' The three labels behave like tabs. Clicking one also costs 250 traffic, even if its tab is
  ''' already showing.
  ''' </summary>
  Private Sub LabelBJCIV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBJCIV1.Click
    Form1.traffic = Form1.traffic - 250
    Form1.LabelTraffic1.Text = Form1.traffic
    Form1.upatcha.uppa()
    ' The active label is gold and gets the default cursor. The other two are black with a hand
    ' cursor, which marks them as clickable.
    LabelBJCIV1.ForeColor = Color.Gold
    LabelBJCIV2.ForeColor = Color.Black
    LabelBJCIV3.ForeColor = Color.Black
    LabelBJCIV1.Cursor = Cursors.Default
    LabelBJCIV2.Cursor = Cursors.Hand
    LabelBJCIV3.Cursor = Cursors.Hand
    ' Exactly one of the three panels is visible after any label click.
    PanelJCIV1.Visible = True
    PanelJCIV2.Visible = False
    PanelJCIV3.Visible = False
    Form1.bar()
    Form1.ButtonSelect.Select()
  End Sub

  ''' <summary>
  ''' Mirror of LabelBJCIV1_Click, for the second label and panel.
  ''' </summary>
  Private Sub LabelBJCIV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBJCIV2.Click
    Form1.traffic = Form1.traffic - 250
    Form1.LabelTraffic1.Text = Form1.traffic
    Form1.upatcha.uppa()
    LabelBJCIV1.ForeColor = Color.Black
    LabelBJCIV2.ForeColor = Color.Gold
    LabelBJCIV3.ForeColor = Color.Black
    LabelBJCIV1.Cursor = Cursors.Hand
    LabelBJCIV2.Cursor = Cursors.Default
    LabelBJCIV3.Cursor = Cursors.Hand
    PanelJCIV1.Visible = False
    PanelJCIV2.Visible = True
    PanelJCIV3.Visible = False
    Form1.bar()
    Form1.ButtonSelect.Select()
  End Sub

    ''' <summary>
    ''' Mirror of LabelBJCIV1_Click, for the third label and panel.
    ''' </summary>
    Private Sub LabelBJCIV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBJCIV3.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        LabelBJCIV1.ForeColor = Color.Black
        LabelBJCIV2.ForeColor = Color.Black
        LabelBJCIV3.ForeColor = Color.Gold
        LabelBJCIV1.Cursor = Cursors.Hand
        LabelBJCIV2.Cursor = Cursors.Hand
        LabelBJCIV3.Cursor = Cursors.Default
        PanelJCIV1.Visible = False
        PanelJCIV2.Visible = False
        PanelJCIV3.Visible = True
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' Every joker button adds 100 to its joker total. The cost is 500 × joker number × suffix.
    ''' Here 500 × 1 × 30 = 15000.
    ''' </summary>
    Private Sub ButtonJ1CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ1CIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        ' Unlike the CS5 and OPZXT handlers, the joker handlers lower cz before the counter.
        Form1.cz = Form1.cz - 15000
        ' Counters are kept per joker and size, so J1C30 is separate from J1C50 and J2C30.
        J1C30 = J1C30 - 1
        Form1.joker1 = Form1.joker1 + 100
        ' jokerbassa is called before czbassa in each joker handler.
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 1 × 50 = 25000.
    ''' </summary>
    Private Sub ButtonJ1CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ1CIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 25000
        J1C50 = J1C50 - 1
        Form1.joker1 = Form1.joker1 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 1 × 70 = 35000.
    ''' </summary>
    Private Sub ButtonJ1CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ1CIV70.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 35000
        J1C70 = J1C70 - 1
        Form1.joker1 = Form1.joker1 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' For joker 2 the cost per suffix unit is 1000. For example, 30 gives 30000.
    ''' </summary>
    Private Sub ButtonJ2CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ2CIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 30000
        J2C30 = J2C30 - 1
        Form1.joker2 = Form1.joker2 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 2 × 50 = 50000.
    ''' </summary>
    Private Sub ButtonJ2CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ2CIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 50000
        J2C50 = J2C50 - 1
        Form1.joker2 = Form1.joker2 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 2 × 70 = 70000.
    ''' </summary>
    Private Sub ButtonJ2CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ2CIV70.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 70000
        J2C70 = J2C70 - 1
        Form1.joker2 = Form1.joker2 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' For joker 3 the cost per suffix unit is 1500. For example, 30 gives 45000.
    ''' </summary>
    Private Sub ButtonJ3CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ3CIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 45000
        J3C30 = J3C30 - 1
        Form1.joker3 = Form1.joker3 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 3 × 50 = 75000.
    ''' </summary>
    Private Sub ButtonJ3CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ3CIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 75000
        J3C50 = J3C50 - 1
        Form1.joker3 = Form1.joker3 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 3 × 70 = 105000, the largest single deduction so far.
    ''' </summary>
    Private Sub ButtonJ3CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ3CIV70.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 105000
        J3C70 = J3C70 - 1
        Form1.joker3 = Form1.joker3 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' For joker 4 the cost per suffix unit is 2000. For example, 30 gives 60000.
    ''' </summary>
    Private Sub ButtonJ4CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ4CIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 60000
        J4C30 = J4C30 - 1
        Form1.joker4 = Form1.joker4 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 4 × 50 = 100000.
    ''' </summary>
    Private Sub ButtonJ4CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ4CIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 100000
        J4C50 = J4C50 - 1
        Form1.joker4 = Form1.joker4 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 4 × 70 = 140000.
    ''' </summary>
    Private Sub ButtonJ4CIV70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ4CIV70.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 140000
        J4C70 = J4C70 - 1
        Form1.joker4 = Form1.joker4 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' For joker 5 the cost per suffix unit is 2500. For example, 30 gives 75000, the same as
    ''' J3C50.
    ''' </summary>
    Private Sub ButtonJ5CIV30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ5CIV30.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 75000
        J5C30 = J5C30 - 1
        Form1.joker5 = Form1.joker5 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

    ''' <summary>
    ''' 500 × 5 × 50 = 125000. This class has no J5 handler for size 70.
    ''' </summary>
    Private Sub ButtonJ5CIV50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJ5CIV50.Click
        Form1.traffic = Form1.traffic - 250
        Form1.LabelTraffic1.Text = Form1.traffic
        Form1.upatcha.uppa()
        Form1.cz = Form1.cz - 125000
        J5C50 = J5C50 - 1
        Form1.joker5 = Form1.joker5 + 100
        Form1.shopi.jokerbassa()
        Form1.czbassa()
        Form1.bar()
        Form1.ButtonSelect.Select()
    End Sub

End Class
