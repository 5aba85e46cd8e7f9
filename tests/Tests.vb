''' <summary>
''' xUnit tests that point the version URL at a local port, then check the startup form, the button
''' that opens Form2, Form2's version line for three latestVersion values, its resource text, and
''' Form1's load with and without a server answering.
''' </summary>
Public Class Tests

    ' Mono reads applicationSettings only from the entry assembly's .config, never the
    ' test assembly's, so the tests point the setting at this machine in memory.
    Public Sub New()
        JGSPRedVoznje.My.MySettings.Default("latestVersionUrl") = "http://127.0.0.1:8765/version.txt"
    End Sub

    ''' <summary>
    ''' Subclassing lets the test call the protected OnCreateMainForm and read MainForm without
    ''' running the application.
    ''' </summary>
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
        ' Closing the shown default instances lets later tests reading My.Forms get fresh forms.
        JGSPRedVoznje.My.MyProject.Forms.Form2.Close()
        main.Close()
    End Sub

    <Theory>
    <InlineData("0", "")>
    <InlineData("2.1.1.0", "Imate najnoviju verziju programa v2.1.1.0 !")>
    <InlineData("9.0.0.0", "Postoji novija verzija programa v9.0.0.0 !" & vbCrLf & "Molimo Vas da 'skinete' najvoniju verziju!")>
    Public Sub VersionLineComparesLatestWithRunningVersion(latest As String, expected As String)
        ' Form2 reads the default Form1 instance, so the value goes there; "0" expects an empty
        ' version line.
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

    <Fact>
    Public Sub LoadLeavesZeroWhenNothingAnswers()
        Using main As New Form1()
            main.Show()
            ' Nothing listens on port 8765 here, so the WebException is caught and the default
            ' stays.
            Assert.Equal("0", main.latestVersion)
        End Using
    End Sub

    <Fact>
    Public Sub LoadTakesServedLatestVersion()
        Using server As New System.Net.HttpListener()
            server.Prefixes.Add("http://127.0.0.1:8765/")
            server.Start()
            ' The worker answers one request while Show runs Form1_Load on the test thread; the
            ' CRLF in the body checks the trim.
            System.Threading.Tasks.Task.Run(
                Sub()
                    Dim response = server.GetContext().Response
                    Dim body = System.Text.Encoding.ASCII.GetBytes("9.0.0.0" & vbCrLf)
                    response.OutputStream.Write(body, 0, body.Length)
                    response.Close()
                End Sub)
            Using main As New Form1()
                main.Show()
                Assert.Equal("9.0.0.0", main.latestVersion)
            End Using
        End Using
    End Sub
End Class
