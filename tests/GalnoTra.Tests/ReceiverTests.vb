''' <summary>
''' Exercises the Receiver Settings pages against the simulator: the status summary, reboot and
''' factory reset with their confirmations, base station functions, SteadyLine and UAL limits,
''' Ethernet and virtual port settings, GGA quality, undulation, dual-antenna alignment, base
''' station ID and software models. Each test connects, opens a page through links found by control
''' name or through GoToUC, sets boxes by index or text, and compares the commands Sent or
''' SentAnswering returns. Invalid input is checked by the message Answer returns together with an
''' empty command list. The expected strings tie each box index to the value it yields, so
''' reordering a list changes what is sent.
''' </summary>
Public Class ReceiverTests

    ''' <summary>Opens Receiver Settings from Home, then follows the given link on it.</summary>
    Private Sub OpenReceiverPage(Optional link As String = Nothing)
        ConnectSimulator()
        Run(Sub(f)
                Click(f.ucHome.lblReceiver)
                ' Controls(link) finds the link by its control name; with no name the test stays
                ' on the main Receiver page.
                If link IsNot Nothing Then Click(f.ucReceiver.Controls(link))
            End Sub)
    End Sub

    ''' <summary>Opens Receiver Settings > Advanced, then follows the given link on it.</summary>
    Private Sub OpenAdvancedPage(link As String)
        OpenReceiverPage("lblAdvanced")
        Run(Sub(f) Click(f.ucReceiverAdvanced.Controls(link)))
    End Sub

    <Fact>
    Public Sub R1_StatusSummaryOneHertzAndReboot()
        OpenReceiverPage()
        Dim status = Run(Function(f) f.ucReceiver.lblStatus.Text)
        ' The summary is already filled when the page opens with the simulator connected.
        Assert.Contains("Solution: SOL_COMPUTED", status)
        Assert.Contains("CPU Load: 64.5%", status)
        Assert.Contains("Sats Tracked / Used: 17 / 13", status)

        ' Refresh at 1 Hz turns BESTPOSA on once a second, and leaving through Home turns it off
        ' again.
        Assert.Equal({"log bestposa ontime 1"}, Sent(Sub(f) Click(f.ucReceiver.btnRefresh1Hz)))
        Assert.Equal({"unlog bestposa"}, Sent(Sub(f) Click(f.ucReceiver.lblHome)))

        Run(Sub(f) Click(f.ucHome.lblReceiver))
        ' Cancel at the first question sends nothing; the reset goes out only after two OK
        ' answers.
        Assert.Empty(SentAnswering(Sub(f) Click(f.ucReceiver.lblReboot), "Cancel"))
        Assert.Equal({"reset"}, SentAnswering(Sub(f) Click(f.ucReceiver.lblReboot), "OK", "OK"))
    End Sub

    <Fact>
    Public Sub R2_EachFunctionSendsItsCommands()
        OpenReceiverPage("lblBase")
        ' Takes function, action and survey indexes, with -1 leaving a box untouched, and returns
        ' every command sent.
        Dim setAs = Function(fn As Integer, action As Integer, survey As Integer)
                        Return Sent(Sub(f)
                                        Pick(f.ucReceiverBase.boxFunction, fn)
                                        If action >= 0 Then Pick(f.ucReceiverBase.boxAction, action)
                                        If survey >= 0 Then Pick(f.ucReceiverBase.boxSurvey, survey)
                                        Click(f.ucReceiverBase.btnSet)
                                    End Sub)
                    End Function
        ' Functions 0 and 1 turn averaging off first and then set moving base off or on; functions
        ' 2 and 3 disable moving base first.
        Assert.Equal({"posave off", "fix none", "movingbasestation disable"}, setAs(0, -1, -1))
        Assert.Equal({"posave off", "fix none", "movingbasestation enable"}, setAs(1, -1, -1))
        ' Function 2 averages for 0.01; with function 3 and action 1, survey index 2 gives 48 and
        ' index 3 gives 96.
        Assert.Equal({"movingbasestation disable", "fix none", "posave on 0.01"}, setAs(2, -1, -1))
        Assert.Equal({"movingbasestation disable", "fix none", "posave on 48"}, setAs(3, 1, 2))
        Assert.Equal({"movingbasestation disable", "fix none", "posave on 96"}, setAs(3, 1, 3))
        ' Action 2 only turns averaging off.
        Assert.Equal({"posave off"}, setAs(3, 2, -1))
        Run(Sub(f)
                f.ucReceiverBase.tbLat.Text = "51.5"
                f.ucReceiverBase.tbLon.Text = "-114.25"
                f.ucReceiverBase.tbAlt.Text = "1048"
            End Sub)
        ' Action 0 fixes the typed latitude, longitude and height.
        Assert.Equal({"fix position 51.5 -114.25 1048"}, setAs(3, 0, -1))
        Assert.True(Run(Function(f) f.ucReceiverBase.lblSent.Visible))
        Run(Sub(f)
                f.ucReceiverBase.tbLat.Text = "51,5"
                f.ucReceiverBase.tbLon.Text = "-114,25"
            End Sub)
        ' Under a German culture the comma entries are read as decimals and sent with points, so
        ' the command does not depend on the machine's culture.
        InCulture("de-DE", Sub() Assert.Equal({"fix position 51.5 -114.25 1048"}, setAs(3, 0, -1)))
    End Sub

    <Fact>
    Public Sub R2_ALatitudeOutOfRangeIsRefused()
        OpenReceiverPage("lblBase")
        ClearStream()
        Dim texts = Answer(Sub(f)
                               Pick(f.ucReceiverBase.boxFunction, 3)
                               Pick(f.ucReceiverBase.boxAction, 0)
                               f.ucReceiverBase.tbLat.Text = "91"
                               f.ucReceiverBase.tbLon.Text = "10"
                               f.ucReceiverBase.tbAlt.Text = "100"
                               Click(f.ucReceiverBase.btnSet)
                           End Sub, "OK")
        ' 91 is refused before anything is sent, and the Sent notice stays hidden.
        Assert.Equal("Latitude needs to be between -90 and 90", texts.Single)
        Assert.Empty(Stream())
        Assert.False(Run(Function(f) f.ucReceiverBase.lblSent.Visible))
    End Sub

    <Fact>
    Public Sub R3_SteadyLineModesAndUalThresholds()
        OpenReceiverPage("lblSteadyLine")
        Dim setMode = Function(mode As Integer) Sent(Sub(f)
                                                         Pick(f.ucReceiverSteadyline.boxSteadyLineMode, mode)
                                                         Click(f.ucReceiverSteadyline.btnSet)
                                                     End Sub)
        ' Mode 0 also disables UAL control; modes 1 to 4 send only their SteadyLine keyword.
        Assert.Equal({"STEADYLINE DISABLE", "UALCONTROL DISABLE"}, setMode(0))
        Assert.Equal({"STEADYLINE TRANSITION"}, setMode(1))
        Assert.Equal({"STEADYLINE PREFER_ACCURACY"}, setMode(2))
        Assert.Equal({"STEADYLINE MAINTAIN"}, setMode(3))
        Assert.Equal({"STEADYLINE RESET"}, setMode(4))
        ' Mode 5 is UAL and adds UALCONTROL with the picked limits: operational index 2 gives 0.20
        ' and warning index 3 gives 1.00.
        Assert.Equal({"STEADYLINE UAL", "UALCONTROL ENABLE 0.20 1.00"}, Sent(Sub(f)
                                                                               Pick(f.ucReceiverSteadyline.boxSteadyLineMode, 5)
                                                                               Pick(f.ucReceiverSteadyline.boxOper, 2)
                                                                               Pick(f.ucReceiverSteadyline.boxWarn, 3)
                                                                               Click(f.ucReceiverSteadyline.btnSet)
                                                                           End Sub))
        ' Operational index 3 with warning index 0 leaves the warning limit not larger than the
        ' operational one, which is refused.
        Dim texts = Answer(Sub(f)
                               Pick(f.ucReceiverSteadyline.boxOper, 3)
                               Pick(f.ucReceiverSteadyline.boxWarn, 0)
                               Click(f.ucReceiverSteadyline.btnSet)
                           End Sub, "OK")
        Assert.Equal("Error: UAL Warning limit has to be larger than the Operational limit.", texts.Single)
    End Sub

    <Fact>
    Public Sub R4_FactoryResetOnlyAfterBothConfirmations()
        OpenReceiverPage("lblAdvanced")
        ' freset goes out only after three OK answers; Cancel at the second stops it.
        Assert.Empty(SentAnswering(Sub(f) Click(f.ucReceiverAdvanced.lblFReset), "OK", "Cancel"))
        Assert.Equal({"freset"}, SentAnswering(Sub(f) Click(f.ucReceiverAdvanced.lblFReset), "OK", "OK", "OK"))
    End Sub

    <Fact>
    Public Sub R5_EthernetStatusAndSettings()
        OpenAdvancedPage("lblEth")
        ' Ethernet status is filled as soon as the page opens.
        Assert.Equal({"MAC: 00-21-66-00-05-a2", "Status: 100 full", "IP Address: 10.4.44.131", "Subnet Mask: 255.255.255.0", "Default Gateway: 10.4.44.1", "DNS: 198.161.72.85"},
                     Run(Function(f) {f.ucReceiverAdvancedEth.lblMAC.Text, f.ucReceiverAdvancedEth.lblStatus.Text, f.ucReceiverAdvancedEth.lblIP.Text,
                                      f.ucReceiverAdvancedEth.lblSM.Text, f.ucReceiverAdvancedEth.lblGW.Text, f.ucReceiverAdvancedEth.lblDNS.Text}))

        Run(Sub(f) Click(f.ucReceiverAdvancedEth.lblSetInt))
        ' The expected ethconfig text ends with a space after the last field, so exact comparisons
        ' must include it; defaults are all auto.
        Assert.Equal({"ethconfig etha auto auto auto auto "}, Sent(Sub(f) Click(f.ucReceiverAdvancedEthInt.btnSet)))
        ' Speed index 2 gives 100, duplex 2 full, crossover 2 mdix and power 1 powerdown.
        Assert.Equal({"ethconfig etha 100 full mdix powerdown "}, Sent(Sub(f)
                                                                           Pick(f.ucReceiverAdvancedEthInt.boxSpeed, 2)
                                                                           Pick(f.ucReceiverAdvancedEthInt.boxDuplex, 2)
                                                                           Pick(f.ucReceiverAdvancedEthInt.boxCrossover, 2)
                                                                           Pick(f.ucReceiverAdvancedEthInt.boxPower, 1)
                                                                           Click(f.ucReceiverAdvancedEthInt.btnSet)
                                                                       End Sub))

        Run(Sub(f)
                Click(f.ucReceiverAdvancedEthInt.lblReceiverAdvancedEth)
                Click(f.ucReceiverAdvancedEth.lblSetIP)
            End Sub)
        ' Mode 0 sends dhcp; mode 1 sends static followed by address, mask and gateway.
        Assert.Equal({"ipconfig etha dhcp"}, Sent(Sub(f) Click(f.ucReceiverAdvancedEthIP.btnSet)))
        Assert.Equal({"ipconfig etha static 192.0.2.10 255.255.255.0 192.0.2.1"}, Sent(Sub(f)
                                                                                          Pick(f.ucReceiverAdvancedEthIP.boxMode, 1)
                                                                                          f.ucReceiverAdvancedEthIP.tbIP.Text = "192.0.2.10"
                                                                                          f.ucReceiverAdvancedEthIP.tbSM.Text = "255.255.255.0"
                                                                                          f.ucReceiverAdvancedEthIP.tbGW.Text = "192.0.2.1"
                                                                                          Click(f.ucReceiverAdvancedEthIP.btnSet)
                                                                                      End Sub))

        Run(Sub(f)
                Click(f.ucReceiverAdvancedEthIP.lblReceiverAdvancedEth)
                Click(f.ucReceiverAdvancedEth.lblSetDNS)
            End Sub)
        ' DNS mode 0 sends dnsconfig 0; mode 1 adds the typed server.
        Assert.Equal({"dnsconfig 0"}, Sent(Sub(f) Click(f.ucReceiverAdvancedEthDNS.btnSet)))
        Assert.Equal({"dnsconfig 1 192.0.2.53"}, Sent(Sub(f)
                                                          Pick(f.ucReceiverAdvancedEthDNS.boxMode, 1)
                                                          f.ucReceiverAdvancedEthDNS.tbDNS1.Text = "192.0.2.53"
                                                          Click(f.ucReceiverAdvancedEthDNS.btnSet)
                                                      End Sub))
    End Sub

    <Fact>
    Public Sub R6_VirtualComPortsListAndChange()
        OpenAdvancedPage("lblEth")
        Run(Sub(f) Click(f.ucReceiverAdvancedEth.lblSetVCP))
        ' One row per virtual port, holding name, protocol and endpoint.
        Assert.Equal({"ICOM1 TCP :3001", "ICOM2 TCP :3002", "ICOM3 TCP :3003"},
                     Run(Function(f) f.ucReceiverAdvancedEthVCP.dgvLogs.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value).ToArray))

        ' Column 3 of row 1 opens the edit page for ICOM2 filled with its current values.
        Run(Sub(f) ClickCell(f.ucReceiverAdvancedEthVCP.dgvLogs, 3, 1))
        Assert.Equal({"ICOM2", "TCP", ":3002"}, Run(Function(f) {f.ucReceiverAdvancedEthVCP2.lblVCPx2.Text, f.ucReceiverAdvancedEthVCP2.boxProtocol.Text, f.ucReceiverAdvancedEthVCP2.tbEndpoint.Text}))
        ' The protocol goes out in lower case and the port name as listed.
        Assert.Equal({"icomconfig ICOM2 tcp :3002"}, Sent(Sub(f) Click(f.ucReceiverAdvancedEthVCP2.btnSet)))
        Assert.Equal({"icomconfig ICOM2 udp 127.0.0.1:4000"}, Sent(Sub(f)
                                                                       Pick(f.ucReceiverAdvancedEthVCP2.boxProtocol, 2)
                                                                       f.ucReceiverAdvancedEthVCP2.tbEndpoint.Text = "127.0.0.1:4000"
                                                                       Click(f.ucReceiverAdvancedEthVCP2.btnSet)
                                                                   End Sub))
        ' Protocol index 0 disables the port and sends no endpoint.
        Assert.Equal({"icomconfig ICOM2 disable"}, Sent(Sub(f)
                                                            Pick(f.ucReceiverAdvancedEthVCP2.boxProtocol, 0)
                                                            Click(f.ucReceiverAdvancedEthVCP2.btnSet)
                                                        End Sub))
        ' An endpoint of just "3002", without the colon, is refused with a message and nothing is
        ' sent.
        Assert.Empty(SentAnswering(Sub(f)
                                       Pick(f.ucReceiverAdvancedEthVCP2.boxProtocol, 1)
                                       f.ucReceiverAdvancedEthVCP2.tbEndpoint.Text = "3002"
                                       Click(f.ucReceiverAdvancedEthVCP2.btnSet)
                                   End Sub, "OK"))
    End Sub

    <Fact>
    Public Sub R7_R9_R10_R11_SettingsPagesSendTheirCommands()
        OpenAdvancedPage("lblGGAQuality")
        ' The pair count 1 leads the command, and the "(RTK)" note on the list entry is dropped
        ' from the signal name.
        Assert.Equal({"GGAQUALITY 1 NARROW_INT 4"}, Sent(Sub(f)
                                                            Pick(f.ucReceiverAdvancedGGA.boxSignal, "NARROW_INT (RTK)")
                                                            Pick(f.ucReceiverAdvancedGGA.boxNumber, "4")
                                                            Click(f.ucReceiverAdvancedGGA.btnSet)
                                                        End Sub))

        Run(Sub(f) f.GoToUC(f.ucReceiverAdvancedUnd))
        Dim undulation = Function(i As Integer) Sent(Sub(f)
                                                         Pick(f.ucReceiverAdvancedUnd.boxNumber, i)
                                                         Click(f.ucReceiverAdvancedUnd.btnSet)
                                                     End Sub).Single
        ' Index 2, the user option, sends 0 as its value.
        Assert.Equal({"UNDULATION EGM96", "UNDULATION OSU89B", "UNDULATION USER 0"}, {undulation(0), undulation(1), undulation(2)})

        Run(Sub(f) f.GoToUC(f.ucReceiverAdvancedDualAnt))
        ' Defaults enable alignment at 1 and 1; observation index 3 gives 5 and position index 5
        ' gives 20.
        Assert.Equal({"DUALANTENNAALIGN ENABLE 1 1"}, Sent(Sub(f) Click(f.ucReceiverAdvancedDualAnt.btnSet)))
        Assert.Equal({"DUALANTENNAALIGN ENABLE 5 20"}, Sent(Sub(f)
                                                               Pick(f.ucReceiverAdvancedDualAnt.boxObsRate, 3)
                                                               Pick(f.ucReceiverAdvancedDualAnt.boxPosRate, 5)
                                                               Click(f.ucReceiverAdvancedDualAnt.btnSet)
                                                           End Sub))
        Assert.Equal({"DUALANTENNAALIGN DISABLE"}, Sent(Sub(f)
                                                           ' Enabled index 1 disables alignment and sends no
                                                           ' rates.
                                                           Pick(f.ucReceiverAdvancedDualAnt.boxEnabled, 1)
                                                           Click(f.ucReceiverAdvancedDualAnt.btnSet)
                                                       End Sub))

        Run(Sub(f) f.GoToUC(f.ucReceiverAdvancedBaseID))
        Dim baseId = Function(format As Integer, id As String) Sent(Sub(f)
                                                                        Pick(f.ucReceiverAdvancedBaseID.boxFormat, format)
                                                                        f.ucReceiverAdvancedBaseID.textStationID.Text = id
                                                                        Click(f.ucReceiverAdvancedBaseID.btnSet)
                                                                    End Sub).Single
        Assert.Equal("DGPSTXID RTCMV3 42", baseId(0, "42"))
        Assert.Equal("DGPSTXID RTCM 7", baseId(1, "7"))
        Assert.Equal("DGPSTXID RTCA 7", baseId(2, "7"))
        ' An empty ID is sent as 0.
        Assert.Equal("DGPSTXID CMR 0", baseId(3, ""))
        ' Format 4 sends auto and ANY and leaves out the typed ID.
        Assert.Equal("DGPSTXID auto ANY", baseId(4, "7"))
    End Sub

    <Fact>
    Public Sub R8_ModelsListMarksTheActiveOneAndActivatesAfterConfirmation()
        OpenAdvancedPage("lblSoftwareModels")
        ' Two models in the reply: D2LB0G11R with no expiry, given as 0,0,0, and L12GYZ expiring
        ' 2013,03,22.
        Run(Sub(f) f.CallBackSerialtoUIThread("#VALIDMODELSA,COM1,0,63.5,UNKNOWN,0,125.051,004c0000,342f,7009;2,""D2LB0G11R"",0,0,0,""L12GYZ"",2013,03,22*22912eef" & vbCrLf))
        Dim rows = Run(Function(f) f.ucReceiverAdvancedModels.dgvModels.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(2).Value).ToArray)
        ' The two rows from this reply follow the two already shown, so the grid appends; 0,0,0
        ' shows as Never, the date as 2013-03-22, and D2LB0G11R, the feature set from the connect
        ' log, is marked Currently Active.
        Assert.Equal({"L12LGRVA|Never|Activate", "L12GYZ|2013-03-22|Activate", "D2LB0G11R|Never|Currently Active", "L12GYZ|2013-03-22|Activate"}, rows)

        ' Clicking the active model's cell raises no question and sends nothing.
        Assert.Empty(SentAnswering(Sub(f) ClickCell(f.ucReceiverAdvancedModels.dgvModels, 2, 2)))
        Assert.Empty(SentAnswering(Sub(f) ClickCell(f.ucReceiverAdvancedModels.dgvModels, 2, 1), "Cancel"))
        ' Another model is activated only after OK, with the model command.
        Assert.Equal({"model L12GYZ"}, SentAnswering(Sub(f) ClickCell(f.ucReceiverAdvancedModels.dgvModels, 2, 1), "OK"))
    End Sub
End Class
