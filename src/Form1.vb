Public Class Form1

    Public latestVersion As String = "0"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form2.Show()
    End Sub
End Class
