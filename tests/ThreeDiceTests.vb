''' <summary>
''' UI tests that drive the real windows on the test thread and check the dice values and theme
''' colours they show. Each test writes Settings.Default before opening a window, because Load reads
''' the settings into the controls, and closes the window in Finally so no frmWelcome is left open
''' for the next test.
''' </summary>
Public Class ThreeDiceTests

    ' Lets the forms of this thread handle their messages and timers until done() holds.
    Private Shared Sub pumpUntil(ByVal done As Func(Of Boolean))
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' Stops after ten seconds without failing, so a stuck form shows up as a failed assertion
        ' rather than a hung run.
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
        ' Single throws unless exactly one frmWelcome is open, so a window left over from another
        ' test also fails here.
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

    ' Opens the 3Dice window as Splash does, runs the test on it, then closes it.
    Private Shared Sub withWelcome(ByVal test As Action(Of frmWelcome))
        Dim welcome As New frmWelcome
        ' Show runs Load, which copies the saved settings into the controls.
        welcome.Show()
        Try
            test(welcome)
        Finally
            welcome.Close()
        End Try
    End Sub

    Private Shared Function dice(ByVal welcome As frmWelcome) As Integer()
        Return {CInt(welcome.lblDie1.Text), CInt(welcome.lblDie2.Text), CInt(welcome.lblDie3.Text)}
    End Function

    <Fact>
    Public Sub RollGivesOneToSixByDefault()
        Settings.Default.CustDice = False
        withWelcome(Sub(welcome)
                        Dim seen As New List(Of Integer)
                        ' 100 clicks give 300 values; the chance that none is a 6 is (5/6)^300,
                        ' about 2e-24.
                        For i As Integer = 1 To 100
                            welcome.btnRoll.PerformClick()
                            seen.AddRange(dice(welcome))
                        Next
                        Assert.All(seen, Sub(value) Assert.InRange(value, 1, 6))
                        Assert.Contains(6, seen)
                    End Sub)
    End Sub

    <Fact>
    Public Sub RollUsesTheCustomRange()
        withWelcome(Sub(welcome)
                        welcome.chkCustom.Checked = True
                        welcome.numMin.Value = 9
                        ' Both bounds at 9 make each die Random.Next(9, 10), so all three must
                        ' read 9; checking the box has already saved CustDice through its handler.
                        welcome.numMax.Value = 9
                        welcome.btnRoll.PerformClick()
                        Assert.Equal({9, 9, 9}, dice(welcome))
                        Assert.True(Settings.Default.CustDice)
                    End Sub)
    End Sub

    <Fact>
    Public Sub PickingGreenSavesAndRecolours()
        Settings.Default.usermaintheme = "blue"
        withWelcome(Sub(welcome)
                        ' Setting SelectedItem raises SelectedIndexChanged at once, which saves
                        ' the choice and recolours the form before the asserts run.
                        welcome.cboTheme.SelectedItem = "green"
                        Assert.Equal("green", Settings.Default.usermaintheme)
                        Assert.Equal(Color.FromArgb(205, 230, 199), welcome.BackColor)
                    End Sub)
    End Sub
End Class
