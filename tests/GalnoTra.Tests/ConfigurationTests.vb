Public Class ConfigurationTests

    <Fact>
    Public Sub K1_CorrectionSourcesLeadsToEachOfItsPages()
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblReceiver)
                Click(f.ucReceiver.lblCorr)
            End Sub)
        Assert.True(Run(Function(f) f.Panel1.Controls.Contains(f.ucReceiverCorr)))
        Dim links As New Dictionary(Of String, String) From {
            {"lblGlide", "ucReceiverCorrGlide"}, {"lblSbas", "ucReceiverCorrSbas"}, {"lblOmni", "ucReceiverCorrOmni"},
            {"lblTerra", "ucReceiverCorrTerra"}, {"lblRTK", "ucReceiverCorrRTK"}, {"lblCell", "ucReceiverCorrCell"}}
        For Each link In links
            Dim shown = Run(Function(f)
                                f.GoToUC(f.ucReceiverCorr)
                                Click(f.ucReceiverCorr.Controls(link.Key))
                                Return f.Panel1.Controls(0).Name
                            End Function)
            Assert.Equal(link.Value, shown)
        Next
    End Sub

    <Fact>
    Public Sub P6_AutoConfigureListsScriptsAndRunSendsTheSelectedOneForThePort()
        ConnectSimulator()
        Run(Sub(f)
                f.SelectedReceiverPort = "COM2"
                f.GoToUC(f.ucPortsPort)
                Click(f.ucPortsPort.lblAutoConf)
            End Sub)
        Assert.True(Run(Function(f) f.ucPortsPortAuto.boxScripts.Items.Count) >= 3)
        Assert.StartsWith("UNLOGALL COM2" & vbLf & "LOG COM2 RTCM1004 ONTIME 1", Run(Function(f) f.ucPortsPortAuto.rtbScript.Text))

        Run(Sub(f) Pick(f.ucPortsPortAuto.boxScripts, "Send CMR+ corrections (base station)"))
        ClearStream()
        Run(Sub(f) Click(f.ucPortsPortAuto.btnRun))
        Assert.Equal({"pc>rcvr: UNLOGALL COM2", "pc>rcvr: LOG COM2 CMROBS ONTIME 1", "pc>rcvr: LOG COM2 CMRPLUS ONTIME 1", "pc>rcvr: INTERFACEMODE COM2 WELTEREX CMR OFF"}, Stream())
        Assert.True(Run(Function(f) f.ucPortsPortAuto.lblSent.Visible))
    End Sub

    Private Sub OpenCorrectionPage(link As String)
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblReceiver)
                Click(f.ucReceiver.lblCorr)
                Click(f.ucReceiverCorr.Controls(link))
            End Sub)
    End Sub

    <Fact>
    Public Sub K5_TerraStarPageFillsFromItsThreeLogsAndUnlogsThemOnLeaving()
        OpenCorrectionPage("lblTerra")
        Dim labels = Run(Function(f) {f.ucReceiverCorrTerra.lbl1.Text, f.ucReceiverCorrTerra.lbl2.Text, f.ucReceiverCorrTerra.lbl3.Text,
                                      f.ucReceiverCorrTerra.lbl4.Text, f.ucReceiverCorrTerra.lbl5.Text, f.ucReceiverCorrTerra.lbl6.Text,
                                      f.ucReceiverCorrTerra.lbl7.Text, f.ucReceiverCorrTerra.lbl10.Text, f.ucReceiverCorrTerra.lbl11.Text})
        Assert.Equal({"TerraStar Beam: 98W", "Frequency: 1539.9025 MHz at 1200 bps", "Signal Status: Tracking (00C2)",
                      "Lock Time: 61.920 seconds", "PAC: R142:1541:1081", "Access Status: ENABLE", "Sync State: LOCKED",
                      "Subscription: TERM", "Expiration: UNKNOWN"}, labels)
        ClearStream()
        Run(Sub(f) Click(f.ucReceiverCorrTerra.lblCorr))
        Assert.Equal({"pc>rcvr: unlog lbandtrackstata", "pc>rcvr: unlog terrastarstatusa", "pc>rcvr: unlog terrastarinfoa"}, Stream())
    End Sub

    <Fact>
    Public Sub K6_RtkPageListsTheSatellitesAndTheirCount()
        OpenCorrectionPage("lblRTK")
        Assert.Equal("15", Run(Function(f) f.ucReceiverCorrRTK.lblSatsCount.Text))
        Dim sats = Run(Function(f) f.ucReceiverCorrRTK.tbRTKsats.Lines)
        Assert.Equal(15, sats.Length)
        Assert.Equal("GPS 7 GOOD 00000003", sats(0))
        Assert.Equal("GLONASS 4+6 GOOD 00000003", sats(14))
    End Sub

    <Fact>
    Public Sub K7_SocketStatusShowsEverySocket()
        OpenCorrectionPage("lblCell")
        Run(Sub(f) Click(f.ucReceiverCorrCell.lblCellSocket))
        Dim text = Run(Function(f) f.ucReceiverCorrCellSocket.tbInfo.Text)
        Assert.StartsWith("Number of active sockets: 1", text)
        Assert.Contains("Socket 1 is connected to server www.igs-ip.net:2101", text)
        Assert.Contains("Socket 6 is closed", text)
    End Sub

    <Fact>
    Public Sub P7_StopLoggingFromPortsSendsUnlogall()
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblPorts)
                Click(f.ucPorts.lblUnlogall)
            End Sub)
        ClearStream()
        Run(Sub(f) Click(f.ucPortsUnlogall.btnUnlogall))
        Assert.Equal({"pc>rcvr: unlogall"}, Stream())
    End Sub
End Class
