' Turns text responses from a receiver into on-screen state. Each Parse method takes one response
' line, drops everything from its last '*' onward, splits the rest on commas, and writes the
' fields into labels, dropdowns and grids on the user controls. The port parsers share
' ucPorts.listcount as the count of filled port slots. The COMCONFIG, PORTSTATS and LOGLIST
' parsers show detail only for records whose port equals SelectedReceiverPort, so that field must
' be set before those lines arrive. ParseLOGLISTA, ParseLBANDINFOA and ParseLBANDTRACKSTATA keep
' the header and read fixed indices that count its fields, while the others cut the header at ';'.
Imports System.IO.Ports
Imports System.Management

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Handles one port record per call: the first three body fields are port, transport and
    ''' status, and the status loses its double quotes. A grid row is added whenever three fields
    ''' exist, but a numbered port slot is filled only while fewer than six are taken, using
    ''' ucPorts.listcount as the running count; e.g. with listcount 2 the port goes to slot 3 and
    ''' listcount becomes 3, while at listcount 6 only the grid row is added.
    ''' </summary>
    Private Sub ParseICOMCONFIG(ByVal line As String)
        If line.IndexOf("*") <> -1 Then
            ' LastIndexOf keeps any earlier '*' in the body; only the tail from the last one is
            ' removed.
            line = line.Remove(line.LastIndexOf("*"))

            'Remove command name
            Dim idx As Integer = line.IndexOf(";")
            ' The header is cut only when ';' sits past position 0; with no ';' (idx -1) the whole
            ' line is treated as body.
            If idx > 0 Then
                line = line.Substring(idx + 1)
            End If

            Dim words() As String = line.Split(",")

            ' UBound 2 means three fields, the minimum read below; shorter bodies change nothing
            ' on screen.
            If UBound(words) >= 2 Then
                Dim port As String = words(0)
                Dim transport As String = words(1)
                Dim status As String = Replace(words(2), """", "")

                ucReceiverAdvancedEthVCP.dgvLogs.Rows.Add(port, transport, status, "Change")

                Dim c As Integer = ucPorts.listcount + 1
                If c < 7 Then
                    Select Case c
                        Case 1
                            ' Slot 1 is the only case that hides the waiting label, since it marks
                            ' the first port found.
                            ucPorts.lblWaiting.Visible = False
                            ucPorts.dot1.Visible = True
                            ucPorts.lblPort1.Text = port
                            ucPorts.lblPort1.Visible = True
                        Case 2
                            ucPorts.dot2.Visible = True
                            ucPorts.lblPort2.Text = port
                            ucPorts.lblPort2.Visible = True
                        Case 3
                            ucPorts.dot3.Visible = True
                            ucPorts.lblPort3.Text = port
                            ucPorts.lblPort3.Visible = True
                        Case 4
                            ucPorts.dot4.Visible = True
                            ucPorts.lblPort4.Text = port
                            ucPorts.lblPort4.Visible = True
                        Case 5
                            ucPorts.dot5.Visible = True
                            ucPorts.lblPort5.Text = port
                            ucPorts.lblPort5.Visible = True
                        Case 6
                            ucPorts.dot6.Visible = True
                            ucPorts.lblPort6.Text = port
                            ucPorts.lblPort6.Visible = True
                    End Select

                    ucPorts.listcount = c
                    ' For the first port the label was hidden just above, so this text appears
                    ' only once lblWaiting is shown again.
                    ucPorts.lblWaiting.Text = "No ports found."
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads a body of repeating 11-field records, one per port, after a field at index 0 that the
    ''' loop skips. Each record fills a port slot (up to six) and adds its port to the wizard
    ''' dropdown, and the record matching SelectedReceiverPort loads its serial settings and modes
    ''' into the labels and dropdowns. ucPorts.listcount ends as the number of records read, which
    ''' can exceed six.
    ''' </summary>
    Private Sub ParseCOMCONFIGA(ByVal line As String)

        'Parse detailed COM port response
        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))

            'Remove command name
            Dim idx As Integer = line.IndexOf(";")
            If idx > 0 Then
                line = line.Substring(idx + 1)
            End If

            Dim words() As String = line.Split(",")
            Dim dataStartsEveryNCommas As Integer = 11

            'Looping from '1*n' to the last batch of 'n'.
            'Ex: 1 to 11 or 11 to 22
            Dim counter As Integer = 1
            ' The loop runs while the record's last index, counter*11, exists, so a trailing
            ' partial record is skipped; with UBound 22 records 1 and 2 are read and the loop
            ' stops at counter 3 because 33 > 22.
            While (counter * dataStartsEveryNCommas) <= UBound(words)
                ' Each offset reduces to (counter-1)*11 + k, so record 2 reads port from index 12
                ' and mode3 from index 22.
                Dim port As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 1))
                Dim bitrate As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 2))
                Dim parity As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 3))
                Dim databits As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 4))
                Dim stopbits As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 5))
                Dim handshake As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 6))
                Dim termtype As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 7))
                Dim breaktype As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 8))
                Dim mode1 As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 9))
                Dim mode2 As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 10))
                Dim mode3 As String = words(counter * dataStartsEveryNCommas)

                'Visibility
                Select Case counter
                    ' Only counters 1 to 6 have label slots; later records still reach the
                    ' dropdown and the selected-port check below.
                    Case 1
                        ucPorts.lblWaiting.Visible = False
                        ucPorts.dot1.Visible = True
                        ucPorts.lblPort1.Text = port
                        ucPorts.lblPort1.Visible = True
                    Case 2
                        ucPorts.dot2.Visible = True
                        ucPorts.lblPort2.Text = port
                        ucPorts.lblPort2.Visible = True
                    Case 3
                        ucPorts.dot3.Visible = True
                        ucPorts.lblPort3.Text = port
                        ucPorts.lblPort3.Visible = True
                    Case 4
                        ucPorts.dot4.Visible = True
                        ucPorts.lblPort4.Text = port
                        ucPorts.lblPort4.Visible = True
                    Case 5
                        ucPorts.dot5.Visible = True
                        ucPorts.lblPort5.Text = port
                        ucPorts.lblPort5.Visible = True
                    Case 6
                        ucPorts.dot6.Visible = True
                        ucPorts.lblPort6.Text = port
                        ucPorts.lblPort6.Visible = True
                End Select

                'Populate Wizard dropdown.
                If counter = 1 Then
                    ' The first record clears the dropdown and selects its first entry; if no
                    ' complete record exists the loop never runs and the old items stay.
                    ucWizBPort1.boxPorts.Items.Clear()
                    ucWizBPort1.boxPorts.Items.Add(port)
                    ucWizBPort1.boxPorts.SelectedIndex = 0
                Else
                    ucWizBPort1.boxPorts.Items.Add(port)
                End If

                'Find the selected port
                If SelectedReceiverPort = port Then

                    'Labels
                    Dim currentBaud As String = "(" & bitrate & ", " & databits & ", " & parity & ", " & stopbits
                    ' The label starts as "(bitrate, databits, parity, stopbits" and gains a
                    ' phrase only for other than the default value; e.g. 9600, 8, N, 1 with
                    ' handshake N, echo OFF and break ON gives "(9600, 8, N, 1)", while handshake
                    ' XON adds ", XON/XOFF Handshaking". These three checks ignore case through
                    ' LCase.
                    Select Case LCase(handshake)
                        Case "n"
                        Case "xon"
                            currentBaud &= ", XON/XOFF Handshaking"
                        Case "cts"
                            currentBaud &= ", CTS/RTS Handshaking"
                        Case Else
                            currentBaud &= ", HANDSHAKING=" & handshake
                    End Select
                    Select Case LCase(termtype)
                        Case "off"
                        Case "on"
                            currentBaud &= ", ECHO ON"
                        Case Else
                            currentBaud &= ", ECHO=" & termtype
                    End Select
                    Select Case LCase(breaktype)
                        Case "on"
                        Case "off"
                            currentBaud &= ", Break Disabled"
                        Case Else
                            currentBaud &= ", Break=" & breaktype
                    End Select
                    currentBaud &= ")"

                    ucPortsPort.lblCurrentBaudRate.Text = currentBaud
                    ucPortsPort.lblCurrentMode.Text = "(" & mode1 & ", " & mode2 & ")"

                    'Baud Rate, Data Bits, Parity, & Stop Bits
                    Select Case bitrate
                        ' Indices 0 to 11 rely on boxBaudRate listing these twelve rates in this
                        ' order; a rate not listed leaves the current selection unchanged.
                        Case "300"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 0
                        Case "600"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 1
                        Case "900"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 2
                        Case "1200"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 3
                        Case "2400"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 4
                        Case "4800"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 5
                        Case "9600"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 6
                        Case "19200"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 7
                        Case "38400"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 8
                        Case "57600"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 9
                        Case "115200"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 10
                        Case "230400"
                            ucPortsPortBR.boxBaudRate.SelectedIndex = 11
                    End Select

                    ' Any value other than "7", including "8" or an empty field, selects index 1.
                    If databits = "7" Then
                        ucPortsPortBR.boxDataBits.SelectedIndex = 0
                    Else
                        ucPortsPortBR.boxDataBits.SelectedIndex = 1
                    End If


                    ' Parity and the handshake, echo and break comparisons below match exact
                    ' uppercase text, unlike the LCase checks for the label, so a lowercase "xon"
                    ' gets the label phrase but handshake index 0.
                    Select Case parity
                        Case "E"
                            ucPortsPortBR.boxParity.SelectedIndex = 1
                        Case "O"
                            ucPortsPortBR.boxParity.SelectedIndex = 2
                        Case Else
                            ucPortsPortBR.boxParity.SelectedIndex = 0
                    End Select

                    If stopbits = "2" Then
                        ucPortsPortBR.boxStopBits.SelectedIndex = 1
                    Else
                        ucPortsPortBR.boxStopBits.SelectedIndex = 0
                    End If

                    'Handshake & Termination & Break
                    Select Case handshake
                        Case "XON"
                            ucPortsPortBR.boxHandshake.SelectedIndex = 1
                        Case "CTS"
                            ucPortsPortBR.boxHandshake.SelectedIndex = 2
                        Case Else
                            ucPortsPortBR.boxHandshake.SelectedIndex = 0
                    End Select

                    ' Only exactly "ON" picks index 1; "OFF" and anything else pick 0.
                    If termtype = "ON" Then
                        ucPortsPortBR.boxReceiverType.SelectedIndex = 1
                    Else
                        ucPortsPortBR.boxReceiverType.SelectedIndex = 0
                    End If

                    ' Break runs the other way from echo: "OFF" picks index 1 and every other
                    ' value, including "ON", picks 0.
                    If breaktype = "OFF" Then
                        ucPortsPortBR.boxBreak.SelectedIndex = 1
                    Else
                        ucPortsPortBR.boxBreak.SelectedIndex = 0
                    End If

                    'MODE RX Dropdown (using 1st mode)
                    Select Case mode1
                        ' Index 1 is never chosen here, and an unlisted mode leaves boxRX as it
                        ' was.
                        Case "NONE"
                            ucPortsPortIM.boxRX.SelectedIndex = 0
                        Case "RTCMV3"
                            ucPortsPortIM.boxRX.SelectedIndex = 2
                        Case "RTCM"
                            ucPortsPortIM.boxRX.SelectedIndex = 3
                        Case "CMR"
                            ucPortsPortIM.boxRX.SelectedIndex = 4
                        Case "RTCA"
                            ucPortsPortIM.boxRX.SelectedIndex = 5
                        Case "IMU"
                            ucPortsPortIM.boxRX.SelectedIndex = 6
                    End Select

                    'MODE TX Dropdown (using 2nd mode)
                    Select Case mode2
                        ' Same mapping as the RX dropdown; an unlisted mode leaves boxTX
                        ' unchanged.
                        Case "NONE"
                            ucPortsPortIM.boxTX.SelectedIndex = 0
                        Case "RTCMV3"
                            ucPortsPortIM.boxTX.SelectedIndex = 2
                        Case "RTCM"
                            ucPortsPortIM.boxTX.SelectedIndex = 3
                        Case "CMR"
                            ucPortsPortIM.boxTX.SelectedIndex = 4
                        Case "RTCA"
                            ucPortsPortIM.boxTX.SelectedIndex = 5
                        Case "IMU"
                            ucPortsPortIM.boxTX.SelectedIndex = 6
                    End Select

                End If

                counter += 1
            End While      'End of looping.
            ' After the loop counter is one past the last record read, so this is the record
            ' count; with two records it is 2.
            ucPorts.listcount = counter - 1
            ' Set on every call, including when records were found.
            ucPorts.lblWaiting.Text = "No ports found."
        End If

    End Sub

    ''' <summary>
    ''' Follows ParseCOMCONFIGA with 10-field records: the port sits at (counter-1)*10+1 and nine
    ''' counters follow it, the last at counter*10. Only a record whose port equals
    ''' SelectedReceiverPort updates the statistics labels and makes them and the refresh button
    ''' visible; if several records match, the last one's values remain.
    ''' </summary>
    Private Sub ParsePORTSTATSA(ByVal line As String)
        If line.IndexOf("*") <> -1 Then
            'Trim the response
            line = line.Remove(line.LastIndexOf("*"))

            'Remove command name
            Dim idx As Integer = line.IndexOf(";")
            If idx > 0 Then
                line = line.Substring(idx + 1)
            End If

            Dim words() As String = line.Split(",")
            Dim dataStartsEveryNCommas As Integer = 10      'NOTE: could be 11 if ever there's a column added somewhere after 'port'

            'Looping from '1*n' to the last batch of 'n'.
            'Ex: 1 to 11 or 11 to 22
            Dim counter As Integer = 1
            ' With UBound 20, records at indices 1–10 and 11–20 are read; a partial third record
            ' is skipped.
            While (counter * dataStartsEveryNCommas) <= UBound(words)
                Dim port As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 1))
                If SelectedReceiverPort = port Then
                    ' Fields after the port are indexed only for the matching record.
                    Dim rx_bytes As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 2))
                    Dim tx_bytes As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 3))
                    Dim rx_accepted_bytes As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 4))
                    Dim dropped_bytes As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 5))
                    Dim interrupts As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 6))
                    Dim breaks As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 7))
                    Dim parity_errors As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 8))
                    Dim frame_errors As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 9))
                    Dim overruns As String = words(counter * dataStartsEveryNCommas - (dataStartsEveryNCommas - 10))

                    ' Counters are shown as received, with no number parsing.
                    ucPortsPort.lblStatTXBytes.Text = "Total TX Bytes = " & tx_bytes
                    ucPortsPort.lblStatRXBytes.Text = "Total RX Bytes = " & rx_bytes
                    ucPortsPort.lblStatAccRXBytes.Text = "Accepted RX Bytes = " & rx_accepted_bytes
                    ucPortsPort.lblStatDroppedBytes.Text = "Dropped Bytes = " & dropped_bytes

                    ucPortsPort.lblStatInterrupts.Text = "Interrupts = " & interrupts
                    ucPortsPort.lblStatBreaks.Text = "Breaks = " & breaks
                    ucPortsPort.lblStatParityErrors.Text = "Parity Errors = " & parity_errors
                    ucPortsPort.lblStatFrameErrors.Text = "Frame Errors = " & frame_errors
                    ucPortsPort.lblStatOverruns.Text = "Hardware Overruns = " & overruns

                    ucPortsPort.lblStatTXBytes.Visible = True
                    ucPortsPort.lblStatRXBytes.Visible = True
                    ucPortsPort.lblStatAccRXBytes.Visible = True
                    ucPortsPort.lblStatDroppedBytes.Visible = True

                    ucPortsPort.lblStatInterrupts.Visible = True
                    ucPortsPort.lblStatBreaks.Visible = True
                    ucPortsPort.lblStatParityErrors.Visible = True
                    ucPortsPort.lblStatFrameErrors.Visible = True
                    ucPortsPort.lblStatOverruns.Visible = True

                    ucPortsPort.btnRefreshStats.Visible = True

                End If
                counter += 1
            End While 'End of looping.
        End If
    End Sub

    ''' <summary>
    ''' Reads the log list without cutting the header, so records are counted from index 10: each is
    ''' six fields (port, message, format, trigger, offset, hold) at counter+1 to counter+6, with
    ''' counter advancing by 6. For the selected port, each message other than RXSTATUSEVENTA and
    ''' LOGLISTA becomes a grid row holding its format and a readable rate.
    ''' </summary>
    Private Sub ParseLOGLISTA(ByVal line As String)
        If line.IndexOf("*") <> -1 Then
            'Trim the response
            line = line.Remove(line.LastIndexOf("*"))
            Dim words() As String = line.Split(",")

            Dim counter As Integer = 9
            ' The whole record up to counter+6 must exist; with UBound 21 records at 10–15 and
            ' 16–21 are read.
            While UBound(words) >= (counter + 6)
                If SelectedReceiverPort = words(counter + 1) Then   'Port
                    'Message, Format, Trigger, Period, Offset, Hold
                    Dim message As String = words(counter + 2)
                    If message <> "RXSTATUSEVENTA" AndAlso message <> "LOGLISTA" Then
                        Dim this_settings_format As String = words(counter + 3)
                        Dim this_settings_trigger As String = words(counter + 4)
                        Dim this_settings_offset As String = words(counter + 5)
                        Dim this_settings_hold As String = words(counter + 6)

                        'Pretty up the rate/trigger
                        Dim this_settings_period As String = this_settings_trigger.ToString
                        ' A numeric trigger of 1 or less is taken as a period in seconds and shown
                        ' as a rate, e.g. 0.2 becomes "5 Hz"; a value at or below 1 not listed,
                        ' such as 0.125 or 0, keeps its raw text. Above 1 the value becomes whole
                        ' seconds, so 5 gives "5 Seconds". Non-numeric triggers are shown
                        ' unchanged.
                        If IsNumeric(this_settings_trigger) Then
                            Dim dval As Decimal = CDec(this_settings_trigger)
                            If dval <= 1 Then
                                Select Case dval
                                    Case 0.01D
                                        this_settings_period = "100 Hz"
                                    Case 0.02D
                                        this_settings_period = "50 Hz"
                                    Case 0.05D
                                        this_settings_period = "20 Hz"
                                    Case 0.1D
                                        this_settings_period = "10 Hz"
                                    Case 0.2D
                                        this_settings_period = "5 Hz"
                                    Case 0.25D
                                        this_settings_period = "4 Hz"
                                    Case 0.5D
                                        this_settings_period = "2 Hz"
                                    Case 1D
                                        this_settings_period = "1 Hz"
                                End Select
                            Else
                                ' Convert.ToInt32 on a Decimal rounds half to even, so 2.5 shows
                                ' as "2 Seconds" and 3.5 as "4 Seconds".
                                this_settings_period = Convert.ToInt32(dval).ToString & " Seconds"
                            End If
                        End If

                        'Add to grid
                        ucPortsPortLogs.dgvLogs.Rows.Add(message, this_settings_format, this_settings_period, "Remove")
                    End If
                End If
                counter += 6
            End While
        End If
    End Sub

    ''' <summary>
    ''' Fills the OmniStar labels from a line whose header is kept, reading body fields at fixed
    ''' indices 9 through 20, so at least 21 fields are required.
    ''' </summary>
    Private Sub ParseLBANDINFOA(ByVal line As String)

        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))

            Dim words() As String = line.Split(",")

            If UBound(words) >= 20 Then

                Dim trackingFreq As String = words(9)
                ' Index 9 still carries the end of the header up to ';', so only the text after
                ' the last ';' is the frequency.
                If trackingFreq.Contains(";") = True Then
                    trackingFreq = trackingFreq.Substring(trackingFreq.LastIndexOf(";") + 1)
                End If

                Dim region As String = words(10)
                Dim omnistarSN As String = words(13)
                Dim osvbsString As String = words(14)
                Dim osvbsWeek As String = words(15)
                Dim osvbsSeconds As String = words(16)
                Dim xpString As String = words(17)
                Dim xpWeek As String = words(18)
                Dim xpSeconds As String = words(19)
                Dim hpString As String = words(20)

                Dim tfreq As String = trackingFreq & " Hz"
                ' Hz become MHz by Decimal division by one million, e.g. 1545525000 gives
                ' "1545.525 MHz"; a non-numeric value is shown as received with " Hz".
                If IsNumeric(trackingFreq) = True Then
                    Dim tfreqdec As Decimal = CDec(trackingFreq)
                    tfreqdec = tfreqdec / 1000000
                    tfreq = tfreqdec.ToString & " MHz"
                End If
                ucReceiverCorrOmni.lblFreq.Text = "Current Frequency: " & tfreq

                ucReceiverCorrOmni.lblOSN.Text = "OmniStar Serial Number: " & omnistarSN

                Dim expDate As String = "Unknown"
                ' Both values must pass IsNumeric, otherwise the expiry stays "Unknown".
                If IsNumeric(osvbsWeek) And IsNumeric(osvbsSeconds) Then
                    ' Week and seconds count from the GPS time epoch built here: week 2 with 3600
                    ' seconds gives 14 days plus one hour after it. ToString then formats the
                    ' result with the current culture's date format.
                    Dim newDate As Date = DateAdd(DateInterval.Day, CInt(osvbsWeek) * 7, New Date(1980, 1, 6))
                    newDate = DateAdd(DateInterval.Second, CInt(osvbsSeconds), newDate)
                    expDate = newDate.ToString
                End If
                ucReceiverCorrOmni.lblVBS.Text = "OmniStar VBS: " & osvbsString & ", Expires " & expDate

                Dim OSType As String = "HP"
                ' Only the exact text "1" labels the subscription XP; anything else, including an
                ' empty field, shows HP.
                If hpString = "1" Then OSType = "XP"

                ' Reset so the XP/HP expiry does not inherit the VBS result.
                expDate = "Unknown"
                If IsNumeric(xpWeek) And IsNumeric(xpSeconds) Then
                    Dim newDate As Date = DateAdd(DateInterval.Day, CInt(xpWeek) * 7, New Date(1980, 1, 6))
                    newDate = DateAdd(DateInterval.Second, CInt(xpSeconds), newDate)
                    expDate = newDate.ToString
                End If
                ucReceiverCorrOmni.lblXPHP.Text = "OmniStar " & OSType & ": " & xpString & ", Expires " & expDate

            End If

        End If

    End Sub

    Private Sub ParseLBANDSTATA(ByVal line As String)

        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))

            Dim words() As String = line.Split(",")

        End If

    End Sub

    ''' <summary>
    ''' Reads TerraStar tracking from a line whose header is kept, requiring at least 20 fields;
    ''' region, frequency, bit rate, status code and lock time come from indices 10, 11, 12, 14 and
    ''' 19.
    ''' </summary>
    Private Sub ParseLBANDTRACKSTATA(ByVal line As String)

        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))

            Dim words() As String = line.Split(",")

            If UBound(words) >= 19 Then

                ' Double quotes around the beam name are removed for display.
                Dim trackingRegion As String = words(10).Replace(ControlChars.Quote, "")
                Dim trackingFreq As String = words(11)
                Dim trackingBR As String = words(12)
                ' Uppercasing lets a lowercase code such as "00c2" match the checks below.
                Dim trackingStat As String = UCase(words(14))
                Dim trackingLockTime As String = words(19)

                Dim tfreq As String = trackingFreq & " Hz"
                ' Same Hz-to-MHz conversion as ParseLBANDINFOA, e.g. 1545525000 gives "1545.525
                ' MHz".
                If IsNumeric(trackingFreq) = True Then
                    Dim tfreqdec As Decimal = CDec(trackingFreq)
                    tfreqdec = tfreqdec / 1000000
                    tfreq = tfreqdec.ToString & " MHz"
                End If
                ucReceiverCorrTerra.lbl2.Text = "Frequency: " & tfreq & " at " & trackingBR & " bps"
                ucReceiverCorrTerra.lbl1.Text = "TerraStar Beam: " & trackingRegion

                ' A code outside the four listed keeps "Unknown", and the raw code is always shown
                ' in parentheses, e.g. "Signal Status: Tracking (00C2)".
                Dim tstatus As String = "Unknown"
                If trackingStat = "0000" Then tstatus = "Searching"
                If trackingStat = "00C2" Then tstatus = "Tracking"
                If trackingStat = "0001" Then tstatus = "Pull-in"
                If trackingStat = "0003" Then tstatus = "Idle"
                ucReceiverCorrTerra.lbl3.Text = "Signal Status: " & tstatus & " (" & trackingStat & ")"
                ucReceiverCorrTerra.lbl4.Text = "Lock Time: " & trackingLockTime & " seconds"

            End If

        End If
    End Sub

    ''' <summary>
    ''' Shows TerraStar access, sync, local area and geogating from body indices 0, 1, 3 and 4;
    ''' index 2 is skipped.
    ''' </summary>
    Private Sub ParseTERRASTARSTATUSA(ByVal line As String)

        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))
            ' With no ';' IndexOf gives -1, so Substring(0) keeps the whole line; a ';' at
            ' position 0 is also removed, unlike the idx > 0 check in the port parsers.
            line = line.Substring(line.IndexOf(";") + 1)

            Dim words() As String = line.Split(",")

            ' Five fields, indices 0 to 4, must exist; fewer leaves the labels unchanged.
            If UBound(words) >= 4 Then

                Dim tsAccessSt As String = words(0)
                Dim tsSyncSt As String = words(1)
                Dim tsLocalAreaCode As String = words(3)
                Dim tsGeogating As String = words(4)

                ucReceiverCorrTerra.lbl6.Text = "Access Status: " & tsAccessSt
                ucReceiverCorrTerra.lbl7.Text = "Sync State: " & tsSyncSt
                ucReceiverCorrTerra.lbl8.Text = "Local Area: " & tsLocalAreaCode
                ucReceiverCorrTerra.lbl9.Text = "Geogating: " & tsGeogating

            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the PAC and subscription, then an expiration whose form depends on the subscription
    ''' type; at least ten body fields are required.
    ''' </summary>
    Private Sub ParseTERRASTARINFOA(ByVal line As String)

        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))
            ' Cuts the header the same way as ParseTERRASTARSTATUSA, keeping the whole line when
            ' no ';' is present.
            line = line.Substring(line.IndexOf(";") + 1)

            Dim words() As String = line.Split(",")

            If UBound(words) >= 9 Then

                Dim tsPAC As String = words(0).Replace(ControlChars.Quote, "")
                Dim tsSubs As String = words(1)
                Dim tsTermYear As String = words(3)
                Dim tsTermMonth As String = words(4)
                Dim tsRemHrs As String = words(5)
                Dim tsDPSmajor As String = words(6)
                Dim tsDPSminor As String = words(7)
                Dim tsRelMajor As String = words(8)
                Dim tsRelMinor As String = words(9)

                ucReceiverCorrTerra.lbl5.Text = "PAC: " & tsPAC
                ucReceiverCorrTerra.lbl10.Text = "Subscription: " & tsSubs

                ' TERM shows year-month, or UNKNOWN when the year field is "0"; PAYG shows the
                ' remaining hours; any other subscription leaves lbl11 with its previous text.
                If tsSubs = "TERM" Then
                    If tsTermYear = "0" Then
                        ucReceiverCorrTerra.lbl11.Text = "Expiration: UNKNOWN"
                    Else
                        ucReceiverCorrTerra.lbl11.Text = "Expiration: " & tsTermYear & "-" & tsTermMonth
                    End If
                Else
                    If tsSubs = "PAYG" Then
                        ucReceiverCorrTerra.lbl11.Text = "Expiration: " & tsRemHrs & " hours"
                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Does not read its line: it sets the shared direct-logging state to the destination
    ''' "RTKSATS1" with one remaining line to log, leaving the lines that follow to whatever code
    ''' reads those fields.
    ''' </summary>
    Private Sub ParseRTKSATS(ByVal line As String)
        DirectLogging_Destination = "RTKSATS1"
        DirectLogging_RemainingLinesToLog = 1
    End Sub

End Class
