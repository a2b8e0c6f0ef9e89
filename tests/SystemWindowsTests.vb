''' <summary>
''' Tests the system windows: boot hands over to the login, the login needs a name and then shows
''' the taskbar and clock, and logoff hides them again. It also tests that Ctrl + Alt + Del ends
''' only the chosen window and that the Control Panel setting carries over to the next start. Logoff
''' opens the login window without waiting for the boot.
''' </summary>
Public Class SystemWindowsTests

    <Fact>
    Public Sub BootOpensTheLoginAfterItsTick()
        Run(Sub(Parent)
                ' 2500 ms leaves room for Boot's single tick, which closes Booting and opens the
                ' login.
                Pump(2500)
                Assert.Null(Child(Parent, "Booting"))
                Assert.IsType(Of Form3)(Child(Parent, "Login into Windows"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LoginNeedsANameThenShowsTheDesktop()
        Run(Sub(Parent)
                Parent.Logoffapp.PerformClick()
                Dim Login As Form3 = CType(Child(Parent, "Login into Windows"), Form3)
                Login.Button1.PerformClick()
                ' An empty name returns early, so the login stays open and the taskbar stays
                ' hidden.
                Assert.False(Login.IsDisposed)
                Assert.False(Parent.Taskbar.Visible)
                Login.TextBox1.Text = "alice"
                Login.Button1.PerformClick()
                Assert.True(Login.IsDisposed)
                Assert.True(Parent.Taskbar.Visible)
                Assert.True(Parent.Label2.Visible)
                Assert.Equal("alice", Parent.UserToolStripMenuItem.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogoffHidesTheDesktopAndOpensTheLogin()
        Run(Sub(Parent)
                LogIn(Parent, "alice")
                Parent.Logoffapp.PerformClick()
                Assert.False(Parent.Taskbar.Visible)
                Assert.False(Parent.Label2.Visible)
                Assert.NotNull(Child(Parent, "Login into Windows"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CtrlAltDelEndsTheSelectedWindowOnly()
        Run(Sub(Parent)
                Parent.noteapp.PerformClick()
                Dim Notepad As Form = Child(Parent, "Notepad")
                Parent.ToolStripButton2.PerformClick()
                Dim TaskManager As Form11 = CType(Child(Parent, "Ctrl + Alt + Del "), Form11)
                ' Form11 lists every other desktop window by title; Booting is still open because
                ' no time was pumped.
                Assert.Equal({"Booting", "Notepad"}, TaskManager.ListBox1.Items.Cast(Of Object).Select(AddressOf TaskManager.ListBox1.GetItemText))
                TaskManager.Button1.PerformClick()
                ' With nothing selected, Button1 returns early, so Booting, Notepad and the task
                ' manager all stay open.
                Assert.Equal(3, Parent.MdiChildren.Length)
                TaskManager.ListBox1.SelectedIndex = 1
                TaskManager.Button1.PerformClick()
                Assert.True(Notepad.IsDisposed)
                ' The ended window also leaves the list, so only Booting remains.
                Assert.Equal(1, TaskManager.ListBox1.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ControlPanelSavesWhetherTheNextStartHidesTheSimToolbar()
        Run(Sub(Parent)
                Parent.RunControlPanelToolStripMenuItem.PerformClick()
                Parent.SettingsToolStripMenuItem.PerformClick()
                Dim Panels As ControlPanel() = Parent.MdiChildren.OfType(Of ControlPanel).ToArray()
                Assert.Equal(2, Panels.Length)
                ' CheckedChanged saves setup at once.
                Panels(0).CheckBox1.Checked = True
            End Sub)
        ' Reload drops what is in memory, so the next desktops start from what was saved.
        My.Settings.Reload()
        Run(Sub(Parent)
                Assert.False(Parent.ToolStrip1.Visible)
                Parent.SettingsToolStripMenuItem.PerformClick()
                Dim Panel As ControlPanel = CType(Child(Parent, "Control Panel"), ControlPanel)
                Assert.True(Panel.CheckBox1.Checked)
                Panel.CheckBox1.Checked = False
            End Sub, Setup:=Nothing)
        My.Settings.Reload()
        Run(Sub(Parent) Assert.True(Parent.ToolStrip1.Visible), Setup:=Nothing)
    End Sub
End Class
