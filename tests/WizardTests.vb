''' <summary>
''' Checks that finishing the wizard credits 7000 CZ and 1000000 traffic, opens the update screen
''' with the menu on, and shows the order and name.
''' </summary>
Public Class WizardTests
    <Fact>
    Sub WizardCreditsPackageAndOpensUpdateView()
        Run(Sub()
                FinishWizard()
                Assert.Equal(7000, WizardCz)
                Assert.Equal(1000000.0, WizardTraffic)
                Assert.Same(Main.upatcha, WizardScreen)
                Assert.True(WizardMenuOn)
                Assert.Equal("BESTELLUNG: S PAKET", Main.starter.Label9.Text)
                Assert.Equal("NAME: Alice", Main.starter.Label8.Text)
            End Sub)
    End Sub
End Class
