Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Shield Now" + vbCrLf + "Version " + My.Application.Info.Version.ToString
    End Sub
End Class
