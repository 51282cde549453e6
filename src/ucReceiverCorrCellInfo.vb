''' <summary>
''' Asks the receiver for cellular modem information each time this control is placed into Form1's
''' Panel1, and shows a waiting message in the text box meanwhile. Releasing the back mouse button
''' (XButton1) returns to the ucReceiverCorrCell page. Four breadcrumb labels navigate through
''' Form1.GoToUC to the home, receiver, corrections and cell pages. All four labels share two fonts
''' to switch their underline on hover.
''' </summary>
Public Class ucReceiverCorrCellInfo
    ''' <summary>
    ''' ParentChanged also fires when the control is removed from its parent; the Contains test
    ''' limits the one-time log request to when the control is in Panel1.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As System.EventArgs) Handles MyBase.ParentChanged
        'gets cell modem info
        If Form1.Panel1.Controls.Contains(Me) Then
            tbInfo.Text = "Requesting Cellular Modem Information"
            Form1.SendCommandToReceiver("log cellinfoa once")
        End If

    End Sub
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub
    ''' <summary>
    ''' Mouse events on tbInfo do not reach the control's own MouseUp, so the text box needs its own
    ''' back-button handler.
    ''' </summary>
    Private Sub BackMouseUp2(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbInfo.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub
    ''' <summary>
    ''' Labels rest in the underlined Font1 and switch to the regular Font0 while the pointer is
    ''' over them.
    ''' </summary>
    Dim Font0 As System.Drawing.Font = New System.Drawing.Font("Sans Serif", 12, Drawing.FontStyle.Regular)
    Dim Font1 As System.Drawing.Font = New System.Drawing.Font("Sans Serif", 12, Drawing.FontStyle.Underline)

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(sender As Object, e As EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub
    Private Sub lblCorr_Click(sender As System.Object, e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCorr_MouseEnter(sender As Object, e As EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub
    Private Sub lblCorr_MouseLeave(sender As Object, e As EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub
    ''' <summary>
    ''' Goes to the same page as the back button.
    ''' </summary>
    Private Sub lblReceiverCell_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiverCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub
    Private Sub lblReceiverCell_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub
    Private Sub lblReceiverCell_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub
End Class
