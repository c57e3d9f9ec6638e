Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports ZaltaZo._5._1._2

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's default instance Form1 lives once per thread, so one thread owns it for all tests:
''' it shows the window, runs its message loop, and every test body runs there through Run.
''' </summary>
Module App
    Private ui As Form

    ''' <summary>The program's own main window, the one every screen reaches through Form1.</summary>
    ReadOnly Property Main As Form1
        Get
            Return Global.ZaltaZo._5._1._2.My.MyProject.Forms.Form1
        End Get
    End Property

    Sub Run(body As Action)
        SyncLock GetType(App)
            If ui Is Nothing Then
                Dim ready As New ManualResetEvent(False)
                Dim t As New Thread(Sub()
                                        ui = Global.ZaltaZo._5._1._2.My.MyProject.Forms.Form1
                                        ui.Show()
                                        ready.Set()
                                        Application.Run()
                                    End Sub)
                t.SetApartmentState(ApartmentState.STA)
                t.IsBackground = True
                t.Start()
                ready.WaitOne()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        ui.Invoke(New MethodInvoker(Sub()
                                        Try
                                            body()
                                        Catch ex As Exception
                                            failure = ExceptionDispatchInfo.Capture(ex)
                                        End Try
                                    End Sub))
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Raises a private handler the way a click or a tick would, for controls PerformClick can't reach.</summary>
    Sub Raise(target As Object, handler As String)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {target, EventArgs.Empty})
    End Sub

    ''' <summary>The control of that name on a screen, at any depth.</summary>
    Function Child(screen As Control, name As String) As Control
        Return screen.Controls.Find(name, True)(0)
    End Function

    ''' <summary>What the wizard left, read right after it: cz, traffic, the screen it opened and the menu.</summary>
    Public WizardCz As Integer, WizardTraffic As Double, WizardScreen As Control, WizardMenuOn As Boolean

    ''' <summary>Runs the setup wizard once, as a user does, with the name Alice and the S package.</summary>
    Sub FinishWizard()
        Dim w = Main.startloading
        If Not w.aktualisieren Then Return
        w.Button5.PerformClick()
        w.TextBox1.Text = "Alice"
        w.Button6.PerformClick()
        w.Button8.PerformClick()
        w.Button7.PerformClick()
        w.Button14.PerformClick()
        For i = 1 To 100
            Raise(w, "Timer1_Tick")
        Next
        w.Button14.PerformClick()
        WizardCz = Main.cz
        WizardTraffic = Main.traffic
        WizardScreen = Main.MiddleScreen.Controls(0)
        WizardMenuOn = Main.ButtonBANK.Enabled And Main.ButtonCZCharger.Enabled And Main.ButtonMODE.Enabled
    End Sub

    ''' <summary>Finishes the wizard, then opens a screen with its menu button unless it is shown already.</summary>
    Sub Open(menuButton As Button)
        FinishWizard()
        If menuButton.Enabled Then menuButton.PerformClick()
    End Sub
    ''' <summary>Clicks each tab, the second first, and checks that only its panel shows and only it is disabled.</summary>
    Sub AssertTabs(tabs As Button(), panels As Control(), Optional afterClick As Action(Of Integer) = Nothing)
        For Each i In {1, 0}.Concat(Enumerable.Range(2, tabs.Length - 2))
            tabs(i).PerformClick()
            For j = 0 To tabs.Length - 1
                Assert.Equal(i = j, panels(j).Visible)
                Assert.Equal(i <> j, tabs(j).Enabled)
            Next
            If afterClick IsNot Nothing Then afterClick(i)
        Next
    End Sub
End Module

''' <summary>A Random that hands out the given values in turn, so a roll's outcome is known.</summary>
Class FixedRandom
    Inherits Random
    Private ReadOnly values As Queue(Of Integer)
    Sub New(ParamArray v As Integer())
        values = New Queue(Of Integer)(v)
    End Sub
    Public Overrides Function [Next](minValue As Integer, maxValue As Integer) As Integer
        Return values.Dequeue()
    End Function
End Class
