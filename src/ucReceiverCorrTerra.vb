''' <summary>
''' Shows TerraStar correction status and links to neighbouring views. Whenever the control is
''' placed in Form1.Panel1, it resets its labels to placeholder text and asks the receiver, through
''' Form1.SendCommandToReceiver, to start three status logs. Each navigation label switches views
''' through Form1.GoToUC and changes font as the pointer enters or leaves.
''' </summary>
Public Class ucReceiverCorrTerra
    ''' <summary>
    ''' Font0 is applied while the pointer is over a navigation label and Font1 once it leaves; all
    ''' four labels share these two instances.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)
    ''' <summary>
    ''' ParentChanged fires on removal as well as on adding, so the Contains check limits the reset
    ''' and the log requests to when the control sits in Panel1.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles MyBase.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lbl1.Text = "TerraStar Beam: ?"
            lbl2.Text = "Frequency: ?"
            lbl3.Text = "Signal Status: ?"
            lbl4.Text = "Lock Time: ?"
            ' lbl5, lbl10 and lbl11 are cleared to empty rather than given a placeholder caption.
            lbl5.Text = ""
            lbl6.Text = "Access Status: ?"
            lbl7.Text = "Sync State: ?"
            lbl8.Text = "Local Area: ?"
            lbl9.Text = "Geogating: ?"
            lbl10.Text = ""
            lbl11.Text = ""

            ' "ontime 1" asks for this log at a fixed interval, while the two "onchanged" logs
            ' below are sent only when their content changes.
            Form1.SendCommandToReceiver("log lbandtrackstata ontime 1")
            Form1.SendCommandToReceiver("log terrastarstatusa onchanged")
            Form1.SendCommandToReceiver("log terrastarinfoa onchanged")
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        ' The mouse's back button (XButton1) returns to the correction view, the same target as
        ' lblCorr.
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorr)
        End If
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

    Private Sub lblReceiver_Click(sender As Object, e As EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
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

    Private Sub lblConfigure_Click(sender As Object, e As EventArgs) Handles lblConfigure.Click
        Form1.GoToUC(Form1.ucReceiverCorrTerraSet)
    End Sub
    Private Sub lblConfigure_MouseEnter(sender As Object, e As EventArgs) Handles lblConfigure.MouseEnter
        lblConfigure.Font = Font0
    End Sub
    Private Sub lblConfigure_MouseLeave(sender As Object, e As EventArgs) Handles lblConfigure.MouseLeave
        lblConfigure.Font = Font1
    End Sub

End Class
