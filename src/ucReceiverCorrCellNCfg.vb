''' <summary>
''' A navigation page inside a larger form. Each label, when clicked, switches the view by passing
''' one of Form1's user controls to Form1.GoToUC, and the mouse back button returns to
''' ucReceiverCorrCell. While the pointer is over a label, it takes Font0, which has no underline.
''' When the pointer leaves, it takes Font1, which is underlined. The two shared fonts are the only
''' state the class keeps.
''' </summary>
Public Class ucReceiverCorrCellNCfg

    Sub New()
        ' This call is required by the Windows Form Designer. 
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then

        End If
    End Sub

    ''' <summary>
    ''' Only XButton1, the mouse back button, navigates here, and every other button is ignored.
    ''' This handler is attached to the control's own MouseUp, so a release over a child label
    ''' raises that label's events instead and does not come here.
    ''' </summary>
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
            If (e.Button = Windows.Forms.MouseButtons.XButton1) Then
                Form1.GoToUC(Form1.ucReceiverCorrCell)
            End If
    End Sub

    ''' <summary>
    ''' One pair of Font objects is created for each instance of this control and assigned to every
    ''' label. Changing either declaration changes the hover look of all the labels at once.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' Each Click handler only calls GoToUC with a control held by Form1, so the destination pages
    ''' must already exist as members of Form1.
    ''' </summary>
    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        ' The underline drops while the pointer is over the label, giving hover feedback.
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        ' Leaving the label puts the underline back. This is the label's look after its first
        ' hover.
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblReceiverCell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverCell.Click
        ' This goes to the same page as the mouse back button in BackMouseUp.
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub

    Private Sub lblReceiverCell_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub

    Private Sub lblReceiverCell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

    Private Sub lblSetCaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSetCaster.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNCaster)
    End Sub

    Private Sub lblSetCaster_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSetCaster.MouseEnter
        lblSetCaster.Font = Font0
    End Sub

    Private Sub lblSetCaster_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSetCaster.MouseLeave
        lblSetCaster.Font = Font1
    End Sub

    Private Sub lblSelectStream_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelectStream.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNStreams)
    End Sub

    Private Sub lblSelectStream_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectStream.MouseEnter
        lblSelectStream.Font = Font0
    End Sub

    Private Sub lblSelectStream_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectStream.MouseLeave
        lblSelectStream.Font = Font1
    End Sub

    ''' <summary>
    ''' The Handles clause decides the wiring, not the method name. These three lblUnmount_*
    ''' handlers serve lblMount and open ucReceiverCorrCellNMount.
    ''' </summary>
    Private Sub lblUnmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMount.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNMount)
    End Sub

    Private Sub lblUnmount_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMount.MouseEnter
        lblMount.Font = Font0
    End Sub

    Private Sub lblUnmount_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMount.MouseLeave
        lblMount.Font = Font1
    End Sub

    ''' <summary>
    ''' The handlers ending in _1 are the ones bound to lblUnmount, and this one opens
    ''' ucReceiverCorrCellNUnmount.
    ''' </summary>
    Private Sub lblUnmount_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUnmount.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNUnmount)
    End Sub

    Private Sub lblUnmount_MouseEnter_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUnmount.MouseEnter
        lblUnmount.Font = Font0
    End Sub

    Private Sub lblUnmount_MouseLeave_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUnmount.MouseLeave
        lblUnmount.Font = Font1
    End Sub
End Class
