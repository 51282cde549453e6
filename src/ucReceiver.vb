''' <summary>
''' Shows the receiver status page and links to the receiver's sub-pages, each link label calling
''' Form1.GoToUC to swap in another user control. Status is requested by sending "log bestposa"
''' commands through Form1.SendCommandToReceiver, either once or repeating every second. The
''' visibility of the two refresh buttons follows which request mode was sent last. All link labels
''' share two fonts: underlined at rest, and plain while the pointer is over them.
''' </summary>
Public Class ucReceiver

    ''' <summary>
    ''' Font0 and Font1 are shared by every link label; MouseEnter sets the plain Font0 and
    ''' MouseLeave the underlined Font1, so a link loses its underline while hovered.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged also fires when the control is removed from its parent, so the check below
    ''' keeps the status request from going out unless the page has just been placed in the main
    ''' panel.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        'Make sure this control is assigned to the main panel before performing these updates.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblStatus.Text = "Waiting for Status"
            Form1.SendCommandToReceiver("log bestposa once")
            ' After the one-shot request, only the 1 Hz button is offered, the same state that
            ' btnRefreshStats_Click leaves.
            btnRefreshStats.Visible = False
            btnRefresh1Hz.Visible = True
        End If
    End Sub

    'Reads Receiver Status from Receiver
    Private Sub btnRefreshStats_Click(sender As Object, e As EventArgs) Handles btnRefreshStats.Click
        btnRefreshStats.Visible = False
        btnRefresh1Hz.Visible = True
        Form1.SendCommandToReceiver("log bestposa once")
    End Sub

    'Updates Receiver Status once per second from Receiver
    Private Sub btnRefresh1Hz_Click(sender As Object, e As EventArgs) Handles btnRefresh1Hz.Click
        ' Hiding the button keeps a second "ontime 1" request from being sent while the periodic
        ' log is running.
        btnRefresh1Hz.Visible = False
        ' "ontime 1" asks the receiver to repeat the bestposa log every second, unlike the single
        ' "once" request sent by the other button.
        Form1.SendCommandToReceiver("log bestposa ontime 1")
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse's first extra button, usually the back button; any other button
        ' does nothing here.
        If e.Button = MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblBase_Click(sender As Object, e As EventArgs) Handles lblBase.Click
        Form1.GoToUC(Form1.ucReceiverBase)
    End Sub

    Private Sub lblBase_MouseEnter(sender As Object, e As EventArgs) Handles lblBase.MouseEnter
        lblBase.Font = Font0
    End Sub

    Private Sub lblBase_MouseLeave(sender As Object, e As EventArgs) Handles lblBase.MouseLeave
        lblBase.Font = Font1
    End Sub

    Private Sub lblCorr_Click(sender As Object, e As EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(sender As Object, e As EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(sender As Object, e As EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblSteadyLine_Click(sender As Object, e As EventArgs) Handles lblSteadyLine.Click
        Form1.GoToUC(Form1.ucReceiverSteadyline)
    End Sub

    Private Sub lblSteadyLine_MouseEnter(sender As Object, e As EventArgs) Handles lblSteadyLine.MouseEnter
        lblSteadyLine.Font = Font0
    End Sub

    Private Sub lblSteadyLine_MouseLeave(sender As Object, e As EventArgs) Handles lblSteadyLine.MouseLeave
        lblSteadyLine.Font = Font1
    End Sub

    ''' <summary>
    ''' Despite their names, these three handlers are wired to lblTracking and open the tracking
    ''' page.
    ''' </summary>
    Private Sub lblSoftwareModels_Click(sender As Object, e As EventArgs) Handles lblTracking.Click
        Form1.GoToUC(Form1.ucReceiverTracking)
    End Sub

    Private Sub lblSoftwareModels_MouseEnter(sender As Object, e As EventArgs) Handles lblTracking.MouseEnter
        lblTracking.Font = Font0
    End Sub

    Private Sub lblSoftwareModels_MouseLeave(sender As Object, e As EventArgs) Handles lblTracking.MouseLeave
        lblTracking.Font = Font1
    End Sub

    Private Sub lblReboot_Click(sender As Object, e As EventArgs) Handles lblReboot.Click
        Dim answer As DialogResult

        answer = MessageBox.Show("Are you sure you want to reboot the receiver?", "Reboot Receiver", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

        ' Only OK sends the reset; Cancel, or closing the dialog, leaves the receiver untouched.
        If answer = DialogResult.OK Then

            Form1.SendCommandToReceiver("reset")

            ' The message only informs the user; nothing here waits for the receiver to come back.
            MsgBox("Gve the receiver a minute to reboot.")

        End If

    End Sub

    Private Sub lblReboot_MouseEnter(sender As Object, e As EventArgs) Handles lblReboot.MouseEnter
        lblReboot.Font = Font0
    End Sub

    Private Sub lblReboot_MouseLeave(sender As Object, e As EventArgs) Handles lblReboot.MouseLeave
        lblReboot.Font = Font1
    End Sub

    Private Sub lblAdvanced_Click(sender As Object, e As EventArgs) Handles lblAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub

    Private Sub lblAdvanced_MouseEnter(sender As Object, e As EventArgs) Handles lblAdvanced.MouseEnter
        lblAdvanced.Font = Font0
    End Sub

    Private Sub lblAdvanced_MouseLeave(sender As Object, e As EventArgs) Handles lblAdvanced.MouseLeave
        lblAdvanced.Font = Font1
    End Sub

End Class
