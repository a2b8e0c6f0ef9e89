Public Class Boot

    Private Sub Boot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Booting is over after one tick: the login takes its place in the same desktop.
        Timer1.Stop()
        Dim ChildForm As New Form3
        ChildForm.MdiParent = Me.MdiParent
        ChildForm.Text = "Login into Windows"
        ChildForm.Show()
        Me.Close()
    End Sub
End Class
