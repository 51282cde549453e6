''' <summary>
''' Acts as the page for one receiver port, shown when the control is placed in Form1's Panel1. Each
''' time it lands there, it shows the selected port's name and hides the statistics labels and the
''' refresh button. For ports whose name starts with "ICOM", it also hides the baud-rate and mode
''' items. For any other port, it shows those items with placeholder text and sends two "once" log
''' requests to the receiver through Form1. The remaining handlers move to other pages through
''' Form1.GoToUC and swap shared fonts on the link labels as the pointer moves over them.
''' </summary>
Public Class ucPortsPort

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is removed or added elsewhere, so this check
        ' limits the reset and the requests to the moment it is placed in Panel1.
        If (Form1.Panel1.Controls.Contains(Me)) Then
            lblPortsPort.Text = Form1.SelectedReceiverPort

            ' These are hidden on every entry, so statistics from an earlier port are not left on
            ' screen while new ones are requested.
            lblStatTXBytes.Visible = False
            lblStatRXBytes.Visible = False
            lblStatAccRXBytes.Visible = False
            lblStatDroppedBytes.Visible = False
            lblStatInterrupts.Visible = False
            lblStatBreaks.Visible = False
            lblStatParityErrors.Visible = False
            lblStatFrameErrors.Visible = False
            lblStatOverruns.Visible = False
            btnRefreshStats.Visible = False

            ' The check is case-sensitive, so "ICOM1" takes the hiding branch and "COM1" takes the
            ' request branch.
            If (Form1.SelectedReceiverPort.StartsWith("ICOM")) Then
                lblBullet1.Visible = False
                lblBaudRate.Visible = False
                lblCurrentBaudRate.Visible = False
                lblCurrentMode.Visible = False
            Else
                lblBullet1.Visible = True
                lblBaudRate.Visible = True
                lblCurrentBaudRate.Visible = True
                lblCurrentMode.Visible = True


                ' Placeholder text replaces any configuration values left from the last port
                ' viewed on this page.
                lblCurrentBaudRate.Text = "(?, ?, ?, ?)"
                lblCurrentMode.Text = "(?, ?, ?, ?)"

                ' The configuration request goes out before the statistics request; both are sent
                ' only on this branch, never for "ICOM" ports.
                Form1.SendCommandToReceiver("log comconfiga once")

                'request port stats
                Form1.SendCommandToReceiver("log portstatsa once")
            End If


        End If
    End Sub

    Private Sub btnRefreshStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshStats.Click
        ' Sends the same statistics request that is sent on entry, without resetting any labels
        ' first.
        Form1.SendCommandToReceiver("log portstatsa once")
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's first extra button, often the "back" button, so it returns to
        ' the ports list.
        If (e.Button = Windows.Forms.MouseButtons.XButton1) Then
            Form1.GoToUC(Form1.ucPorts)
        End If
    End Sub

    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    ''' <summary>
    ''' One pair of fonts is created per instance and shared by every link label here, rather than
    ''' each hover creating new fonts.
    ''' </summary>
    Dim Font0 As System.Drawing.Font = New System.Drawing.Font("Sans Serif", 12.0!, System.Drawing.FontStyle.Regular)
    Dim Font1 As System.Drawing.Font = New System.Drawing.Font("Sans Serif", 12.0!, System.Drawing.FontStyle.Underline)

    Private Sub lblHome_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        ' Entering sets the regular font, so a link label is underlined except while the pointer
        ' is over it.
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        ' Leaving restores the underlined font that marks the label as a link.
        lblHome.Font = Font1
    End Sub

    Private Sub lblPorts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblPorts_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub

    Private Sub lblPorts_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub

    Private Sub lblBaudRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBaudRate.Click
        Form1.GoToUC(Form1.ucPortsPortBR)
    End Sub

    Private Sub lblBaudRate_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBaudRate.MouseEnter
        lblBaudRate.Font = Font0
    End Sub

    Private Sub lblBaudRate_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBaudRate.MouseLeave
        lblBaudRate.Font = Font1
    End Sub

    Private Sub lblInterfaceMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterfaceMode.Click
        Form1.GoToUC(Form1.ucPortsPortIM)
    End Sub

    Private Sub lblInterfaceMode_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterfaceMode.MouseEnter
        lblInterfaceMode.Font = Font0
    End Sub

    Private Sub lblInterfaceMode_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterfaceMode.MouseLeave
        lblInterfaceMode.Font = Font1
    End Sub

    Private Sub lblLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLogs.Click
        Form1.GoToUC(Form1.ucPortsPortLogs)
    End Sub

    Private Sub lblLogs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLogs.MouseEnter
        lblLogs.Font = Font0
    End Sub

    Private Sub lblLogs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLogs.MouseLeave
        lblLogs.Font = Font1
    End Sub

    Private Sub lblAutoConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAutoConf.Click
        Form1.GoToUC(Form1.ucPortsPortAuto)
    End Sub

    Private Sub lblAutoConf_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAutoConf.MouseEnter
        lblAutoConf.Font = Font0
    End Sub

    Private Sub lblAutoConf_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAutoConf.MouseLeave
        lblAutoConf.Font = Font1
    End Sub

End Class
