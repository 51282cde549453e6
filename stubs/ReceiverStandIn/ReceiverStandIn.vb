' Stand-in for a GNSS receiver, which these machines do not have: a TCP server on 127.0.0.1 that
' the program's Network mode (host box 127.0.0.1:PORT) talks to as to a receiver. It is not a
' receiver simulation. It answers "log" commands with the reply lines of replies.txt beside it,
' repeats "ontime" logs until they are unlogged, makes its GGA from the position and fix quality
' that "fix" and "posave" set, and acknowledges every other command. It prints each command.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module ReceiverStandIn
    Private ReadOnly Replies As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
    ''' <summary>The "ontime" logs: name, period in seconds, and when each is next due.</summary>
    Private ReadOnly Periods As New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Due As New Dictionary(Of String, Date)(StringComparer.OrdinalIgnoreCase)
    Private Latitude As Double = 51.0447
    Private Longitude As Double = -114.0719
    Private Height As Double = 1048.2
    Private Quality As Integer = 1
    ''' <summary>A "posave on" averages for this many seconds, whatever its hours say.</summary>
    Private Const AveragingSeconds As Integer = 5
    Private AveragingSince As Date = Date.MinValue
    Private Client As Socket

    Sub Main(args As String())
        Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 3001)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        For Each line In File.ReadAllLines(Path.Combine(folder, "replies.txt"))
            If line.Length = 0 OrElse line.StartsWith("'") Then Continue For
            Dim name As String = line.Substring(0, line.IndexOf(" "))
            If Not Replies.ContainsKey(name) Then Replies(name) = New List(Of String)
            Replies(name).Add(line.Substring(name.Length + 1))
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Receiver stand-in listening on 127.0.0.1:" & port)
        Do
            Client = listener.AcceptSocket()
            Console.WriteLine("Connected")
            Serve()
            Client.Close()
            Periods.Clear()
            Console.WriteLine("Disconnected")
        Loop
    End Sub

    ''' <summary>Reads commands as CR LF lines and sends what is due, until the program hangs up.</summary>
    Private Sub Serve()
        Dim pending As String = ""
        Do
            If Client.Poll(0, SelectMode.SelectRead) Then
                Dim buffer(4095) As Byte
                Dim count As Integer
                Try
                    count = Client.Receive(buffer)
                Catch ex As SocketException
                    Exit Sub
                End Try
                If count = 0 Then Exit Sub
                pending &= Encoding.ASCII.GetString(buffer, 0, count)
                Dim lineEnd As Integer = pending.IndexOf(vbCrLf)
                While lineEnd >= 0
                    Dim command As String = pending.Substring(0, lineEnd)
                    pending = pending.Substring(lineEnd + 2)
                    Console.WriteLine(command)
                    Handle(command)
                    lineEnd = pending.IndexOf(vbCrLf)
                End While
            End If
            If AveragingSince <> Date.MinValue AndAlso Now >= AveragingSince.AddSeconds(AveragingSeconds) Then
                ' The averaged position is this stand-in's own, so averaging ends at it, fixed.
                AveragingSince = Date.MinValue
                Quality = 7
            End If
            For Each name In Periods.Keys.ToList
                If Now >= Due(name) Then
                    Due(name) = Now.AddSeconds(Periods(name))
                    SendLog(name)
                End If
            Next
            Thread.Sleep(50)
        Loop
    End Sub

    Private Sub Handle(command As String)
        Dim words() As String = command.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If words.Length = 0 Then Exit Sub
        ' A port name or THISPORT may stand before a log's name.
        Dim i As Integer = 1
        If words.Length > 2 AndAlso IsPortName(words(1)) Then i = 2
        Send("[ICOM1]<OK")
        Select Case LCase(words(0))
            Case "log"
                Dim name As String = words(Math.Min(i, words.Length - 1))
                If words.Length > i + 2 AndAlso LCase(words(i + 1)) = "ontime" Then
                    Periods(name) = Double.Parse(words(i + 2), Globalization.CultureInfo.InvariantCulture)
                    Due(name) = Now.AddSeconds(Periods(name))
                End If
                SendLog(name)
            Case "unlog"
                Periods.Remove(words(words.Length - 1))
            Case "unlogall"
                Periods.Clear()
            Case "fix"
                If words.Length > 4 AndAlso LCase(words(1)) = "position" Then
                    Latitude = Val(words(2))
                    Longitude = Val(words(3))
                    Height = Val(words(4))
                    Quality = 7
                ElseIf words.Length > 1 AndAlso LCase(words(1)) = "none" Then
                    Quality = 1
                End If
            Case "posave"
                If words.Length > 1 AndAlso LCase(words(1)) = "on" Then
                    AveragingSince = Now
                    Quality = 1
                Else
                    AveragingSince = Date.MinValue
                End If
        End Select
    End Sub

    Private Function IsPortName(word As String) As Boolean
        Dim w As String = LCase(word)
        Return w = "thisport" OrElse w = "aux" OrElse w Like "com#" OrElse w Like "icom#" OrElse w Like "ncom#" OrElse w Like "xcom#" OrElse w Like "usb#"
    End Function

    Private Sub SendLog(name As String)
        Select Case LCase(name)
            Case "gpgga", "gpggalong"
                Send("$GPGGA," & Format(Now.ToUniversalTime, "HHmmss.00") & "," & Degrees(Latitude, 2, "N", "S") & "," &
                     Degrees(Longitude, 3, "E", "W") & "," & Quality & ",12,0.8," & Format(Height, "0.000") & ",M,-17.00,M,,")
            Case "aveposa"
                Dim status As String = "OFF"
                Dim elapsed As Integer = 0
                If AveragingSince <> Date.MinValue Then
                    status = "INPROGRESS"
                    elapsed = CInt((Now - AveragingSince).TotalSeconds)
                ElseIf Quality = 7 Then
                    status = "COMPLETE"
                    elapsed = AveragingSeconds
                End If
                Send("#AVEPOSA,ICOM1,0,60.0,FINESTEERING,2200,300000.000,02000000,fb10,16809;" & Latitude & "," & Longitude & "," &
                     Height & ",0.9,0.8,1.5," & status & "," & elapsed & "," & elapsed)
            Case Else
                If Replies.ContainsKey(name) Then
                    For Each line In Replies(name)
                        Send(line)
                    Next
                End If
        End Select
    End Sub

    ''' <summary>Degrees as NMEA's ddmm.mmmm (or dddmm.mmmm) and a hemisphere letter.</summary>
    Private Function Degrees(value As Double, digits As Integer, positive As String, negative As String) As String
        Dim d As Double = Math.Abs(value)
        Dim whole As Integer = CInt(Math.Floor(d))
        Dim minutes As Double = (d - whole) * 60
        Return whole.ToString(New String("0"c, digits)) & minutes.ToString("00.0000000", Globalization.CultureInfo.InvariantCulture) & "," & If(value < 0, negative, positive)
    End Function

    ''' <summary>Sends a line with the checksum its kind ends with: CRC-32 for "#", XOR for "$".</summary>
    Private Sub Send(line As String)
        If line.StartsWith("#") Then line &= "*" & Crc32(line.Substring(1)).ToString("x8")
        If line.StartsWith("$") Then
            Dim sum As Integer = 0
            For Each c In line.Substring(1)
                sum = sum Xor AscW(c)
            Next
            line &= "*" & sum.ToString("X2")
        End If
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(line & vbCrLf)
        Try
            Client.Send(bytes)
        Catch ex As SocketException
        End Try
    End Sub

    Private Function Crc32(text As String) As UInteger
        Dim crc As UInteger = 0
        For Each c In Encoding.ASCII.GetBytes(text)
            crc = crc Xor c
            For bit As Integer = 1 To 8
                crc = If((crc And 1UI) <> 0, (crc >> 1) Xor &HEDB88320UI, crc >> 1)
            Next
        Next
        Return crc
    End Function
End Module
