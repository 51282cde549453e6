' Checks the Home page links, the typed-command page and the scripts pages, with scripts read from
' a file in the working folder or fetched over HTTP from a local HttpListener. Tests that need the
' scripts file write it or delete it through OpenScripts, and delete it again in Finally so no
' file is left behind. Scripts is the shared sample: it is expected to split into three named
' scripts, and it is also the exact body that is served and saved in the download test.
Imports System.IO
Imports System.Net

Public Class HomeTests

    ''' <summary>
    ''' A "$" line starts a named script and "#" lines are comments. The first comment comes before
    ''' any "$" and so belongs to no script, Empty has no lines, and the blank line inside Rover is
    ''' expected to be dropped.
    ''' </summary>
    Private Const Scripts As String =
        "# Scripts for the receiver" & vbCrLf &
        "$Rover" & vbCrLf &
        "# stop everything first" & vbCrLf &
        "unlogall" & vbCrLf &
        "" & vbCrLf &
        "log gpggalong ontime 1" & vbCrLf &
        "$Empty" & vbCrLf &
        "$Base" & vbCrLf &
        "fix position 51.1 -114.1 1000" & vbCrLf

    <Fact>
    Public Sub H1_HomeLinksOpenTheirPagesAndSaveSendsSaveconfig()
        ConnectSimulator()
        ' Each Home link must open the page in the same position of the first array.
        Assert.Equal({"ucReceiver", "ucPorts", "ucScripts", "ucTypeCommand"},
                     {"lblReceiver", "lblPorts", "lblScripts", "lblType"}.Select(Function(l) Follow(Function(f) f.ucHome, l)))
        Run(Sub(f) f.GoToUC(f.ucHome))
        ' Home is shown again before clearing, so only saveconfig remains in the stream after the
        ' click.
        ClearStream()
        Run(Sub(f) Click(f.ucHome.btnSaveConfig))
        Assert.Equal({"pc>rcvr: saveconfig"}, Stream())
    End Sub

    <Fact>
    Public Sub T1_TypedLinesAreSentInOrderWithoutTheEmptyOnes()
        ConnectSimulator()
        Run(Sub(f) Click(f.ucHome.lblType))
        ' Send starts disabled while the box is empty and must turn on once it holds text.
        Assert.False(Run(Function(f) f.ucTypeCommand.btnSend.Enabled))
        ' Enter in the box starts a new line the way the platform does (a line feed under Mono).
        Run(Sub(f) f.ucTypeCommand.tbCommands.Text = String.Join(Environment.NewLine, {"unlogall", "", "log bestposa once", "saveconfig"}))
        Assert.True(Run(Function(f) f.ucTypeCommand.btnSend.Enabled))
        ' Four lines go in; the blank one is dropped and the other three go out in order.
        Assert.Equal({"unlogall", "log bestposa once", "saveconfig"}, Sent(Sub(f) Click(f.ucTypeCommand.btnSend)))
        Run(Sub(f) f.ucTypeCommand.tbCommands.Text = "")
        Assert.False(Run(Function(f) f.ucTypeCommand.btnSend.Enabled))
    End Sub

    ''' <summary>
    ''' Writes text to the scripts file, or deletes the file when text is Nothing, then connects,
    ''' empties f.ScriptText and opens the Scripts page.
    ''' </summary>
    Private Sub OpenScripts(text As String)
        Dim file = Path.Combine(Environment.CurrentDirectory, "welterexscripts.txt")
        If text Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, text)
        ConnectSimulator()
        Run(Sub(f)
                f.ScriptText = ""
                Click(f.ucHome.lblScripts)
            End Sub)
    End Sub

    <Fact>
    Public Sub S1_ScriptsFromTheWorkingFolderListViewAndRunWithoutComments()
        Try
            ' A file written on Linux ends its lines in LF alone.
            OpenScripts(Scripts.Replace(vbCrLf, vbLf))
            ' With lines ending in LF alone, the three script names must still be found.
            Assert.Equal({"Rover", "Empty", "Base"}, Run(Function(f) f.ucScripts.boxScripts.Items.Cast(Of String).ToArray))
            Run(Sub(f) Click(f.ucScripts.btnNext))
            Assert.Equal("Rover", Run(Function(f) f.ucScriptsRun.lblScriptName.Text))
            ' The script is shown with its comment line but without its blank line.
            Assert.Equal({"# stop everything first", "unlogall", "log gpggalong ontime 1"}, Run(Function(f) f.ucScriptsRun.rtbScript.Lines))
            ' Mono keeps a RichTextBox's colours only once it has been shown, so the page is opened
            ' again to read the comment line's mark (red).
            Run(Sub(f)
                    Click(f.ucScriptsRun.lblScripts)
                    Click(f.ucScripts.btnNext)
                End Sub)
            ' The RTF must hold a pure red colour entry, the mark given to the comment line.
            Assert.Contains("\red255\green0\blue0", Run(Function(f) f.ucScriptsRun.rtbScript.Rtf))
            ' Run sends only the command lines and leaves the comment out.
            Assert.Equal({"unlogall", "log gpggalong ontime 1"}, Sent(Sub(f) Click(f.ucScriptsRun.btnRun)))
        Finally
            IO.File.Delete(Path.Combine(Environment.CurrentDirectory, "welterexscripts.txt"))
        End Try
    End Sub

    <Fact>
    Public Sub S1_AScriptWithNoCommandsGivesItsMessage()
        Try
            OpenScripts(Scripts)
            Dim texts = Answer(Sub(f)
                                   ' Empty has a header but no lines, so moving on is refused with
                                   ' this message and the list page stays in Panel1.
                                   f.ucScripts.boxScripts.SelectedItem = "Empty"
                                   Click(f.ucScripts.btnNext)
                               End Sub, "OK")
            Assert.Equal("Sorry, that script doesn't contain any commands.", texts.Single)
            Assert.True(Run(Function(f) f.Panel1.Controls.Contains(f.ucScripts)))
        Finally
            IO.File.Delete(Path.Combine(Environment.CurrentDirectory, "welterexscripts.txt"))
        End Try
    End Sub

    <Fact>
    Public Sub S1_NoScriptsFileLeavesNothingToChoose()
        OpenScripts(Nothing)
        ' With no file, the box shows a placeholder and both it and Next are disabled.
        Assert.Equal("No Scripts Available", Run(Function(f) f.ucScripts.boxScripts.Text))
        Assert.False(Run(Function(f) f.ucScripts.btnNext.Enabled OrElse f.ucScripts.boxScripts.Enabled))
    End Sub

    <Fact>
    Public Sub S2_DownloadedScriptsAreListedAndCanBeSaved()
        Dim port = FreePort()
        Using server As New HttpListener
            server.Prefixes.Add("http://127.0.0.1:" & port & "/")
            server.Start()
            ' The server answers exactly one request with the bytes of Scripts, then its task
            ' ends.
            Dim serving = Threading.Tasks.Task.Run(Sub()
                                                       Dim context = server.GetContext()
                                                       Dim body = Text.Encoding.ASCII.GetBytes(Scripts)
                                                       context.Response.ContentLength64 = body.Length
                                                       context.Response.OutputStream.Write(body, 0, body.Length)
                                                       context.Response.Close()
                                                   End Sub)
            ' The file is deleted first, so any scripts listed later can only come from the
            ' download.
            OpenScripts(Nothing)
            Run(Sub(f)
                    Click(f.ucScripts.lblDownload)
                    f.ucScriptsDownload.tbURL.Text = "http://127.0.0.1:" & port & "/welterexscripts.txt"
                    Click(f.ucScriptsDownload.btnDownload)
                End Sub)
            ' The status reports the byte count; ASCII gives one byte per character here, so the
            ' count equals Scripts.Length.
            Assert.True(WaitFor(Function(f) f.ucScriptsDownload.lblStatus.Text = "Script file download complete, (" & Scripts.Length & " bytes)"))
            ' The serving task must have finished within five seconds.
            Assert.True(serving.Wait(5000))
            Assert.True(Run(Function(f) f.ucScriptsDownload.btnSave.Visible))
            Assert.Equal("Download", Run(Function(f) f.ucScriptsDownload.btnDownload.Text))
        End Using
        Dim saved = Path.Combine(Path.GetTempPath(), "galnotra-scripts-" & Guid.NewGuid.ToString("N") & ".txt")
        Try
            ' The save dialog is answered with a temporary path, and that file must hold Scripts
            ' exactly, CR LF included.
            Answer(Sub(f) Click(f.ucScriptsDownload.btnSave), "Save|" & saved)
            Assert.Equal(Scripts, IO.File.ReadAllText(saved))
        Finally
            IO.File.Delete(saved)
        End Try

        Run(Sub(f) Click(f.ucScriptsDownload.lblScripts))
        ' Back on the list, the downloaded scripts appear although no scripts file exists.
        Assert.Equal({"Rover", "Empty", "Base"}, Run(Function(f) f.ucScripts.boxScripts.Items.Cast(Of String).ToArray))
    End Sub

    <Fact>
    Public Sub S2_AFailedOrMissingUrlIsReported()
        OpenScripts(Nothing)
        Run(Sub(f)
                Click(f.ucScripts.lblDownload)
                ' Nothing listens on the port FreePort returned, so the download must fail and
                ' Save stay hidden.
                f.ucScriptsDownload.tbURL.Text = "http://127.0.0.1:" & FreePort() & "/welterexscripts.txt"
                Click(f.ucScriptsDownload.btnDownload)
            End Sub)
        Assert.True(WaitFor(Function(f) f.ucScriptsDownload.lblStatus.Text.StartsWith("Script file download failed: ")))
        Assert.False(Run(Function(f) f.ucScriptsDownload.btnSave.Visible))

        Dim texts = Answer(Sub(f)
                               ' "http" alone counts as no URL.
                               f.ucScriptsDownload.tbURL.Text = "http"
                               Click(f.ucScriptsDownload.btnDownload)
                           End Sub, "OK")
        Assert.Equal("Please enter a URL to download from.", texts.Single)
    End Sub

    Private Function FreePort() As Integer
        ' Binding to port 0 lets the system pick an unused port, which is read back and released
        ' again.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function
End Class
