' Offers a user control listing canned receiver command scripts for the selected port and sending
' the chosen one, line by line, to the receiver. Loading fills a title/script table and the
' drop-down, and PopulateTextBox copies the selected script into the text box with the port name
' put in. Re-showing the control in Form1.Panel1 or committing a new selection refreshes that text
' and hides the sent notice. The run button sends whatever is in the text box, including edits,
' through Form1.SendCommandToReceiver. Labels and the mouse back button move to other controls
' through Form1.GoToUC.
Partial Public Class ucPortsPortAuto
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)
    ''' <summary>
    ''' Row 0 holds script titles and row 1 the matching scripts, with twelve slots of which six are
    ''' filled; empty slots stay Nothing.
    ''' </summary>
    Dim s(1, 11) As String

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ucPortsPortAuto_Load
    End Sub

    Private Sub ucPortsPortAuto_Load(sender As Object, e As EventArgs)
        ' Each script is one command a line, with <port> where the selected port goes.
        s(0, 0) = "Send RTCM v3 corrections (base station)"
        s(1, 0) = "UNLOGALL <port>" & vbLf & "LOG <port> RTCM1004 ONTIME 1" & vbLf & "LOG <port> RTCM1006 ONTIME 10" & vbLf & "LOG <port> RTCM1019 ONTIME 120" & vbLf & "INTERFACEMODE <port> WELTEREX RTCMV3 OFF"
        s(0, 1) = "Send RTCM v3 corrections with GLONASS (base station)"
        s(1, 1) = "UNLOGALL <port>" & vbLf & "LOG <port> RTCM1004 ONTIME 1" & vbLf & "LOG <port> RTCM1012 ONTIME 1" & vbLf & "LOG <port> RTCM1006 ONTIME 10" & vbLf & "LOG <port> RTCM1033 ONTIME 10" & vbLf & "LOG <port> RTCM1019 ONTIME 120" & vbLf & "LOG <port> RTCM1020 ONTIME 120" & vbLf & "INTERFACEMODE <port> WELTEREX RTCMV3 OFF"
        s(0, 2) = "Send CMR+ corrections (base station)"
        s(1, 2) = "UNLOGALL <port>" & vbLf & "LOG <port> CMROBS ONTIME 1" & vbLf & "LOG <port> CMRPLUS ONTIME 1" & vbLf & "INTERFACEMODE <port> WELTEREX CMR OFF"
        s(0, 3) = "Receive RTCM v3 corrections (rover)"
        s(1, 3) = "INTERFACEMODE <port> RTCMV3 WELTEREX"
        s(0, 4) = "Send GGA and RMC once a second"
        s(1, 4) = "LOG <port> GPGGALONG ONTIME 1" & vbLf & "LOG <port> GPRMC ONTIME 1"
        s(0, 5) = "Stop all logs on this port"
        s(1, 5) = "UNLOGALL <port>"
        boxScripts.Items.Clear()
        ' The fill stops at the first Nothing title, so titles must run unbroken from slot 0; with
        ' six filled, indices 0 to 5 are added.
        For i As Integer = 0 To 11
            If s(0, i) Is Nothing Then Exit For
            boxScripts.Items.Add(s(0, i))
        Next
        ' The first script is selected before PopulateTextBox, which returns early when nothing is
        ' selected.
        boxScripts.SelectedIndex = 0
        PopulateTextBox()
    End Sub

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is taken out of the panel, so the refresh
        ' happens only when it is being shown there.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblPortsPort.Text = Form1.SelectedReceiverPort
            lblSent.Visible = False
            PopulateTextBox()
        End If
    End Sub

    Private Sub PopulateTextBox()
        Dim i As Integer = boxScripts.SelectedIndex
        If i = -1 Then Exit Sub

        Dim t As String = s(1, i)
        ' Every occurrence is replaced, so with port "COM2" the line "LOG <port> GPRMC ONTIME 1"
        ' becomes "LOG COM2 GPRMC ONTIME 1".
        t = Replace(t, "<port>", Form1.SelectedReceiverPort)
        rtbScript.Text = t
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucPortsPort)
    End Sub

    Private Sub BackMouseUp2(sender As Object, e As MouseEventArgs) Handles rtbScript.MouseUp
        If e.Button = MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucPortsPort)
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    ''' <summary>
    ''' Hovering sets the regular font and leaving sets the underlined one, so the link labels drop
    ''' their underline while under the mouse.
    ''' </summary>
    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblPorts_Click(sender As Object, e As EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblPorts_MouseEnter(sender As Object, e As EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub

    Private Sub lblPorts_MouseLeave(sender As Object, e As EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub

    Private Sub lblPortsPort_Click(sender As Object, e As EventArgs) Handles lblPortsPort.Click
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub

    Private Sub lblPortsPort_MouseEnter(sender As Object, e As EventArgs) Handles lblPortsPort.MouseEnter
        lblPortsPort.Font = Font0
    End Sub

    Private Sub lblPortsPort_MouseLeave(sender As Object, e As EventArgs) Handles lblPortsPort.MouseLeave
        lblPortsPort.Font = Font1
    End Sub

    ''' <summary>
    ''' This event fires on user selection, not when SelectedIndex is set in code, and rewriting the
    ''' text box discards any edits.
    ''' </summary>
    Private Sub boxScripts_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxScripts.SelectionChangeCommitted
        lblSent.Visible = False
        PopulateTextBox()
    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        ' Lines go out in order, one call each; the "Send GGA and RMC" script yields two calls,
        ' and blank lines in the text box are sent too.
        Dim line() As String = Split(rtbScript.Text, vbLf)
        For i As Integer = 0 To UBound(line)
            Form1.SendCommandToReceiver(line(i))
        Next
        lblSent.Visible = True
    End Sub

End Class
