''' <summary>
''' Status page for the receiver's cellular modem, shown inside Form1.Panel1. When it is placed
''' there, it shows a placeholder in tbInfo and asks the receiver to log cellstatusa on change. The
''' mouse back button returns to ucReceiverCorrCell. Four underlined labels each jump to another
''' page through Form1.GoToUC.
''' </summary>
Public Class ucReceiverCorrCellStatus

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ParentChanged

        ' ParentChanged fires on removal as well as on addition. This check sends the request only
        ' when the control has just been put into Panel1, so leaving the page sends nothing.
        If Form1.Panel1.Controls.Contains(Me) Then

            ' wipe clean the status window...
            tbInfo.Text = "Requesting Cellular Modem Status"

            Form1.SendCommandToReceiver("log cellstatusa onchanged")
        End If

    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse back button. Releasing it over the control's own surface steps
        ' back to the cell page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub

    ''' <summary>
    ''' Mouse events over tbInfo go to the textbox, not to this control, so the back button needs
    ''' this second handler to work there too.
    ''' </summary>
    Private Sub BackMouseUp2(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbInfo.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub

    ''' <summary>
    ''' All four labels share these two fonts. Entering a label sets Font0 and drops the underline.
    ''' Leaving sets Font1 and puts the underline back.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' Each label's Click handler hands its own target page to Form1.GoToUC.
    ''' </summary>
    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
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
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub

    Private Sub lblReceiverCell_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0

    End Sub

    Private Sub lblReceiverCell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

End Class
