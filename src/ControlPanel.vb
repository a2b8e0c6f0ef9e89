Public Class ControlPanel

    Private Sub ControlPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBox1.Checked = My.Settings.setup
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Saved at once: loginapp reads it at the next start to hide or show the Sim toolbar.
        My.Settings.setup = CheckBox1.Checked
        My.Settings.Save()
    End Sub
End Class
