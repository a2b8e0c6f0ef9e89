''' <summary>
''' Tests the programs opened from the desktop's menus: Notepad, the web browser, the file manager,
''' the screen viewer and the sponsor page. Each test clicks a menu item on a fresh desktop from
''' Run. It then finds the new window by type or title among the desktop's children, or, for the
''' screen viewer, among all open forms.
''' </summary>
Public Class ProgramsTests

    <Fact>
    Public Sub NotepadOpensAWindowEachClickThatTakesTypedText()
        Run(Sub(Parent)
                Parent.noteapp.PerformClick()
                Parent.noteapp.PerformClick()
                ' Two clicks must give two separate windows, not one reused window.
                Dim Notepads As Form1() = Parent.MdiChildren.OfType(Of Form1).ToArray()
                Assert.Equal(2, Notepads.Length)
                Assert.All(Notepads, Sub(Notepad) Assert.Equal("Notepad", Notepad.Text))
                ' TypeInto sends WM_CHAR messages, so the text passes through the box's own key
                ' handling instead of being set directly.
                TypeInto(Notepads(1).TextBox1, "hello")
                Assert.Equal("hello", Notepads(1).TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WebBrowserHoldsTheAddressBoxGoAndTheBrowser()
        Run(Sub(Parent)
                Parent.WebBrowserToolStripMenuItem.PerformClick()
                Dim Browser As Form2 = CType(Child(Parent, "Web Browser"), Form2)
                ' The order of Controls is part of the check, and Button1 as AcceptButton lets
                ' Enter work as Go.
                Assert.Equal({Browser.WebBrowser1, Browser.Button1, Browser.TextBox1}, Browser.Controls.Cast(Of Control))
                Assert.Same(Browser.Button1, Browser.AcceptButton)
            End Sub)
    End Sub

    <Fact>
    Public Sub FileManagerBrowsesFolders()
        ' A new random temp folder with one sub-folder and one file gives a listing known in
        ' advance.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "sub"))
        IO.File.WriteAllText(IO.Path.Combine(Folder, "file.txt"), "")
        Try
            Run(Sub(Parent)
                    Parent.FileManagerToolStripMenuItem.PerformClick()
                    Dim Files As FileMan = CType(Child(Parent, "File Manager"), FileMan)
                    Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), Files.TextBox1.Text)
                    Files.TextBox1.Text = Folder
                    Files.Button1.PerformClick()
                    ' ShowFolder lists ".." first, then folders, then files, so index 1 is "sub".
                    Assert.Equal({"..", "sub", "file.txt"}, Files.ListBox1.Items.Cast(Of String))
                    Files.ListBox1.SelectedIndex = 1
                    DoubleClick(Files.ListBox1)
                    Assert.Equal(IO.Path.Combine(Folder, "sub"), Files.TextBox1.Text)
                    ' An empty folder still lists "..".
                    Assert.Equal({".."}, Files.ListBox1.Items.Cast(Of String))
                    Files.ListBox1.SelectedIndex = 0
                    DoubleClick(Files.ListBox1)
                    ' GetFullPath folds Folder\sub\.. back to Folder.
                    Assert.Equal(Folder, Files.TextBox1.Text)
                    Files.TextBox1.Text = IO.Path.Combine(Folder, "missing")
                    Files.Button1.PerformClick()
                    Assert.Equal({"Folder not found"}, Files.ListBox1.Items.Cast(Of String))
                End Sub)
        Finally
            ' The temp tree is removed even when an assertion fails.
            IO.Directory.Delete(Folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ScreenViewerShowsOneWindowWithTheScreen()
        Run(Sub(Parent)
                Parent.ToolStripMenuItem1.PerformClick()
                Parent.ToolStripMenuItem1.PerformClick()
                ' Single checks that the second click did not open a second viewer.
                Dim Viewer As ScreenViewerForm = Application.OpenForms.OfType(Of ScreenViewerForm).Single()
                Try
                    ' The wait gives the viewer's timer time to tick and fill PictureBox1.
                    Pump(1300)
                    Assert.Equal(Screen.PrimaryScreen.Bounds.Size, Viewer.PictureBox1.Image.Size)
                Finally
                    ' Closed in Finally so the viewer does not stay open after a failed assertion.
                    Viewer.Close()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SponsorPageShowsTheSponsor()
        Run(Sub(Parent)
                Parent.ToolStripMenuItem14.PerformClick()
                Dim Sponsor As Form9 = CType(Child(Parent, "THE BEST SITE EVER - sponsor"), Form9)
                Assert.Equal("TELNEBEX", Sponsor.Label1.Text)
            End Sub)
    End Sub
End Class
