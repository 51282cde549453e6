''' <summary>
''' A navigation page for a single receiver port that lets the user pick that port's input and
''' output interface modes and send them to the receiver as one command. Each time the page is
''' placed in Form1.Panel1 it shows the selected port, resets both mode boxes, hides the "sent"
''' marker and asks the receiver for its port configuration. Breadcrumb labels and the mouse back
''' button move to other pages through Form1.GoToUC. Pressing Set turns the two box indices into an
''' INTERFACEMODE command and warns first if the port is the one this program is connected through.
''' Changing either box hides the marker again.
''' </summary>
Public Class ucPortsPortIM

    ''' <summary>
    ''' Font0 is applied while the pointer is over a breadcrumb label and Font1 when it leaves, so
    ''' the labels are underlined only while the pointer is away.
    ''' </summary>
    Private Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the page is removed from the panel; this check limits the
        ' reset and the request to the moment the page is shown there.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblPortsPort.Text = Form1.SelectedReceiverPort
            ' Both boxes reset to WELTEREX each time the page is shown; they do not show the
            ' receiver's current mode.
            boxRX.SelectedIndex = 1
            boxTX.SelectedIndex = 1
            ' Hides the confirmation left over from a send made during an earlier visit.
            lblSent.Visible = False

            'request the current port mode
            Form1.SendCommandToReceiver("log comconfiga once")
        End If


    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is usually the mouse's back button; it goes up one level to the port page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucPortsPort)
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


    Private Sub boxRX_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxRX.SelectionChangeCommitted
        ' Any new selection makes the earlier "sent" confirmation stale, so it stays hidden until
        ' Set is pressed again.
        lblSent.Visible = False
    End Sub

    Private Sub boxTX_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxTX.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim cmd As String
        ' Builds "INTERFACEMODE <port> <input> <output>", e.g. "INTERFACEMODE COM2 RTCMV3
        ' WELTEREX". Each case index must match the item order in boxRX and boxTX, so reordering
        ' those lists means changing these cases too.
        cmd = "INTERFACEMODE " & lblPortsPort.Text & " "
        Select Case boxRX.SelectedIndex
            Case 0
                cmd = cmd & "NONE"
            Case 1
                cmd = cmd & "WELTEREX"
            Case 2
                cmd = cmd & "RTCMV3"
            Case 3
                cmd = cmd & "RTCM"
            Case 4
                cmd = cmd & "CMR"
            Case 5
                cmd = cmd & "RTCA"
            Case 6
                cmd = cmd & "IMU"
            ' With no selection (index -1) or an unknown index, the input falls back to WELTEREX.
            Case Else
                cmd = cmd & "WELTEREX"
        End Select

        ' Single space separating the input mode from the output mode in the command.
        cmd = cmd & " "

        Select Case boxTX.SelectedIndex
            Case 0
                cmd = cmd & "NONE"
            Case 1
                cmd = cmd & "WELTEREX"
            Case 2
                cmd = cmd & "RTCMV3"
            Case 3
                cmd = cmd & "RTCM"
            Case 4
                cmd = cmd & "CMR"
            Case 5
                cmd = cmd & "RTCA"
            Case 6
                cmd = cmd & "IMU"
            ' With no selection or an unknown index, the output falls back to WELTEREX.
            Case Else
                cmd = cmd & "WELTEREX"
        End Select

        ' LCase makes the comparison ignore case, so "com2" matches "COM2". The warnings appear
        ' only for the port in use, and only for a mode other than index 1 (WELTEREX). If both
        ' modes differ, both dialogs show in turn, and Cancel on either returns before anything is
        ' sent.
        If LCase(lblPortsPort.Text) = LCase(Form1.lblReceiverComPort.Text) Then
            If boxRX.SelectedIndex <> 1 Then
                If MessageBox.Show("The port you want to configure is the one you're currently connected through. Changing the INPUT mode to anything other than WELTEREX means this is the last command you'll be able to enter on this port. You will need to connect via a different serial port in order to save the configuration. If you want to re-connect to this port, you will have to check the checkbox to reset the serial port when you connect.", "Same Serial Port", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Cancel Then
                    Return
                End If
            End If
            If boxTX.SelectedIndex <> 1 Then
                If MessageBox.Show("The port you want to configure is the one you're currently connected through. Changing the OUTPUT mode to anything other than WELTEREX means you won't be able to get any feedback from the receiver on this port for future commands entered. You will be working blindly.", "Same Serial Port", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Cancel Then
                    Return
                End If
            End If
        End If


        ' Sends the command exactly as built; nothing here waits for or checks a reply.
        Form1.SendCommandToReceiver(cmd)

        ' Shown once the command has been handed to SendCommandToReceiver, not as proof that the
        ' receiver accepted it.
        lblSent.Visible = True

    End Sub
End Class
