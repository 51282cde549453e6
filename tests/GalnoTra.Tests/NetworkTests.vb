' Drives network connections against a TestReceiver: identity read from a VERSIONA reply that
' arrives in two pieces, refusal of malformed host entries, the messages logged when nobody
' listens, when the link drops and when the receiver stays silent, and a diagnostic log written to
' a temporary file. TestReceiver reads the commands the program sends and sends replies back, so
' each test alternates ReadCommand and Send in the order the program talks. Connected tests end by
' clicking Connect to disconnect or by disposing the receiver.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Class NetworkTests

    ''' <summary>
    ''' A complete VERSIONA reply; the first test splits it at character 60 to check that the reader
    ''' joins a line received in two parts.
    ''' </summary>
    Private Const VersionReply As String = "#VERSIONA,ICOM1,0,55.0,FINESTEERING,2200,300000.000,02000000,3681,16809;1,GPSCARD,""FFNRNNCBN"",""BMHR15470120X"",""OEM7700-1.00"",""OM7MR0800RN0000"",""OM7BR0001RBG000"",""2021/Apr/27"",""13:14:19""*54b6f1c6" & vbCrLf

    <Fact>
    Public Sub C3_NetworkConnectShowsIdentityFromAReplySplitInTwoAndDisconnects()
        Using receiver As New TestReceiver
            ConnectNetwork(receiver.Host)
            ' The first command sent after connecting is the version request.
            Assert.Equal("log versiona once", receiver.ReadCommand())
            receiver.Send(VersionReply.Substring(0, 60))
            ' The pause makes the two halves arrive as separate reads.
            Threading.Thread.Sleep(400)
            receiver.Send(VersionReply.Substring(60))
            ' The port field ICOM1 can appear only once both halves are joined into one line.
            Assert.True(WaitFor(Function(f) f.lblReceiverComPort.Text = "ICOM1"))
            Dim log = Run(Function(f) f.rtbEvents.Text)
            Assert.Contains("Connected to network device.", log)
            Assert.Contains("Receiver Serial # ""BMHR15470120X""", log)
            ' The model label keeps the quotes of the reply field.
            Assert.Equal("""OEM7700-1.00""", Run(Function(f) f.lblReceiverModel.Text))
            Assert.Equal(5, Run(Function(f) f.TabControl1.TabPages.Count))
            ' A successful connection stores the host in the settings.
            Assert.Equal(receiver.Host, My.Settings.SavedHostname)

            Run(Sub(f) Click(f.btnSerialConnect))
            Assert.Equal("Connect", Run(Function(f) f.btnSerialConnect.Text))
            Assert.Equal(1, Run(Function(f) f.TabControl1.TabPages.Count))
        End Using
    End Sub

    <Fact>
    Public Sub C3_BadHostEntriesAreRefusedWithTheirMessages()
        Dim refused = Function(host As String)
                          Return Answer(Sub(f)
                                            Disconnect(f)
                                            Pick(f.boxSerialPort, "Network")
                                            f.tbHost.Text = host
                                            Click(f.btnSerialConnect)
                                        End Sub, "OK").Single
                      End Function
        Assert.StartsWith("You need to specify the host address and port separated by a colon", refused("127.0.0.1"))
        Assert.Equal("Error: The port number you specified is not a number.", refused("127.0.0.1:port"))
        ' Ports above 65535, a value too large for a 32-bit integer, and 0 all get the range
        ' message rather than the not-a-number one.
        Assert.Equal("The port number you specified is outside of range 0-65535.", refused("127.0.0.1:65536"))
        Assert.Equal("The port number you specified is outside of range 0-65535.", refused("127.0.0.1:99999999999"))
        Assert.Equal("The port number you specified is outside of range 0-65535.", refused("127.0.0.1:0"))
        Assert.Equal("Connect", Run(Function(f) f.btnSerialConnect.Text))
    End Sub

    <Fact>
    Public Sub C3_NobodyListeningIsLoggedAndLeavesTheFormDisconnected()
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        ' Port 0 lets the listener take a free port; stopping it right away leaves that port with
        ' no one listening.
        Dim port = CType(closed.LocalEndpoint, IPEndPoint).Port
        closed.Stop()
        ConnectNetwork("127.0.0.1:" & port)
        Assert.True(WaitFor(Function(f) f.rtbEvents.Text.Contains("Network client is disconnected. Server did not respond.")))
        Assert.True(WaitFor(Function(f) f.btnSerialConnect.Text = "Connect"))
    End Sub

    <Fact>
    Public Sub C3_ALinkTheReceiverClosedIsLoggedAsLostWhenCommandsAreSent()
        Using receiver As New TestReceiver
            ConnectNetwork(receiver.Host)
            receiver.ReadCommand()
            receiver.Dispose()
            ' Two sends with a pause between them are needed because a write to a peer that has
            ' closed usually fails only on a later attempt, not the first.
            Run(Sub(f) Click(f.ucHome.btnSaveConfig))
            Threading.Thread.Sleep(500)
            Run(Sub(f) Click(f.ucHome.btnSaveConfig))
            Assert.True(WaitFor(Function(f) f.rtbEvents.Text.EndsWith("Network client is disconnected. Connection lost.")))
            Assert.Equal("Connect", Run(Function(f) f.btnSerialConnect.Text))
        End Using
    End Sub

    <Fact>
    Public Sub C5_AReceiverThatNeverAnswersIsWarnedOfAfterFiveSeconds()
        Const Warning As String = "Warning: The receiver did not respond."
        Using receiver As New TestReceiver
            ConnectNetwork(receiver.Host)
            receiver.ReadCommand()
            Threading.Thread.Sleep(3000)
            ' Three seconds in, the warning must not follow the latest connect message; the
            ' WaitFor limit of 4 then brackets the five-second timeout.
            Assert.DoesNotContain(Warning, Run(Function(f) f.rtbEvents.Text.Substring(f.rtbEvents.Text.LastIndexOf("Connected to network device."))))
            Assert.True(WaitFor(Function(f) f.rtbEvents.Text.EndsWith(Warning & " This means two-way communication is not working. This is typically caused by cables not being connected or different baud rates on the computer and receiver."), 4))
            Run(Sub(f) Click(f.btnSerialConnect))
        End Using
    End Sub

    <Fact>
    Public Sub C8_DiagnosticLogWritesEveryByteReceivedAndStopRestoresTheTabs()
        ' A unique name in the temp folder keeps runs apart; the Finally deletes the file.
        Dim file = Path.Combine(Path.GetTempPath(), "galnotra-diag-" & Guid.NewGuid.ToString("N") & ".gps")
        Try
            Using receiver As New TestReceiver
                Run(Sub(f) Pick(f.boxSerialPortSpeed, "115,200 bps"))
                ConnectNetwork(receiver.Host)
                receiver.ReadCommand()
                receiver.Send(VersionReply)
                Assert.True(WaitFor(Function(f) f.TabControl1.TabPages.Contains(f.tabDiags)))
                Answer(Sub(f)
                           f.TabControl1.SelectedTab = f.tabDiags
                           Click(f.btnDiagLogStart)
                       End Sub, "Save|" & file)
                ' Starting the log first clears the port's logs and later requests BESTPOSB;
                ' WaitFor passes over any commands sent in between.
                Assert.Equal("UNLOGALL THISPORT", receiver.ReadCommand())
                receiver.WaitFor("LOG BESTPOSB ONTIME 5")
                ' While logging, only the Event Log and Diagnostics tabs remain.
                Assert.Equal({"Event Log", "Diagnostics"}, Run(Function(f) f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray))
                receiver.Send("#RANGEB binary" & vbCrLf & "part of a")
                Threading.Thread.Sleep(300)
                receiver.Send(" line")
                ' 30 bytes: 14 for "#RANGEB binary", 2 for CR LF, 9 for "part of a" and 5 for "
                ' line".
                Assert.True(WaitFor(Function(f) f.lblDiagText1.Text = "Bytes Received: 30"))
                ' The file holds the bytes exactly as received, partial line included.
                Assert.Equal("#RANGEB binary" & vbCrLf & "part of a line", IO.File.ReadAllText(file))

                Dim texts = Answer(Sub(f) Click(f.btnDiagLogStop), "OK")
                Assert.Equal("Diagnostic Log Complete. Please e-mail data file to tech support.", texts.Single)
                ' Stopping unlogs the port, restores the GGA output and brings back all five tabs.
                Assert.Equal("unlogall thisport", receiver.ReadCommand())
                Assert.Equal("log thisport gpggalong ontime 1", receiver.ReadCommand())
                Assert.Equal(5, Run(Function(f) f.TabControl1.TabPages.Count))
                Assert.True(Run(Function(f) f.btnDiagLogStart.Visible))
                Run(Sub(f) Click(f.btnSerialConnect))
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
