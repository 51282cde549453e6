''' <summary>
''' User control for the receiver tracking page, providing breadcrumb navigation only. Its labels
''' send Form1 to the home or receiver page through GoToUC, and their font switches between regular
''' and underlined as the pointer enters and leaves. Releasing the mouse back button over the
''' control returns to the receiver page.
''' </summary>
Public Class ucReceiverTracking
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ParentChanged

        ' The parent control is only set when initially loaded
        If Form1.Panel1.Controls.Contains(Me) Then

        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' MouseUp is handled on the control itself, so a back-button release over a child control
        ' does not trigger it.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter
        ' Font0 is regular while hovered, and Font1 restores the underline on leave.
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

End Class
