''' <summary>
''' Checks patch 2 on the update screen. Buttonpatch1p2 needs 80 laserplasma and 3000000 traffic
''' together, and one less of either keeps it disabled. A click spends exactly those amounts, down
''' to 0, and sets the text to "Gepatcht". Afterwards even large balances leave it disabled, so the
''' patch cannot be bought twice. uppa runs after each change so the button state is recomputed.
''' </summary>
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

Public Class PatchContentTests
    <Fact>
    Sub Patches1_3_4AreAppliedOnceAndRevealTheirContent()
        Run(Sub()
                Open(Main.ButtonUP)
                Dim u = Main.upatcha
                ' The patch flags are cleared first, so the effects checked later can only come
                ' from the clicks below.
                Main.webbi1.upit = False : Main.luckyb = False : Main.lucky = False
                Main.cz = 150 : Main.czbassa()
                ' Before patch 4, 150 CZ does not enable the third stake button.
                Assert.False(Main.ButtonGB3.Enabled)
                ' Patches 1, 3 and 4 together cost exactly 350 laserplasma and 17000000 traffic,
                ' since both values end at 0.
                Main.laserplasma = 350 : Main.traffic = 17000000 : u.uppa()
                u.Buttonpatch1p1.PerformClick()
                u.Buttonpatch1p3.PerformClick()
                u.Buttonpatch1p4.PerformClick()
                Assert.Equal(0.0, Main.traffic)
                Assert.Equal(0, Main.laserplasma)
                Assert.Equal("Gepatcht", u.Buttonpatch1p4.Text)
                Main.laserplasma = 1000 : Main.traffic = 100000000 : u.uppa()
                Assert.False(u.Buttonpatch1p1.Enabled Or u.Buttonpatch1p3.Enabled Or u.Buttonpatch1p4.Enabled)
                ' Patch 1: the WEB pages behind the pictures.
                Main.ButtonWEB.PerformClick()
                Dim w = Main.webbi1
                Assert.True(w.upit And w.PictureBoxGLEU.Visible)
                ' Patch 3: model tabs 3 and 4.
                Main.ButtonPORN.PerformClick()
                Dim p = Main.porno
                If p.ButtonMODEL.Enabled Then p.ButtonMODEL.PerformClick()
                Assert.True(p.Labeltab3.Visible And p.Labeltab4.Visible)
                ' The click handler is raised by name because the label is not a button with
                ' PerformClick.
                Raise(p, "Labeltab4_Click")
                Assert.True(p.Panelmodel4.Visible And Not p.PanelModel3.Visible)
                ' Patch 4: the lucky-charm stakes in WI, one stake only.
                Main.PanelWI.Visible = False
                Main.ButtonWI.PerformClick()
                Main.cz = 150 : Main.czbassa()
                Assert.True(Main.ButtonGB3.Enabled)
                Main.ButtonGB3.PerformClick()
                Assert.Equal(0, Main.cz)
                ' The stake moves all 150 CZ into luckys and checks CheckBoxGB3. After that, 1000
                ' CZ enables none of the three stakes.
                Assert.Equal(150, Main.luckys)
                Assert.Equal(CheckState.Checked, Main.CheckBoxGB3.CheckState)
                Main.cz = 1000 : Main.czbassa()
                Assert.False(Main.ButtonGB1.Enabled Or Main.ButtonGB2.Enabled Or Main.ButtonGB3.Enabled)
            End Sub)
    End Sub
End Class
