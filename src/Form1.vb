''' <summary>
''' Loads the newest version string from the URL in the latestVersionUrl setting when the form
''' opens, keeping "0" if the download fails, and its button shows the shared Form2 instance.
''' </summary>
Public Class Form1

    Public latestVersion As String = "0"

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Using client As New System.Net.WebClient()
                latestVersion = client.DownloadString(My.Settings.latestVersionUrl).Trim()
            End Using
        Catch ex As System.Net.WebException
            ' No network or no server: latestVersion stays "0".
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form2.Show()
    End Sub
End Class
