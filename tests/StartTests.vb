''' <summary>
''' Checks the three donation buttons on the start screen. From 800 CZ and 10000 traffic, the three
''' clicks leave 0 CZ and 9250 traffic and add 800 to czspende and to the shown total. czbassa
''' refreshes the button states: at 499 CZ button 2 stays enabled and button 3 does not.
''' </summary>
Public Class StartTests
    <Fact>
    Sub DonationsTakeCzAndAreCountedWhileCzCovers()
        Run(Sub()
                Open(Main.ButtonStart)
                Dim s = Main.starter
                If s.Button5.Enabled Then s.Button5.PerformClick()
                Main.cz = 800 : Main.traffic = 10000 : Main.czbassa()
                Dim before = Main.czspende
                Dim given = s.spender
                s.ButtonSPENDE1.PerformClick()
                s.ButtonSPENDE2.PerformClick()
                s.ButtonSPENDE3.PerformClick()
                Assert.Equal(0, Main.cz)
                Assert.Equal(9250.0, Main.traffic)
                Assert.Equal(before + 800, Main.czspende)
                Assert.Equal("Gespendet: " & (given + 800) & " CZ", s.Labelgespendet.Text)
                Assert.False(s.ButtonSPENDE1.Enabled)
                Main.cz = 499 : Main.czbassa()
                Assert.True(s.ButtonSPENDE2.Enabled)
                Assert.False(s.ButtonSPENDE3.Enabled)
            End Sub)
    End Sub
End Class
