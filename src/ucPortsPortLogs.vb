''' <summary>
''' Shows the logs set on the receiver port chosen in Form1 and lets the user remove one log or all
''' of them. Each time the control is placed into Form1.Panel1, it copies the port name into its
''' label, empties the grid and asks the receiver for its log list. The removal commands take the
''' port from that label, and after sending one the code navigates to this same control again. The
''' breadcrumb labels and the mouse back button move to the home, ports or port screens through
''' Form1.GoToUC.
''' </summary>
Public Class ucPortsPortLogs
    ''' <summary>
    ''' The labels get the regular font while the pointer is over them and the underlined font when
    ''' it leaves.
    ''' </summary>
    Dim Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is taken out, so the refresh runs only when
        ' the control has just been shown in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblPortsPort.Text = Form1.SelectedReceiverPort
            ' Clearing the grid here stops it from still showing rows left over from the last time
            ' it was shown.
            dgvLogs.Rows.Clear()
            Form1.SendCommandToReceiver("log loglista once")
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If (e.Button = MouseButtons.XButton1) Then
            Form1.GoToUC(Form1.ucPortsPort)
        End If
    End Sub

    ''' <summary>
    ''' The grid can cover the control, and a mouse-up over it goes to the grid rather than to the
    ''' control, so the grid needs its own back-button handler.
    ''' </summary>
    Private Sub BackMouseUp2(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgvLogs.MouseUp
        If (e.Button = MouseButtons.XButton1) Then
            Form1.GoToUC(Form1.ucPortsPort)
        End If
    End Sub

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub
    Private Sub lblPorts_Click(sender As System.Object, e As System.EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblPorts_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub
    Private Sub lblPorts_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub
    Private Sub lblPortsPort_Click(sender As System.Object, e As System.EventArgs) Handles lblPortsPort.Click
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub

    Private Sub lblPortsPort_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblPortsPort.MouseEnter
        lblPortsPort.Font = Font0
    End Sub
    Private Sub lblPortsPort_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblPortsPort.MouseLeave
        lblPortsPort.Font = Font1
    End Sub
    Private Sub btnRemoveAll_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveAll.Click
        Form1.SendCommandToReceiver("unlogall " & lblPortsPort.Text)
        Form1.GoToUC(Form1.ucPortsPortLogs)
    End Sub
    Private Sub dgvLogs_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvLogs.CellClick
        ' Only clicks in column 3 count, and RowIndex is -1 for the header row. For example, on
        ' port COM1 with "abc" in cell 0 of the row, the command sent is "unlog COM1 abc".
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            Dim value As String = CStr(dgvLogs.Rows(e.RowIndex).Cells(0).Value)
            Dim command As String = "unlog " & lblPortsPort.Text & " " & value
            Form1.SendCommandToReceiver(command)
            Form1.GoToUC(Form1.ucPortsPortLogs)
        End If
    End Sub
    Private Sub lblAddLog_Click(sender As System.Object, e As System.EventArgs) Handles lblAddLog.Click
        Form1.GoToUC(Form1.ucPortsPortLogsAdd)
    End Sub
    Private Sub lblAddLog_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblAddLog.MouseEnter
        lblAddLog.Font = Font0
    End Sub

    Private Sub lblAddLog_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblAddLog.MouseLeave
        lblAddLog.Font = Font1
    End Sub
End Class
