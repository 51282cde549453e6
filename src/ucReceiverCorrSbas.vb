''' <summary>
''' A user control page for turning SBAS corrections on or off on a receiver and choosing a system
''' or PRN, which then sends the matching text command through Form1.SendCommandToReceiver.
''' Navigation labels and the mouse back button switch pages through Form1.GoToUC. Each time the
''' control is placed into Form1.Panel1, both combo boxes reset to their first entry and the sent
''' label hides. Pressing the set button shows that label again. The PRN box is visible only while
''' the first (enable) entry is selected.
''' </summary>
Public Class ucReceiverCorrSbas

    ''' <summary>
    ''' Font0 (plain) is applied on mouse enter and Font1 (underlined) on mouse leave, so the
    ''' navigation labels lose their underline while hovered.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        ' ParentChanged also fires when the control is removed, so the Contains check limits the
        ' reset to when it has been added to Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then

            boxEnableDisable.SelectedIndex = 0
            boxSystemPRN.SelectedIndex = 0

            boxSystemPRN.Visible = True

            lblSent.Visible = False

        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse back button; it returns to the corrections page one level up.
        If e.Button() = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorr)
        End If
    End Sub

    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCorr_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub
    Private Sub lblCorr_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub boxEnableDisable_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxEnableDisable.SelectionChangeCommitted
        ' Only index 0 leads to an enable command that uses the PRN choice, so the box is hidden
        ' for every other entry, where it would be ignored.
        If boxEnableDisable.SelectedIndex = 0 Then
            boxSystemPRN.Visible = True
        Else
            boxSystemPRN.Visible = False
        End If
    End Sub

    Private Sub btnSetSBAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetSBAS.Click
        If boxEnableDisable.SelectedIndex = 0 Then


            ' Index 0, which the reset selects, and any unlisted index fall to Case Else and send
            ' "auto"; for example, index 2 sends "sbascontrol enable waas 135".
            Select Case boxSystemPRN.SelectedIndex

                Case 1
                    Form1.SendCommandToReceiver("sbascontrol enable waas 133")
                Case 2
                    Form1.SendCommandToReceiver("sbascontrol enable waas 135")
                Case 3
                    Form1.SendCommandToReceiver("sbascontrol enable waas 0")
                Case 4
                    Form1.SendCommandToReceiver("sbascontrol enable egnos 0")
                Case 5
                    Form1.SendCommandToReceiver("sbascontrol enable msas 0")
                Case Else
                    Form1.SendCommandToReceiver("sbascontrol enable auto")
            End Select
        Else
            Form1.SendCommandToReceiver("sbascontrol disable")
        End If
        ' Shown after any command is sent, and hidden again only when the control is re-added to
        ' Panel1.
        lblSent.Visible = True
    End Sub

End Class
