Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then Return
        ' Logging in undoes what Logoffapp hid and puts the name on the Start menu.
        Dim Desktop As MDIParent1 = CType(Me.MdiParent, MDIParent1)
        Desktop.UserToolStripMenuItem.Text = TextBox1.Text
        Desktop.Taskbar.Visible = True
        Desktop.Label2.Visible = True
        Me.Close()
    End Sub
End Class
