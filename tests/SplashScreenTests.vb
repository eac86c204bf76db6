' One class, so that the tests that open windows run one after the other.
Public Class SplashScreenTests

    <Fact>
    Public Sub ApplicationFrameworkOpensSplashScreenUntilItIsClosed()
        ' Builds the application-framework object, found by name in the SplashScreen assembly, so
        ' that Run goes through that object's own startup path.
        Dim app = CType(Activator.CreateInstance(GetType(SplashScreen).Assembly.GetType("ValviTra.My.MyApplication")), WindowsFormsApplicationBase)
        Dim shown As Form = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   ' The tick fires 200 ms after Startup, while Run is still
                                   ' going, and takes the first open form as the one to check. The
                                   ' test relies on closing that form to let Run return.
                                   shown = Application.OpenForms(0)
                                   shown.Close()
                               End Sub
        AddHandler app.Startup, Sub() timer.Start()

        app.Run(New String() {})

        Assert.IsType(Of SplashScreen)(shown)
        ' A form opened with Show is disposed when it is closed, so this confirms the window
        ' really closed.
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadReportsNetworkStatusAndResourcesAreLoaded()
        Using splash As New SplashScreen()
            splash.Show()

            ' The expected text follows this machine's network state when the test runs, so the
            ' test passes whether or not it is connected.
            Dim expected = If(NetworkInterface.GetIsNetworkAvailable(), "You Are Connected To The Net", "You Are Disconnected From The Net")
            Assert.Equal(expected, splash.Controls("TextBoxchck").Text)
            For Each name In {"PictureBox1", "PictureBox2", "PictureBox3", "PictureBox4"}
                Assert.NotNull(CType(splash.Controls(name), PictureBox).Image)
            Next
            Assert.NotNull(splash.BackgroundImage)
            Assert.NotNull(splash.Icon)
        End Using
    End Sub
End Class
