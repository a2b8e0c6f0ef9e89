''' <summary>
''' When the form loads, it shows the saved application setting `exception` in Label3.
''' </summary>
Public Class WinSimv2BSOD

    Private Sub WinSimv2BSOD_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label3.Text = My.Settings.exception
    End Sub
End Class
