''' <summary>
''' Shows a form whose links open the browser or mail client and whose load handler compares the
''' latest version held by Form1 with this application's version to pick a message.
''' </summary>
Public Class Form2

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the URL to the shell, so the system's default web browser opens it.
        System.Diagnostics.Process.Start("http://www.author.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The mailto URI likewise opens the default mail client.
        System.Diagnostics.Process.Start("mailto:author@author.example")
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When latestVersion is "0" no message is set, so the version label stays blank.
        If My.Forms.Form1.latestVersion <> "0" Then
            If My.Forms.Form1.latestVersion <> My.Application.Info.Version.ToString() Then
                versionText.Text = "Postoji novija verzija programa v" + My.Forms.Form1.latestVersion + " !" + vbCrLf + "Molimo Vas da 'skinete' najvoniju verziju!"
            Else
                versionText.Text = "Imate najnoviju verziju programa v" + My.Forms.Form1.latestVersion + " !"
            End If
        End If
    End Sub
End Class
