Public Class FileMan

    Private Sub FileMan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowFolder(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ShowFolder(TextBox1.Text)
    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Return
        Dim Target As String = IO.Path.GetFullPath(IO.Path.Combine(TextBox1.Text, ListBox1.SelectedItem.ToString()))
        ' Files are listed too, but only a folder (or "..") opens.
        If IO.Directory.Exists(Target) Then ShowFolder(Target)
    End Sub

    ''' <summary>
    ''' Puts the path in the box and lists "..", then the folder's sub-folders, then its files, each
    ''' group by name.
    ''' </summary>
    Private Sub ShowFolder(ByVal Path As String)
        TextBox1.Text = Path
        ListBox1.Items.Clear()
        If Not IO.Directory.Exists(Path) Then
            ListBox1.Items.Add("Folder not found")
            Return
        End If
        ListBox1.Items.Add("..")
        For Each Entries As String() In {IO.Directory.GetDirectories(Path), IO.Directory.GetFiles(Path)}
            Dim Names As String() = Array.ConvertAll(Entries, Function(Entry) IO.Path.GetFileName(Entry))
            Array.Sort(Names, StringComparer.OrdinalIgnoreCase)
            ListBox1.Items.AddRange(Names)
        Next
    End Sub
End Class
