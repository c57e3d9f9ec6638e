Public Class WizardTests
    <Fact>
    Sub WizardCreditsPackageAndOpensUpdateView()
        Run(Sub()
                FinishWizard("Alice")
                Assert.Equal(7000, Main.cz)
                Assert.Equal(1000000.0, Main.traffic)
                Assert.True(Main.ButtonBANK.Enabled)
                Assert.True(Main.ButtonCZCharger.Enabled)
                Assert.Same(Main.upatcha, Main.MiddleScreen.Controls(0))
                Assert.Equal("NAME: Alice", Main.starter.Label8.Text)
            End Sub)
    End Sub
End Class
