''' <summary>
''' A user control for the OmniStar correction page that shows placeholder status and sends the
''' receiver a request when the control is placed in Form1.Panel1. Breadcrumb labels and the mouse
''' back button switch pages through Form1.GoToUC. The two shared fonts make those labels underlined
''' at rest and plain while the pointer is over them.
''' </summary>
Public Class ucReceiverCorrOmni
    ''' <summary>
    ''' Font0 is set on MouseEnter and Font1 on MouseLeave, for every breadcrumb label.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is removed, so the Contains check limits the
        ' label reset and the receiver request to when the control is shown in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then      ' If this control is added
            lblFreq.Text = "Current Frequency: " & "?"
            lblOSN.Text = "OmniStar Serial Number: " & "?"
            lblVBS.Text = "OmniStar VBS: " & "?"
            lblXPHP.Text = "OmniStar __: " & "?"

            ' Request current settings
            Form1.SendCommandToReceiver("log lbandinfoa once")
        End If
    End Sub

    ' DETECT BACK BUTTON PRESSES
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back side button; it goes to the same page as clicking lblCorr.
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorr)
        End If
    End Sub

    ' MOUSE OVER STUFF
    Private Sub lblHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCorr_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblConfigure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfigure.Click
        Form1.GoToUC(Form1.ucReceiverCorrOmniSet)
    End Sub
    Private Sub lblConfigure_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfigure.MouseEnter
        lblConfigure.Font = Font0
    End Sub

    Private Sub lblConfigure_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfigure.MouseLeave
        lblConfigure.Font = Font1
    End Sub
End Class
