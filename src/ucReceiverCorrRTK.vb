''' <summary>
''' User control for the RTK corrections page. Whenever it is placed in Form1.Panel1 it requests the
''' receiver's RTK satellite status by clicking its own refresh button, which clears the old count,
''' shows a waiting message and sends "log rtksats" through Form1. Its breadcrumb labels move Form1
''' to the home, receiver or corrections page through GoToUC.
''' </summary>
Public Class ucReceiverCorrRTK
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)
    Private Sub WhenParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ParentChanged

        ' The parent control is only set when initially loaded
        If Form1.Panel1.Controls.Contains(Me) Then
            ' PerformClick reuses the button handler, so the automatic request and a manual
            ' refresh run the same steps.
            btnRefresh.PerformClick()
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back side button, and it returns to the corrections page that
        ' sits above this one.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter
        ' The link is regular while the pointer is over it and underlined again once the pointer
        ' leaves.
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(sender As System.Object, e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(sender As Object, e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(sender As Object, e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        ' Clearing the count keeps a stale value from showing while the new reply is awaited.
        lblSatsCount.Text = ""
        tbRTKsats.Text = "Requesting RTK Sats Status..."
        Form1.SendCommandToReceiver("log rtksats")
    End Sub
End Class
