Public Class UpdateTests
    <Fact>
    Sub Patch2IsAppliedOnceAndNeedsBothAmounts()
        Run(Sub()
                Open(Main.ButtonUP)
                Dim u = Main.upatcha
                Main.laserplasma = 79 : Main.traffic = 3000000 : u.uppa()
                Assert.False(u.Buttonpatch1p2.Enabled)
                Main.laserplasma = 80 : Main.traffic = 2999999 : u.uppa()
                Assert.False(u.Buttonpatch1p2.Enabled)
                Main.traffic = 3000000 : u.uppa()
                u.Buttonpatch1p2.PerformClick()
                Assert.Equal(0.0, Main.traffic)
                Assert.Equal(0, Main.laserplasma)
                Assert.Equal("Gepatcht", u.Buttonpatch1p2.Text)
                Main.laserplasma = 1000 : Main.traffic = 10000000 : u.uppa()
                Assert.False(u.Buttonpatch1p2.Enabled)
            End Sub)
    End Sub
End Class
