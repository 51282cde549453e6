' Turns comma-separated ASCII log lines from the receiver into multi-line status text on several
' user controls, and runs the timers and buttons for the status page, diagnostic logging and the
' simulated port. Each parser cuts off the trailer from the last "*" and the header up to the
' first ";". It then splits the body and writes only when enough fields are present. Timer1 ages
' the GGA and RMC counters and counts down the connect-error warning. The diagnostic start and
' stop handlers and TimerDiag share LogFileName, LogSecondsRemaining and LoggedDataByteCount.
Imports System.Math
Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads CPU load and clock from the header and the solution details from the body, and
    ''' replaces the whole receiver status text in one pass.
    ''' </summary>
    Private Sub ParseBESTPOSA(ByVal line As String)
        Dim aryLog() As String
        Dim CPUload As String
        ' The whole line is split here, header included, so indexes 3 and 4 count from the start
        ' of the header rather than from the body.
        aryLog = line.Split(","c)
        CPUload = aryLog(3)
        Dim CPULoadPercent As String
        CPULoadPercent = ""
        If IsNumeric(CPUload) Then
            Dim CPULoadDec As Decimal
            CPULoadDec = CDec(CPUload)
            ' The label shows 100 minus the header value, so a field of "12.5" is shown as
            ' "87.5%"; a non-numeric field leaves the load text empty.
            CPULoadPercent = CStr(100 - CPULoadDec) & "%"
        End If

        Dim clock As String
        clock = aryLog(4)
        Dim portion As String
        Dim aryData() As String

        ' A line with no "*" is ignored completely and leaves the previous status on screen.
        If line.IndexOf("*") <> -1 Then
            ' Remove cuts from the last "*" onward. Substring then keeps what follows the first
            ' ";"; with no ";" IndexOf returns -1, so the start is 0 and the whole string is kept.
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(","c)

            ' The check requires 21 body fields, although the highest index read below is 14.
            If UBound(aryData) >= 20 Then
                ' The first assignment replaces the old text and each later line appends a
                ' CRLF-separated entry.
                ucReceiver.lblStatus.Text = "Solution: " + aryData(0)
                ucReceiver.lblStatus.Text += vbCrLf + "Signal: " + aryData(1)
                ucReceiver.lblStatus.Text += vbCrLf + "CPU Load: " + CPULoadPercent
                ucReceiver.lblStatus.Text += vbCrLf + "Clock: " + clock
                ucReceiver.lblStatus.Text += vbCrLf + "Undulation: " + aryData(5) + " m"
                ucReceiver.lblStatus.Text += vbCrLf + "Datum ID: " + aryData(6)
                ucReceiver.lblStatus.Text += vbCrLf + "Height StdDev: +/- " + aryData(9) + " m"
                ucReceiver.lblStatus.Text += vbCrLf + "Sats Tracked / Used: " + aryData(13) + " / " + aryData(14)
                ucReceiver.lblStatus.Text += vbCrLf + "Solution Age: " + aryData(12) + " s"
                ' The refresh button appears only after a complete status has been written.
                ucReceiver.btnRefreshStats.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same trim-and-split steps as the other parsers and needs 9 body fields; the Z
    ''' standard deviation from field 5 is listed last.
    ''' </summary>
    Private Sub ParseAVEPOSA(ByVal line As String)
        Dim portion As String
        Dim aryData() As String

        If line.IndexOf("*") <> -1 Then
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(","c)

            If UBound(aryData) >= 8 Then
                ucWizBSelf2.lblAvePos.Text = "Averaging Status: " + aryData(6)
                ucWizBSelf2.lblAvePos.Text += vbCrLf + "Time Elapsed: " + aryData(7) + " s"
                ucWizBSelf2.lblAvePos.Text += vbCrLf + "Number of Samples: " + aryData(8)
                ucWizBSelf2.lblAvePos.Text += vbCrLf + "Estimated Z StdDev: +/- " + aryData(5) + " m"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each field has its double quotes stripped. The model line joins field 1 and then field 0
    ''' with a space, and the other values are placed in their own order, not in field order.
    ''' </summary>
    Private Sub ParseCELLINFOA(ByVal line As String)
        Dim portion As String
        Dim aryData() As String

        If line.IndexOf("*") <> -1 Then
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(","c)

            If UBound(aryData) >= 8 Then
                Dim sD As String
                sD = "Modem Model: "
                sD += Replace(aryData(1), ControlChars.Quote, "") + " " + Replace(aryData(0), ControlChars.Quote, "")
                sD += vbCrLf + "Software Version: "
                sD += Replace(aryData(3), ControlChars.Quote, "")
                sD += vbCrLf + "Serial #: "
                sD += Replace(aryData(2), ControlChars.Quote, "")
                sD += vbCrLf + "Mobile Direct Number (MDN): "
                sD += Replace(aryData(4), ControlChars.Quote, "")
                sD += vbCrLf + "Mobile Subscriber Identifier (MSID): "
                sD += Replace(aryData(5), ControlChars.Quote, "")
                sD += vbCrLf + "Access Point Name (APN): "
                sD += Replace(aryData(6), ControlChars.Quote, "")
                sD += vbCrLf + "Username: "
                sD += Replace(aryData(7), ControlChars.Quote, "")
                sD += vbCrLf + "Password: "
                sD += Replace(aryData(8), ControlChars.Quote, "")
                ucReceiverCorrCellInfo.tbInfo.Text = sD
            End If
        End If
    End Sub

    ''' <summary>
    ''' Needs 10 body fields; field 7 is skipped. The last-error part is added only when the
    ''' optional fields exist and are not empty.
    ''' </summary>
    Private Sub ParseCELLSTATUSA(ByVal line As String)
        Dim portion As String
        Dim aryData() As String

        If line.IndexOf("*") <> -1 Then
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(","c)

            If UBound(aryData) >= 9 Then
                Dim sD As String
                sD = "Modem Status: "
                sD += Replace(aryData(0), ControlChars.Quote, "")
                sD += vbCrLf + "Network Status: "
                sD += Replace(aryData(1), ControlChars.Quote, "")
                sD += vbCrLf + "IP Address: "
                sD += Replace(aryData(2), ControlChars.Quote, "")
                sD += vbCrLf + "Signal Strength (in Bars): "
                sD += Replace(aryData(3), ControlChars.Quote, "")
                sD += vbCrLf + "RSSI (dBm): "
                sD += Replace(aryData(4), ControlChars.Quote, "")
                sD += vbCrLf + "Network Identification: "
                sD += Replace(aryData(5), ControlChars.Quote, "")
                sD += vbCrLf + "Cell Base Station ID: "
                sD += Replace(aryData(6), ControlChars.Quote, "")
                sD += vbCrLf + "Disconnects since startup: "
                sD += Replace(aryData(8), ControlChars.Quote, "")
                sD += vbCrLf + "Modem Temperature: "
                sD += Replace(aryData(9), ControlChars.Quote, "")
                ' Example: with fields 10 = "5" and 11 = "timeout" the line reads "Last Error: 5,
                ' timeout". An empty field 10 hides the line even if field 11 has text.
                If UBound(aryData) >= 10 Then
                    If aryData(10).Length > 0 Then
                        sD += vbCrLf + "Last Error: "
                        sD += Replace(aryData(10), ControlChars.Quote, "")
                        If UBound(aryData) >= 11 Then
                            If aryData(11).Length > 0 Then
                                sD += ", "
                                sD += Replace(aryData(11), ControlChars.Quote, "")
                            End If
                        End If
                    End If
                End If
                ucReceiverCorrCellStatus.tbInfo.Text = sD
            End If
        End If
    End Sub

    ''' <summary>
    ''' The body holds a socket count in field 0 followed by blocks of six fields per socket. The
    ''' count is shown as given and is not used to bound the loop.
    ''' </summary>
    Private Sub ParseCELLSOCKETSTATUSA(ByVal line As String)
        Dim portion As String
        Dim aryData() As String

        If line.IndexOf("*") <> -1 Then
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(","c)

            Dim i As Integer
            i = 1

            ' String.Split always returns at least one element, so this block runs for every line
            ' that reached the split.
            If UBound(aryData) >= 0 Then
                Dim sD As String
                sD = "Number of active sockets: "
                sD += Replace(aryData(0), ControlChars.Quote, "")
                ' Socket n sits in fields n*6-5 through n*6 after the count in field 0, so socket
                ' 1 uses fields 1 to 6 and socket 2 uses fields 7 to 12. The loop runs while the
                ' whole block it is about to read is there.
                While UBound(aryData) >= (i * 6)
                    ' A rule line separates the socket blocks.
                    sD += vbCrLf + "______________________________________"
                    sD += vbCrLf + "Socket " + Replace(aryData(i * 6 - 5), ControlChars.Quote, "") + _
                        " is " + Replace(aryData(i * 6 - 4), ControlChars.Quote, "")
                    Dim server As String
                    server = Replace(aryData(i * 6 - 3), ControlChars.Quote, "")
                    ' The " to server" clause is left out when that field is empty after the
                    ' quotes are stripped.
                    If server.Length > 0 Then
                        sD += " to server " + server
                    End If
                    sD += vbCrLf + "Bytes Received: " + Replace(aryData(i * 6 - 2), ControlChars.Quote, "") + _
                        ", Bytes Transmitted: " + Replace(aryData(i * 6 - 1), ControlChars.Quote, "") + _
                        ", Uptime: " + Replace(aryData(i * 6), ControlChars.Quote, "") + " seconds"
                    ' Example: with UBound 10, socket 1 reads fields 1 to 6; the loop stops at i =
                    ' 2 because field 12 is missing, and fields 7 to 10 are ignored.
                    i += 1
                End While

                ucReceiverCorrCellSocket.tbInfo.Text = sD
            End If
        End If
    End Sub

    ''' <summary>
    ''' Needs 11 body fields. The caster address and port come from fields 2 and 3 and are joined
    ''' with ":".
    ''' </summary>
    Private Sub ParseNTRIPSTATUSA(ByVal line As String)
        Dim portion As String
        Dim aryData() As String

        If line.IndexOf("*") <> -1 Then
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(","c)

            If UBound(aryData) >= 10 Then
                Dim sD As String
                sD = "NTRIP Mode: "
                sD += Replace(aryData(0), ControlChars.Quote, "")
                sD += vbCrLf + "NTRIP Status: "
                sD += Replace(aryData(1), ControlChars.Quote, "")
                sD += vbCrLf + "Caster Address and Port: "
                sD += Replace(aryData(2), ControlChars.Quote, "")
                sD += ":"
                sD += Replace(aryData(3), ControlChars.Quote, "")
                sD += vbCrLf + "Mountpoint: "
                sD += Replace(aryData(4), ControlChars.Quote, "")
                sD += vbCrLf + "Correction Type: "
                sD += Replace(aryData(5), ControlChars.Quote, "")
                sD += vbCrLf + "Send GGA every: "
                sD += Replace(aryData(6), ControlChars.Quote, "") + " seconds"
                sD += vbCrLf + "Bytes Received: "
                sD += Replace(aryData(7), ControlChars.Quote, "")
                sD += vbCrLf + "Bytes Transmitted: "
                sD += Replace(aryData(8), ControlChars.Quote, "")
                sD += vbCrLf + "Up Time: "
                sD += Replace(aryData(9), ControlChars.Quote, "") + " seconds"
                sD += vbCrLf + "Other Info: "
                sD += Replace(aryData(10), ControlChars.Quote, "")
                ucReceiverCorrCellNStatus.tbInfo.Text = sD
            End If
        End If
    End Sub

    ''' <summary>
    ''' Source table lines are split on ";" rather than ",". Field 1 is taken as the mountpoint and
    ''' field 3 as the identifier.
    ''' </summary>
    Private Sub ParseNTRIPSOURCETABLEA(ByVal line As String)
        Dim portion As String
        Dim aryData() As String

        If line.IndexOf("*") <> -1 Then
            portion = line.Remove(line.LastIndexOf("*"))
            portion = portion.Substring(portion.IndexOf(";") + 1)
            aryData = portion.Split(";"c)

            If UBound(aryData) >= 3 Then

                ' After a table end has been seen, the next row to arrive clears the grid first. A
                ' new table therefore replaces the old one instead of being appended to it.
                If EndSourceTableFound = True Then
                    ucReceiverCorrCellNStreams.dgvStreams.Rows.Clear()
                    EndSourceTableFound = False
                End If

                Dim Mountpoint, Identifier As String
                Mountpoint = Replace(aryData(1), ControlChars.Quote, "")
                Identifier = Replace(aryData(3), ControlChars.Quote, "")
                ' The third column always gets the text "Mount".
                ucReceiverCorrCellNStreams.dgvStreams.Rows.Add(New String() {Mountpoint, Identifier, "Mount"})
            End If

            ' The end marker is checked after the row step. A marker line with four or more fields
            ' is added as a row before the flag is set.
            If (portion.Contains("ENDSOURCETABLE")) Then
                EndSourceTableFound = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each GGA and RMC counter climbs by one per tick until it reaches 5 and then stops. The hide
    ''' routine therefore runs once on the tick that reaches 5, not on every later tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If SecondsSinceLastGGA < 5 Then
            SecondsSinceLastGGA += 1
            If SecondsSinceLastGGA = 5 Then
                DisplayHideGGA()
            End If
        End If

        If SecondsSinceLastRMC < 5 Then
            SecondsSinceLastRMC += 1
            If SecondsSinceLastRMC = 5 Then
                DisplayHideRMC()
            End If
        End If

        ' A value of 0 means no warning is armed. A positive value counts down, and the warning is
        ' logged once on the tick that brings it to 0.
        If SecondsUntilConnectError > 0 Then
            SecondsUntilConnectError -= 1
            If SecondsUntilConnectError = 0 Then
                LogEvent("Warning: The receiver did not respond. This means two-way communication is not working. This is typically caused by cables not being connected or different baud rates on the computer and receiver.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the GGA value labels together with their paired labels and shows the no-GGA notice. It
    ''' also enables only the "on" button, the opposite of DisplayShowGGA.
    ''' </summary>
    Private Sub DisplayHideGGA()
        lblStatLatitude.Visible = False
        lblStatHLatitude.Visible = False
        lblStatLongitude.Visible = False
        lblStatHLongitude.Visible = False
        lblStatGPSType.Visible = False
        lblStatHGPSType.Visible = False
        lblStatSatCount.Visible = False
        lblStatHSatCount.Visible = False
        lblStatCorrAge.Visible = False
        lblStatHCorrAge.Visible = False
        lblStatCorrStationID.Visible = False
        lblStatHCorrStationID.Visible = False
        lblStatAltitude.Visible = False
        lblStatHAltitude.Visible = False
        lblStatHDOP.Visible = False
        lblStatHHDOP.Visible = False
        lblNoGGA.Visible = True
        btnGGAon.Enabled = True
        btnGGAoff.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses DisplayHideGGA, so the values are visible and only the "off" button is enabled.
    ''' </summary>
    Private Sub DisplayShowGGA()
        lblStatLatitude.Visible = True
        lblStatHLatitude.Visible = True
        lblStatLongitude.Visible = True
        lblStatHLongitude.Visible = True
        lblStatGPSType.Visible = True
        lblStatHGPSType.Visible = True
        lblStatSatCount.Visible = True
        lblStatHSatCount.Visible = True
        lblStatCorrAge.Visible = True
        lblStatHCorrAge.Visible = True
        lblStatCorrStationID.Visible = True
        lblStatHCorrStationID.Visible = True
        lblStatAltitude.Visible = True
        lblStatHAltitude.Visible = True
        lblStatHDOP.Visible = True
        lblStatHHDOP.Visible = True
        lblNoGGA.Visible = False
        btnGGAon.Enabled = False
        btnGGAoff.Enabled = True
    End Sub

    ''' <summary>
    ''' Does the same for the speed and heading labels as DisplayHideGGA does for position.
    ''' </summary>
    Private Sub DisplayHideRMC()
        lblStatSpeed.Visible = False
        lblStatHeading.Visible = False
        lblStatHSpeed.Visible = False
        lblStatHHeading.Visible = False

        lblNoRMC.Visible = True
        btnRMCon.Enabled = True
        btnRMCoff.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses DisplayHideRMC.
    ''' </summary>
    Private Sub DisplayShowRMC()
        lblStatSpeed.Visible = True
        lblStatHeading.Visible = True
        lblStatHSpeed.Visible = True
        lblStatHHeading.Visible = True
        lblNoRMC.Visible = False
        btnRMCon.Enabled = False
        btnRMCoff.Enabled = True
    End Sub

    ''' <summary>
    ''' Only sends the command; this handler does not change the labels or buttons.
    ''' </summary>
    Private Sub btnGGAon_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnGGAon.Click

        SendCommandToReceiver("log thisport gpggalong ontime 1")
    End Sub

    Private Sub btnGGAoff_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnGGAoff.Click

        SendCommandToReceiver("unlog thisport gpggalong")
    End Sub

    Private Sub btnRMCon_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnRMCon.Click

        SendCommandToReceiver("log thisport gprmc ontime 1")
    End Sub

    Private Sub btnRMCoff_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnRMCoff.Click

        SendCommandToReceiver("unlog thisport gprmc")
    End Sub

    ''' <summary>
    ''' Below 115,200 bps the message box only warns and logging still goes ahead.
    ''' </summary>
    Private Sub btnDiagLogStart_Click(ByVal sender as System.Object, ByVal e as System.EventArgs) Handles btnDiagLogStart.Click
        If SerialPortSpeed < 115200 Then
            MsgBox("You should be connected at 115,200 bps for diagnostic logging.")
        End If
        Dim sfd As New SaveFileDialog()
        sfd.Filter = "GPS Diagnostic files (*.gps)|*.gps|All files (*.*)|*.*"
        sfd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' The default name is the serial number, the date as yyyyMMdd and the time as 24-hour
        ' HHmmss, each separated by "-"; Format "00" pads single digits.
        sfd.FileName = ReceiverSerialNumber + "-" + CStr(Year(Now)) + Format(Month(Now), "00") + Format(DatePart(DateInterval.Day, Now), "00") + "-" + _
                            Format(DatePart(DateInterval.Hour, Now), "00") + Format(DateAndTime.Minute(Now), "00") + Format(DateAndTime.Second(Now), "00")
        sfd.FilterIndex = 1
        sfd.RestoreDirectory = True
        If sfd.ShowDialog = DialogResult.OK Then
            ' Stopping every log on this port comes first, so the file receives only the
            ' diagnostic set requested below.
            SendCommandToReceiver("UNLOGALL THISPORT")
            LogFileName = sfd.FileName
            ' The countdown and byte count are set, and the timer started, before any logs are
            ' requested, so TimerDiag counts from the full LogForSeconds.
            LogSecondsRemaining = LogForSeconds
            Me.LoggedDataByteCount = 0
            lblDiagText1.Text = "Waiting for Data..."
            TimerDiag.Enabled = True
            btnDiagLogStop.Visible = True
            btnDiagLogStart.Visible = False
            ' The status, config and wizard tabs are removed while logging runs and are restored
            ' by the stop handler.
            TabControl1.TabPages.Remove(tabStatus)
            TabControl1.TabPages.Remove(tabConfig)
            TabControl1.TabPages.Remove(tabWizard)
            ' One-shot version, status, config and log-list records come first, then ranges every
            ' second, ephemerides on change and a position every 5 seconds.
            SendCommandToReceiver("LOG VERSIONB ONCE")
            SendCommandToReceiver("LOG RXSTATUSB ONCE")
            SendCommandToReceiver("LOG RXCONFIGB ONCE")
            SendCommandToReceiver("LOG LOGLISTB ONCE")
            SendCommandToReceiver("LOG RANGEB ONTIME 1")
            SendCommandToReceiver("LOG RAWEPHEMB ONCHANGED")
            SendCommandToReceiver("LOG BESTPOSB ONTIME 5")
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped first so it cannot fire this handler again while the logs are being
    ''' torn down.
    ''' </summary>
    Private Sub btnDiagLogStop_Click(ByVal sender as System.Object, ByVal e as System.EventArgs) Handles btnDiagLogStop.Click
        TimerDiag.Enabled = False
        SendCommandToReceiver("unlogall thisport")
        MsgBox("Diagnostic Log Complete. Please e-mail data file to tech support.")
        ' Only GGA output is turned back on after the diagnostic logs are cleared.
        SendCommandToReceiver("log thisport gpggalong ontime 1")
        ' Each tab is re-added only if it is absent. This also covers a stop reached through
        ' TimerDiag, and the restored tabs go to the end of the tab list.
        If Not TabControl1.TabPages.Contains(tabStatus) Then
            TabControl1.TabPages.Add(tabStatus)
        End If
        If Not TabControl1.TabPages.Contains(tabConfig) Then
            TabControl1.TabPages.Add(tabConfig)
        End If
        If Not TabControl1.TabPages.Contains(tabWizard) Then
            TabControl1.TabPages.Add(tabWizard)
        End If
        ResetDiagnosticStatus()
    End Sub

    ''' <summary>
    ''' Both labels show the same countdown.
    ''' </summary>
    Private Sub TimerDiag_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDiag.Tick
        LogSecondsRemaining -= 1
        lblDiagText2.Text = "Seconds Remaining: " & LogSecondsRemaining
        ucWizBOPUS2.lblDiagText2.Text = "Seconds Remaining: " & LogSecondsRemaining

        If (LogSecondsRemaining <= 0) Then
            ' When the ucWizBOPUS2 control is on Panel2, reaching zero starts a new file instead
            ' of stopping. The new file sits in the same folder with a fresh timestamp, runs
            ' another 86,400 seconds and has its byte count reset to 0.
            If Panel2.Controls.Contains(ucWizBOPUS2) Then
                Try
                    Dim CurrentFilePath As String
                    ' The path is kept up to and including the last "\"; with no backslash,
                    ' LastIndexOf gives -1, so the folder part is empty.
                    CurrentFilePath = LogFileName.Substring(0, LogFileName.LastIndexOf("\") + 1)
                    LogFileName = CurrentFilePath + ReceiverSerialNumber + "-" + CStr(Year(Now)) + Format(Month(Now), "00") + Format(DatePart(DateInterval.Day, Now), "00") + "-" + _
                                        Format(DatePart(DateInterval.Hour, Now), "00") + Format(DateAndTime.Minute(Now), "00") + Format(DateAndTime.Second(Now), "00")
                    LogSecondsRemaining = 86400
                    LoggedDataByteCount = 0
                Catch ex As Exception
                    ' Any failure while renaming ends the survey through the control's own stop
                    ' button.
                    ucWizBOPUS2.btnStopSurvey.PerformClick()
                End Try
            Else
                ' Outside that wizard page, reaching zero runs the normal stop handler.
                btnDiagLogStop.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up a simulated connection with no serial port opened. The stream index and display are
    ''' reset, and the button text passes through "Connecting..." to "Disconnect" at once.
    ''' </summary>
    Private Sub OpenSimPort()
        TabControl1.TabPages.Remove(tabWarning)

        aryDSIndex = 0
        rtbDataStream.Text = ""

        btnSerialConnect.Text = "Connecting..."
        boxSerialPort.Enabled = False
        boxSerialPortSpeed.Visible = False
        cbSendHardwareBreak.Visible = False
        btnSerialConnect.Text = "Disconnect"

        SetStatus("Simulation")

        LogEvent("Connecting")
        LogEvent("Connected")
        LogEvent("Requesting version information...")
        ' A version request is sent just as on a real connection.
        SendCommandToReceiver("log versiona once")

        GoToUC(ucHome)
        GoToUCWizard(ucWizHome)
    End Sub

    ''' <summary>
    ''' Setting the countdown to 0 first disarms Timer1's no-response warning, so it cannot be
    ''' logged after the disconnect.
    ''' </summary>
    Private Sub CloseSimPort()
        SecondsUntilConnectError = 0

        SetButtonsToDisconnectedStatus()
        SetStatus("Disconnected")

        LogEvent("Disconnected")
    End Sub
End Class
