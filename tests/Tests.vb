Public Class Tests

    Private Class StartProbe
        Inherits JGSPRedVoznje.My.MyApplication

        Function CreatedMainForm() As System.Windows.Forms.Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Assert.Same(JGSPRedVoznje.My.MyProject.Forms.Form1, New StartProbe().CreatedMainForm())
    End Sub

    <Fact>
    Public Sub AboutButtonOpensForm2()
        Dim main As Form1 = JGSPRedVoznje.My.MyProject.Forms.Form1
        main.Show()
        main.Button1.PerformClick()
        Assert.True(JGSPRedVoznje.My.MyProject.Forms.Form2.Visible)
        JGSPRedVoznje.My.MyProject.Forms.Form2.Close()
        main.Close()
    End Sub

    <Theory>
    <InlineData("0", "")>
    <InlineData("2.1.1.0", "Imate najnoviju verziju programa v2.1.1.0 !")>
    <InlineData("9.0.0.0", "Postoji novija verzija programa v9.0.0.0 !" & vbCrLf & "Molimo Vas da 'skinete' najvoniju verziju!")>
    Public Sub VersionLineComparesLatestWithRunningVersion(latest As String, expected As String)
        JGSPRedVoznje.My.MyProject.Forms.Form1.latestVersion = latest
        Using about As New Form2()
            about.Show()
            Assert.Equal(expected, about.versionText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutTextComesFromResources()
        Using about As New Form2()
            Assert.StartsWith("JGSP Novi Sad", about.Label1.Text)
        End Using
    End Sub
End Class
