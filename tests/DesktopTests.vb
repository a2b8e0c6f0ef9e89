''' <summary>
''' Tests the desktop itself: what starts visible, the clock, closing the Sim toolbar, both exits
''' and the crash screen's message. Each test gets its own desktop from Run.
''' </summary>
Public Class DesktopTests

    <Fact>
    Public Sub StartShowsBootingWithTheSimToolbarUnlessSetupHidesIt()
        Run(Sub(Parent)
                Assert.NotNull(Child(Parent, "Booting"))
                Assert.False(Parent.Taskbar.Visible)
                Assert.False(Parent.Label2.Visible)
                Assert.True(Parent.ToolStrip1.Visible)
            End Sub)
        ' With setup saved as True before the desktop opens, ToolStrip1 starts hidden.
        Run(Sub(Parent) Assert.False(Parent.ToolStrip1.Visible), Setup:=True)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTime()
        Run(Sub(Parent)
                Dim Before As String = Date.Now.ToString("HH:mm")
                Pump(300)
                ' The minute may roll over during the wait, so the time read before or after it is
                ' accepted.
                Assert.Contains(Parent.Label2.Text, {Before, Date.Now.ToString("HH:mm")})
            End Sub)
    End Sub

    <Fact>
    Public Sub SimToolbarCloseHidesIt()
        Run(Sub(Parent)
                Parent.ToolStripButton1.PerformClick()
                Assert.False(Parent.ToolStrip1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShutdownAndTrayExitCloseTheDesktop()
        Run(Sub(Parent)
                Parent.ShutdownToolStripMenuItem1.PerformClick()
                ' This runs before Run's own Dispose, so only the menu click can have closed the
                ' desktop.
                Assert.True(Parent.IsDisposed)
            End Sub)
        Run(Sub(Parent)
                Parent.ExitToolStripMenuItem.PerformClick()
                Assert.True(Parent.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub CrashScreenShowsTheMessage()
        My.Settings.exception = "Disk full"
        Using Crash As New WinSimv2BSOD
            Crash.Show()
            Assert.Equal("Disk full", Crash.Label3.Text)
        End Using
    End Sub
End Class
