''' <summary>
''' Lets the user build a receiver log command for the currently selected port and send it through
''' Form1, and offers breadcrumb labels and the mouse back button for navigation. Each time the
''' control is placed in Form1.Panel1 it copies the port name into lblPortsPort and resets the
''' trigger and interval choices. The category box decides which message types RepopulateMessageList
''' puts in boxType. btnAdd then reads the type, trigger and interval boxes to assemble the command
''' text. lblSent confirms a send and is hidden again by any later selection change, so it only
''' reflects the current choices.
''' </summary>
Public Class ucPortsPortLogsAdd
    ''' <summary>
    ''' Font0 and Font1 are shared by all four breadcrumb labels: entering a label sets the regular
    ''' font and leaving restores the underlined one, so the underline disappears while hovered.
    ''' </summary>
    Dim Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged fires on both adding and removing the control, so the Contains check limits
    ''' the reset to when it is shown in Panel1. Interval index 7 has no case of its own in
    ''' btnAdd_Click and falls to the one-second default.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lblPortsPort.Text = Form1.SelectedReceiverPort
            boxTrigger.SelectedIndex = 0
            boxInterval.SelectedIndex = 7
            boxInterval.Visible = True
            lblInterval.Visible = True
            lblSent.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' XButton1 is the mouse back button, which returns to the log list for the port.
    ''' </summary>
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucPortsPortLogs)
        End If
    End Sub
    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub
    Private Sub lblPorts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub
    Private Sub lblPorts_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub
    Private Sub lblPorts_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub
    Private Sub lblPortsPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPortsPort.Click
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPortsPort_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPortsPort.MouseEnter
        lblPortsPort.Font = Font0
    End Sub
    Private Sub lblPortsPort_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPortsPort.MouseLeave
        lblPortsPort.Font = Font1
    End Sub
    Private Sub lblPortsPortLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPortsPortLogs.Click
        Form1.GoToUC(Form1.ucPortsPortLogs)
    End Sub
    Private Sub lblPortsPortLogs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPortsPortLogs.MouseEnter
        lblPortsPortLogs.Font = Font0
    End Sub
    Private Sub lblPortsPortLogs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPortsPortLogs.MouseLeave
        lblPortsPortLogs.Font = Font1
    End Sub
    ''' <summary>
    ''' A new category changes which types are offered, so the list is rebuilt and its first entry
    ''' becomes selected.
    ''' </summary>
    Private Sub boxCategory_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxCategory.SelectionChangeCommitted
        lblSent.Visible = False
        RepopulateMessageList()
    End Sub
    Private Sub boxType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxType.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxTrigger_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxTrigger.SelectionChangeCommitted
        lblSent.Visible = False
        ' Only trigger index 0 leads btnAdd_Click to the ONTIME branch, which is the only branch
        ' that reads the interval, so the interval controls are hidden for the other triggers.
        If boxTrigger.SelectedIndex = 0 Then
            boxInterval.Visible = True
            lblInterval.Visible = True
        Else
            boxInterval.Visible = False
            lblInterval.Visible = False
        End If
    End Sub
    Private Sub boxInterval_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxInterval.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    ''' <summary>
    ''' Index 0, no selection (-1) and any index above 4 all fall to Case Else and get the
    ''' GP-prefixed list. Every branch clears the list before filling it, so entries never
    ''' accumulate across calls.
    ''' </summary>
    Public Sub RepopulateMessageList()
        Select Case boxCategory.SelectedIndex
            Case 1
                boxType.Items.Clear()
                boxType.Items.Add("RTCM1002")
                boxType.Items.Add("RTCM1003")
                boxType.Items.Add("RTCM1004")
                boxType.Items.Add("RTCM1005")
                boxType.Items.Add("RTCM1006")
                boxType.Items.Add("RTCM1010")
                boxType.Items.Add("RTCM1011")
                boxType.Items.Add("RTCM1012")
                boxType.Items.Add("RTCM1019")
                boxType.Items.Add("RTCM1020")
                boxType.Items.Add("RTCM1033")
            Case 2
                boxType.Items.Clear()
                boxType.Items.Add("RTCM3")
                boxType.Items.Add("RTCM1819")
                boxType.Items.Add("RTCM22")
            Case 3
                boxType.Items.Clear()
                boxType.Items.Add("CMRREF")
                boxType.Items.Add("CMRDESC")
                boxType.Items.Add("CMROBS")
                boxType.Items.Add("CMRGLOOBS")
                boxType.Items.Add("CMRPLUS")
            Case 4
                boxType.Items.Clear()
                boxType.Items.Add("RTCAREF")
                boxType.Items.Add("RTCAOBS")
                boxType.Items.Add("RTCAOBS2")
                boxType.Items.Add("RTCA1")
                boxType.Items.Add("RTCAEPHEM")
                boxType.Items.Add("HEADINGA")
                boxType.Items.Add("BESTPOSA")
            Case Else
                boxType.Items.Clear()
                boxType.Items.Add("GPGGA")
                boxType.Items.Add("GPRMC")
                boxType.Items.Add("GPGSA")
                boxType.Items.Add("GPGSV")
                boxType.Items.Add("GPVTG")
                boxType.Items.Add("GPHDT")
        End Select
        ' Every branch adds at least one item, so index 0 is always valid here.
        boxType.SelectedIndex = 0
    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        'LOG COM1 GPGGA ONTIME 1
        Dim msgType As String = CType(boxType.SelectedItem, String)
        ' With no type selected, SelectedItem is Nothing and the cast gives Nothing, so nothing is
        ' sent and lblSent stays hidden.
        If String.IsNullOrEmpty(msgType) Then Exit Sub
        ' Keeps only the text before the first space, so an item such as "A B" is sent as "A".
        If msgType.Contains(" ") Then msgType = msgType.Substring(0, msgType.IndexOf(" "))
        If msgType = "GPGGA" Then msgType = "GPGGALONG"

        ' The port comes from the breadcrumb label set in WhenParentChanged. With defaults, port
        ' COM1 and type GPGGA, the result is "LOG COM1 GPGGALONG ONTIME 1".
        Dim msg As String = "LOG " + lblPortsPort.Text + " " + msgType + " "

        ' Trigger indexes 1 to 3 end the command with a keyword alone. Index 0 and any other value
        ' take the ONTIME branch, whose trailing space separates the period.
        Select Case boxTrigger.SelectedIndex
            Case 1
                'ONCE
                msg = msg + "ONCE"
            Case 2
                'ONNEW
                msg = msg + "ONNEW"
            Case 3
                'CHANGED
                msg = msg + "ONCHANGED"
            Case Else
                'ONTIME
                msg = msg + "ONTIME "
                ' The interval index becomes the number of seconds between outputs. Index 7, as
                ' well as any index not listed, gives "1".
                Select Case boxInterval.SelectedIndex
                    Case 0
                        msg = msg + "0.01" '100Hz
                    Case 1
                        msg = msg + "0.02" '50Hz
                    Case 2
                        msg = msg + "0.05" '20Hz
                    Case 3
                        msg = msg + "0.1" '10Hz
                    Case 4
                        msg = msg + "0.2" '5Hz
                    Case 5
                        msg = msg + "0.25" '4Hz
                    Case 6
                        msg = msg + "0.5" '2Hz
                    Case 8
                        msg = msg + "2" 'Every 2 Sec
                    Case 9
                        msg = msg + "5" 'Every 5 Sec
                    Case 10
                        msg = msg + "10" 'Every 10 Sec
                    Case 11
                        msg = msg + "30" 'Every 30 Sec
                    Case 12
                        msg = msg + "60" 'Every 60 Sec
                    Case 13
                        msg = msg + "120" 'Every 120 Sec
                    Case Else
                        msg = msg + "1" 'Every 1 Sec
                End Select
        End Select
        ' The label is shown only after the send call returns, and it is hidden again as soon as
        ' any box changes.
        Form1.SendCommandToReceiver(msg)
        lblSent.Visible = True
    End Sub
End Class
