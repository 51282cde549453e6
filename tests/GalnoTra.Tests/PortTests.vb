''' <summary>
''' Exercises the Port Settings pages against the simulator: listing port links, showing settings
''' and statistics for one port, and the commands sent by the serial settings, interface mode,
''' output message, auto-configure and stop-logging pages. Each test connects, opens a page by
''' clicking through links or by setting SelectedReceiverPort and calling GoToUC, then compares what
''' Sent or Stream records with the expected command text. Replies such as PORTSTATSA and LOGLISTA
''' are pushed in through CallBackSerialtoUIThread to fill the pages. Changes aimed at COM1, the
''' port the connection uses, are guarded by confirmations that SentAnswering answers in order.
''' </summary>
Public Class PortTests

    <Fact>
    Public Sub P6_AutoConfigureListsScriptsAndRunSendsTheSelectedOneForThePort()
        ConnectSimulator()
        Run(Sub(f)
                ' The page reads its port from SelectedReceiverPort, so it is set before GoToUC
                ' opens the page.
                f.SelectedReceiverPort = "COM2"
                f.GoToUC(f.ucPortsPort)
                Click(f.ucPortsPort.lblAutoConf)
            End Sub)
        ' At least three scripts are listed; the first is shown with COM2 put in place of the port
        ' and its lines separated by LF.
        Assert.True(Run(Function(f) f.ucPortsPortAuto.boxScripts.Items.Count) >= 3)
        Assert.StartsWith("UNLOGALL COM2" & vbLf & "LOG COM2 RTCM1004 ONTIME 1", Run(Function(f) f.ucPortsPortAuto.rtbScript.Text))

        Run(Sub(f) Pick(f.ucPortsPortAuto.boxScripts, "Send CMR+ corrections (base station)"))
        ' Clearing the stream first leaves only the lines Run sends.
        ClearStream()
        Run(Sub(f) Click(f.ucPortsPortAuto.btnRun))
        ' Each script line goes out as a separate command, in script order.
        Assert.Equal({"pc>rcvr: UNLOGALL COM2", "pc>rcvr: LOG COM2 CMROBS ONTIME 1", "pc>rcvr: LOG COM2 CMRPLUS ONTIME 1", "pc>rcvr: INTERFACEMODE COM2 WELTEREX CMR OFF"}, Stream())
        Assert.True(Run(Function(f) f.ucPortsPortAuto.lblSent.Visible))
    End Sub

    <Fact>
    Public Sub P7_StopLoggingFromPortsSendsUnlogall()
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblPorts)
                Click(f.ucPorts.lblUnlogall)
            End Sub)
        ClearStream()
        ' Stop Logging sends a plain unlogall that names no port.
        Run(Sub(f) Click(f.ucPortsUnlogall.btnUnlogall))
        Assert.Equal({"pc>rcvr: unlogall"}, Stream())
    End Sub

    ''' <summary>Opens Port Settings from Home and then the port given.</summary>
    Private Sub OpenPort(port As String)
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblPorts)
                ' First throws if no link has the given text, so the port must be one the receiver
                ' lists.
                Dim link = {f.ucPorts.lblPort1, f.ucPorts.lblPort2, f.ucPorts.lblPort3, f.ucPorts.lblPort4, f.ucPorts.lblPort5, f.ucPorts.lblPort6}.First(Function(l) l.Text = port)
                Click(link)
            End Sub)
    End Sub

    <Fact>
    Public Sub P1_PortLinksFromTheReceiverAndTheVirtualPortsOfAnOem6()
        ConnectSimulator()
        Run(Sub(f) Click(f.ucHome.lblPorts))
        Dim links = Function() Run(Function(f) {f.ucPorts.lblPort1, f.ucPorts.lblPort2, f.ucPorts.lblPort3, f.ucPorts.lblPort4, f.ucPorts.lblPort5, f.ucPorts.lblPort6}.Where(Function(l) l.Visible).Select(Function(l) l.Text).ToArray)
        ' The simulator's receiver offers four serial ports.
        Assert.Equal({"COM1", "COM2", "COM3", "AUX"}, links())

        Run(Sub(f)
                ' A VERSIONA reply naming an OEM628 adds the virtual ports ICOM1 and ICOM2; the
                ' page is reopened so its links are rebuilt.
                f.CallBackSerialtoUIThread("#VERSIONA,COM1,0,81.0,UNKNOWN,0,8317.767,004c4020,3681,10985;1,GPSCARD,""D2LB0G11R"",""BFN12390236"",""OEM628-1.00"",""OEM060210RN0000"",""OEM060200RB0000"",""2012/Sep/13"",""13:46:16""*2d4bebc7" & vbCrLf)
                f.GoToUC(f.ucHome)
                Click(f.ucHome.lblPorts)
            End Sub)
        Assert.Equal({"COM1", "COM2", "COM3", "AUX", "ICOM1", "ICOM2"}, links())
        Run(Sub(f) Click(f.ucPorts.lblPort3))
        ' Following a link sets both the selected port and the page title.
        Assert.Equal({"COM3", "COM3"}, Run(Function(f) {f.SelectedReceiverPort, f.ucPortsPort.lblPortsPort.Text}))
    End Sub

    <Fact>
    Public Sub P2_PortSettingsModeAndStatistics()
        OpenPort("COM3")
        Assert.Equal({"(115200, 8, N, 1, CTS/RTS Handshaking, Break Disabled)", "(WELTEREX, WELTEREX)"},
                     Run(Function(f) {f.ucPortsPort.lblCurrentBaudRate.Text, f.ucPortsPort.lblCurrentMode.Text}))
        ' Statistics stay hidden until a PORTSTATSA reply arrives.
        Assert.False(Run(Function(f) f.ucPortsPort.lblStatTXBytes.Visible))
        ' Two records of ten fields each: port, RX bytes, TX bytes, accepted RX, dropped,
        ' interrupts, breaks, parity, frame and overrun errors; only the COM3 record matches the
        ' open page.
        Run(Sub(f) f.CallBackSerialtoUIThread("#PORTSTATSA,COM1,0,54.0,FINESTEERING,1613,155383.068,00480000,a872,5683;2,COM1,10,20,30,0,1,0,0,0,0,COM3,4096,512,4000,96,77,1,2,3,4*a1b2c3d4" & vbCrLf))
        ' RX 4096 comes before TX 512 in the record, while the page lists TX first.
        Assert.Equal({"Total TX Bytes = 512", "Total RX Bytes = 4096", "Accepted RX Bytes = 4000", "Dropped Bytes = 96", "Interrupts = 77", "Breaks = 1", "Parity Errors = 2", "Frame Errors = 3", "Hardware Overruns = 4"},
                     Run(Function(f) {f.ucPortsPort.lblStatTXBytes.Text, f.ucPortsPort.lblStatRXBytes.Text, f.ucPortsPort.lblStatAccRXBytes.Text, f.ucPortsPort.lblStatDroppedBytes.Text,
                                      f.ucPortsPort.lblStatInterrupts.Text, f.ucPortsPort.lblStatBreaks.Text, f.ucPortsPort.lblStatParityErrors.Text, f.ucPortsPort.lblStatFrameErrors.Text, f.ucPortsPort.lblStatOverruns.Text}))
        Assert.True(Run(Function(f) f.ucPortsPort.lblStatTXBytes.Visible AndAlso f.ucPortsPort.btnRefreshStats.Visible))

        ClearStream()
        Run(Sub(f)
                f.SelectedReceiverPort = "ICOM1"
                f.GoToUC(f.ucPortsPort)
            End Sub)
        ' A virtual port has no serial settings, so the baud rate rows are hidden and no
        ' statistics request goes out.
        Assert.False(Run(Function(f) f.ucPortsPort.lblBaudRate.Visible OrElse f.ucPortsPort.lblCurrentBaudRate.Visible))
        Assert.Empty(Stream())
    End Sub

    <Fact>
    Public Sub P3_SerialSettingsForThePortAndTheWarningForTheConnectedOne()
        OpenPort("COM2")
        Run(Sub(f) Click(f.ucPortsPort.lblBaudRate))
        ' Defaults give the SERIALCONFIG form: 9600, no parity, 8 data bits, 1 stop bit, no
        ' handshake, break on.
        Assert.Equal({"SERIALCONFIG COM2 9600 N 8 1 N ON"}, Sent(Sub(f) Click(f.ucPortsPortBR.btnSet)))
        ' Receiver type index 1 switches to the COM command with a different field order; parity
        ' index 1 gives E, data bits 0 gives 7, stop bits 1 gives 2, handshake 2 gives CTS and
        ' break 1 gives OFF.
        Assert.Equal({"COM COM2 38400 E 7 2 CTS OFF OFF"}, Sent(Sub(f)
                                                                  Pick(f.ucPortsPortBR.boxBaudRate, "38400")
                                                                  Pick(f.ucPortsPortBR.boxParity, 1)
                                                                  Pick(f.ucPortsPortBR.boxDataBits, 0)
                                                                  Pick(f.ucPortsPortBR.boxStopBits, 1)
                                                                  Pick(f.ucPortsPortBR.boxHandshake, 2)
                                                                  Pick(f.ucPortsPortBR.boxReceiverType, 1)
                                                                  Pick(f.ucPortsPortBR.boxBreak, 1)
                                                                  Click(f.ucPortsPortBR.btnSet)
                                                              End Sub))

        Run(Sub(f)
                Click(f.ucPortsPortBR.lblPorts)
                Click(f.ucPorts.lblPort1)
                Click(f.ucPortsPort.lblBaudRate)
            End Sub)
        ' Changing COM1, the connection's own port, asks first: Cancel sends nothing and OK sends
        ' the command.
        Assert.Empty(SentAnswering(Sub(f) Click(f.ucPortsPortBR.btnSet), "Cancel"))
        Assert.Equal({"SERIALCONFIG COM1 115200 N 8 1 N ON"}, SentAnswering(Sub(f) Click(f.ucPortsPortBR.btnSet), "OK"))
    End Sub

    <Fact>
    Public Sub P4_InterfaceModesAndTheirWarningsForTheConnectedPort()
        OpenPort("COM2")
        Run(Sub(f) Click(f.ucPortsPort.lblInterfaceMode))
        ' Defaults send WELTEREX for both receive and transmit.
        Assert.Equal({"INTERFACEMODE COM2 WELTEREX WELTEREX"}, Sent(Sub(f) Click(f.ucPortsPortIM.btnSet)))
        ' RX index 2 is RTCMV3 and TX index 0 is NONE.
        Assert.Equal({"INTERFACEMODE COM2 RTCMV3 NONE"}, Sent(Sub(f)
                                                                Pick(f.ucPortsPortIM.boxRX, 2)
                                                                Pick(f.ucPortsPortIM.boxTX, 0)
                                                                Click(f.ucPortsPortIM.btnSet)
                                                            End Sub))

        Run(Sub(f)
                Click(f.ucPortsPortIM.lblPorts)
                Click(f.ucPorts.lblPort1)
                Click(f.ucPortsPort.lblInterfaceMode)
                Pick(f.ucPortsPortIM.boxRX, 4)
                Pick(f.ucPortsPortIM.boxTX, 3)
            End Sub)
        ' For COM1 two confirmations must both be OK, and Cancel at either sends nothing; RX index
        ' 4 is CMR and TX index 3 is RTCM.
        Assert.Empty(SentAnswering(Sub(f) Click(f.ucPortsPortIM.btnSet), "Cancel"))
        Assert.Empty(SentAnswering(Sub(f) Click(f.ucPortsPortIM.btnSet), "OK", "Cancel"))
        Assert.Equal({"INTERFACEMODE COM1 CMR RTCM"}, SentAnswering(Sub(f) Click(f.ucPortsPortIM.btnSet), "OK", "OK"))
    End Sub

    <Fact>
    Public Sub P5_OutputMessagesListRemoveAndAdd()
        OpenPort("COM2")
        Run(Sub(f)
                Click(f.ucPortsPort.lblLogs)
                ' Five logs are listed, yet the COM1 VERSIONA entry and the COM2 RXSTATUSEVENTA
                ' entry do not appear in the grid.
                f.CallBackSerialtoUIThread("#LOGLISTA,COM1,0,41.5,FINESTEERING,1613,235241.829,00000000,c00c,5683;5,COM2,GPGGALONG,ONTIME,1.000000,0.000000,NOHOLD,COM2,BESTPOSA,ONTIME,5.000000,0.000000,NOHOLD,COM1,VERSIONA,ONCE,0.000000,0.000000,NOHOLD,COM2,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,COM2,RTCM1004,ONTIME,0.200000,0.000000,NOHOLD*8f0160a7" & vbCrLf)
            End Sub)
        ' 1.0 shows as 1 Hz and 5.0 as 5 Seconds, while 0.2 shows as a rate of 1/0.2 = 5 Hz.
        Assert.Equal({"GPGGALONG ONTIME 1 Hz", "BESTPOSA ONTIME 5 Seconds", "RTCM1004 ONTIME 5 Hz"},
                     Run(Function(f) f.ucPortsPortLogs.dgvLogs.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value).ToArray))
        ' Clicking column 3 of row 1, the BESTPOSA row, unlogs it and asks for the log list again
        ' to refresh the grid.
        Assert.Equal({"unlog COM2 BESTPOSA", "log loglista once"}, Sent(Sub(f) ClickCell(f.ucPortsPortLogs.dgvLogs, 3, 1)))
        Assert.Equal({"unlogall COM2", "log loglista once"}, Sent(Sub(f) Click(f.ucPortsPortLogs.btnRemoveAll)))

        Run(Sub(f) Click(f.ucPortsPortLogs.lblAddLog))
        ' Picks category, type and trigger, skips the interval box when given -1, and returns the
        ' single command sent.
        Dim add = Function(category As Integer, type As String, trigger As Integer, interval As Integer)
                      Return Sent(Sub(f)
                                      Pick(f.ucPortsPortLogsAdd.boxCategory, category)
                                      Pick(f.ucPortsPortLogsAdd.boxType, type)
                                      Pick(f.ucPortsPortLogsAdd.boxTrigger, trigger)
                                      If interval >= 0 Then Pick(f.ucPortsPortLogsAdd.boxInterval, interval)
                                      Click(f.ucPortsPortLogsAdd.btnAdd)
                                  End Sub).Single
                  End Function
        ' Type GPGGA is sent as GPGGALONG, and interval index 7 gives 1.
        Assert.Equal("LOG COM2 GPGGALONG ONTIME 1", add(0, "GPGGA", 0, 7))
        ' Interval indexes 4 and 13 give 0.2 and 120.
        Assert.Equal("LOG COM2 RTCM1004 ONTIME 0.2", add(1, "RTCM1004", 0, 4))
        Assert.Equal("LOG COM2 CMROBS ONTIME 120", add(3, "CMROBS", 0, 13))
        ' Triggers 1, 2 and 3 are ONCE, ONNEW and ONCHANGED, sent without an interval.
        Assert.Equal("LOG COM2 GPRMC ONCE", add(0, "GPRMC", 1, -1))
        Assert.Equal("LOG COM2 RTCAOBS ONNEW", add(4, "RTCAOBS", 2, -1))
        Assert.Equal("LOG COM2 RTCM1819 ONCHANGED", add(2, "RTCM1819", 3, -1))
    End Sub
End Class
