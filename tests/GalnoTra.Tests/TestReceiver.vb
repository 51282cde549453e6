Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' A receiver on 127.0.0.1 that a test plays itself: it takes the program's Network connection,
''' and the test reads the commands the program sends and writes the replies.
''' </summary>
Public Class TestReceiver
    Implements IDisposable

    Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
    Private Client As TcpClient
    Private Pending As String = ""

    Public Sub New()
        Listener.Start()
    End Sub

    ''' <summary>What a user types in the host box to reach this receiver.</summary>
    Public ReadOnly Property Host As String
        Get
            Return "127.0.0.1:" & CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Waits for the program's next command line and returns it.</summary>
    Public Function ReadCommand() As String
        If Client Is Nothing Then
            Dim accept = Listener.AcceptTcpClientAsync()
            If Not accept.Wait(10000) Then Throw New TimeoutException("The program did not connect")
            Client = accept.Result
            Client.ReceiveTimeout = 10000
        End If
        Do While Not Pending.Contains(vbCrLf)
            Dim buffer(1023) As Byte
            Dim count = Client.GetStream.Read(buffer, 0, buffer.Length)
            If count = 0 Then Throw New InvalidOperationException("The program closed the connection")
            Pending &= Encoding.ASCII.GetString(buffer, 0, count)
        Loop
        Dim line = Pending.Substring(0, Pending.IndexOf(vbCrLf))
        Pending = Pending.Substring(line.Length + 2)
        Return line
    End Function

    ''' <summary>Reads commands until the given one arrives.</summary>
    Public Sub WaitFor(command As String)
        Do Until ReadCommand() = command
        Loop
    End Sub

    Public Sub Send(text As String)
        Dim bytes = Encoding.ASCII.GetBytes(text)
        Client.GetStream.Write(bytes, 0, bytes.Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Client IsNot Nothing Then Client.Close()
        Listener.Stop()
    End Sub
End Class
