' A receiver page whose row of labels navigates to other pages through Form1.GoToUC, and whose
' button sends "ntripclient unmount" to the receiver through Form1.SendCommandToReceiver. Each
' label's font changes on hover: regular while the pointer is over it, underlined once it leaves.
' Releasing the mouse's XButton1 over the control goes to the same page as lblReceiverCellNCfg.
' The control keeps no state beyond the two fonts; navigation and sending are left to Form1.
Imports System.Drawing

Public Class ucReceiverCorrCellNUnmount

    ''' <summary>
    ''' One Font instance is shared by every label, so each label's MouseEnter handler assigns this
    ''' same object.
    ''' </summary>
    Dim Font0 As New Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' Set on MouseLeave, so a label is underlined whenever the pointer is not over it.
    ''' </summary>
    Dim Font1 As New Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        Dim stat As Boolean = Form1.Panel1.Controls.Contains(Me)
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        'If the mouse button used was the Xbutton1, then act like this is
        'an Back button on a web browser
        If e.Button = MouseButtons.XButton1 Then
            ' Only XButton1 triggers this, and only when released over the control's own surface
            ' rather than over a child label or button.
            Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
        End If
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        ' Same regular and underline swap as the other labels, keeping hover feedback uniform.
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

    Private Sub lblReceiverCell_Click(sender As Object, e As EventArgs) Handles lblReceiverCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub

    Private Sub lblReceiverCell_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub

    Private Sub lblReceiverCell_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

    Private Sub lblReceiverCellNCfg_Click(sender As Object, e As EventArgs) Handles lblReceiverCellNCfg.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
    End Sub

    Private Sub lblReceiverCellNCfg_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverCellNCfg.MouseEnter
        lblReceiverCellNCfg.Font = Font0
    End Sub

    Private Sub lblReceiverCellNCfg_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverCellNCfg.MouseLeave
        lblReceiverCellNCfg.Font = Font1
    End Sub

    Private Sub btnUnmount_Click(sender As Object, e As EventArgs) Handles btnUnmount.Click
        Dim cmd As String
        ' The text is passed unchanged with no arguments, so the button takes no input from the
        ' page.
        cmd = "ntripclient unmount"
        Form1.SendCommandToReceiver(cmd)
    End Sub
End Class
