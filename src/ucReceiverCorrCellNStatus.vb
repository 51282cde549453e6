''' <summary>
''' Shows an NTRIP status page that, each time it is placed into Form1's Panel1, sets a waiting
''' message and sends the receiver the command "log ntripstatusa onchanged". Clickable breadcrumb
''' labels move to the home, receiver, corrections and cell pages through Form1.GoToUC. The back
''' mouse button (XButton1) on the control or its text box returns to the cell page. The two fonts
''' are shared by all four labels: regular while hovered, underlined otherwise.
''' </summary>
Public Class ucReceiverCorrCellNStatus
    Dim Font0 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)


    Private Sub WhenParentChanged(sender As Object, e As System.EventArgs) Handles MyBase.ParentChanged
        ' ParentChanged fires on removal as well as on insertion, so this check sends the request
        ' only when the control has just been put into Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            tbInfo.Text = "Requesting NTRIP Status"
            Form1.SendCommandToReceiver("log ntripstatusa onchanged")
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub

    ''' <summary>
    ''' Mouse events on tbInfo do not reach the control's own MouseUp, so the text box needs its own
    ''' back-button handler.
    ''' </summary>
    Private Sub BackMouseUp2(sender As Object, e As MouseEventArgs) Handles tbInfo.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub
    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseEnter
        ' Dropping the underline on hover and restoring it on leave makes each label look like a
        ' link.
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(sender As System.Object, e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblReceiverCell_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiverCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub

    Private Sub lblReceiverCell_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub

    Private Sub lblReceiverCell_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

End Class
