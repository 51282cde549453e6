''' <summary>
''' Drives the receiver's correction-source pages through the form and checks both what they show
''' and the exact commands their buttons send. Each test connects first, then goes from Home to
''' Receiver to Correction Sources and into one source's page, acting on the form passed as f
''' through Run, Click and Pick. Assertions compare what Sent returns for one action with a list of
''' plain command lines. They compare what Stream returns after ClearStream with lines prefixed
''' "pc&gt;rcvr: ". Answer is given the reply to use and returns the message texts shown, which is
''' how the refused inputs are checked.
''' </summary>
Public Class CorrectionTests

    ''' <summary>Opens Receiver Settings > Correction Sources, then follows the given link on it.</summary>
    Private Sub OpenCorrectionPage(link As String)
        ' Each call connects again before navigating, so K4 can reopen the Omni page inside
        ' InCulture and read labels produced under that culture.
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblReceiver)
                Click(f.ucReceiver.lblCorr)
                ' The link is looked up by control Name in ucReceiverCorr's own Controls, so it
                ' must be the exact name of a control placed directly on that page.
                Click(f.ucReceiverCorr.Controls(link))
            End Sub)
    End Sub

    <Fact>
    Public Sub K1_CorrectionSourcesLeadsToEachOfItsPages()
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblReceiver)
                Click(f.ucReceiver.lblCorr)
            End Sub)
        ' After the two clicks the Correction Sources page must be the one hosted in Panel1.
        Assert.True(Run(Function(f) f.Panel1.Controls.Contains(f.ucReceiverCorr)))
        ' The two arrays pair by position: Follow is given each link name in turn, and its results
        ' must equal the page names in the same order, so lblCell, the sixth, must reach
        ' ucReceiverCorrCell.
        Assert.Equal({"ucReceiverCorrGlide", "ucReceiverCorrSbas", "ucReceiverCorrOmni", "ucReceiverCorrTerra", "ucReceiverCorrRTK", "ucReceiverCorrCell"},
                     {"lblGlide", "lblSbas", "lblOmni", "lblTerra", "lblRTK", "lblCell"}.Select(Function(l) Follow(Function(f) f.ucReceiverCorr, l)))
    End Sub

    <Fact>
    Public Sub K5_TerraStarPageFillsFromItsThreeLogsAndUnlogsThemOnLeaving()
        OpenCorrectionPage("lblTerra")
        ' The labels are read straight after the page opens, so they must already hold the logged
        ' values; lbl8 and lbl9 are not checked, and the array's order matches the expected texts
        ' below.
        Dim labels = Run(Function(f) {f.ucReceiverCorrTerra.lbl1.Text, f.ucReceiverCorrTerra.lbl2.Text, f.ucReceiverCorrTerra.lbl3.Text,
                                      f.ucReceiverCorrTerra.lbl4.Text, f.ucReceiverCorrTerra.lbl5.Text, f.ucReceiverCorrTerra.lbl6.Text,
                                      f.ucReceiverCorrTerra.lbl7.Text, f.ucReceiverCorrTerra.lbl10.Text, f.ucReceiverCorrTerra.lbl11.Text})
        ' Each label joins a caption with the reported value: Signal Status adds a hex word in
        ' parentheses, and Lock Time keeps three decimals.
        Assert.Equal({"TerraStar Beam: 98W", "Frequency: 1539.9025 MHz at 1200 bps", "Signal Status: Tracking (00C2)",
                      "Lock Time: 61.920 seconds", "PAC: R142:1541:1081", "Access Status: ENABLE", "Sync State: LOCKED",
                      "Subscription: TERM", "Expiration: UNKNOWN"}, labels)
        ' Clearing first leaves only the traffic of the leaving click in Stream.
        ClearStream()
        Run(Sub(f) Click(f.ucReceiverCorrTerra.lblCorr))
        ' Leaving must unlog exactly these three logs, in this order, with nothing else sent.
        Assert.Equal({"pc>rcvr: unlog lbandtrackstata", "pc>rcvr: unlog terrastarstatusa", "pc>rcvr: unlog terrastarinfoa"}, Stream())
    End Sub

    <Fact>
    Public Sub K6_RtkPageListsTheSatellitesAndTheirCount()
        OpenCorrectionPage("lblRTK")
        ' The count label is compared as text and must agree with the fifteen lines read below.
        Assert.Equal("15", Run(Function(f) f.ucReceiverCorrRTK.lblSatsCount.Text))
        Dim sats = Run(Function(f) f.ucReceiverCorrRTK.tbRTKsats.Lines)
        Assert.Equal(15, sats.Length)
        ' The first and last lines fix the order: a GPS entry leads and the GLONASS entry with id
        ' 4+6 ends the list, each as system, id, status and an eight-digit hex word.
        Assert.Equal("GPS 7 GOOD 00000003", sats(0))
        Assert.Equal("GLONASS 4+6 GOOD 00000003", sats(14))
    End Sub

    <Fact>
    Public Sub K7_SocketStatusShowsEverySocket()
        OpenCorrectionPage("lblCell")
        Run(Sub(f) Click(f.ucReceiverCorrCell.lblCellSocket))
        Dim text = Run(Function(f) f.ucReceiverCorrCellSocket.tbInfo.Text)
        ' The text must open with the active-socket count and still list every socket: socket 1
        ' with its server and port, and socket 6 as closed.
        Assert.StartsWith("Number of active sockets: 1", text)
        Assert.Contains("Socket 1 is connected to server www.igs-ip.net:2101", text)
        Assert.Contains("Socket 6 is closed", text)
    End Sub


    <Fact>
    Public Sub K2_Gl1deEnableDisableAndAdvancedCombinations()
        OpenCorrectionPage("lblGlide")
        ' The basic Enable button sends two commands, the second choosing relative dynamic mode,
        ' while Disable sends only one.
        Assert.Equal({"pdpfilter enable", "pdpmode relative dynamic"}, Sent(Sub(f) Click(f.ucReceiverCorrGlide.btnEnable)))
        Assert.Equal({"pdpfilter disable"}, Sent(Sub(f) Click(f.ucReceiverCorrGlide.btnDisable)))

        ' The Advanced page is opened once and reused by every call of advanced below.
        Run(Sub(f) Click(f.ucReceiverCorrGlide.lblAdv))
        ' advanced picks index 1 (enable) in boxEnableDisable, then the given mode and dynamics
        ' indexes, and returns what Set sent. Mode 0 is normal and 1 is relative, while dynamics 0
        ' is auto, 1 is static and 2 is dynamic.
        Dim advanced = Function(mode As Integer, dynamics As Integer) Sent(Sub(f)
                                                                               Pick(f.ucReceiverCorrGlideAdv.boxEnableDisable, 1)
                                                                               Pick(f.ucReceiverCorrGlideAdv.boxMode, mode)
                                                                               Pick(f.ucReceiverCorrGlideAdv.boxDynamics, dynamics)
                                                                               Click(f.ucReceiverCorrGlideAdv.btnSet)
                                                                           End Sub)
        Assert.Equal({"pdpfilter enable", "pdpmode normal static"}, advanced(0, 1))
        Assert.Equal({"pdpfilter enable", "pdpmode normal auto"}, advanced(0, 0))
        Assert.Equal({"pdpfilter enable", "pdpmode relative dynamic"}, advanced(1, 2))
        Assert.Equal({"pdpfilter enable", "pdpmode relative auto"}, advanced(1, 0))
        ' With index 0 (disable) only the filter command goes out, and the mode and dynamics
        ' boxes, though still set, add nothing.
        Assert.Equal({"pdpfilter disable"}, Sent(Sub(f)
                                                    Pick(f.ucReceiverCorrGlideAdv.boxEnableDisable, 0)
                                                    Click(f.ucReceiverCorrGlideAdv.btnSet)
                                                End Sub))
    End Sub

    <Fact>
    Public Sub K3_EachSbasChoiceSendsItsCommand()
        OpenCorrectionPage("lblSbas")
        ' choose returns the one command a Set click sends, and .Single fails the test if a choice
        ' sends none or several.
        Dim choose = Function(system As Integer) Sent(Sub(f)
                                                          Pick(f.ucReceiverCorrSbas.boxSystemPRN, system)
                                                          Click(f.ucReceiverCorrSbas.btnSetSBAS)
                                                      End Sub).Single
        ' Indexes 0 to 5 of boxSystemPRN give auto, then two numbered waas entries, then waas,
        ' egnos and msas each with 0 as PRN, so index 3 yields "sbascontrol enable waas 0".
        Assert.Equal({"sbascontrol enable auto", "sbascontrol enable waas 133", "sbascontrol enable waas 135", "sbascontrol enable waas 0", "sbascontrol enable egnos 0", "sbascontrol enable msas 0"},
                     Enumerable.Range(0, 6).Select(choose).ToArray)
        ' Here boxEnableDisable index 1 means disable, the reverse of the Glide advanced box, and
        ' the chosen system is then left out of the command.
        Assert.Equal({"sbascontrol disable"}, Sent(Sub(f)
                                                      Pick(f.ucReceiverCorrSbas.boxEnableDisable, 1)
                                                      Click(f.ucReceiverCorrSbas.btnSetSBAS)
                                                  End Sub))
    End Sub

    <Fact>
    Public Sub K4_OmniStarStatusAndSettings()
        OpenCorrectionPage("lblOmni")
        ' The expiry is built as a week count plus seconds of week: 1538 weeks add 10766 days, and
        ' 259199 seconds add 2 days 23:59:59, one second short of three days.
        Dim vbsExpiry = New Date(1980, 1, 6).AddDays(1538 * 7).AddSeconds(259199)
        ' ToString uses the test's current culture, so the label must be formatted by that same
        ' culture.
        Dim vbs = vbsExpiry.ToString
        Assert.Equal({"Current Frequency: 1557.571 MHz", "OmniStar Serial Number: 118345", "OmniStar VBS: FIXEDTIME, Expires " & vbs},
                     Run(Function(f) {f.ucReceiverCorrOmni.lblFreq.Text, f.ucReceiverCorrOmni.lblOSN.Text, f.ucReceiverCorrOmni.lblVBS.Text}))
        ' Only the prefix of the HP line is checked, so its expiry text may vary.
        Assert.StartsWith("OmniStar HP: FIXEDTIME, Expires ", Run(Function(f) f.ucReceiverCorrOmni.lblXPHP.Text))

        Run(Sub(f) Click(f.ucReceiverCorrOmni.lblConfigure))
        ' With the boxes as the page opens them, the first Set sends IDLE.
        Assert.Equal({"ASSIGNLBAND IDLE"}, Sent(Sub(f) Click(f.ucReceiverCorrOmniSet.btnSet)))
        ' Mode index 1, frequency index 2 and baud index 0 produce this line.
        Assert.Equal({"ASSIGNLBAND OMNISTAR 1557855 300"}, Sent(Sub(f)
                                                                  Pick(f.ucReceiverCorrOmniSet.boxMode, 1)
                                                                  Pick(f.ucReceiverCorrOmniSet.boxFrequency, 2)
                                                                  Pick(f.ucReceiverCorrOmniSet.boxBaudRate, 0)
                                                                  Click(f.ucReceiverCorrOmniSet.btnSet)
                                                              End Sub))
        ' Mode 2 with frequency index 1 and baud index 4 gives 4800 bps; 1557571 is the 1557.571
        ' MHz of the status label written without its decimal point.
        Assert.Equal({"ASSIGNLBAND CDGPS 1557571 4800"}, Sent(Sub(f)
                                                                Pick(f.ucReceiverCorrOmniSet.boxMode, 2)
                                                                Pick(f.ucReceiverCorrOmniSet.boxFrequency, 1)
                                                                Pick(f.ucReceiverCorrOmniSet.boxBaudRate, 4)
                                                                Click(f.ucReceiverCorrOmniSet.btnSet)
                                                            End Sub))

        ' Under ar-SA the expiry must follow that culture's own date rules, so a fixed or
        ' invariant format would not match.
        Dim arabic = Globalization.CultureInfo.GetCultureInfo("ar-SA")
        InCulture(arabic.Name, Sub()
                                   ' The page is opened again inside InCulture so its labels are
                                   ' produced anew under that culture.
                                   OpenCorrectionPage("lblOmni")
                                   Assert.Equal("OmniStar VBS: FIXEDTIME, Expires " & vbsExpiry.ToString(arabic), Run(Function(f) f.ucReceiverCorrOmni.lblVBS.Text))
                               End Sub)
    End Sub

    <Fact>
    Public Sub K5_TerraStarSettings()
        OpenCorrectionPage("lblTerra")
        Run(Sub(f) Click(f.ucReceiverCorrTerra.lblConfigure))
        ' As on the Omni settings page, the first Set with untouched boxes sends IDLE, and mode
        ' index 1 sends AUTO.
        Assert.Equal({"ASSIGNLBANDBEAM IDLE"}, Sent(Sub(f) Click(f.ucReceiverCorrTerraSet.btnSet)))
        Assert.Equal({"ASSIGNLBANDBEAM AUTO"}, Sent(Sub(f)
                                                       Pick(f.ucReceiverCorrTerraSet.boxMode, 1)
                                                       Click(f.ucReceiverCorrTerraSet.btnSet)
                                                   End Sub))
    End Sub

    <Fact>
    Public Sub K7_ModemInfoAndStatusAndLeavingAStatusPageUnlogsIt()
        OpenCorrectionPage("lblCell")
        Run(Sub(f) Click(f.ucReceiverCorrCell.lblCellInfo))
        Dim info = Run(Function(f) f.ucReceiverCorrCellInfo.tbInfo.Text)
        ' The info lines are joined with CR LF and begin with model, software version and serial,
        ' in that order.
        Assert.StartsWith("Modem Model: Telit UC864-G" & vbCrLf & "Software Version: 08.01.127" & vbCrLf & "Serial #: 356265020679881", info)
        Assert.Contains("Access Point Name (APN): internet.com", info)

        Run(Sub(f)
                ' lblReceiverCell goes back to the cellular page, and the status page is opened
                ' from there.
                Click(f.ucReceiverCorrCellInfo.lblReceiverCell)
                Click(f.ucReceiverCorrCell.lblCellStatus)
            End Sub)
        Dim status = Run(Function(f) f.ucReceiverCorrCellStatus.tbInfo.Text)
        Assert.StartsWith("Modem Status: Enabled" & vbCrLf & "Network Status: Home" & vbCrLf & "IP Address: 10.179.229.39", status)
        ' These two status fields must sit on adjacent lines.
        Assert.Contains("Disconnects since startup: 5" & vbCrLf & "Modem Temperature: 54", status)
        ' Leaving a status page by lblReceiverCell sends exactly its own unlog, and the socket
        ' page below must do the same.
        Assert.Equal({"unlog cellstatusa"}, Sent(Sub(f) Click(f.ucReceiverCorrCellStatus.lblReceiverCell)))

        Run(Sub(f) Click(f.ucReceiverCorrCell.lblCellSocket))
        Assert.Equal({"unlog cellsocketstatusa"}, Sent(Sub(f) Click(f.ucReceiverCorrCellSocket.lblReceiverCell)))
    End Sub

    <Fact>
    Public Sub K7_CellularSettings()
        OpenCorrectionPage("lblCell")
        Run(Sub(f) Click(f.ucReceiverCorrCell.lblCellConfig))
        ' Clearing lets the empty-carrier case be checked to send nothing at all.
        ClearStream()
        ' An empty carrier is refused with one message, answered with OK.
        Assert.Equal("Carrier is required", Answer(Sub(f)
                                                       f.ucReceiverCorrCellSet.tbC1.Text = ""
                                                       Click(f.ucReceiverCorrCellSet.btnSetCDMA)
                                                   End Sub, "OK").Single)
        Assert.Empty(Stream())
        ' Carrier and the two numbers follow cellactivate, separated by single spaces and in field
        ' order.
        Assert.Equal({"cellactivate verizon 5551234 5559876"}, Sent(Sub(f)
                                                                      f.ucReceiverCorrCellSet.tbC1.Text = "verizon"
                                                                      f.ucReceiverCorrCellSet.tbC2.Text = "5551234"
                                                                      f.ucReceiverCorrCellSet.tbC3.Text = "5559876"
                                                                      Click(f.ucReceiverCorrCellSet.btnSetCDMA)
                                                                  End Sub))
        ' gprs chooses the setting in boxFunction and puts its value in tbG1: index 0 is apn, 1 is
        ' user and 2 is password, and .Single requires exactly one command.
        Dim gprs = Function(field As Integer, value As String) Sent(Sub(f)
                                                                        Pick(f.ucReceiverCorrCellSet.boxFunction, field)
                                                                        f.ucReceiverCorrCellSet.tbG1.Text = value
                                                                        Click(f.ucReceiverCorrCellSet.btnSetGPRS)
                                                                    End Sub).Single
        Assert.Equal("cellset apn internet.example", gprs(0, "internet.example"))
        Assert.Equal("cellset user rover", gprs(1, "rover"))
        Assert.Equal("cellset password secret", gprs(2, "secret"))
    End Sub

    <Fact>
    Public Sub K8_NtripStatusCasterStreamsMountAndUnmount()
        OpenCorrectionPage("lblCell")
        Run(Sub(f) Click(f.ucReceiverCorrCell.lblNTRIPStatus))
        Dim status = Run(Function(f) f.ucReceiverCorrCellNStatus.tbInfo.Text)
        ' The status text opens with mode, state, caster as address:port and mountpoint, joined by
        ' CR LF.
        Assert.StartsWith("NTRIP Mode: Client" & vbCrLf & "NTRIP Status: STREAMING" & vbCrLf & "Caster Address and Port: 165.206.203.10:10000" & vbCrLf & "Mountpoint: RTCMV3_MAX", status)
        Assert.Equal({"unlog ntripstatusa"}, Sent(Sub(f) Click(f.ucReceiverCorrCellNStatus.lblReceiverCell)))

        Run(Sub(f)
                Click(f.ucReceiverCorrCell.lblNTRIPConfig)
                Click(f.ucReceiverCorrCellNCfg.lblSetCaster)
            End Sub)
        ' A valid caster sends one ntripcaster line holding address and port.
        Assert.Equal({"ntripcaster 127.0.0.1 2101"}, Sent(Sub(f)
                                                            f.ucReceiverCorrCellNCaster.tbC1.Text = "127.0.0.1"
                                                            f.ucReceiverCorrCellNCaster.tbC2.Text = "2101"
                                                            Click(f.ucReceiverCorrCellNCaster.btnSet)
                                                        End Sub))
        ' The caster is also kept in the application settings as the two typed strings.
        Assert.Equal({"127.0.0.1", "2101"}, {My.Settings.SavedNTRIPCasterIP, My.Settings.SavedNTRIPCasterPort})

        Run(Sub(f)
                Click(f.ucReceiverCorrCellNCaster.lblReceiverCellNCfg)
                Click(f.ucReceiverCorrCellNCfg.lblSelectStream)
            End Sub)
        ' Row 0 of the streams grid is read as text: mountpoint, format and the Mount cell.
        Dim first = Run(Function(f) f.ucReceiverCorrCellNStreams.dgvStreams.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray)
        Assert.Equal({"wsrt0", "rtcm 3.0", "Mount"}, first)
        ' Clicking column 2 of row 0, the Mount cell, opens the mount page with that row's
        ' mountpoint filled in.
        Run(Sub(f) ClickCell(f.ucReceiverCorrCellNStreams.dgvStreams, 2, 0))
        Assert.Equal("wsrt0", Run(Function(f) f.ucReceiverCorrCellNMount.tbC1.Text))

        ' boxFormat index 1 gives CMR, and boxSendGGA index 1 gives 10 in the command.
        Assert.Equal({"ntripclient mount wsrt0 rover secret CMR 10"}, Sent(Sub(f)
                                                                             f.ucReceiverCorrCellNMount.tbC2.Text = "rover"
                                                                             f.ucReceiverCorrCellNMount.tbC3.Text = "secret"
                                                                             Pick(f.ucReceiverCorrCellNMount.boxFormat, 1)
                                                                             Pick(f.ucReceiverCorrCellNMount.boxSendGGA, 1)
                                                                             Click(f.ucReceiverCorrCellNMount.btnSet)
                                                                         End Sub))
        ' The settings keep the box indexes rather than the command words: format and GGA interval
        ' are saved as "1" although the command carried CMR and 10.
        Assert.Equal({"wsrt0", "rover", "secret", "1", "1"}, {My.Settings.SavedNTRIPMountPoint, My.Settings.SavedNTRIPUsername, My.Settings.SavedNTRIPPassword, My.Settings.SavedNTRIPFormat, My.Settings.SavedNTRIPGGAInterval})

        Run(Sub(f)
                Click(f.ucReceiverCorrCellNMount.lblReceiverCellNCfg)
                Click(f.ucReceiverCorrCellNCfg.lblUnmount)
            End Sub)
        ' Unmount sends the bare command, with no mountpoint.
        Assert.Equal({"ntripclient unmount"}, Sent(Sub(f) Click(f.ucReceiverCorrCellNUnmount.btnUnmount)))
    End Sub

    <Fact>
    Public Sub K8_CasterAndMountRefuseWhatTheyCheck()
        OpenCorrectionPage("lblCell")
        Run(Sub(f)
                Click(f.ucReceiverCorrCell.lblNTRIPConfig)
                Click(f.ucReceiverCorrCellNCfg.lblSetCaster)
            End Sub)
        ' Clearing here lets the last check see every line sent during the three refused attempts.
        ClearStream()
        ' 70000 is above 65535 and must be refused.
        Assert.Equal("The port number needs to be between 1 and 65535.", Answer(Sub(f)
                                                                                    f.ucReceiverCorrCellNCaster.tbC1.Text = "127.0.0.1"
                                                                                    f.ucReceiverCorrCellNCaster.tbC2.Text = "70000"
                                                                                    Click(f.ucReceiverCorrCellNCaster.btnSet)
                                                                                End Sub, "OK").Single)
        ' 99999999999 is beyond even Integer's largest value, 2147483647, and must still bring the
        ' same message; tbC1 keeps the address set in the previous call.
        Assert.Equal("The port number needs to be between 1 and 65535.", Answer(Sub(f)
                                                                                    f.ucReceiverCorrCellNCaster.tbC2.Text = "99999999999"
                                                                                    Click(f.ucReceiverCorrCellNCaster.btnSet)
                                                                                End Sub, "OK").Single)
        Run(Sub(f)
                Click(f.ucReceiverCorrCellNCaster.lblReceiverCellNCfg)
                Click(f.ucReceiverCorrCellNCfg.lblMount)
            End Sub)
        ' An empty username is refused even though a mountpoint is given.
        Assert.Equal("You need to specify a username.", Answer(Sub(f)
                                                                   f.ucReceiverCorrCellNMount.tbC1.Text = "wsrt0"
                                                                   f.ucReceiverCorrCellNMount.tbC2.Text = ""
                                                                   Click(f.ucReceiverCorrCellNMount.btnSet)
                                                               End Sub, "OK").Single)
        ' None of the refused attempts may have sent an ntripcaster or ntripclient line.
        Assert.DoesNotContain(Stream(), Function(l) l.StartsWith("pc>rcvr: ntrip"))
    End Sub
End Class
