' Gives the form a command simulator and a TCP connection that stands in for the serial port. Both
' send receiver text into the same serial parsing path. OpenNetworkPort checks the host:port text
' and stores the target in NTRIPCaster and NTRIPPort. It then sets NTRIPIsConnected and starts
' NTRIPLoop on a worker thread. That loop sends whatever is in NetworkOutboundQueue, polls the
' socket every 100 ms, and passes each event to the UI thread as an integer item code through
' NTRIPUpdateUIThread and NTRIPCallBacktoUIThread. CloseNetworkPort clears NTRIPIsConnected so the
' loop disconnects itself, then aborts the thread if it is still running.
Option Explicit On
Imports System.Management
Imports System.ComponentModel
Imports System.Math
Imports System.Text
Imports System.Threading
Imports System.Net.Sockets

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Simulator"

    ' run the program after issuing a com port the below.
    ' simulator will respond with the log defined here.


    Private Sub ParseSimCommand(c As String)
        ' Each branch compares the whole command string exactly, case and spacing included, so a
        ' command that differs by any character gets no reply. Replies go through ParseSerialLine
        ' as though the receiver had sent them. The single-line branches further down have no Exit
        ' Sub, so the later comparisons still run, but they cannot match a string that already
        ' matched.
        If c = "log versiona once" Then
            ParseSerialLine("#VERSIONA,COM1,0,81.0,UNKNOWN,0,8317.767,004c4020,3681,10985;1,GPSCARD,""D2LB0G11R"",""BFN12390236"",""simulation"",""OEM060210RN0000"",""OEM060200RB0000"",""2012/Sep/13"",""13:46:16""*2d4bebc7")
            Exit Sub
        End If

        ' NMEA "$" sentences go through the same ParseSerialLine as "#" logs. The command asks for
        ' periodic output, but the simulator answers exactly once per call.
        If c = "log thisport gpggalong ontime 1" Then
            ParseSerialLine("$GPGGA,123519,4807.038,N,01131.000,E,1,08,0.9,545.4,M,46.9,M,,*47")
            Exit Sub
        End If

        If c = "log thisport gprmc ontime 1" Then
            ParseSerialLine("$GPRMC,123519,A,4807.038,N,01131.000,E,022.4,084.4,230394,003.1,W*6A")
            Exit Sub
        End If

        If c = "log bestposa once" Then
            ParseSerialLine("#BESTPOSA,COM1,0,35.5,FINESTEERING,1623,321793.000,00000000,6145,5683;SOL_COMPUTED,OMNISTAR_XP,41.98072930531,-91.79067760397,260.8025,-32.0000,WGS84,0.1750,0.2816,0.3065,""1013"",13.000,0.000,17,13,13,13,0,00,0,33*1a66c8a3")
            Exit Sub
        End If

        If c = "log lbandinfoa once" Then
            ParseSerialLine("#LBANDINFOA,COM1,0,27.0,FINESTEERING,1613,280001.562,00000000,4aa1,5683;1557571000,4800,0,0,118345,FIXEDTIME,1538,259199,FIXEDTIME,1570,431999,00000102*1a66c8a3")
            Exit Sub
        End If

        If c = "log validmodelsa once" Then ParseSerialLine("#VALIDMODELSA,COM1,0,63.5,UNKNOWN,0,125.051,004c0000,342f,7009;1,""L12LGRVA"",0,0,0,""L12GYZ"",2013,03,22*22912eef")

        If c = "log ethstatusa once" Then ParseSerialLine("#ethstatusa,com1,0,89.5,finesteering,1609,500138.174,00000000,e89d,6259;1,etha,""00-21-66-00-05-a2"",100_full*98d86b04")

        If c = "log ipstatusa once" Then ParseSerialLine("#ipstatusa,com1,0,90.5,finesteering,1609,500464.121,00000000,7fe2,6259;1,etha,""10.4.44.131"",""255.255.255.0"",""10.4.44.1"",1,""198.161.72.85""*ec22236c")

        ' One command produces three reply lines here. They are parsed one after another in the
        ' order written, so later lines are handled after earlier ones.
        If c = "log icomconfiga once" Then
            ParseSerialLine("#ICOMCONFIGA,COM1,2,86.0,UNKNOWN,0,1.611,004c4020,1faa,10985;ICOM1,TCP,"":3001"",ALL*8d8ac969")
            ParseSerialLine("#ICOMCONFIGA,COM1,1,86.0,UNKNOWN,0,12132.541,004c4020,1faa,10985;ICOM2,TCP,"":3002"",ALL*2184f695")
            ParseSerialLine("#ICOMCONFIGA,COM1,0,86.0,UNKNOWN,0,1.616,004c4020,1faa,10985;ICOM3,TCP,"":3003"",ALL*df6f636e")
        End If

        If c = "log cellinfoa once" Then ParseSerialLine("#CELLINFOA,AUX,0,50.5,FINESTEERING,1625,430661.552,00000000,ba12,6371;""UC864-G"",""Telit"",""356265020679881"",""08.01.127"",""+0000000000"","""",""internet.com"","""","""",""""*917eb090")

        If c = "log cellstatusa onchanged" Then ParseSerialLine("#cellstatusa,aux,0,64.5,finesteering,1625,430326.716,00000000,83c6,6371;""Enabled"",""Home"",""10.179.229.39"",4,-57,""rogers"",382,"""",5,54,""""*0a305304")

        If c = "log cellsocketstatusa onchanged" Then ParseSerialLine("#cellsocketstatusa,aux,0,54.5,finesteering,1625,430375.255,00000000,f5a3,6371;1,1,""connected"",""www.igs-ip.net:2101"",982395,185,2803,2,""closed"","""",0,0,0,3,""closed"","""",0,0,0,4,""closed"","""",0,0,0,5,""closed"","""",0,0,0,6,""closed"","""",0,0,0*0a0b7504")

        If c = "log ntripstatusa onchanged" Then ParseSerialLine("#ntripstatusa,aux,0,68.0,finesteering,1625,430485.370,00000000,ce2f,6371;""Client"",""STREAMING"",""165.206.203.10"",""10000"",""RTCMV3_MAX"",RTCMV3,10.00,319034,5394,718,""""*27f58e28")

        If c = "log ntripsourcetablea onnew" Then ParseSerialLine("#ntripsourcetablea,aux,0,47.0,finesteering,1625,427566.855,00000000,2dad,6371;""""str;wsrt0;westerbork;rtcm 3.0;1004(1),1006(10),1008(10);2;gps;igs;nld;52.91;6.60;0;0;aoa snr-12 act;none;b;n;1300;nrcan"""",93*293d7ff0")

        If c = "log comconfiga once" Then ParseSerialLine("#COMCONFIGA,COM1,0,52.0,COARSESTEERING,1613,155383.068,00480000,85aa,5683;4,COM1,115200,N,8,1,N,OFF,ON,WELTEREX,WELTEREX,ON,COM2,9600,N,8,1,N,OFF,ON,WELTEREX,WELTEREX,ON,COM3,115200,N,8,1,CTS,OFF,OFF,WELTEREX,WELTEREX,ON,AUX,9600,N,8,1,N,OFF,ON,WELTEREX,WELTEREX,ON*fa610886")

        If c = "log loglista once" Then ParseSerialLine("#LOGLISTA,COM1,0,41.5,FINESTEERING,1613,235241.829,00000000,c00c,5683;11,COM1,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,COM2,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,COM3,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,AUX,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,USB1,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,USB2,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,USB3,RXSTATUSEVENTA,ONNEW,0.000000,0.000000,HOLD,XCOM1,TRACKSTATB,ONTIME,0.500000,0.000000,HOLD,XCOM1,VERSIONB,ONNEW,0.000000,0.000000,HOLD,XCOM1,PSRXYZB,ONTIME,0.100000,0.000000,HOLD,COM1,LOGLISTA,ONCE,0.000000,0.000000,NOHOLD*8f0160a7")

        ' Fifteen reply lines, one per port, are parsed in sequence for this single command.
        If c = "log interfacemodea once" Then
            ParseSerialLine("#INTERFACEMODEA,COM1,14,84.0,UNKNOWN,0,1.621,004c4020,7a68,10985;COM1,WELTEREX,WELTEREX,ON*bac3c747")
            ParseSerialLine("#INTERFACEMODEA,COM1,13,84.0,UNKNOWN,0,1.623,004c4020,7a68,10985;COM2,WELTEREX,WELTEREX,ON*afda9948")
            ParseSerialLine("#INTERFACEMODEA,COM1,12,84.0,UNKNOWN,0,1.624,004c4020,7a68,10985;COM3,WELTEREX,WELTEREX,ON*5f54da77")
            ParseSerialLine("#INTERFACEMODEA,COM1,11,84.0,UNKNOWN,0,1.624,004c4020,7a68,10985;XCOM1,WELTEREX,WELTEREX,ON*d2cabc83")
            ParseSerialLine("#INTERFACEMODEA,COM1,10,84.0,UNKNOWN,0,1.625,004c4020,7a68,10985;XCOM2,WELTEREX,WELTEREX,ON*8feb8e82")
            ParseSerialLine("#INTERFACEMODEA,COM1,9,84.0,UNKNOWN,0,1.627,004c4020,7a68,10985;XCOM3,WELTEREX,WELTEREX,ON*61e912ca")
            ParseSerialLine("#INTERFACEMODEA,COM1,8,84.0,UNKNOWN,0,1.628,004c4020,7a68,10985;ICOM1,WELTEREX,WELTEREX,ON*348b8ea6")
            ParseSerialLine("#INTERFACEMODEA,COM1,7,84.0,UNKNOWN,0,1.628,004c4020,7a68,10985;ICOM2,WELTEREX,WELTEREX,ON*3e2c4520")
            ParseSerialLine("#INTERFACEMODEA,COM1,6,84.0,UNKNOWN,0,1.630,004c4020,7a68,10985;ICOM3,WELTEREX,WELTEREX,ON*f7dd4141")
            ParseSerialLine("#INTERFACEMODEA,COM1,5,84.0,UNKNOWN,0,1.631,004c4020,7a68,10985;NCOM1,RTCMV3,NONE,OFF*70f6b143")
            ParseSerialLine("#INTERFACEMODEA,COM1,4,84.0,UNKNOWN,0,1.632,004c4020,7a68,10985;NCOM2,RTCMV3,NONE,OFF*656ddc5f")
            ParseSerialLine("#INTERFACEMODEA,COM1,3,84.0,UNKNOWN,0,1.634,004c4020,7a68,10985;NCOM3,RTCMV3,NONE,OFF*b0bbeb2e")
            ParseSerialLine("#INTERFACEMODEA,COM1,2,84.0,UNKNOWN,0,1.635,004c4020,7a68,10985;USB1,WELTEREX,WELTEREX,ON*8908e6da")
            ParseSerialLine("#INTERFACEMODEA,COM1,1,84.0,UNKNOWN,0,1.637,004c4020,7a68,10985;USB2,WELTEREX,WELTEREX,ON*60c60ae8")
            ParseSerialLine("#INTERFACEMODEA,COM1,0,84.0,UNKNOWN,0,1.637,004c4020,7a68,10985;USB3,WELTEREX,WELTEREX,ON*4c489cb1")
        End If

        If c = "log lbandtrackstata ontime 1" Then ParseSerialLine("#LBANDTRACKSTATA,COM1,0,73.5,FINESTEERING,1769,328196.000,00000000,29FD,12602;1,""98W"",1539902500,1200,974C,00C2,0,-316.186,43.842,4.3840,61.920,1088,2,2,138176,79,0.0001*3E43CB7D")

        If c = "log terrastarstatusa onchanged" Then ParseSerialLine("#TERRASTARSTATUSA,COM1,0,49.5,FINESTEERING,1769,332336.443,00000000, FDC1,12602;ENABLE,LOCKED,0,DISABLED,ONSHORE*555155A5")

        If c = "log terrastarinfoa onchanged" Then ParseSerialLine("#TERRASTARINFOA,COM1,0,79.5,UNKNOWN,0,1.241,00000000,E776,45509;""R142:1541:1081"",TERM,00000101,0,0,0,GEOGATED,0.00000,0.00000,0*9D6A7550")

        If c = "log rtksats" Then
            ' The reply goes through the line assembly, which takes the count and satellite lines
            ' into the RTK page. It uses space-separated lines starting with "<". A header comes
            ' first, then the entry count (15), then one line per satellite: eight GPS and seven
            ' GLONASS.
            CallBackSerialtoUIThread("<RTKSATS ICOM1 0 88.5 FINESTEERING 2202 229411.000 02000000 95e7 16809" & vbCrLf)
            CallBackSerialtoUIThread("<15" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 7 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 30 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 4 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 27 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 26 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 9 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 8 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GPS 16 GOOD 00000003" & vbCrLf)

            CallBackSerialtoUIThread("<GLONASS 14-7 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GLONASS 24+2 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GLONASS 17+4 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GLONASS 15 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GLONASS 5+1 GOOD 00000003" & vbCrLf)
            CallBackSerialtoUIThread("<GLONASS 23+3 GOOD 00000001" & vbCrLf)
            CallBackSerialtoUIThread("<GLONASS 4+6 GOOD 00000003" & vbCrLf)
        End If

        ' Feeds an empty line to ParseSerialLine, which exercises its handling of empty input.
        If c = "blah" Then
            ParseSerialLine("")
        End If
    End Sub

#End Region

#Region "Network Serial Port"

    ''' <summary>
    ''' Sets up the UI for a network connection and starts NTRIPLoop on its own thread. It returns
    ''' early, with nothing changed, when the host text fails validation.
    ''' </summary>
    Private Sub OpenNetworkPort()
        ' Without a colon there is no port to connect to, so the method stops before touching any
        ' state.
        If Not tbHost.Text.Contains(":") Then
            MsgBox("You need to specify the host address and port separated by a colon" + vbCrLf + "Example: 1.2.3.4:2000")
            Exit Sub
        End If

        Dim Test() As String = Split(tbHost.Text, ":", 2)
        Dim Host As String = Test(0)
        Dim Port As String = Test(1)
        Dim Num As Integer
        If Not IsNumeric(Port) Then
            MsgBox("Error: The port number you specified is not a number.")
            Exit Sub
        Else
            ' The value is clamped to 0..65536 before CInt so a huge number cannot overflow. For
            ' example, "99999" becomes 65536 and "-5" becomes 0, and the next check rejects both.
            ' CInt rounds fractions, so "2000.6" becomes 2001.
            Num = CInt(Math.Max(0.0, Math.Min(65536.0, CDbl(Port))))
            If Num < 1 Or Num > 65535 Then
                MsgBox("The port number you specified is outside of range 0-65535.")
                Exit Sub
            End If
        End If

        ' NTRIPLoop reads these fields to connect, so they must be set before the thread starts.
        NTRIPCaster = Host
        NTRIPPort = Num

        tbHost.Enabled = False
        btnNetworkScan.Visible = False

        ' A failure to save the hostname is discarded, and the connection attempt goes ahead
        ' anyway.
        Try
            My.Settings.SavedHostname = tbHost.Text
            My.Settings.Save()
        Catch ex As Exception

        End Try

        ' Clears the data stream view and its index, so text from an earlier session is not mixed
        ' in.
        aryDSIndex = 0
        rtbDataStream.Text = ""

        btnSerialConnect.Text = "Connecting..."
        boxSerialPort.Enabled = False
        ' Set before the thread starts. NTRIPLoop checks this flag on every pass and disconnects
        ' once it turns False.
        NTRIPIsConnected = True

        'Network receive loop
        NTRIPThread = New Thread(AddressOf NTRIPLoop)
        ' Raised priority helps the worker keep up with incoming data, although it still sleeps
        ' 100 ms on each pass.
        NTRIPThread.Priority = System.Threading.ThreadPriority.AboveNormal
        NTRIPThread.Start()

    End Sub

    ''' <summary>
    ''' Stops the network session and resets the UI, first giving the worker a chance to shut down
    ''' on its own.
    ''' </summary>
    Private Sub CloseNetworkPort()
        ' Clearing the flag lets NTRIPLoop call Disconnect and post code 100 on its next pass,
        ' within about 100 ms.
        NTRIPIsConnected = False
        SetStatus("Disconnecting...")
        ' NTRIPUpdateUIThread uses Invoke, which blocks the worker until the UI thread runs the
        ' callback. Pumping messages with DoEvents between the sleeps lets those pending calls
        ' finish so the worker can reach its flag check.
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()

        If NTRIPThread IsNot Nothing Then
            If NTRIPThread.IsAlive Then
                ' Only reached if the worker did not end by itself in the time above. The Finally
                ' block in NTRIPLoop still closes the socket.
                NTRIPThread.Abort()

                'Allow some time to close
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
                System.Threading.Thread.Sleep(100)
                Application.DoEvents()
            End If
        End If

        ' Zero cancels the connect-error countdown that item code 10 started at 5.
        SecondsUntilConnectError = 0
        SetButtonsToDisconnectedStatus()
        SetStatus("Disconnected")
    End Sub

    'NTRIP client main loop. Run in separate thread.
    Sub NTRIPLoop()
        ' Runs on the worker thread. Every UI change goes through NTRIPUpdateUIThread, never
        ' through the controls directly.
        NTRIPUpdateUIThread(1, "Connecting...")
        NTRIPUpdateUIThread(2, "Connecting to network device...")

        ' An IPv4 TCP stream socket. Connect accepts the host either as a name or as an address
        ' string.
        Dim mySocket As New System.Net.Sockets.Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        Try
            mySocket.Connect(NTRIPCaster, NTRIPPort)
        Catch ex As Exception
            ' If the connection fails, the worker reports code 100 and aborts itself. The abort
            ' ends the thread here, so the send/receive loop is never entered.
            NTRIPUpdateUIThread(100, "Server did not respond.")
            mySocket.Close()
            NTRIPThread.Abort()
        End Try

        NTRIPUpdateUIThread(1, "Connected")
        NTRIPUpdateUIThread(2, "Connected to network device.")
        ' Code 10 switches the UI into its connected state and starts the connect-error countdown.
        NTRIPUpdateUIThread(10, "")

        NTRIPUpdateUIThread(2, "Requesting version information...")
        NTRIPUpdateUIThread(3, "log versiona once")
        ' The first request is queued rather than sent directly, so the first pass of the loop
        ' sends it. Other code can queue commands the same way; each pass sends the whole string
        ' as ASCII and then empties it.
        NetworkOutboundQueue = "log versiona once" & vbCrLf

        Try
            Do
                If NetworkOutboundQueue.Length > 0 Then
                    'Send command
                    Dim outBuffer As Byte() = Encoding.ASCII.GetBytes(NetworkOutboundQueue)
                    NetworkOutboundQueue = ""
                    Try
                        mySocket.Send(outBuffer)
                    Catch ex As SocketException
                        NTRIPUpdateUIThread(100, "Connection lost.")
                        NTRIPThread.Abort()
                    End Try
                End If


                'Process received data
                Dim numBytes As Integer = mySocket.Available
                If numBytes > 0 Then
                    Dim buffer(numBytes - 1) As Byte
                    mySocket.Receive(buffer, numBytes, SocketFlags.None)
                    ' ASCII decoding turns bytes above 127 into "?". The text goes out as code 5
                    ' to the serial line assembly, so chunks do not need to line up with line
                    ' ends.
                    NTRIPUpdateUIThread(5, Encoding.ASCII.GetString(buffer, 0, buffer.Length))
                End If

                ' This is the only way the loop ends on request: CloseNetworkPort clears the flag,
                ' and the worker disconnects, reports code 100 and aborts.
                If NTRIPIsConnected = False Then
                    mySocket.Disconnect(False)
                    NTRIPUpdateUIThread(100, "")
                    NTRIPThread.Abort()
                End If

                ' The 100 ms sleep sets how often the loop polls, and therefore the delay for both
                ' outgoing commands and received data.
                Threading.Thread.Sleep(100) 'avoid this thread to eat all CPU
            Loop
        Finally
            ' Runs even when the thread is aborted inside the loop, so the socket is always closed
            ' on that path.
            mySocket.Close()
        End Try
    End Sub

    'this sub can be called from a different thread
    Private Sub NTRIPUpdateUIThread(ByVal Item As Integer, ByVal Value As String)
        ' Invoke runs the callback on the UI thread and waits for it to finish. Any exception, for
        ' example while the form is closing, is thrown away so the worker keeps going.
        Try
            Dim d As New NTRIPUpdateUIThreadDelegate(AddressOf NTRIPCallBacktoUIThread)
            Dim args(1) As Object
            args(0) = Item
            args(1) = Value
            Me.Invoke(d, args)
        Catch ex As Exception

        End Try
    End Sub

    'this sub runs in the main thread
    Private Sub NTRIPCallBacktoUIThread(ByVal Item As Integer, ByVal Value As String)
        ' Item codes: 1 sets the status, 2 logs an event, 3 echoes a sent command to the data
        ' stream, 5 passes received text to serial parsing, 10 marks the connection as up, and 100
        ' marks it as down. Code 4 and any other value do nothing.
        Select Case Item
            Case 1
                SetStatus(Value)
            Case 2
                LogEvent(Value)
            Case 3
                LogDataStream(Value, False)
            Case 10
                btnSerialConnect.Text = "Disconnect"
                lblReceiverComPort.Text = "COM?"
                lblReceiverModel.Text = "Unknown Receiver"
                lblReceiverModel.Visible = True

                GoToUC(ucHome)
                GoToUCWizard(ucWizHome)
                ' The connect-error countdown starts here, as on a serial connection.
                SecondsUntilConnectError = 5
            Case 5
                CallBackSerialtoUIThread(Value)
            Case 100 'the socket is disconnected
                If Value.Length > 0 Then
                    LogEvent("Network client is disconnected. " & Value)
                Else
                    LogEvent("Network client is disconnected.")
                End If
                SetButtonsToDisconnectedStatus()
            Case 4
        End Select
    End Sub

#End Region

#Region "serial port"

    'Resizes the drop down to fit contents

    Private Sub boxSerialPort_DropDown(sender As Object, e As EventArgs) Handles boxSerialPort.DropDown
        ' 236 is the minimum width and also the width that DropDownClosed restores, so the box
        ' never shrinks below its normal size.
        Dim longestMessage As Integer = 236
        Dim currentMessage As Integer = 0
        Dim g As Graphics = boxSerialPort.CreateGraphics
        Dim f As Font = boxSerialPort.Font

        For Each itm In boxSerialPort.Items
            ' Each item is measured in the combo box's own font, and the widest one sets the
            ' width. CInt rounds the fractional pixel width.
            currentMessage = CInt(g.MeasureString(itm.ToString, f).Width)
            If longestMessage < currentMessage Then
                longestMessage = currentMessage
            End If
        Next
        ' The Graphics object from CreateGraphics is released as soon as measuring is done.
        g.Dispose()
        boxSerialPort.Width = longestMessage
    End Sub

    'Resizes the drop down to fit contents

    Private Sub boxSerialPort_DropDownClosed(sender As Object, e As EventArgs) Handles boxSerialPort.DropDownClosed
        ' Puts back the fixed width once the list closes, undoing the widening done in DropDown.
        boxSerialPort.Width = 236
    End Sub

#End Region

#Region "Network Scan Form"

    Private Sub btnNetworkScan_Click(sender As Object, e As EventArgs) Handles btnNetworkScan.Click
        ' Each click opens a new, non-modal scan window, so several can be open at the same time.
        Dim scanForm As New NetScan
        scanForm.Show()
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-style cleanup: components is released only on an explicit dispose, and the base
        ' Dispose always runs because it sits in the Finally block.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
