Public Class Form11

    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list holds the windows themselves and shows each by its title (DisplayMember).
        For Each Window As Form In Me.MdiParent.MdiChildren
            If Window IsNot Me Then ListBox1.Items.Add(Window)
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Window As Form = CType(ListBox1.SelectedItem, Form)
        If Window Is Nothing Then Return
        Window.Close()
        ListBox1.Items.Remove(Window)
    End Sub
End Class
