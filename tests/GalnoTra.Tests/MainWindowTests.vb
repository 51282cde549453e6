''' <summary>
''' Checks the main window end to end: start-up texts, connecting to and leaving the simulator,
''' choosing a serial port, speed or network mode, the two-way data stream with its pause and
''' hundred-line trim, and the Position Status page filled from GGA and RMC sentences. Each step
''' runs inside Run, which hands a lambda the window and returns what it reads, so assertions sit
''' between actions. Tests begin with ConnectSimulator or Disconnect and undo list edits in Finally,
''' because they act on window state that later tests read again.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub C1_StartShowsBannerPortsAndSavedSpeed()
        ' Only the last two entries are fixed; the ones before them depend on the serial ports the
        ' machine reports, so the count varies.
        Dim items = Run(Function(f) f.boxSerialPort.Items.Cast(Of String).ToList)
        Assert.Equal({"Network", "Simulator"}, items.Skip(items.Count - 2))
        ' The assertions read StartState index 0 as the start-up banner, 1 as the saved speed and
        ' 2 as the saved host and port.
        Assert.StartsWith("Configuration Utility for WelteRex GNSS Receivers, Version ", StartState(0))
        Assert.Equal("57,600 bps", StartState(1))
        Assert.Equal("127.0.0.1:3001", StartState(2))
    End Sub

    <Fact>
    Public Sub C2_SimulatorConnectShowsIdentityAndTabsAndDisconnectRemovesThem()
        ConnectSimulator()
        Dim log = Run(Function(f) f.rtbEvents.Text)
        Assert.Contains("Connected to port COM1 on the receiver", log)
        Assert.Contains("Hardware Version: ""simulation""", log)
        Assert.Contains("Receiver Serial # ""BFN12390236""", log)
        Assert.Contains("Firmware Version: ""OEM060210RN0000""", log)
        ' The feature set line is matched only up to its opening parenthesis, so whatever follows
        ' it may change.
        Assert.Contains("Feature Set: D2LB0G11R (", log)
        Assert.Equal("Simulation", Run(Function(f) f.lblReceiverModel.Text))
        Assert.True(Run(Function(f) f.pbReceiver.Visible))
        Assert.Equal({"Event Log", "Position Status", "Configuration", "Diagnostics", "Wizard"},
                     Run(Function(f) f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray))
        Assert.True(Run(Function(f) f.Panel1.Controls.Contains(f.ucHome)))

        ' Clicking the connect button while connected disconnects: only the Event Log tab remains
        ' and the button reads Connect again.
        Run(Sub(f) Click(f.btnSerialConnect))
        Assert.Equal(1, Run(Function(f) f.TabControl1.TabPages.Count))
        Assert.Equal("Connect", Run(Function(f) f.btnSerialConnect.Text))
    End Sub

    <Fact>
    Public Sub C9_ScanButtonShowsInNetworkModeOnly()
        Run(Sub(f)
                Disconnect(f)
                ' Network mode shows the host box and the scan button; switching to Simulator
                ' hides the scan button again.
                Pick(f.boxSerialPort, "Network")
            End Sub)
        Assert.True(Run(Function(f) f.btnNetworkScan.Visible AndAlso f.tbHost.Visible))
        Run(Sub(f) Pick(f.boxSerialPort, "Simulator"))
        Assert.False(Run(Function(f) f.btnNetworkScan.Visible))
    End Sub

    <Fact>
    Public Sub C4_ChoosingACommPortEntrySelectsItsNumberAndShowsTheResetOption()
        Run(Sub(f)
                Disconnect(f)
                ' An entry with a description after the port name is inserted so its number
                ' parsing can be checked: "COM7 (USB Serial)" must give SerialPort 7.
                f.boxSerialPort.Items.Insert(0, "COM7 (USB Serial)")
                Pick(f.boxSerialPort, "COM7 (USB Serial)")
            End Sub)
        Try
            Assert.Equal(7, Run(Function(f) f.SerialPort))
            Assert.True(Run(Function(f) f.cbSendHardwareBreak.Visible AndAlso f.boxSerialPortSpeed.Visible AndAlso Not f.tbHost.Visible))

            ' Checking the hardware break box brings up the warning tab and selects it; clearing
            ' the box takes the tab away and leaves SendHardwareBreak False.
            Run(Sub(f) f.cbSendHardwareBreak.Checked = True)
            Assert.True(Run(Function(f) f.TabControl1.SelectedTab Is f.tabWarning))
            Run(Sub(f) f.cbSendHardwareBreak.Checked = False)
            Assert.False(Run(Function(f) f.TabControl1.TabPages.Contains(f.tabWarning)))
            Assert.False(Run(Function(f) f.SendHardwareBreak))
        Finally
            ' The inserted entry is removed even when an assertion fails, so later tests see the
            ' port list unchanged.
            Run(Sub(f) f.boxSerialPort.Items.Remove("COM7 (USB Serial)"))
        End Try
    End Sub

    <Fact>
    Public Sub C4_TheSpeedListAndTheSpeedInUseAgree()
        Run(Sub(f)
                Disconnect(f)
                Pick(f.boxSerialPortSpeed, "38,400 bps")
            End Sub)
        ' The display text "38,400 bps" maps to the number 38400 with the thousands separator
        ' dropped.
        Assert.Equal(38400, Run(Function(f) f.SerialPortSpeed))
        Run(Sub(f) Pick(f.boxSerialPortSpeed, "460,800 bps"))
        Assert.Equal(460800, Run(Function(f) f.SerialPortSpeed))
        Run(Sub(f)
                ' Going the other way, a speed set in code appears only after
                ' UpdateDisplayPortSpeed, formatted with a separator: 14400 shows as "14,400 bps".
                f.SerialPortSpeed = 14400
                f.UpdateDisplayPortSpeed()
            End Sub)
        Assert.Equal("14,400 bps", Run(Function(f) f.boxSerialPortSpeed.Text))
        ' Leaves the speed at 115,200 for the tests that follow.
        Run(Sub(f) Pick(f.boxSerialPortSpeed, "115,200 bps"))
    End Sub

    <Fact>
    Public Sub C6_DataStreamShowsBothDirectionsAndPausesAndKeepsTheLastHundredLines()
        ConnectSimulator()
        ' Each stream line is prefixed by its direction; right after connecting, the version
        ' request and its reply are the first two.
        Assert.Equal("pc>rcvr: log versiona once", Stream()(0))
        Assert.StartsWith("rcvr>pc: #VERSIONA,COM1,", Stream()(1))

        Run(Sub(f)
                Click(f.btnPauseDataStream)
                Click(f.ucHome.btnSaveConfig)
            End Sub)
        ' While paused the button reads Continue and the command clicked meanwhile is not added,
        ' so the count stays at 2.
        Assert.Equal("Continue", Run(Function(f) f.btnPauseDataStream.Text))
        Assert.Equal(2, Stream().Length)
        Run(Sub(f)
                Click(f.btnPauseDataStream)
                Click(f.ucHome.btnSaveConfig)
            End Sub)
        ' After resuming, only the newly clicked command follows the first two lines.
        Assert.Equal({"pc>rcvr: saveconfig"}, Stream().Skip(2))

        ' 2 + 1 + 209 entries: the 201st rebuilds the box from entries 101 to 200.
        Run(Sub(f)
                For i = 1 To 209
                    Click(f.ucHome.btnSaveConfig)
                Next
            End Sub)
        Dim lines = Stream()
        ' 212 entries in all: after the rebuild the box keeps 100, and entries 201 to 212 add 12,
        ' giving 112; both VERSIONA lines were among the dropped entries, so every kept line is a
        ' saveconfig.
        Assert.Equal(112, lines.Length)
        Assert.All(lines, Sub(l) Assert.Equal("pc>rcvr: saveconfig", l))
    End Sub

    <Fact>
    Public Sub C7_PositionStatusFillsFromGgaAndRmc()
        ConnectSimulator()
        Run(Sub(f)
                f.TabControl1.SelectedTab = f.tabStatus
                Click(f.btnGGAon)
                Click(f.btnRMCon)
            End Sub)
        ' The coordinates are decimal degrees from NMEA's degrees-and-minutes form, e.g. 4807.038
        ' gives 48 + 7.038/60 = 48.1173 and 01131.000 gives 11 + 31/60 = 11.5166666666667;
        ' Chr(176) is the degree sign.
        Assert.Equal({"48.1173", "11.5166666666667", "No Differential Correction", "8", "0.9", "545.4 M", "41.5 Km/Hr", "84.4" & Chr(176) & " (E)"},
                     Run(Function(f) {f.lblStatLatitude.Text, f.lblStatLongitude.Text, f.lblStatGPSType.Text, f.lblStatSatCount.Text,
                                      f.lblStatHDOP.Text, f.lblStatAltitude.Text, f.lblStatSpeed.Text, f.lblStatHeading.Text}))
        ' While GGA data arrives the values are visible and only the Off button is enabled.
        Assert.True(Run(Function(f) f.lblStatLatitude.Visible AndAlso f.btnGGAoff.Enabled AndAlso Not f.btnGGAon.Enabled))
    End Sub

    <Fact>
    Public Sub C7_FixQualityAndSatelliteChangesAreLoggedAndCorrectionsShown()
        ConnectSimulator()
        Run(Sub(f)
                Click(f.btnGGAon)
                ' Feeds a GGA sentence straight into the receive path as if the receiver sent it:
                ' fix quality 4, 10 satellites, and correction age 1.5 with station 0042 in the
                ' last two fields.
                f.CallBackSerialtoUIThread("$GPGGA,123520,4807.038,N,01131.000,E,4,10,0.7,545.4,M,46.9,M,1.5,0042*47" & vbCrLf)
            End Sub)
        Dim log = Run(Function(f) f.rtbEvents.Text)
        ' Changes are logged against the previous sentence's values, here quality 1 and 8
        ' satellites.
        Assert.Contains("GPS Fix Quality Increased from 1 to 4 (RTK (Real Time Kinematic))", log)
        Assert.Contains("Number of Satellites tracked Increased from 8 to 10", log)
        Assert.Equal({"1.5 seconds", "0042"}, Run(Function(f) {f.lblStatCorrAge.Text, f.lblStatCorrStationID.Text}))

        Run(Sub(f) f.CallBackSerialtoUIThread("$GPGGA,123521,4807.038,N,01131.000,E,5,09,0.7,545.4,M,46.9,M,1.5,0042*47" & vbCrLf))
        log = Run(Function(f) f.rtbEvents.Text)
        ' Quality 4 to 5 is logged as Degraded even though the number rises, while 10 to 9
        ' satellites is a decrease.
        Assert.Contains("GPS Fix Quality Degraded from 4 to 5 (Float RTK)", log)
        Assert.Contains("Number of Satellites tracked Decreased from 10 to 9", log)

        ' A sentence without its checksum is not taken.
        Run(Sub(f) f.CallBackSerialtoUIThread("$GPGGA,123522,4807.038,N,01131.000,E,2,05,0.7,545.4,M,46.9,M,1.5,0042" & vbCrLf))
        ' The label still shows the previous quality, so the sentence carrying quality 2 was
        ' dropped.
        Assert.Equal("Float RTK", Run(Function(f) f.lblStatGPSType.Text))
    End Sub

    <Fact>
    Public Sub C7_ValuesHideAfterFiveSecondsWithoutData()
        ConnectSimulator()
        Run(Sub(f)
                f.TabControl1.SelectedTab = f.tabStatus
                Click(f.btnGGAon)
            End Sub)
        Assert.True(Run(Function(f) f.lblStatLatitude.Visible))
        ' The limit of 8 given to WaitFor leaves margin over the five seconds after which the
        ' values are hidden.
        Assert.True(WaitFor(Function(f) Not f.lblStatLatitude.Visible, 8))
        ' Once data stops, the no-GGA notice shows and the On button is enabled again so output
        ' can be restarted.
        Assert.True(Run(Function(f) f.lblNoGGA.Visible AndAlso f.btnGGAon.Enabled AndAlso Not f.btnGGAoff.Enabled))
    End Sub
End Class
