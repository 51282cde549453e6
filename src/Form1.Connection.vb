' Manages the connection between this form and a receiver over one of three transports chosen by
' SerialPort: a positive COM port number, 0 for the simulator, or -1 for the network. LoadSettings
' and PopulateSerialPortList fill SerialPort, SerialPortSpeed and the settings controls, and the
' combo box handlers keep those fields in step with what the user picks. SendCommandToReceiver and
' btnSerialConnect_Click both branch on the same SerialPort values, so the three transports must
' keep these sentinels. A serial connection is opened on BGWSerial, which copies its inputs from
' an argument array and reports each step back with progress codes. GoToUC and
' UnregisterOnChangedCommands share ActiveOnChangedCommands so that the logs a view started are
' stopped when the user leaves it.
Imports System.Management ' For WMI to get serial port (COM port) names
Imports System.IO.Ports ' For Comm data over serial
Imports Microsoft.VisualBasic.DateAndTime
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of the cases must match boxSpeed_SelectionChangeCommitted, which maps indexes back
    ''' to speeds. Any speed not listed lands on index 9, which that handler turns into 460800. So
    ''' 460800 round-trips, but an unlisted speed such as 1200 would also show as index 9 and become
    ''' 460800 if the user commits the box.
    ''' </summary>
    Public Sub UpdateDisplayPortSpeed()
        'Changes settings page port speed to match SerialPortSpeed
        Select Case SerialPortSpeed
            Case 2400
                boxSerialPortSpeed.SelectedIndex = 0
            Case 4800
                boxSerialPortSpeed.SelectedIndex = 1
            Case 9600
                boxSerialPortSpeed.SelectedIndex = 2
            Case 14400
                boxSerialPortSpeed.SelectedIndex = 3
            Case 19200
                boxSerialPortSpeed.SelectedIndex = 4
            Case 38400
                boxSerialPortSpeed.SelectedIndex = 5
            Case 57600
                boxSerialPortSpeed.SelectedIndex = 6
            Case 115200
                boxSerialPortSpeed.SelectedIndex = 7
            Case 230400
                boxSerialPortSpeed.SelectedIndex = 8
            Case Else
                boxSerialPortSpeed.SelectedIndex = 9
        End Select
        ' This makes the speed box visible whatever port is selected, so calling it after
        ' SetSerialResetVisibility shows the box again even for Simulator or Network.
        boxSerialPortSpeed.Visible = True
    End Sub

    ''' <summary>
    ''' COM entries can carry a description suffix such as "COM1 (Communications Port)". That is why
    ''' they are caught by the Else branch rather than matched by name.
    ''' </summary>
    Private Sub SetSerialResetVisibility()
        'Updates user options to show the relevant settings
        If boxSerialPort.SelectedItem = "Simulator" Then
            cbSendHardwareBreak.Visible = False
            boxSerialPortSpeed.Visible = False
            tbHost.Visible = False
            btnNetworkScan.Visible = False
        ElseIf boxSerialPort.SelectedItem = "Network" Then
            cbSendHardwareBreak.Visible = False
            boxSerialPortSpeed.Visible = False
            tbHost.Visible = True
            btnNetworkScan.Visible = True
        Else
            cbSendHardwareBreak.Visible = True
            boxSerialPortSpeed.Visible = True
            tbHost.Visible = False
            btnNetworkScan.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Before the new view is hosted, the logs started by the previous view are stopped. Then the
    ''' new view's number from 1 to 5 is recorded so that the next switch knows which unlog commands
    ''' to send. Views not listed here leave ActiveOnChangedCommands at 0, because
    ''' UnregisterOnChangedCommands resets it.
    ''' </summary>
    Public Sub GoToUC(ByVal UC As UserControl)
        'Change to another user control in the window

        If ActiveOnChangedCommands > 0 Then
            UnregisterOnChangedCommands()
        End If
        If UC.Equals(ucReceiver) Then
            ActiveOnChangedCommands = 1
        End If
        If UC.Equals(ucReceiverCorrCellStatus) Then
            ActiveOnChangedCommands = 2
        End If
        If UC.Equals(ucReceiverCorrCellSocket) Then
            ActiveOnChangedCommands = 3
        End If
        If UC.Equals(ucReceiverCorrCellNStatus) Then
            ActiveOnChangedCommands = 4
        End If
        If UC.Equals(ucReceiverCorrTerra) Then
            ActiveOnChangedCommands = 5
        End If
        ' The panel is cleared first so that it hosts only one user control, which is then
        ' stretched to fill the panel.
        Panel1.Controls.Clear()
        Panel1.Controls.Add(UC)

        UC.Width = Panel1.Width
        UC.Height = Panel1.Height
    End Sub

    ''' <summary>
    ''' Stops any logs started by the previous view, as GoToUC does, but sets no new view number, so
    ''' ActiveOnChangedCommands stays 0 while a wizard page is shown.
    ''' </summary>
    Public Sub GoToUCWizard(ByVal UC As UserControl)
        'Change to another user control in the window

        If ActiveOnChangedCommands > 0 Then
            UnregisterOnChangedCommands()
        End If
        Panel2.Controls.Clear()
        Panel2.Controls.Add(UC)
        UC.Width = Panel2.Width
        UC.Height = Panel2.Height
    End Sub

    ''' <summary>
    ''' Each view number maps to the unlog commands for the logs it streams, and view 5 stops three
    ''' logs. These commands go through SendCommandToReceiver, so they follow the current transport.
    ''' On a closed serial port they are dropped. The counter is reset at the end, so a second call
    ''' sends nothing.
    ''' </summary>
    Private Sub UnregisterOnChangedCommands()
        If ActiveOnChangedCommands = 1 Then
            ' For view 1, bestposa is unlogged only while btnRefresh1Hz is hidden.
            If Me.ucReceiver.btnRefresh1Hz.Visible = False Then
                SendCommandToReceiver("unlog bestposa")
            End If
        End If
        If ActiveOnChangedCommands = 2 Then
            SendCommandToReceiver("unlog cellstatusa")
        End If
        If ActiveOnChangedCommands = 3 Then
            SendCommandToReceiver("unlog cellsocketstatusa")
        End If
        If ActiveOnChangedCommands = 4 Then
            SendCommandToReceiver("unlog ntripstatusa")
        End If
        If ActiveOnChangedCommands = 5 Then
            SendCommandToReceiver("unlog lbandtrackstata")
            SendCommandToReceiver("unlog terrastarstatusa")
            SendCommandToReceiver("unlog terrastarinfoa")
        End If
        ActiveOnChangedCommands = 0
    End Sub

    ''' <summary>
    ''' Every setting is first read into a string that defaults to empty. If reading one throws, the
    ''' ones after it stay empty and are skipped by the length checks below, so the controls keep
    ''' their designer values.
    ''' </summary>
    Private Sub LoadSettings()
        Dim port As String = ""
        Dim baud As String = ""
        Dim NTRIPCasterIP As String = ""
        Dim NTRIPCasterPort As String = ""
        Dim NTRIPMountPoint As String = ""
        Dim NTRIPUsername As String = ""
        Dim NTRIPPassword As String = ""
        Dim NTRIPFormat As String = ""
        Dim NTRIPGGAInterval As String = ""
        Try
            port = My.Settings.SavedSerialPort
            baud = My.Settings.SavedSerialBaudRate
            NTRIPCasterIP = My.Settings.SavedNTRIPCasterIP
            NTRIPCasterPort = My.Settings.SavedNTRIPCasterPort
            NTRIPMountPoint = My.Settings.SavedNTRIPMountPoint
            NTRIPUsername = My.Settings.SavedNTRIPUsername
            NTRIPPassword = My.Settings.SavedNTRIPPassword
            NTRIPFormat = My.Settings.SavedNTRIPFormat
            NTRIPGGAInterval = My.Settings.SavedNTRIPGGAInterval
            tbHost.Text = My.Settings.SavedHostname
        Catch ex As Exception

        End Try

        ' Only a positive number is restored. A saved 0 or negative value leaves SerialPort
        ' unchanged, and OpenMySerialPort saves only for serial connections.
        If port.Length > 0 Then
            If IsNumeric(port) Then
                Dim dummy As Integer = CInt(port)
                If dummy > 0 Then
                    SerialPort = dummy
                End If
            End If
        End If
        ' Only speeds up to 115200 are matched. A saved 230400 or 460800 leaves SerialPortSpeed
        ' unchanged.
        Select Case baud
            Case "2400"
                SerialPortSpeed = 2400
            Case "4800"
                SerialPortSpeed = 4800
            Case "9600"
                SerialPortSpeed = 9600
            Case "14400"
                SerialPortSpeed = 14400
            Case "19200"
                SerialPortSpeed = 19200
            Case "38400"
                SerialPortSpeed = 38400
            Case "57600"
                SerialPortSpeed = 57600
            Case "115200"
                SerialPortSpeed = 115200
        End Select

        If NTRIPCasterIP.Length > 0 Then
            ucReceiverCorrCellNCaster.tbC1.Text = NTRIPCasterIP
        End If
        If NTRIPCasterPort.Length > 0 Then
            ucReceiverCorrCellNCaster.tbC2.Text = NTRIPCasterPort
        End If
        If NTRIPMountPoint.Length > 0 Then
            ucReceiverCorrCellNMount.tbC1.Text = NTRIPMountPoint
        End If
        If NTRIPUsername.Length > 0 Then
            ucReceiverCorrCellNMount.tbC2.Text = NTRIPUsername
        End If
        If NTRIPPassword.Length > 0 Then
            ucReceiverCorrCellNMount.tbC3.Text = NTRIPPassword
        End If
        ' The saved format is an index into boxFormat and is applied only when it falls from 0 to
        ' 4. Text that is not a number or is out of range is ignored.
        If NTRIPFormat.Length > 0 AndAlso IsNumeric(NTRIPFormat) Then
            Dim i As Integer = CInt(NTRIPFormat)
            If i >= 0 And i <= 4 Then
                ucReceiverCorrCellNMount.boxFormat.SelectedIndex = i
            End If
        End If
        ' Same rule for the GGA interval, with indexes from 0 to 2 accepted.
        If NTRIPGGAInterval.Length > 0 AndAlso IsNumeric(NTRIPGGAInterval) Then
            Dim i As Integer = CInt(NTRIPGGAInterval)
            If i >= 0 And i <= 2 Then
                ucReceiverCorrCellNMount.boxSendGGA.SelectedIndex = i
            End If
        End If
    End Sub

    ''' <summary>
    ''' The list always ends with "Network" and "Simulator" after the COM ports. This layout lets
    ''' index 0 stand for the first COM port, or for Network when there are no COM ports.
    ''' </summary>
    Private Sub PopulateSerialPortList()
        'Get all available port numbers on the computer which start with COM and update the Details Tab. Detect available RS 232 ports 
        boxSerialPort.Items.Clear()

        'Look for prior setting, to default to it
        Dim SettingPort As String = "COM" & SerialPort.ToString

        'Gather list of RS 232 devices
        Dim objSearcher As New ManagementObjectSearcher("root\cimv2", _
                                    "SELECT * FROM Win32_SerialPort")

        ' If the WMI query fails, the user is told and objItems stays Nothing. The ports are still
        ' listed, only without descriptions.
        Dim objItems As ManagementObjectCollection = Nothing
        Try
            objItems = objSearcher.Get

        Catch ex As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & ex.Message)
        End Try
        ' DefaultSelection ends up as the number of the first COM port listed, or -1 (Network)
        ' when there are none. That matches item 0 of the finished list.
        Dim DefaultSelection As Integer = -1 'Network, the first item on a list with no COM ports
        Dim PriorSelectionFound As Boolean = False
        Dim PriorSelectionNum As Integer = 0
        Dim NextPriorSelectionNum As Integer = 0


        ' The first three characters are dropped and only digits are kept, so "COM12" becomes "12"
        ' and is rebuilt as "COM12" below.
        For Each portname In My.Computer.Ports.SerialPortNames
            Dim chars() As Char = portname.Substring(3).ToCharArray
            portname = ""
            For Each ch As Char In chars
                If System.Char.IsDigit(ch) Then
                    portname = portname & ch.ToString
                End If
            Next
            If boxSerialPort.Items.Count = 0 Then DefaultSelection = CInt(portname)
            portname = "COM" & portname
            Dim desc As String = ""
            If objItems IsNot Nothing Then
                For Each queryObj As ManagementObject In objItems
                    Dim s As String = CStr(queryObj("Name"))
                    ' The search is for the port in parentheses, so "(COM1)" does not match
                    ' "(COM12)". InStr is 1-based, so Substring(0, i - 2) drops the "(" and the
                    ' space before it. For "Communications Port (COM1)", i is 21 and the result is
                    ' "Communications Port". If several WMI entries match, the last one wins.
                    Dim i As Integer = InStr(s, "(" & portname & ")")
                    If i Then desc = " (" & s.Substring(0, i - 2) & ")"
                Next
            End If
            boxSerialPort.Items.Add(portname & desc)
            ' NextPriorSelectionNum is the list index of the saved port. SettingPort is built from
            ' SerialPort, so a value of 0 or -1 never matches a COM name.
            If portname = SettingPort Then
                NextPriorSelectionNum = PriorSelectionNum
                PriorSelectionFound = True
            End If
            PriorSelectionNum += 1
        Next
        ' When the saved port is missing, selection falls to index 0. SerialPort is set to match
        ' it: the first COM number, or -1 for Network.
        If Not PriorSelectionFound Then SerialPort = DefaultSelection
        boxSerialPort.Items.Add("Network")
        boxSerialPort.Items.Add("Simulator")
        boxSerialPort.SelectedIndex = NextPriorSelectionNum
        SetSerialResetVisibility()
    End Sub

    ''' <summary>
    ''' Turns the chosen item back into the SerialPort sentinel that the connect and send code
    ''' branch on.
    ''' </summary>
    Private Sub boxSerialPort_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxSerialPort.SelectionChangeCommitted
        'Update the Serial port class selection based on the value selection box
        If boxSerialPort.SelectedItem = "Simulator" Then
            SerialPort = 0
        ElseIf boxSerialPort.SelectedItem = "Network" Then
            SerialPort = -1
        Else
            ' "COM3 (USB Serial)" is cut at its first space to give "COM3", and then "COM" is
            ' removed to leave 3.
            Dim port As String = boxSerialPort.SelectedItem
            Dim i As Integer = InStr(port, " ")
            If i Then port = port.Substring(0, i - 1)
            port = Replace(port, "COM", "")
            SerialPort = CInt(port)
        End If
        SetSerialResetVisibility()

    End Sub

    ''' <summary>
    ''' The flag is always updated, but the warning tab is only shown or hidden while the checkbox
    ''' is visible, which is only for COM ports.
    ''' </summary>
    Private Sub cbSendHardwareBreak_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSendHardwareBreak.CheckedChanged
        'Update the SendHardwareBreak boolean
        If cbSendHardwareBreak.Checked Then
            SendHardwareBreak = True
        Else
            SendHardwareBreak = False
        End If

        If cbSendHardwareBreak.Visible Then
            If cbSendHardwareBreak.Checked Then
                ' The warning page is appended and tab index 1 is selected.
                TabControl1.TabPages.Add(tabWarning)
                TabControl1.SelectedIndex = 1
            Else
                ' The first tab is selected before the warning page is removed.
                TabControl1.SelectedIndex = 0
                TabControl1.TabPages.Remove(tabWarning)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the inverse of UpdateDisplayPortSpeed. Index 9 and any other index, including -1,
    ''' give 460800.
    ''' </summary>
    Private Sub boxSpeed_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxSerialPortSpeed.SelectionChangeCommitted
        'Update the Serial port speed  class selection based on the value selection box
        Select Case boxSerialPortSpeed.SelectedIndex
            Case 0
                SerialPortSpeed = 2400
            Case 1
                SerialPortSpeed = 4800
            Case 2
                SerialPortSpeed = 9600
            Case 3
                SerialPortSpeed = 14400
            Case 4
                SerialPortSpeed = 19200
            Case 5
                SerialPortSpeed = 38400
            Case 6
                SerialPortSpeed = 57600
            Case 7
                SerialPortSpeed = 115200
            Case 8
                SerialPortSpeed = 230400
            Case Else
                SerialPortSpeed = 460800
        End Select
    End Sub

    Private Sub SetStatus(ByVal Status As String)
        'Set the status text
        lblStatus.Text = "Status: " & Status
    End Sub

    ''' <summary>
    ''' Once the log passes 5000 characters, Mid keeps the text from character 1000 onward
    ''' (1-based). The partial first line is then cut off up to and including its first line feed.
    ''' For example, 5001 characters become 4002, then lose the rest of their first line. If there
    ''' is no line feed, IndexOf returns -1 and nothing more is removed.
    ''' </summary>
    Public Sub LogEvent(ByVal Message As String)
        'Add Message to the event log
        If rtbEvents.TextLength > 5000 Then
            Dim s As String = Mid(rtbEvents.Text, 1000)
            s = s.Remove(0, s.IndexOf(Chr(10)) + 1)
            rtbEvents.Text = s
        End If

        If rtbEvents.TextLength = 0 Then
            ' Each entry is prefixed with the current time, and a line break is added only between
            ' entries.
            rtbEvents.Text = CStr(TimeOfDay) & " - " & Message
        Else
            rtbEvents.AppendText(vbCrLf & CStr(TimeOfDay) & " - " & Message)
        End If

        ' After appending, the control is sent a vertical scroll window message so that the newest
        ' entry comes into view.
        SendMessage(rtbEvents.Handle, WM_VSCROLL, New IntPtr(7), New IntPtr(0))
    End Sub

    ''' <summary>
    ''' aryDSLines and aryDSColor hold the last 100 lines and whether each came from the receiver.
    ''' Messages that arrive while paused are dropped, not buffered.
    ''' </summary>
    Private Sub LogDataStream(ByVal Message As String, ByVal FromReceiver As Boolean)
        'Add Message to the data stream log
        If PauseDataStream Then Return

        ' When 100 lines have been stored since the last rebuild, the box is rewritten with just
        ' those 100 lines. Between rebuilds it grows to at most 200 lines.
        If aryDSIndex = 100 Then
            Dim s As String = aryDSLines(0)
            For i As Integer = 1 To 99
                s = s & vbCrLf & aryDSLines(i)
            Next
            rtbDataStream.Text = s

            ' Each line is counted with one separator character, and l ends on that separator.
            ' With lines "ab" and "cde": the first pass gives l = 2 and a start of 0 with length
            ' 2. The second gives l = 6 and a start of 3 with length 3.
            Dim l As Integer = -1
            For i As Integer = 0 To 99
                l += (aryDSLines(i).Length + 1)
                rtbDataStream.SelectionStart = l - (aryDSLines(i).Length)
                rtbDataStream.SelectionLength = aryDSLines(i).Length
                ' Receiver lines are black and lines sent by the PC are blue, the same rule used
                ' for new lines below.
                If aryDSColor(i) Then
                    rtbDataStream.SelectionColor = Color.Black
                Else
                    rtbDataStream.SelectionColor = Color.Blue
                End If
            Next
            aryDSIndex = 0
        End If

        If FromReceiver Then
            Message = "rcvr>pc: " & Message
        Else
            Message = "pc>rcvr: " & Message
        End If
        aryDSLines(aryDSIndex) = Message
        aryDSColor(aryDSIndex) = FromReceiver
        aryDSIndex += 1

        ' The new line is selected by its length from the end of the text so that only it gets
        ' recolored.
        If rtbDataStream.TextLength = 0 Then
            rtbDataStream.SelectionStart = 0
            rtbDataStream.Text = Message
            rtbDataStream.SelectionLength = Message.Length
            If FromReceiver Then
                rtbDataStream.SelectionColor = Color.Black
            Else
                rtbDataStream.SelectionColor = Color.Blue
            End If
        Else
            rtbDataStream.AppendText(vbCrLf & Message)
            rtbDataStream.SelectionStart = rtbDataStream.TextLength - Message.Length
            rtbDataStream.SelectionLength = Message.Length

            If FromReceiver Then
                rtbDataStream.SelectionColor = Color.Black
            Else
                rtbDataStream.SelectionColor = Color.Blue
            End If

        End If
        ' The caret is moved to the end to clear the selection and scroll to the newest line.
        rtbDataStream.SelectionStart = rtbDataStream.TextLength
        rtbDataStream.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' The button text doubles as the pause state, so the two must change together.
    ''' </summary>
    Private Sub btnPauseDataStream_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPauseDataStream.Click
        'Handle toggling buttons on and off
        If btnPauseDataStream.Text = "Pause" Then
            btnPauseDataStream.Text = "Continue"
            PauseDataStream = True
        Else
            btnPauseDataStream.Text = "Pause"
            PauseDataStream = False
        End If
    End Sub

    ''' <summary>
    ''' The route follows SerialPort. The simulator handles the command itself, the network path
    ''' only queues text, and the serial path writes at once.
    ''' </summary>
    Public Sub SendCommandToReceiver(ByVal cmd As String)
        'Send a command to the receiver, log it in the event log
        'Get the serial port byte array
        'Write the array to the corresponding stream
        If SerialPort = 0 Then
            LogDataStream(cmd, False)
            ParseSimCommand(cmd)
        ElseIf SerialPort < 0 Then
            LogDataStream(cmd, False)
            ' Once the network queue is over 1000 characters, its unsent contents are thrown away
            ' and only this command is kept.
            If NetworkOutboundQueue.Length > 1000 Then
                NetworkOutboundQueue = cmd & vbCrLf
            Else
                NetworkOutboundQueue = NetworkOutboundQueue & cmd & vbCrLf
            End If
        Else
            ' On a closed port the command is neither sent nor logged. ASCII encoding turns any
            ' non-ASCII character into '?'.
            If COMPort.IsOpen Then
                LogDataStream(cmd, False)
                Dim portSendByte As Byte()
                portSendByte = System.Text.Encoding.ASCII.GetBytes(cmd & vbCrLf)
                COMPort.Write(portSendByte, 0, portSendByte.Length)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button text is the connection state. Any text other than "Connect", including
    ''' "Connecting...", takes the close branch.
    ''' </summary>
    Private Sub btnSerialConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSerialConnect.Click
        If btnSerialConnect.Text = "Connect" Then
            If SerialPort = 0 Then
                OpenSimPort()
            ElseIf SerialPort < 0 Then
                OpenNetworkPort()
            Else
                OpenMySerialPort()
            End If
        Else
            If SerialPort = 0 Then
                CloseSimPort()
            ElseIf SerialPort < 0 Then
                CloseNetworkPort()
            Else
                CloseMySerialPort()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The port and speed are saved before connecting, and any error while saving is ignored. The
    ''' data stream ring and its box are then reset, so indexes start from 0 for the new session.
    ''' </summary>
    Public Sub OpenMySerialPort()
        Try
            My.Settings.SavedSerialPort = SerialPort
            My.Settings.SavedSerialBaudRate = SerialPortSpeed
            My.Settings.Save()
        Catch ex As Exception

        End Try
        TabControl1.TabPages.Remove(tabWarning)

        aryDSIndex = 0
        rtbDataStream.Text = ""

        ' Port and speed controls are locked or hidden while the worker runs.
        btnSerialConnect.Text = "Connecting..."
        boxSerialPort.Enabled = False
        boxSerialPortSpeed.Visible = False
        cbSendHardwareBreak.Visible = False

        BGWSerial.Dispose()
        BGWSerial.WorkerReportsProgress = True
        BGWSerial.WorkerSupportsCancellation = True

        ' DoWork takes a single argument, so the values are packed in this order and read back by
        ' the same indexes there. They are copied now so the worker does not read form fields.
        Dim args() As Object
        ReDim args(2)
        args(0) = SerialPort
        args(1) = SendHardwareBreak
        args(2) = SerialPortSpeed
        ' RunWorkerAsync throws if the worker is still busy. That case is swallowed here.
        Try
            BGWSerial.RunWorkerAsync(args)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BGWSerial_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BGWSerial.DoWork
        'Will try to send a break state for 250ms, reconnect at 9600bps, set Com1 to the desired port speed, and then reconnect at that new speed.
        Dim args() As Object = e.Argument
        ' The port number, break flag and speed are taken from the argument array built by
        ' OpenMySerialPort.
        Dim iPort As Integer = CInt(args(0))
        Dim bSendHardwareBreak As Boolean = CBool(args(1))
        Dim iDesiredSpeed As Integer = CInt(args(2))

        ' RTS and DTR are dropped before closing, and the 500 ms sleep gives the close time to
        ' finish before the port is set up again.
        If COMPort.IsOpen Then
            'Make sure the port is really closed
            COMPort.RtsEnable = False
            COMPort.DtrEnable = False
            COMPort.Close()
            Application.DoEvents() 'Force the Network streaming process to end (if applicable)
            Threading.Thread.Sleep(500)
        End If

        ' These port settings apply to both paths below, and only the baud rate differs between
        ' them.
        COMPort.PortName = "COM" & CStr(iPort)
        COMPort.DataBits = SerialDataBits
        COMPort.StopBits = StopBits.One
        COMPort.WriteTimeout = 2000
        COMPort.ReadTimeout = 2000

        ' The break sequence always opens at 9600 first. It then asks the receiver, at that speed,
        ' to switch to the desired speed, closes, and reopens at that speed.
        If bSendHardwareBreak Then
            'Set port speed to 9600 (the factory default)
            COMPort.BaudRate = 9600
            BGWSerial.ReportProgress(1, "Connecting at 9600bps")
            Try
                COMPort.Open() ' Causing exceptions when com port is already open.
            Catch ex As Exception
                ' Open failures are sorted by their lowercase message text. On this first open the
                ' baud rate is 9600, so the high-speed hint below never applies here. Every
                ' failure ends with progress code 0 before returning.
                If LCase(ex.Message).Contains("the semaphore timeout period has expired") Then
                    MsgBox(ex.Message & vbCrLf & "Check that your bluetooth device is powered on and paired correctly.")
                ElseIf LCase(ex.Message).StartsWith("access to the port") And LCase(ex.Message).EndsWith("is denied.") Then
                    BGWSerial.ReportProgress(1, "Access is denied.")
                Else
                    If COMPort.BaudRate > 115200 Then
                        BGWSerial.ReportProgress(1, "Disconnected, Error. Hardware may not support baud rates above 115,200 bps.")
                    Else
                        BGWSerial.ReportProgress(1, "Disconnected, Error.")
                    End If
                    MsgBox(ex.Message)
                End If
                BGWSerial.ReportProgress(0, "")
                Return
            End Try
            'Check that it opened correctly
            If COMPort.IsOpen = False Then
                BGWSerial.ReportProgress(1, "Error: Port didn't open properly.")
                BGWSerial.ReportProgress(0, "")
                Exit Sub
            End If
            ' Two 250 ms breaks are sent, 1500 ms apart, followed by a 300 ms wait before any
            ' command.
            BGWSerial.ReportProgress(1, "Sending break state for 250ms")
            COMPort.BreakState = True
            Threading.Thread.Sleep(250)
            COMPort.BreakState = False
            BGWSerial.ReportProgress(1, "Waiting 1500ms")
            Threading.Thread.Sleep(1500)
            BGWSerial.ReportProgress(1, "Sending break state for 250ms")
            COMPort.BreakState = True
            Threading.Thread.Sleep(250)
            COMPort.BreakState = False
            BGWSerial.ReportProgress(1, "Waiting 300ms")
            Threading.Thread.Sleep(300)

            ' The speed command is sent only if the speed differs from 9600. The version reply is
            ' discarded so stale input does not linger, and the command text is also reported with
            ' progress code 3.
            If iDesiredSpeed <> 9600 Then
                'Set new baud rate
                'Tell the receiver its version (for the event log)
                BGWSerial.ReportProgress(1, "Requesting version information...")
                Dim portSendByte1 As Byte()
                portSendByte1 = System.Text.Encoding.ASCII.GetBytes("log versiona once" & vbCrLf)
                COMPort.Write(portSendByte1, 0, portSendByte1.Length)
                Threading.Thread.Sleep(300)
                COMPort.DiscardInBuffer()
                BGWSerial.ReportProgress(1, "Setting receiver port speed to " & CStr(iDesiredSpeed) & "bps")
                BGWSerial.ReportProgress(3, "com " & CStr(iDesiredSpeed))
                Dim portSendByte As Byte()
                portSendByte = System.Text.Encoding.ASCII.GetBytes("com " & CStr(iDesiredSpeed) & vbCrLf)
                COMPort.Write(portSendByte, 0, portSendByte.Length)
                Threading.Thread.Sleep(250)
            End If
            BGWSerial.ReportProgress(1, "Disconnecting")
            ' The port is closed and reopened because a port's speed is changed here only by
            ' reopening it at the new baud rate.
            COMPort.Close()
            Threading.Thread.Sleep(500)

            'Connect at the desired port speed
            COMPort.BaudRate = iDesiredSpeed
            BGWSerial.ReportProgress(1, "Reconnecting at " & CStr(iDesiredSpeed) & "bps")
            Try
                COMPort.Open()
            Catch ex As Exception
                If LCase(ex.Message).Contains("the semaphore timeout period has expired") Then
                    MsgBox(ex.Message & vbCrLf & "Check that your bluetooth device is powered on and paired correctly.")
                ElseIf LCase(ex.Message).StartsWith("access to the port") And LCase(ex.Message).EndsWith("is denied.") Then
                    BGWSerial.ReportProgress(1, "Access is denied.")
                Else
                    If COMPort.BaudRate > 115200 Then
                        BGWSerial.ReportProgress(1, "Disconnected, Error. Hardware may not support baud rates above 115,200 bps.")
                    Else
                        BGWSerial.ReportProgress(1, "Disconnected, Error.")
                    End If
                    MsgBox(ex.Message)
                End If
                BGWSerial.ReportProgress(0, "")
                Return
            End Try
            'Check that it opened correctly
            If COMPort.IsOpen Then
                COMPort.DiscardInBuffer()
                'Setup Serial Data Received Event Handler
                AddHandler COMPort.DataReceived, AddressOf SerialInput

                'Report successful connection
                BGWSerial.ReportProgress(10, "")
                BGWSerial.ReportProgress(1, "Connected at " & CStr(COMPort.BaudRate) & "bps")

                'Tell the receiver its version (for the event log)
                BGWSerial.ReportProgress(2, "Requesting version information...")
                BGWSerial.ReportProgress(3, "log versiona once")
                Dim portSendByte As Byte()
                portSendByte = System.Text.Encoding.ASCII.GetBytes("log versiona once" & vbCrLf)
                COMPort.Write(portSendByte, 0, portSendByte.Length)
            Else
                BGWSerial.ReportProgress(1, "Error: Port didn't open properly.")
                BGWSerial.ReportProgress(0, "")
                Exit Sub
            End If
        Else
            'Connect at the desired port speed
            COMPort.BaudRate = iDesiredSpeed
            BGWSerial.ReportProgress(1, "Connecting at " & CStr(iDesiredSpeed) & "bps")
            Try
                COMPort.Open()
            Catch ex As Exception
                If LCase(ex.Message).Contains("the semaphore timeout period has expired") Then
                    MsgBox(ex.Message & vbCrLf & "Check that your bluetooth device is powered on and paired correctly.")
                ElseIf LCase(ex.Message).StartsWith("access to the port") And LCase(ex.Message).EndsWith("is denied.") Then
                    BGWSerial.ReportProgress(1, "Access is denied.")
                Else
                    If COMPort.BaudRate > 115200 Then
                        BGWSerial.ReportProgress(1, "Disconnected, Error. Hardware may not support baud rates above 115,200 bps.")
                    Else
                        BGWSerial.ReportProgress(1, "Disconnected, Error.")
                    End If
                    MsgBox(ex.Message)
                End If
                BGWSerial.ReportProgress(0, "")
                Return
            End Try
            'Check that it opened correctly
            If COMPort.IsOpen Then
                COMPort.DiscardInBuffer()
                'Setup Serial Data Received Event Handler
                AddHandler COMPort.DataReceived, AddressOf SerialInput

                'Report successful connection
                BGWSerial.ReportProgress(10, "")
                BGWSerial.ReportProgress(1, "Connected at " & CStr(COMPort.BaudRate) & "bps")

                'Tell the receiver its version (for the event log)
                BGWSerial.ReportProgress(2, "Requesting version information...")
                BGWSerial.ReportProgress(3, "log versiona once")
                Dim portSendByte As Byte()
                portSendByte = System.Text.Encoding.ASCII.GetBytes("log versiona once" & vbCrLf)
                COMPort.Write(portSendByte, 0, portSendByte.Length)
            Else
                BGWSerial.ReportProgress(1, "Error: Port didn't open properly.")
                BGWSerial.ReportProgress(0, "")
                Exit Sub
            End If
        End If
    End Sub
End Class
