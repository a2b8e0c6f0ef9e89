''' <summary>
''' Acts as a simulated desktop shell: an MDI container whose menu items and toolbar buttons each
''' create a new child window, set this form as its MDI parent, give it a title and show it. On
''' load, a Boot child window opens, and the toolbar's visibility depends on the setup value in the
''' application settings. A timer keeps the clock label at the current time. Logging off hides the
''' taskbar and the clock while the login window is open. The shutdown and exit items close this
''' container, which also closes every child window it hosts.
''' </summary>
Public Class MDIParent1
    ''' <summary>
    ''' Counts the child windows opened by the handlers that increment it; it is never decremented
    ''' when a child closes, so it counts launches rather than open windows.
    ''' </summary>
    Private m_ChildFormNumber As Integer
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        Dim ChildForm As New Form1
        ' Setting MdiParent before Show makes the window open inside this container's client area
        ' rather than as a separate top-level window.
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "Notepad "
        ChildForm.Show()
    End Sub
    Private Sub webbrowserapp(ByVal sender As Object, ByVal e As EventArgs)
        Dim ChildForm As New Form2
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "Web browser"
        ChildForm.Show()
    End Sub
    Private Sub loginapp(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Both branches open the same Boot window; the only difference is that the toolbar is
        ' hidden when setup is True and shown otherwise.
        If My.Settings.setup = True Then
            Dim ChildForm As New Boot
            ChildForm.MdiParent = Me
            m_ChildFormNumber += 1
            ChildForm.Text = "Booting"
            ChildForm.Show()
            ToolStrip1.Visible = False
        Else
            Dim ChildForm As New Boot
            ChildForm.MdiParent = Me
            m_ChildFormNumber += 1
            ChildForm.Text = "Booting"
            ChildForm.Show()
            ToolStrip1.Visible = True
        End If

    End Sub

    Private Sub NotifyIcon1_MouseMove(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseMove
        NotifyIcon1.Text = "WinSimv2 is running"
    End Sub

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts the timer whose ticks refresh the clock label; how often it fires depends on the
        ' timer's Interval setting.
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' "HH" gives 24-hour time with no seconds, so 3:05 PM shows as "15:05".
        Label2.Text = DateTime.Now.ToString("HH:mm")
    End Sub

    Private Sub ShutdownToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ShutdownToolStripMenuItem1.Click
        ' Closing the MDI parent also closes every child window it hosts.
        Me.Close()
    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ToolStrip1.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Unlike the notepad and browser launchers, this handler does not change the child
        ' counter.
        Dim ChildForm As New Form11
        ChildForm.MdiParent = Me
        ChildForm.Text = "Ctrl + Alt + Del "
        ChildForm.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click_1(sender As Object, e As EventArgs)
        Dim ChildForm As New ControlPanel
        ChildForm.MdiParent = Me
        ChildForm.Text = "Control Panel"
        ChildForm.Show()
    End Sub

    Private Sub Logoffapp_Click(sender As Object, e As EventArgs) Handles Logoffapp.Click
        Dim ChildForm As New Form3
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "Login into Windows"
        ChildForm.Show()
        ' Hides the taskbar and the clock while the login window is open; no handler in this class
        ' makes them visible again.
        Taskbar.Visible = False
        Label2.Visible = False
    End Sub

    Private Sub ToolStripMenuItem14_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        Dim ChildForm As New Form9
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "THE BEST SITE EVER - sponsor"
        ChildForm.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Shows the default instance of ScreenViewerForm as its own window, not as an MDI child,
        ' so repeated clicks reuse that one instance instead of creating new ones.
        ScreenViewerForm.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim ChildForm As New ControlPanel
        ChildForm.MdiParent = Me
        ChildForm.Text = "Control Panel"
        ChildForm.Show()
    End Sub

    Private Sub Taskbar_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Taskbar.ItemClicked

    End Sub

    Private Sub FileManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileManagerToolStripMenuItem.Click
        Dim ChildForm As New FileMan
        ChildForm.MdiParent = Me
        ChildForm.Text = "File Manager"
        ChildForm.Show()
    End Sub

    Private Sub noteapp_Click(sender As Object, e As EventArgs) Handles noteapp.Click
        Dim ChildForm As New Form1
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "Notepad"
        ChildForm.Show()
    End Sub

    Private Sub WebBrowserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebBrowserToolStripMenuItem.Click
        Dim ChildForm As New Form2
        ChildForm.MdiParent = Me
        m_ChildFormNumber += 1
        ChildForm.Text = "Web Browser"
        ChildForm.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub RunControlPanelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunControlPanelToolStripMenuItem.Click
        Dim ChildForm As New ControlPanel
        ChildForm.MdiParent = Me
        ChildForm.Text = "Control Panel"
        ChildForm.Show()
    End Sub
End Class
