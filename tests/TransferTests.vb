''' <summary>
''' Drives the transfer screen's conversion buttons from a table and checks the event page round
''' trip. Each entry names a button, the Main member it spends, the cost, the member it credits and
''' the gain. The members are read and written through CallByName, so each table name must match a
''' Main member exactly. Eypombass runs after each balance change so the Enabled states are
''' recomputed before they are asserted.
''' </summary>
Public Class TransferTests
    <Fact>
    Sub EachConversionIsEnabledExactlyWhileItsCostIsCovered()
        ' button, balance spent, cost, balance gained, gain
        Dim conversions = {"ButtonCZ1 eypom 20 cz 20000", "ButtonCZ2 eypom 50 cz 50000", "ButtonCZ3 eypom 100 cz 100000",
                           "ButtonEURYP1 eypom 10 euryp 100", "ButtonEURYP2 eypom 20 euryp 200", "ButtonEURYP3 eypom 50 euryp 500",
                           "ButtonTRAFFIC1 eypom 1 treue 10", "ButtonTRAFFIC2 eypom 5 treue 70", "ButtonTRAFFIC3 eypom 10 treue 160",
                           "ButtonENDEU endd 10000 eurypom 1000", "ButtonQEURYPOM eurypom 1000 quarz 10", "ButtonQEYPOM quarz 10 eypom 10"}
        Run(Sub()
                Main.czte = True
                Open(Main.ButtonCTE)
                Dim t = Main.welretrotransfer
                If t.ButtonQuarz.Enabled Then t.ButtonQuarz.PerformClick()
                ' Every spent balance starts at zero, so a button cannot be enabled by state left
                ' from earlier steps.
                Main.eypom = 0 : Main.endd = 0 : Main.eurypom = 0 : Main.quarz = 0
                For Each conversion In conversions
                    Dim c = conversion.Split(" "c)
                    Dim b As Button = Child(t, c(0))
                    ' Each button is checked one below its cost and then at its cost. For example,
                    ' ButtonCZ2 must be disabled at 49 eypom and enabled at 50.
                    CallByName(Main, c(1), CallType.Let, CInt(c(2)) - 1) : t.Eypombass()
                    Assert.False(b.Enabled, c(0) & " below its cost")
                    CallByName(Main, c(1), CallType.Let, CInt(c(2))) : t.Eypombass()
                    Assert.True(b.Enabled, c(0) & " at its cost")
                    Dim before = CInt(CallByName(Main, c(3), CallType.Get))
                    b.PerformClick()
                    ' A click must spend exactly the cost and add the gain. For example, 50 eypom
                    ' becomes 50000 more cz and leaves eypom at 0.
                    Assert.Equal(0, CInt(CallByName(Main, c(1), CallType.Get)))
                    Assert.Equal(before + CInt(c(4)), CInt(CallByName(Main, c(3), CallType.Get)))
                    Assert.False(b.Enabled, c(0) & " spent")
                Next
                Main.traffic = 0 : Main.eypom = 10 : t.Eypombass()
                t.ButtonTRAFFIC3.PerformClick()
                ' One ButtonTRAFFIC3 click, starting from 0 traffic and 10 eypom, must leave
                ' traffic at 14000000 - 250 and eypom shown as "0".
                Assert.Equal(14000000.0 - 250, Main.traffic)
                Assert.Equal("0", t.LabelEYPOM.Text)
            End Sub)
    End Sub

    <Fact>
    Sub EventPageAndBack()
        Run(Sub()
                Main.czte = True
                Open(Main.ButtonCTE)
                Main.welretrotransfer.Buttonevent.PerformClick()
                Assert.Same(Main.welretroeve, Main.MiddleScreen.Controls(0))
                Assert.False(Main.czte)
                ' While the event page is open, czte is False, so pressing MODE and then CTE must
                ' lead back to the event page, not to the transfer screen.
                Main.ButtonMODE.PerformClick()
                Main.ButtonCTE.PerformClick()
                Assert.Same(Main.welretroeve, Main.MiddleScreen.Controls(0))
                Main.welretroeve.Buttoneve.PerformClick()
                Assert.Same(Main.welretrotransfer, Main.MiddleScreen.Controls(0))
                Assert.True(Main.czte)
            End Sub)
    End Sub
End Class
