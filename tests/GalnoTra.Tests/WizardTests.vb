' Tests that drive the Wizard tab's base station pages on the one shared Form1 through the Ui
' helpers. Each test connects to the built-in Simulator, or in Network mode to a TestReceiver,
' then clicks through the pages. It checks the commands each step sends, read from the data stream
' box or by the receiver, and the labels each page then shows. Receiver output is either fed
' straight into CallBackSerialtoUIThread or written by the TestReceiver. Because every test shares
' the same form, tests that change the serial speed restore 115,200 bps in a Finally block.
Imports System.IO

Public Class WizardTests

    ''' <summary>Opens the Wizard tab's base station wizard and presses the path given.</summary>
    Private Sub OpenBaseWizard(path As String, Optional host As String = Nothing)
        ' Both connect helpers press Disconnect first, so the wizard always starts from a fresh
        ' connection.
        If host Is Nothing Then ConnectSimulator() Else ConnectNetwork(host)
        Run(Sub(f)
                f.TabControl1.SelectedTab = f.tabWizard
                Click(f.ucWizHome.btnBaseStationWizard)
                ' The path button is looked up by its Name among ucWizBase's direct child
                ' controls.
                Click(f.ucWizBase.Controls(path))
            End Sub)
    End Sub

    <Fact>
    Public Sub W1_WizardHomeLeadsToTheBaseStationChoiceAndItsThreePaths()
        ConnectSimulator()
        ' Connecting alone leaves the wizard home page in Panel2.
        Assert.True(Run(Function(f) f.Panel2.Controls.Contains(f.ucWizHome)))
        Dim paths As New Dictionary(Of String, String) From {
            {"btnSelfSurvey", "ucWizBSelf1"}, {"btnOPUSSurvey", "ucWizBOPUS1"}, {"btnEnterCoords", "ucWizBMan1"}}
        For Each path In paths
            Dim shown = Run(Function(f)
                                ' Each pass goes back to the home page first, so every path is
                                ' tried from the same starting point.
                                f.GoToUCWizard(f.ucWizHome)
                                Click(f.ucWizHome.btnBaseStationWizard)
                                Click(f.ucWizBase.Controls(path.Key))
                                ' The first control in Panel2 is the page now shown.
                                Return f.Panel2.Controls(0).Name
                            End Function)
            Assert.Equal(path.Value, shown)
        Next
    End Sub

    <Fact>
    Public Sub W2_SelfSurveyRunsToCompletionAndSavesTheCoordinates()
        OpenBaseWizard("btnSelfSurvey")
        Assert.Equal({"unlogall thisport", "movingbasestation disable", "fix none", "posave on 0.16", "log thisport gpggalong ontime 1", "log thisport aveposa ontime 1"},
                     Sent(Sub(f)
                              ' The survey time is picked by its index in the box, not by its
                              ' text.
                              Pick(f.ucWizBSelf1.boxSurveyTime, 1)
                              Click(f.ucWizBSelf1.btnStartSurvey)
                          End Sub))
        Assert.Equal({"Surveying. Please Wait...", "Fix Type: No Differential Correction"}, Run(Function(f) {f.ucWizBSelf2.lblStatus.Text, f.ucWizBSelf2.lblFixType.Text}))

        ' Fed as if the receiver had sent it. After the semicolon the fields are 51.0447,
        ' -114.0719, 1048.2, 0.9, 0.8, 1.5, INPROGRESS, 12, 12. The label expects the status, 12
        ' s, 12 samples and +/- 1.5 m.
        Run(Sub(f) f.CallBackSerialtoUIThread("#AVEPOSA,COM1,0,60.0,FINESTEERING,2200,300000.000,02000000,fb10,16809;51.0447,-114.0719,1048.2,0.9,0.8,1.5,INPROGRESS,12,12*8d2f1a3b" & vbCrLf))
        Assert.Equal("Averaging Status: INPROGRESS" & vbCrLf & "Time Elapsed: 12 s" & vbCrLf & "Number of Samples: 12" & vbCrLf & "Estimated Z StdDev: +/- 1.5 m",
                     Run(Function(f) f.ucWizBSelf2.lblAvePos.Text))

        ' A GGA line with fix quality 7 ends the survey, and the only command the program then
        ' sends is unlog aveposa.
        Assert.Equal({"unlog aveposa"}, Sent(Sub(f) f.CallBackSerialtoUIThread("$GPGGA,180432.00,5102.6820000,N,11404.3140000,W,7,12,0.8,1048.200,M,-17.00,M,,*5E" & vbCrLf)))
        ' 5102.682 minutes is 51 + 2.682/60 = 51.0447, the same as the averaged latitude. The
        ' elevation keeps the GGA altitude's three decimals and its unit.
        Assert.Equal({"Surveying Complete.", "Fix Type: Manual Input Mode", "Latitude: 51.0447", "Longitude: -114.0719", "Elevation: 1048.200 M"},
                     Run(Function(f) {f.ucWizBSelf2.lblStatus.Text, f.ucWizBSelf2.lblFixType.Text, f.ucWizBSelf2.lblLatitude.Text, f.ucWizBSelf2.lblLongitude.Text, f.ucWizBSelf2.lblElevation.Text}))
        ' Once the survey completes, DoingSelfSurvey is cleared and the save button is shown.
        Assert.True(Run(Function(f) f.ucWizBSelf2.btnSaveCoords.Visible AndAlso Not f.DoingSelfSurvey))

        Assert.Equal({"posave off", "unlog aveposa", "saveconfig"}, Sent(Sub(f) Click(f.ucWizBSelf2.btnSaveCoords)))
        Assert.Equal({"Latitude: 51.0447", "Longitude: -114.0719", "Elevation: 1048.200 M"},
                     Run(Function(f) {f.ucWizBSelf3.lblLatitude.Text, f.ucWizBSelf3.lblLongitude.Text, f.ucWizBSelf3.lblElevation.Text}))
    End Sub

    <Fact>
    Public Sub W3_OpusSurveyIsRefusedBelow38400()
        ' The speed is changed while disconnected, so the following Simulator connection uses
        ' 19,200 bps.
        Run(Sub(f)
                Disconnect(f)
                Pick(f.boxSerialPortSpeed, "19,200 bps")
            End Sub)
        Try
            OpenBaseWizard("btnOPUSSurvey")
            ClearStream()
            ' The stream was cleared just before, so the empty stream afterwards shows the refusal
            ' sent nothing.
            Assert.Equal("You need to be connected at 38,400 bps or faster for OPUS data capture.", Answer(Sub(f) Click(f.ucWizBOPUS1.btnStartSurvey), "OK").Single)
            Assert.Empty(Stream())
        Finally
            ' Restores the speed for the tests that follow on the shared form.
            Run(Sub(f) Pick(f.boxSerialPortSpeed, "115,200 bps"))
        End Try
    End Sub

    <Fact>
    Public Sub W3_OpusSurveyOverNetworkLogsTheReceivedBytesToAFileUntilStopped()
        ' A unique file name keeps separate runs from writing to the same file.
        Dim file = Path.Combine(Path.GetTempPath(), "galnotra-opus-" & Guid.NewGuid.ToString("N") & ".txt")
        Using receiver As New TestReceiver
            Try
                ' The serial speed is not the Network link's, so a slow one must not refuse it.
                Run(Sub(f)
                        Disconnect(f)
                        Pick(f.boxSerialPortSpeed, "19,200 bps")
                    End Sub)
                OpenBaseWizard("btnOPUSSurvey", receiver.Host)
                ' Discards every command sent while connecting, up to and including the version
                ' request.
                receiver.WaitFor("log versiona once")
                ' "Save|path" types the full path into the save dialog's name box before pressing
                ' Save.
                Answer(Sub(f) Click(f.ucWizBOPUS1.btnStartSurvey), "Save|" & file)
                ' Exactly nine commands are read, in the order the program must send them.
                Assert.Equal({"movingbasestation disable", "fix none", "UNLOGALL THISPORT", "LOG THISPORT RANGEA ONTIME 10", "LOG THISPORT BESTPOSA ONTIME 60",
                              "LOG THISPORT IONUTCA ONTIME 10", "LOG THISPORT RAWEPHEMA ONTIME 10", "LOG THISPORT GLORAWEPHEMA ONTIME 10", "LOG THISPORT VERSIONA ONTIME 600"},
                             Enumerable.Range(0, 9).Select(Function(i) receiver.ReadCommand()).ToArray)
                Assert.True(Run(Function(f) f.Panel2.Controls.Contains(f.ucWizBOPUS2)))

                ' The line is 33 characters plus CR LF, which is the 35 bytes the diagnostics
                ' label must count.
                receiver.Send("#RANGEA,COM1,0,60.0;12,1*0a0b0c0d" & vbCrLf)
                Assert.True(WaitFor(Function(f) f.ucWizBOPUS2.lblDiagText1.Text = "Bytes Received: 35"))
                ' The file holds the bytes exactly as they were received, line ending included.
                Assert.Equal("#RANGEA,COM1,0,60.0;12,1*0a0b0c0d" & vbCrLf, IO.File.ReadAllText(file))

                Run(Sub(f) Click(f.ucWizBOPUS2.btnStopSurvey))
                ' Stopping the survey sends these two commands, in this order.
                Assert.Equal({"unlogall thisport", "log thisport gpggalong ontime 1"}, {receiver.ReadCommand(), receiver.ReadCommand()})
                Assert.True(Run(Function(f) f.Panel2.Controls.Contains(f.ucWizBOPUS3) AndAlso Not f.TimerDiag.Enabled))
            Finally
                Run(Sub(f)
                        ' The timer is stopped even if the test failed mid-survey, so it does not
                        ' keep running into the next test.
                        f.TimerDiag.Enabled = False
                        Disconnect(f)
                        Pick(f.boxSerialPortSpeed, "115,200 bps")
                    End Sub)
                IO.File.Delete(file)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub W4_KnownCoordinatesAreFixedAndSaved()
        OpenBaseWizard("btnEnterCoords")
        ' The fix position command carries the typed values unchanged: 51.5, -114.25 and 1048.
        Assert.Equal({"movingbasestation disable", "fix none", "posave off", "fix position 51.5 -114.25 1048", "saveconfig", "log comconfiga once"},
                     Sent(Sub(f)
                              f.ucWizBMan1.tbLat.Text = "51.5"
                              f.ucWizBMan1.tbLon.Text = "-114.25"
                              f.ucWizBMan1.tbAlt.Text = "1048"
                              Click(f.ucWizBMan1.btnSaveCoords)
                          End Sub))
        ' A successful save moves the wizard on to the first port page.
        Assert.True(Run(Function(f) f.Panel2.Controls.Contains(f.ucWizBPort1)))

        ' Typed with the decimal comma of the user's culture, sent with points.
        InCulture("de-DE", Sub() Assert.Contains("fix position 51.5 -114.25 1048", Sent(Sub(f)
                                                                                            ' The earlier save left the entry page, so the test
                                                                                            ' returns to it. Under de-DE the commas typed here
                                                                                            ' must be read as decimal separators and sent as
                                                                                            ' points.
                                                                                            f.GoToUCWizard(f.ucWizBMan1)
                                                                                            f.ucWizBMan1.tbLat.Text = "51,5"
                                                                                            f.ucWizBMan1.tbLon.Text = "-114,25"
                                                                                            f.ucWizBMan1.tbAlt.Text = "1048"
                                                                                            Click(f.ucWizBMan1.btnSaveCoords)
                                                                                        End Sub)))
    End Sub

    <Fact>
    Public Sub W4_EachCoordinateOutOfRangeIsRefused()
        OpenBaseWizard("btnEnterCoords")
        ' Returns the text of the single dialog raised by one attempt to save.
        Dim refused = Function(lat As String, lon As String, alt As String)
                          Return Answer(Sub(f)
                                            f.ucWizBMan1.tbLat.Text = lat
                                            f.ucWizBMan1.tbLon.Text = lon
                                            f.ucWizBMan1.tbAlt.Text = alt
                                            Click(f.ucWizBMan1.btnSaveCoords)
                                        End Sub, "OK").Single
                      End Function
        ' Cleared once, so the final Assert.Empty covers all five refusals.
        ClearStream()
        ' -90.5 is just below the latitude range; the next cases step just past the longitude
        ' limit and both altitude limits.
        Assert.Equal("Latitude needs to be between -90 and 90", refused("-90.5", "0", "0"))
        Assert.Equal("Longitude needs to be between -180 and 180", refused("0", "180.5", "0"))
        Assert.Equal("Altitude needs to be between -1000 and 10000 Meters", refused("0", "0", "-1001"))
        Assert.Equal("Altitude needs to be between -1000 and 10000 Meters", refused("0", "0", "10001"))
        ' A non-numeric latitude is refused with its own message.
        Assert.Equal("The Latitude you entered isn't numeric.", refused("north", "0", "0"))
        Assert.Empty(Stream())
    End Sub

    ''' <summary>Goes through the port pages of the wizard and returns the commands sent.</summary>
    Private Function ConfigurePort(port As String, baud As String, format As String, glonass As Boolean) As String()
        ' All three port pages are filled in one Run. Only the last Next is captured by Sent, so
        ' just that click's commands are compared.
        Run(Sub(f)
                f.GoToUCWizard(f.ucWizBPort1)
                Pick(f.ucWizBPort1.boxPorts, port)
                Click(f.ucWizBPort1.btnNext)
                Pick(f.ucWizBPort2.boxBuadRate, baud)
                Click(f.ucWizBPort2.btnNext)
                Pick(f.ucWizBPort3.boxDataFormat, format)
                f.ucWizBPort3.cbUseGlonass.Checked = glonass
            End Sub)
        Return Sent(Sub(f) Click(f.ucWizBPort3.btnNext))
    End Function

    <Fact>
    Public Sub W5_BasePortConfigurationSendsTheSequenceForEachFormat()
        ConnectSimulator()
        Run(Sub(f) f.TabControl1.SelectedTab = f.tabWizard)
        ' Without GLONASS, RTCM v3 logs 1004, 1006 and 1019. The COM command sets the chosen port
        ' and baud.
        Assert.Equal({"COM COM2 38400 N 8 1 N OFF ON", "UNLOGALL COM2", "LOG COM2 RTCM1004 ONTIME 1", "LOG COM2 RTCM1006 ONTIME 10", "LOG COM2 RTCM1019 ONTIME 120", "INTERFACEMODE COM2 WELTEREX RTCMV3 OFF", "saveconfig"},
                     ConfigurePort("COM2", "38400", "RTCM v3", False))
        Assert.Equal({"COM2", "38400", "RTCM v3"}, Run(Function(f) {f.ucWizBPort4.lblPort.Text, f.ucWizBPort4.lblBaud.Text, f.ucWizBPort4.lblFormat.Text}))
        Assert.StartsWith("The port now sends", Run(Function(f) f.ucWizBPort4.rtbNotes.Text))

        ' With GLONASS on, the list gains 1012, 1033 and 1020, each placed beside its GPS
        ' counterpart's interval.
        Assert.Equal({"COM COM3 9600 N 8 1 N OFF ON", "UNLOGALL COM3", "LOG COM3 RTCM1004 ONTIME 1", "LOG COM3 RTCM1012 ONTIME 1", "LOG COM3 RTCM1006 ONTIME 10", "LOG COM3 RTCM1033 ONTIME 10", "LOG COM3 RTCM1019 ONTIME 120", "LOG COM3 RTCM1020 ONTIME 120", "INTERFACEMODE COM3 WELTEREX RTCMV3 OFF", "saveconfig"},
                     ConfigurePort("COM3", "9600", "RTCM v3", True))
        Assert.Equal({"COM AUX 19200 N 8 1 N OFF ON", "UNLOGALL AUX", "LOG AUX CMROBS ONTIME 1", "LOG AUX CMRPLUS ONTIME 1", "INTERFACEMODE AUX WELTEREX CMR OFF", "saveconfig"},
                     ConfigurePort("AUX", "19200", "CMR+", False))
        ' Skip(2) passes over the COM and UNLOGALL commands. With GLONASS on, CMRGLOOBS sits
        ' between CMROBS and CMRPLUS.
        Assert.Equal({"LOG AUX CMROBS ONTIME 1", "LOG AUX CMRGLOOBS ONTIME 1", "LOG AUX CMRPLUS ONTIME 1"},
                     ConfigurePort("AUX", "19200", "CMR+", True).Skip(2).Take(3))
    End Sub

    <Fact>
    Public Sub W5_TheConnectedPortAtAnotherBaudIsRefused()
        ConnectSimulator()
        Run(Sub(f)
                f.TabControl1.SelectedTab = f.tabWizard
                f.GoToUCWizard(f.ucWizBPort1)
                ' COM1 is taken as the port the program is connected on, and 9600 as a baud rate
                ' other than the connection's.
                Pick(f.ucWizBPort1.boxPorts, "COM1")
                Click(f.ucWizBPort1.btnNext)
                Pick(f.ucWizBPort2.boxBuadRate, "9600")
            End Sub)
        Assert.StartsWith("Error: You have selected the port you are currently connected to, but you have selected a different baud rate",
                          Answer(Sub(f) Click(f.ucWizBPort2.btnNext), "OK").Single)
        ' The refusal keeps the wizard on the baud rate page.
        Assert.True(Run(Function(f) f.Panel2.Controls.Contains(f.ucWizBPort2)))
    End Sub
End Class
