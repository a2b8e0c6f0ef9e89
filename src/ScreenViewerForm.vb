''' <summary>
''' Shows the primary screen live: each timer tick copies it into a new bitmap for PictureBox1.
''' </summary>
Public Class ScreenViewerForm

    Private Sub ScreenViewerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim Bounds As Rectangle = Screen.PrimaryScreen.Bounds
        Dim Shot As New Bitmap(Bounds.Width, Bounds.Height)
        Using g As Graphics = Graphics.FromImage(Shot)
            g.CopyFromScreen(Bounds.Location, Point.Empty, Bounds.Size)
        End Using
        Dim Previous As Image = PictureBox1.Image
        PictureBox1.Image = Shot
        ' The old bitmap is disposed only after the swap, so the box never holds a disposed image.
        If Previous IsNot Nothing Then Previous.Dispose()
    End Sub
End Class
