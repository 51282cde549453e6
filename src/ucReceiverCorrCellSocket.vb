''' <summary>
''' Page that, once placed in Form1.Panel1, sets tbInfo to a waiting message and sends the receiver
''' a command to log cellular socket status on change. Breadcrumb labels and the mouse back button
''' return to other pages through Form1.GoToUC. Each label swaps between a regular and an underlined
''' font as the pointer enters and leaves it.
''' </summary>
Public Class ucReceiverCorrCellSocket
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires on removal, so this check limits the request to when the page
        ' has just been added to Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            tbInfo.Text = "Requesting Cellular Socket Status"
            Form1.SendCommandToReceiver("log cellsocketstatusa onchanged")
        End If
    End Sub

    ''' <summary>
    ''' XButton1 is the mouse back button; it returns to the parent cellular page.
    ''' </summary>
    Private Sub BackMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.XButton1) Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub
    ''' <summary>
    ''' Same back handling for tbInfo, since clicks on the child text box do not raise the control's
    ''' own MouseUp.
    ''' </summary>
    Private Sub BackMouseUp2(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tbInfo.MouseUp
        If (e.Button = Windows.Forms.MouseButtons.XButton1) Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        ' Hovering removes the underline, and leaving restores it.
        Me.lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(sender As Object, e As EventArgs) Handles lblHome.MouseLeave
        Me.lblHome.Font = Font1
    End Sub
    Private Sub lblReceiver_Click(sender As Object, e As EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiver.MouseEnter
        Me.lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiver.MouseLeave
        Me.lblReceiver.Font = Font1
    End Sub
    Private Sub lblCorr_Click(sender As Object, e As EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCorr_MouseEnter(sender As Object, e As EventArgs) Handles lblCorr.MouseEnter
        Me.lblCorr.Font = Font0
    End Sub
    Private Sub lblCorr_MouseLeave(sender As Object, e As EventArgs) Handles lblCorr.MouseLeave
        Me.lblCorr.Font = Font1
    End Sub
    Private Sub lblReceiverCell_Click(sender As Object, e As EventArgs) Handles lblReceiverCell.Click
        ' This goes to the same page as the back button.
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub
    Private Sub lblReceiverCell_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseEnter
        Me.lblReceiverCell.Font = Font0
    End Sub
    Private Sub lblReceiverCell_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseLeave
        Me.lblReceiverCell.Font = Font1
    End Sub

End Class
