<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the real desktop as the program does and lets its timers tick, for the tests of every
''' window. The tests share one display, so they run one at a time.
''' </summary>
Module Desktop

    ''' <summary>
    ''' Opens a desktop with the given setup (Nothing: the one saved), hands it to the test and
    ''' closes it after.
    ''' </summary>
    Sub Run(ByVal Test As Action(Of MDIParent1), Optional ByVal Setup As Boolean? = False)
        If Setup.HasValue Then My.Settings.setup = Setup.Value
        Dim Parent As New MDIParent1
        Try
            Parent.Show()
            Pump(50)
            Test(Parent)
        Finally
            Parent.Dispose()
        End Try
    End Sub

    ''' <summary>Lets windows and timers handle their messages for the given time.</summary>
    Sub Pump(ByVal Milliseconds As Integer)
        Dim Until As Date = Date.Now.AddMilliseconds(Milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < Until
    End Sub

    ''' <summary>The open child window with this title, or Nothing.</summary>
    Function Child(ByVal Parent As MDIParent1, ByVal Title As String) As Form
        Return Parent.MdiChildren.FirstOrDefault(Function(Window) Window.Text = Title)
    End Function

    ''' <summary>Logs in through Start > Logoff and the login window, as a user does.</summary>
    Sub LogIn(ByVal Parent As MDIParent1, ByVal Name As String)
        Parent.Logoffapp.PerformClick()
        Dim Login As Form3 = CType(Child(Parent, "Login into Windows"), Form3)
        Login.TextBox1.Text = Name
        Login.Button1.PerformClick()
    End Sub

    ''' <summary>Types the text into the control, a character message (WM_CHAR) a key.</summary>
    Sub TypeInto(ByVal Target As Control, ByVal Text As String)
        For Each Key As Char In Text
            Handle(Target, "WndProc", Message.Create(Target.Handle, &H102, New IntPtr(AscW(Key)), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>Double-clicks the control's selected item, as the mouse does.</summary>
    Sub DoubleClick(ByVal Target As Control)
        Handle(Target, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Private Sub Handle(ByVal Target As Control, ByVal Method As String, ByVal Input As Object)
        Target.GetType().GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {Input})
    End Sub
End Module
