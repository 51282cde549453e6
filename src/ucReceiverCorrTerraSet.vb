''' <summary>
''' A page that sends an ASSIGNLBANDBEAM command to the receiver and offers breadcrumb labels that
''' switch pages through Form1.GoToUC. When the control is placed in Form1.Panel1, it resets the
''' mode box to its first entry and hides the sent notice. Pressing Set sends IDLE or AUTO according
''' to the selected mode and then shows the notice until the mode is changed or the page is shown
''' again.
''' </summary>
Public Class ucReceiverCorrTerraSet

    ''' <summary>
    ''' The breadcrumb labels switch to Font0 (regular) while hovered and to Font1 (underlined) when
    ''' the pointer leaves.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' ParentChanged fires on both adding and removing the control, so this check resets the
        ' page only when it is shown, not when it is left.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False
            boxMode.SelectedIndex = 0
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        ' Handles only clicks on the control's own surface, not on its child controls.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrTerra)
        End If
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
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

    '-----------------------------
    Private Sub lblCorr_Click(sender As Object, e As EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(sender As Object, e As EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(sender As Object, e As EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    '-----------------------------
    Private Sub lblLband_Click(sender As Object, e As EventArgs) Handles lblLband.Click
        ' Navigates to the same page as the back-button handler above.
        Form1.GoToUC(Form1.ucReceiverCorrTerra)
    End Sub

    Private Sub lblLband_MouseEnter(sender As Object, e As EventArgs) Handles lblLband.MouseEnter
        lblLband.Font = Font0
    End Sub

    Private Sub lblLband_MouseLeave(sender As Object, e As EventArgs) Handles lblLband.MouseLeave
        lblLband.Font = Font1
    End Sub

    '-----------------------------
    Private Sub boxMode_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxMode.SelectionChangeCommitted
        ' Hides the notice so it never describes a mode other than the one now selected.
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        ' Index 0 sends IDLE; any other index, such as 1, sends AUTO.
        If boxMode.SelectedIndex = 0 Then
            Form1.SendCommandToReceiver("ASSIGNLBANDBEAM IDLE")
        Else
            Form1.SendCommandToReceiver("ASSIGNLBANDBEAM AUTO")
        End If
        lblSent.Visible = True
    End Sub
End Class
