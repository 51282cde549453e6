' Each non-loopback IPv4 interface address found on load goes to ScanNetwork, which ARP-probes
' hosts .1 to .8 in its last octet and appends each replying address and MAC to lblLine2. Each
' probe also starts a thread on ActualScan, kept in Threads.
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Net.NetworkInformation

Public Class NetScan
    Private Threads As New List(Of Thread)

    ''' <summary>
    ''' DestIP takes the IPv4 bytes in network order; a reply's MAC lands in pMacAddr.
    ''' </summary>
    Declare Function SendARP Lib "iphlpapi.dll" (ByVal DestIP As Int32, ByVal SrcIP As Int32, ByVal pMacAddr As Byte(), ByRef PhyAddrLen As Int32) As Int32

    Private Sub NetScan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nics() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
        Dim n As Integer
        Dim props As IPInterfaceProperties
        Dim ips As UnicastIPAddressInformationCollection

        For n = 0 To nics.Length - 1
            props = nics(n).GetIPProperties
            For Each ip As UnicastIPAddressInformation In props.UnicastAddresses
                Dim ipaddr As String = ip.Address.ToString
                If ipaddr <> "::1" AndAlso ipaddr <> "127.0.0.1" AndAlso ip.Address.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                    ScanNetwork(ip.Address, ip.IPv4Mask)
                End If
            Next
        Next

        'Scan for Devices
    End Sub
    'Scan Based on Found Interfaces
    Public Sub ScanNetwork(ByVal IP As System.Net.IPAddress, ByVal Mask As System.Net.IPAddress)
        Dim Addr As System.Net.IPAddress
        Me.lblStatus.Text = "Scanning for WelteRex devices on interface: " & IP.ToString & " / " & Mask.ToString
        Dim ip1 As Byte() = IP.GetAddressBytes
        Dim t As Thread
        For nip As Integer = 1 To 8
            t = New Thread(New ThreadStart(AddressOf ActualScan))
            Threads.Add(t)
            t.Start()
            ip1(3) = CByte(nip)
            ' On little-endian Windows this keeps the bytes in network order.
            Dim ipn As Integer = BitConverter.ToInt32(ip1, 0)
            Dim data As Byte() = New Byte(5) {}
            SendARP(ipn, 0, data, data.Length)

            ' Only the first three MAC bytes decide whether a reply arrived.
            If data(0) > 0 Or data(1) > 0 Or data(2) > 0 Then
                'We got a response...
                Addr = New System.Net.IPAddress(ip1)
                Dim macstr As String = BitConverter.ToString(data, 0, data.Length)
                lblLine2.Text = lblLine2.Text & vbCrLf & Addr.ToString & " = " & macstr
                ' Repaints the label while the loop still holds the UI thread.
                Application.DoEvents()
            End If

        Next
    End Sub

    Public Sub ActualScan()
    End Sub
End Class
