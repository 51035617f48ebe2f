Public Class ThreeDiceTests

    ' Lets the forms of this thread handle their messages and timers until done() holds.
    Private Shared Sub pumpUntil(ByVal done As Func(Of Boolean))
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until done() OrElse clock.Elapsed.TotalSeconds > 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub SplashOpensWelcomeInTheSavedTheme()
        Settings.Default.usermaintheme = "silver"
        Dim splash As New Splash
        splash.Show()
        pumpUntil(Function() splash.IsDisposed)
        Dim welcome As frmWelcome = Application.OpenForms.OfType(Of frmWelcome)().Single()
        Try
            Assert.True(splash.IsDisposed)
            Assert.True(welcome.Visible)
            Assert.Equal("silver", GlobalTheme)
            Assert.Equal(Color.FromArgb(208, 212, 221), welcome.BackColor)
        Finally
            welcome.Close()
        End Try
    End Sub
End Class
