' Takes text from a serial-connected GPS receiver, joins it into CRLF-terminated lines on the UI
' thread, and sends each line either to a raw diagnostic log file, to a capture of RTK satellite
' lines, or to a prefix-based dispatcher that calls one parser per message type. The DataReceived
' handler reads whatever characters are available and passes them through Invoke, so buffering,
' parsing and all control updates run on the UI thread. ReceiveBuffer carries an unfinished
' trailing line from one chunk to the next. DirectLogging_RemainingLinesToLog and
' DirectLogging_Destination form a small state machine that diverts a counted run of lines away
' from the parsers. The GGA and RMC parsers fill status labels and keep last-seen values so that
' fix and satellite changes are logged only when they change.
Imports System.IO.Ports
Imports System.IO
Imports System.Management
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Serial Port Stuff"
    ''' <summary>
    ''' The background worker's progress percentage is used as a command code: 0 resets the buttons,
    ''' 1 sets the status and logs, 2 only logs, 3 logs to the data stream, and 10 puts the form
    ''' into its connected state; any other value does nothing.
    ''' </summary>
    Private Sub ReportStatusBGWSerial(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BGWSerial.ProgressChanged
        Select Case e.ProgressPercentage
            Case 0
                SetButtonsToDisconnectedStatus()
            Case 1
                SetStatus(e.UserState)
                LogEvent(e.UserState)
            Case 2
                LogEvent(e.UserState)
            Case 3
                LogDataStream(e.UserState, False)
            Case 10
                cbSendHardwareBreak.Checked = False
                btnSerialConnect.Text = "Disconnect"

                lblReceiverComPort.Text = "COM?"
                lblReceiverModel.Text = "Unknown Receiver"
                lblReceiverModel.Visible = True

                GoToUC(ucHome)
                GoToUCWizard(ucWizHome)
                ' Sets SecondsUntilConnectError to 5 on connect; CloseMySerialPort sets it back to
                ' 0.
                SecondsUntilConnectError = 5

        End Select
    End Sub
    Sub CloseMySerialPort()
        SecondsUntilConnectError = 0

        ' The handler is removed first so no new DataReceived events start. DoEvents then lets
        ' queued UI messages, including callbacks already sent by SendSerialLineToUIThread, run
        ' before the port closes. The one-second sleep blocks the UI thread.
        RemoveHandler COMPort.DataReceived, AddressOf SerialInput
        Application.DoEvents()
        System.Threading.Thread.Sleep(1000)
        ' Close only runs if the port is open, so calling this on a closed port still resets the
        ' buttons, status and log.
        If COMPort.IsOpen = True Then COMPort.Close()

        SetButtonsToDisconnectedStatus()
        SetStatus("Disconnected")
        LogEvent("Disconnected")


    End Sub
    ''' <summary>
    ''' Runs on the SerialPort's event thread, not the UI thread. ReadExisting returns whatever
    ''' characters are available, which may be part of a line or several lines, so line assembly is
    ''' left to CallBackSerialtoUIThread.
    ''' </summary>
    Private Sub SerialInput _
        (ByVal sender As Object, _
         ByVal e As SerialDataReceivedEventArgs)
        Try
            SendSerialLineToUIThread(COMPort.ReadExisting())
        Catch ex As TimeoutException
        End Try
    End Sub


    ''' <summary>
    ''' Control.Invoke is synchronous, so the serial thread waits until the UI callback finishes.
    ''' Exceptions thrown inside the callback come back through Invoke and are discarded by this
    ''' Catch, along with any failure to marshal the call.
    ''' </summary>
    Private Sub SendSerialLineToUIThread(ByVal IncomingData As String)
        Try
            Dim d As New SendSerialLineToUIThreadDelegate(AddressOf CallBackSerialtoUIThread)
            Me.Invoke(d, New Object() {IncomingData})
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Works in one of two modes: raw diagnostic capture while TimerDiag is enabled, otherwise line
    ''' assembly and dispatch.
    ''' </summary>
    Public Sub CallBackSerialtoUIThread(ByVal IncomingData As String)
        ' In diagnostic mode each chunk is appended unsplit to LogFileName, opening and closing
        ' the file for every chunk. ReceiveBuffer is left alone, so nothing received in this mode
        ' is parsed.
        If TimerDiag.Enabled Then
            Dim oWrite As StreamWriter
            oWrite = New StreamWriter(LogFileName, True) 'Open a streaming text file
            oWrite.Write(IncomingData) 'Write Data
            oWrite.Close() 'close the log file.

            LoggedDataByteCount += IncomingData.Length
            ' The count is shown with group separators, e.g. 1234567 becomes "Bytes Received:
            ' 1,234,567" on both the main form and the wizard page.
            lblDiagText1.Text = "Bytes Received: " & Format(LoggedDataByteCount, "###,###,###,###")
            ucWizBOPUS2.lblDiagText1.Text = "Bytes Received: " & Format(LoggedDataByteCount, "###,###,###,###")
            Exit Sub
        End If

        ReceiveBuffer &= IncomingData
        Dim TestArray() As String

        If InStr(ReceiveBuffer, vbCrLf) Then
            ' Example: a buffer of "A" & vbCrLf & "B" & vbCrLf & "C" splits into A, B, C. The loop
            ' handles A and B, and C is kept as the unfinished line. If the buffer ends in CRLF,
            ' the last element is "" and the buffer empties.
            TestArray = Split(ReceiveBuffer, vbCrLf)

            For i As Integer = 0 To UBound(TestArray) - 1
                ' While lines remain to be captured, each line is logged and handled by the
                ' capture state, and is never passed to ParseSerialLine.
                If DirectLogging_RemainingLinesToLog > 0 Then
                    DirectLogging_RemainingLinesToLog -= 1

                    LogDataStream(TestArray(i), True)

                    ' In RTKSATS1 the first captured line holds a count, optionally led by "<".
                    ' For example, "< 12" gives 12 and switches to RTKSATS2 for the next 12 lines.
                    ' A non-numeric line is shown as text instead, and the count of 0 ends the
                    ' capture. The count replaces the decrement made just above.
                    If DirectLogging_Destination = "RTKSATS1" Then
                        Dim tmpLineCount As Integer = 0
                        TestArray(i) = Trim(TestArray(i))
                        If TestArray(i).StartsWith("<") Then TestArray(i) = TestArray(i).Substring(1)
                        TestArray(i) = Trim(TestArray(i))

                        If IsNumeric(TestArray(i)) Then
                            tmpLineCount = Convert.ToInt32(TestArray(i))
                            ' The text box is cleared here so the RTKSATS2 lines that follow build
                            ' a fresh list.
                            ucReceiverCorrRTK.tbRTKsats.Text = ""
                        Else
                            ucReceiverCorrRTK.tbRTKsats.Text = TestArray(i)
                        End If
                        ucReceiverCorrRTK.lblSatsCount.Text = tmpLineCount.ToString

                        DirectLogging_RemainingLinesToLog = tmpLineCount
                        DirectLogging_Destination = "RTKSATS2"

                    ElseIf DirectLogging_Destination = "RTKSATS2" Then
                        TestArray(i) = Trim(TestArray(i))
                        If TestArray(i).StartsWith("<") Then TestArray(i) = TestArray(i).Substring(1)
                        TestArray(i) = Trim(TestArray(i))

                        ' Only lines after the first get a leading CRLF, so the list has no blank
                        ' first row.
                        If ucReceiverCorrRTK.tbRTKsats.Text.Length = 0 Then
                            ucReceiverCorrRTK.tbRTKsats.AppendText(TestArray(i))
                        Else
                            ucReceiverCorrRTK.tbRTKsats.AppendText(vbCrLf & TestArray(i))
                        End If
                    End If
                Else
                    ' Lines of 5 characters or fewer, measured before trimming, are dropped.
                    If TestArray(i).Length > 5 Then
                        ParseSerialLine(Trim(TestArray(i)))
                    End If
                End If
            Next

            ' The last split element is the text after the final CRLF, kept so the next chunk can
            ' complete it.
            ReceiveBuffer = TestArray(UBound(TestArray))
        Else
            ' With no CRLF, text builds up until it passes 4000 characters. It is then thrown
            ' away, and the notice given to ParseSerialLine matches no prefix, so it is only
            ' written to the data-stream log.
            If ReceiveBuffer.Length > 4000 Then
                ReceiveBuffer = ""
                ParseSerialLine("No line breaks found in data stream.")
            End If
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Port prefixes are cut by fixed lengths, e.g. "[COM1]#BESTPOSA,..." loses 6 characters and
    ''' "[ICOM1]" loses 7. Then the line is logged and passed to the first parser whose lower-cased
    ''' prefix matches. Lines that match no prefix are only logged.
    ''' </summary>
    Private Sub ParseSerialLine(ByVal Line As String)
        'Strip out any port prefix
        If LCase(Line).StartsWith("[com") Then Line = Line.Substring(6)
        If LCase(Line).StartsWith("[icom") Then Line = Line.Substring(7)
        If LCase(Line).StartsWith("[aux]") Then Line = Line.Substring(5)
        If LCase(Line).StartsWith("[usb") Then Line = Line.Substring(6)
        If LCase(Line).StartsWith("[xcom") Then Line = Line.Substring(7)

        'Make sure it's not a blank line
        If Line.Length = 0 Then Exit Sub

        'Log the data stream
        LogDataStream(Line, True)

        ' Matching ignores case, and both GP and GN talker IDs reach the same parser. Each prefix
        ' includes its comma or space, so similar names such as #lbandstata and #lbandtrackstata
        ' cannot match each other.
        If LCase(Line).StartsWith("$gpgga,") Or LCase(Line).StartsWith("$gngga,") Then
            ParseGPGGA(Line)
        ElseIf LCase(Line).StartsWith("$gprmc,") Or LCase(Line).StartsWith("$gnrmc,") Then
            ParseGPRMC(Line)
        ElseIf LCase(Line).StartsWith("#versiona,") Then
            ParseVERSIONA(Line)
        ElseIf LCase(Line).StartsWith("#validmodelsa,") Then
            ParseVALIDMODELSA(Line)
        ElseIf LCase(Line).StartsWith("#ethstatusa,") Then
            ParseETHSTATUSA(Line)
        ElseIf LCase(Line).StartsWith("#ipstatusa,") Then
            ParseIPSTATUSA(Line)
        ElseIf LCase(Line).StartsWith("#icomconfiga,") Then
            ParseICOMCONFIG(Line)
        ElseIf LCase(Line).StartsWith("#comconfiga,") Then
            ParseCOMCONFIGA(Line)
        ElseIf LCase(Line).StartsWith("#portstatsa,") Then
            ParsePORTSTATSA(Line)
        ElseIf LCase(Line).StartsWith("#loglista,") Then
            ParseLOGLISTA(Line)
        ElseIf LCase(Line).StartsWith("#lbandinfoa,") Then
            ParseLBANDINFOA(Line)
        ElseIf LCase(Line).StartsWith("#lbandstata,") Then
            ParseLBANDSTATA(Line)
        ElseIf LCase(Line).StartsWith("#lbandtrackstata,") Then
            ParseLBANDTRACKSTATA(Line)
        ElseIf LCase(Line).StartsWith("#terrastarinfoa,") Then
            ParseTERRASTARINFOA(Line)
        ElseIf LCase(Line).StartsWith("#terrastarstatusa,") Then
            ParseTERRASTARSTATUSA(Line)
        ElseIf LCase(Line).StartsWith("<rtksats ") Then
            ParseRTKSATS(Line)
        ElseIf LCase(Line).StartsWith("#bestposa,") Then
            ParseBESTPOSA(Line)
        ElseIf LCase(Line).StartsWith("#aveposa,") Then
            ParseAVEPOSA(Line)
        ElseIf LCase(Line).StartsWith("#cellinfoa,") Then
            ParseCELLINFOA(Line)
        ElseIf LCase(Line).StartsWith("#cellstatusa,") Then
            ParseCELLSTATUSA(Line)
        ElseIf LCase(Line).StartsWith("#cellsocketstatusa,") Then
            ParseCELLSOCKETSTATUSA(Line)
        ElseIf LCase(Line).StartsWith("#ntripstatusa,") Then
            ParseNTRIPSTATUSA(Line)
        ElseIf LCase(Line).StartsWith("#ntripsourcetablea,") Then
            ParseNTRIPSOURCETABLEA(Line)
        End If
    End Sub
#End Region

#Region "GPS String Parsing"
    Private Sub ParseGPGGA(ByVal line As String)
        ' A line without "*" is ignored. Everything from "*" onward is removed and not compared
        ' against the line.
        Dim CheckSumString As Integer = line.IndexOf("*")
        If CheckSumString = -1 Then Exit Sub
        ' Mid is 1-based, so a length equal to the 0-based index of "*" keeps exactly the text
        ' before it.
        line = Mid(line, 1, CheckSumString)
        If line.Length < 8 Then Exit Sub

        Dim LatitudeString As String = "No Data"
        Dim LongitudeString As String = "No Data"
        Dim FixType As String = "No Data"
        Dim CorrectionAgeString As String = "No Data"
        Dim CorrectionStationIDString As String = "No Data"
        Dim SatellitesCountString As String = "No Data"
        Dim HDOPString As String = "No Data"
        Dim ElevationString As String = "No Data"

        Dim TestArray() As String
        TestArray = Split(line, ",")

        ' UBound greater than 13 means at least 15 fields, so indexes up to 14, the station ID,
        ' exist.
        If UBound(TestArray) > 13 Then

            If TestArray(2) <> "" And TestArray(3) <> "" And TestArray(4) <> "" And TestArray(5) <> "" Then
                If IsNumeric(TestArray(2)) And IsNumeric(TestArray(4)) Then
                    'Convert Latitude from DMS to DD.DDD
                    Dim templat As Double = CDbl(TestArray(2)) / 100
                    ' Field 2 is ddmm.mmmm. Example: 4807.038 / 100 = 48.07038. The fraction
                    ' 0.07038 is taken off to leave 48 degrees, and 0.07038 * 100 / 60 = 0.1173,
                    ' giving 48.1173.
                    Dim templat_int As Double = templat Mod 1
                    templat -= templat_int
                    templat_int = (templat_int * 100) / 60
                    inlatitude = templat + templat_int
                    If TestArray(3) = "S" Then inlatitude = -inlatitude

                    ' Longitude is dddmm.mmmm and is converted the same way: 01131.000 gives 11 +
                    ' 31 / 60 = 11.5167; W makes it negative.
                    Dim templong As Double = CDbl(TestArray(4)) / 100
                    Dim templong_int As Double = templong Mod 1
                    templong -= templong_int
                    templong_int = (templong_int * 100) / 60
                    inlongitude = templong + templong_int
                    If TestArray(5) = "W" Then inlongitude = -inlongitude

                    LatitudeString = inlatitude
                    LongitudeString = inlongitude
                Else
                    LatitudeString = "Bad Data"
                    LongitudeString = "Bad Data"
                End If
            End If

            ' fixsorted ranks fix types by quality apart from their code. Float RTK (5) ranks 39,
            ' below RTK (4) at 40, so a change from 4 to 5 is logged as degraded even though the
            ' code went up.
            If TestArray(6) <> "" And IsNumeric(TestArray(6)) = True Then
                infixquality = CInt(TestArray(6))
                Select Case infixquality
                    Case 1
                        gpstype = "No Differential Correction"
                        fixsorted = 10
                    Case 2
                        gpstype = "DGPS"
                        fixsorted = 20
                    Case 3
                        gpstype = "PPS Fix"
                        fixsorted = 30
                    Case 4
                        gpstype = "RTK (Real Time Kinematic)"
                        fixsorted = 40
                    Case 5
                        gpstype = "Float RTK"
                        fixsorted = 39
                    Case 6
                        gpstype = "Estimated (Dead Reconing)"
                        fixsorted = 11
                    Case 7
                        gpstype = "Manual Input Mode"
                        fixsorted = 8
                    Case 8
                        gpstype = "Simulation"
                        fixsorted = 9
                    Case 9
                        gpstype = "WAAS"
                        fixsorted = 21
                    Case Else
                        gpstype = "Invalid"
                        fixsorted = 0
                End Select
                FixType = gpstype

                If infixquality <> LastFixQuality Then
                    ' A LastFixQuality of -1 means there is no earlier reading, so the first value
                    ' is logged without a direction.
                    If LastFixQuality = -1 Then
                        LogEvent("GPS Fix Quality is " & infixquality & " (" & gpstype & ")")
                    Else
                        If fixsorted > lastfixsorted Then
                            LogEvent("GPS Fix Quality Increased from " & LastFixQuality & " to " & infixquality & " (" & gpstype & ")")
                        Else
                            LogEvent("GPS Fix Quality Degraded from " & LastFixQuality & " to " & infixquality & " (" & gpstype & ")")

                        End If
                    End If
                    LastFixQuality = infixquality
                    lastfixsorted = fixsorted
                End If

                ' The correction age (field 13) and station ID (field 14) are only read when field
                ' 6 is numeric; otherwise they stay "No Data".
                Dim tmpstr As String = TestArray(13)
                If IsNumeric(tmpstr) Then CorrectionAgeString = tmpstr & " seconds" Else CorrectionAgeString = tmpstr

                CorrectionStationIDString = TestArray(14)
            End If

            If TestArray(7) <> "" And IsNumeric(TestArray(7)) = True Then
                insatstracked = CInt(TestArray(7))
                SatellitesCountString = insatstracked.ToString
                ' Satellite count changes are logged only on a change, using the same -1
                ' first-reading rule as fix quality.
                If insatstracked <> LastSatsTracked Then
                    If LastSatsTracked = -1 Then
                        LogEvent("Number of Satellites tracked is " & insatstracked)
                    Else
                        If insatstracked > LastSatsTracked Then
                            LogEvent("Number of Satellites tracked Increased from " & LastSatsTracked & " to " & insatstracked)
                        Else
                            LogEvent("Number of Satellites tracked Decreased from " & LastSatsTracked & " to " & insatstracked)

                        End If
                    End If

                    LastSatsTracked = insatstracked
                End If
            End If
            If TestArray(8) <> "" And IsNumeric(TestArray(8)) = True Then
                HDOPString = CDec(TestArray(8)).ToString
            End If
        End If

        ' This check is separate from the one above, so a sentence with 10 to 14 fields still
        ' shows its elevation while the other labels stay "No Data".
        If UBound(TestArray) > 8 Then
            If TestArray(9) <> "" And IsNumeric(TestArray(9)) = True Then
                ElevationString = CDec(TestArray(9)).ToString & " M"
            End If
        End If
        lblStatLatitude.Text = LatitudeString
        lblStatLongitude.Text = LongitudeString
        lblStatGPSType.Text = FixType
        lblStatCorrAge.Text = CorrectionAgeString
        lblStatCorrStationID.Text = CorrectionStationIDString
        lblStatSatCount.Text = SatellitesCountString
        lblStatHDOP.Text = HDOPString
        lblStatAltitude.Text = ElevationString

        ' The counter is reset on every GGA, so DisplayShowGGA is called only on the first GGA
        ' after more than 4 seconds without one.
        If SecondsSinceLastGGA > 4 Then DisplayShowGGA()
        SecondsSinceLastGGA = 0

        ' During a self survey each GGA updates the wizard page. The label colour follows the fix
        ' code, and code 7 ends the survey.
        If DoingSelfSurvey Then
            ucWizBSelf2.lblFixType.Text = "Fix Type: " & FixType
            ucWizBSelf2.lblLatitude.Text = "Latitude: " & inlatitude
            ucWizBSelf2.lblLongitude.Text = "Longitude: " & inlongitude
            ucWizBSelf2.lblElevation.Text = "Elevation: " & ElevationString

            Select Case infixquality
                Case 1
                    ucWizBSelf2.lblFixType.BackColor = Color.LightBlue
                ' Code 7 stops the survey: it sends "unlog aveposa", stores the coordinates, uses
                ' the elevation field if it is numeric (0 otherwise), and shows the save button.
                Case 7
                    DoingSelfSurvey = False

                    SendCommandToReceiver("unlog aveposa")

                    ucWizBSelf2.lblStatus.Text = "Surveying Complete."
                    ucWizBSelf2.Latitude = inlatitude
                    ucWizBSelf2.Longitude = inlongitude
                    ucWizBSelf2.Elevation = 0
                    If TestArray(9) <> "" And IsNumeric(TestArray(9)) = True Then
                        ucWizBSelf2.Elevation = CDec(TestArray(9))
                    End If
                    ucWizBSelf2.btnSaveCoords.Visible = True
                    ucWizBSelf2.lblFixType.BackColor = Color.LightGreen
                Case Else
                    ucWizBSelf2.lblFixType.BackColor = Color.Pink
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Uses the same checksum stripping as ParseGPGGA. Speed and heading are shown only when the
    ''' status is A or D and both coordinates are numeric.
    ''' </summary>
    Private Sub ParseGPRMC(ByVal line As String)
        Dim CheckSumString As Integer = line.IndexOf("*")
        If CheckSumString = -1 Then Exit Sub
        line = Mid(line, 1, CheckSumString)
        If line.Length < 8 Then Exit Sub

        Dim SpeedString As String = "No Data"
        Dim HeadingString As String = "No Data"

        Dim GoodData As Boolean = False
        Dim cursogr As Decimal = 0
        Dim courtr As Decimal = 0

        Dim TestArray() As String
        TestArray = Split(line, ",")

        If UBound(TestArray) > 7 Then
            If TestArray(2) = "A" Or TestArray(2) = "D" Then
                If TestArray(3) <> "" And TestArray(4) <> "" And TestArray(5) <> "" And TestArray(6) <> "" Then
                    If IsNumeric(TestArray(3)) And IsNumeric(TestArray(5)) Then
                        GoodData = True
                        If TestArray(7) <> "" And IsNumeric(TestArray(7)) = True Then
                            cursogr = CDec(TestArray(7))
                        End If
                        If TestArray(8) <> "" And IsNumeric(TestArray(8)) = True Then
                            courtr = CDec(TestArray(8))
                        End If
                    End If
                End If
            End If
        End If

        If GoodData Then
            Dim __direction As String = ""
            ' Each branch covers the 45-degree sector centred on a compass point, and the first
            ' matching case wins. For example, 100 gives E, and 350 falls through to Case Else and
            ' gives N.
            Select Case courtr
                Case Is < 22.5D : __direction = "N"  'North
                Case Is < 67.5D : __direction = "NE"  'North East
                Case Is < 112.5D : __direction = "E"  'East
                Case Is < 157.5D : __direction = "SE"  'South East
                Case Is < 202.5D : __direction = "S"  'South
                Case Is < 247.5D : __direction = "SW"  'South West
                Case Is < 292.5D : __direction = "W"  'West
                Case Is < 337.5D : __direction = "NW"  'North West
                Case Else : __direction = "N"  'North
            End Select

            ' RMC gives the speed in knots; one knot is 1.852 km/h.
            SpeedString = Format(cursogr * 1.852D, "0.0") & " Km/Hr"
            ' Chr(176) is the degree sign. For example, course 100 and 10 knots show "100.0° (E)"
            ' and "18.5 Km/Hr".
            HeadingString = Format(courtr, "0.0") & Chr(176) & " (" & __direction & ")"

        End If

        ' Without good data both labels are reset to "No Data" instead of keeping their old
        ' values.
        lblStatSpeed.Text = SpeedString
        lblStatHeading.Text = HeadingString

        ' Same rule as for GGA: DisplayShowRMC runs only on the first RMC after more than 4
        ' seconds without one.
        If SecondsSinceLastRMC > 4 Then DisplayShowRMC()
        SecondsSinceLastRMC = 0
    End Sub
#End Region
End Class
