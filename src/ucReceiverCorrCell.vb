''' <summary>
''' Acts as a navigation page where each breadcrumb or menu label passes one fixed target user
''' control to Form1.GoToUC, which performs the actual page switch. Two shared fonts give a hover
''' cue. Entering a label applies the regular face and leaving applies the underlined one, so a
''' label's look depends only on its last enter or leave event. Releasing the mouse back button over
''' the control's own surface returns to ucReceiverCorr, the same page the lblCorr breadcrumb opens.
''' </summary>
Public Class ucReceiverCorrCell
    ''' <summary>
    ''' Regular face, applied while the pointer is over a label. All nine labels are given this one
    ''' Font object rather than separate instances.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' Underlined face, applied once the pointer leaves a label. Until its first leave, a label
    ''' keeps whatever font the designer gave it.
    ''' </summary>
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        'This is used to find the parent
        If Form1.Panel1.Controls.Contains(Me) Then
        End If
    End Sub

    ''' <summary>
    ''' Handles only releases over the user control's background, because each child label raises
    ''' its own MouseUp events. Releases of any other button are ignored.
    ''' </summary>
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's side back button, so this gives browser-style back navigation to
        ' the same page as the lblCorr breadcrumb.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorr)
        End If
    End Sub

#Region " Breadcrumbs "
    ' Mouse Clicks
    Private Sub lblHome_Click(sender As Object, e As System.EventArgs) Handles lblHome.Click
        ' Each click handler names its target directly. Adding a breadcrumb needs a label, a
        ' handler here, and matching enter and leave handlers below, or the new label will not get
        ' the hover cue.
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblReceiver_Click(sender As Object, e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblCorr_Click(sender As Object, e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCellInfo_Click(sender As Object, e As System.EventArgs) Handles lblCellInfo.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellInfo)
    End Sub
    Private Sub lblCellStatus_Click(sender As Object, e As System.EventArgs) Handles lblCellStatus.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellStatus)
    End Sub
    Private Sub lblCellSocket_Click(sender As Object, e As System.EventArgs) Handles lblCellSocket.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellSocket)
    End Sub
    Private Sub lblNTRIPStatus_Click(sender As Object, e As System.EventArgs) Handles lblNTRIPStatus.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNStatus)
    End Sub
    Private Sub lblCellConfig_Click(sender As Object, e As System.EventArgs) Handles lblCellConfig.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellSet)
    End Sub
    Private Sub lblNTRIPConfig_Click(sender As Object, e As System.EventArgs) Handles lblNTRIPConfig.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
    End Sub

    ' MouseEnters
    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter
        ' Setting Font0 removes the underline while the pointer is over the label. The matching
        ' MouseLeave handler puts it back.
        lblHome.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseEnter(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblCorr_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub
    Private Sub lblCellInfo_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCellInfo.MouseEnter
        lblCellInfo.Font = Font0
    End Sub
    Private Sub lblCellStatus_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCellStatus.MouseEnter
        lblCellStatus.Font = Font0
    End Sub
    Private Sub lblCellSocket_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCellSocket.MouseEnter
        lblCellSocket.Font = Font0
    End Sub
    Private Sub lblNTRIPStatus_MouseEnter(sender As Object, e As System.EventArgs) Handles lblNTRIPStatus.MouseEnter
        lblNTRIPStatus.Font = Font0
    End Sub
    Private Sub lblCellConfig_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCellConfig.MouseEnter
        lblCellConfig.Font = Font0
    End Sub
    Private Sub lblNTRIPConfig_MouseEnter(sender As Object, e As System.EventArgs) Handles lblNTRIPConfig.MouseEnter
        lblNTRIPConfig.Font = Font0
    End Sub

    ' MouseLeaves
    Private Sub lblHome_MouseLeave(sender As Object, e As System.EventArgs) Handles lblHome.MouseLeave
        ' Leave handlers mirror the enter handlers one for one, so every label with an enter
        ' handler also returns to Font1 when the pointer moves off it.
        lblHome.Font = Font1
    End Sub
    Private Sub lblReceiver_MouseLeave(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub
    Private Sub lblCorr_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub
    Private Sub lblCellInfo_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCellInfo.MouseLeave
        lblCellInfo.Font = Font1
    End Sub
    Private Sub lblCellStatus_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCellStatus.MouseLeave
        lblCellStatus.Font = Font1
    End Sub
    Private Sub lblCellSocket_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCellSocket.MouseLeave
        lblCellSocket.Font = Font1
    End Sub
    Private Sub lblNTRIPStatus_MouseLeave(sender As Object, e As System.EventArgs) Handles lblNTRIPStatus.MouseLeave
        lblNTRIPStatus.Font = Font1
    End Sub
    Private Sub lblCellConfig_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCellConfig.MouseLeave
        lblCellConfig.Font = Font1
    End Sub
    Private Sub lblNTRIPConfig_MouseLeave(sender As Object, e As System.EventArgs) Handles lblNTRIPConfig.MouseLeave
        lblNTRIPConfig.Font = Font1
    End Sub
#End Region
End Class
