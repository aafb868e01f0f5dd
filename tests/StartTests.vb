''' <summary>The start the application framework runs: splash screen, then the main window.</summary>
<Collection("Window")>
Public Class StartTests

    <Fact>
    Public Sub TheApplicationCreatesTheSplashScreenAndTheMainWindow()
        Run(Sub()
                ' The application object is built but not run, so no message loop or windows
                ' start.
                Dim application As New Global.JalbeZa.com_06B_Pro_Tweaker.My.MyApplication()
                Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
                ' These protected hooks are the steps the framework takes at startup, invoked here
                ' through reflection in the same order.
                application.GetType().GetMethod("OnCreateSplashScreen", flags).Invoke(application, Nothing)
                application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)

                Dim splash As SplashScreen = Assert.IsType(Of SplashScreen)(application.SplashScreen)
                Assert.Equal(16, splash.Icon.Width)
                Assert.NotNull(SplashScreen.SplashImage)
                ' MainForm is not public on the instance, so it is read through reflection.
                Assert.IsType(Of Main)(application.GetType().GetProperty("MainForm", flags).GetValue(application))
            End Sub)
    End Sub

End Class
