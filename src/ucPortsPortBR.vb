''' <summary>
''' Builds a serial port settings command for the port named in Form1.SelectedReceiverPort and sends
''' it to the receiver. Each time the control is placed in Form1.Panel1, it resets every combo box
''' to its default and sends "log comconfiga once" through Form1.SendCommandToReceiver. Any
''' committed user change to a combo box hides lblSent. btnSet_Click turns the selected indices into
''' a space-separated command in either the COM or the SERIALCONFIG form, and asks for confirmation
''' when the target is the port in Form1.lblReceiverComPort. Breadcrumb labels and the mouse back
''' button move between screens through Form1.GoToUC.
''' </summary>
Public Class ucPortsPortBR

    ''' <summary>
    ''' Font0 is plain and Font1 is underlined, so each breadcrumb label loses its underline while
    ''' hovered and gets it back on leave.
    ''' </summary>
    Dim Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged fires on removal as well as on insertion, so the Contains check limits the
    ''' reset and the query to when the control is actually shown in Form1.Panel1. Each showing
    ''' discards the previous selections.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lblPortsPort.Text = Form1.SelectedReceiverPort

            ' These indices must follow the item order in each combo box and match the mappings in
            ' btnSet_Click; for example, index 10 maps to 115200 there.
            boxBaudRate.SelectedIndex = 10 'default 115200
            boxParity.SelectedIndex = 0 'default N
            boxDataBits.SelectedIndex = 1 'default 8
            boxStopBits.SelectedIndex = 0 'default 1
            boxHandshake.SelectedIndex = 0 'default N
            boxReceiverType.SelectedIndex = 0 'default OEM6 and newer
            boxBreak.SelectedIndex = 0 'default On
            ' Hidden here so lblSent only reports a send made during this showing.
            lblSent.Visible = False

            Form1.SendCommandToReceiver("log comconfiga once")

        End If
    End Sub

    ''' <summary>
    ''' XButton1 goes back one level, to the port screen this control was reached from.
    ''' </summary>
    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucPortsPort)
        End If
    End Sub

    Private Sub lblHome_Click(sender As Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblPorts_Click(sender As Object, e As System.EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblPorts_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub

    Private Sub lblPorts_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub

    Private Sub lblPortsPort_Click(sender As Object, e As System.EventArgs) Handles lblPortsPort.Click
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub

    Private Sub lblPortsPort_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPortsPort.MouseEnter
        lblPortsPort.Font = Font0
    End Sub

    Private Sub lblPortsPort_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPortsPort.MouseLeave
        lblPortsPort.Font = Font1
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user changes, not for the SelectedIndex assignments
    ''' above. Hiding lblSent therefore signals that the shown settings may differ from what was
    ''' last sent.
    ''' </summary>
    Private Sub boxBaudRate_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxBaudRate.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxDataBits_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxDataBits.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxParity_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxParity.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxStopBits_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxStopBits.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxHandshake_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxHandshake.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to boxReceiverType.
    ''' </summary>
    Private Sub boxEcho_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxReceiverType.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxBreak_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles boxBreak.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    ''' <summary>
    ''' With the defaults, the command is "SERIALCONFIG &lt;port&gt; 115200 N 8 1 N ON". With
    ''' receiver type index 1, it is "COM &lt;port&gt; 115200 N 8 1 N OFF ON".
    ''' </summary>
    Private Sub btnSet_Click(sender As Object, e As System.EventArgs) Handles btnSet.Click
        Dim strCommand As String
        Select Case boxReceiverType.SelectedIndex
            Case 1 'OEMV and older
                strCommand = "COM"
            Case Else 'OEM6 and newer
                strCommand = "SERIALCONFIG"
        End Select

        strCommand = strCommand & " " & lblPortsPort.Text & " "

        ' Index -1 (nothing selected) or any index above 11 falls back to 115200, the same value
        ' as the default.
        Select Case boxBaudRate.SelectedIndex
            Case 0
                strCommand &= "300"
            Case 1
                strCommand &= "600"
            Case 2
                strCommand &= "900"
            Case 3
                strCommand &= "1200"
            Case 4
                strCommand &= "2400"
            Case 5
                strCommand &= "4800"
            Case 6
                strCommand &= "9600"
            Case 7
                strCommand &= "19200"
            Case 8
                strCommand &= "38400"
            Case 9
                strCommand &= "57600"
            Case 10
                strCommand &= "115200"
            Case 11
                strCommand &= "230400"
            Case Else
                strCommand &= "115200"
        End Select

        strCommand &= " "

        ' Else also covers index 0 and -1, so the fields below always get a value even if a box
        ' has no selection.
        Select Case boxParity.SelectedIndex
            Case 1
                strCommand &= "E"
            Case 2
                strCommand &= "O"
            Case Else
                strCommand &= "N"
        End Select

        strCommand &= " "

        Select Case boxDataBits.SelectedIndex
            Case 0
                strCommand &= "7"
            Case Else
                strCommand &= "8"
        End Select

        strCommand &= " "

        Select Case boxStopBits.SelectedIndex
            Case 1
                strCommand &= "2"
            Case Else
                strCommand &= "1"
        End Select

        strCommand &= " "

        Select Case boxHandshake.SelectedIndex
            Case 1
                strCommand &= "XON"
            Case 2
                strCommand &= "CTS"
            Case Else
                strCommand &= "N"
        End Select

        strCommand &= " "

        ' Only the COM form carries this extra OFF field before the break field.
        If boxReceiverType.SelectedIndex = 1 Then
            strCommand &= "OFF "
        End If

        Select Case boxBreak.SelectedIndex
            Case 1
                strCommand &= "OFF"
            Case Else
                strCommand &= "ON"
        End Select


        ' The port names are compared case-insensitively. If they differ, OrElse skips the dialog
        ' entirely. If they match, the command is sent on any dialog result except Cancel.
        If Not (LCase(lblPortsPort.Text) = LCase(Form1.lblReceiverComPort.Text)) _
        OrElse MessageBox.Show("The port you want to configure is the one you're currently connected through. Changing these settings may disconnect you, or you might see corrupted data if your baud rate doesn't match.", "Same Serial Port", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Cancel Then
            Form1.SendCommandToReceiver(strCommand)
            ' Stays visible until a combo box change or the next showing hides it.
            lblSent.Visible = True

        End If

    End Sub


End Class
