' Builds a dual-antenna alignment command from three drop-down selections, sends it to the
' receiver through Form1.SendCommandToReceiver, and provides breadcrumb navigation through
' Form1.GoToUC. Each time the control is placed in Form1.Panel1, the selections reset to their
' first entries and the sent indicator is hidden. Any committed selection change hides the
' indicator again, and pressing Set shows it after the command is sent. Breadcrumb labels lose
' their underline while hovered and get it back on leave.
Imports System.Drawing.Font

Public Class ucReceiverAdvancedDualAnt
    '////////////////////////////////////////////////
    '//                 constants                  //
    '//                                            //
    '////////////////////////////////////////////////
    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    '////////////////////////////////////////////////
    '//                 event handlers             //
    '//                                            //
    '////////////////////////////////////////////////
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is removed or moved elsewhere, so the reset
        ' only runs when it is placed in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False

            ' Index 0 of boxEnabled yields ENABLE in btnSet_Click, so a fresh view defaults to
            ' enabling with the first rate of each list.
            boxEnabled.SelectedIndex = 0
            boxObsRate.SelectedIndex = 0
            boxPosRate.SelectedIndex = 0
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyClass.MouseUp
        ' XButton1 is the mouse's extra button, handled here as a back step to the advanced
        ' receiver page.
        If e.Button() = System.Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvanced)
        End If
    End Sub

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

    Private Sub lblReceiverAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub

    Private Sub lblReceiverAdvanced_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.MouseEnter
        lblReceiverAdvanced.Font = Font0
    End Sub

    Private Sub lblReceiverAdvanced_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.MouseLeave
        lblReceiverAdvanced.Font = Font1
    End Sub

    Private Sub boxSignal_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxEnabled.SelectionChangeCommitted
        ' Hiding the label keeps it from claiming that the edited, unsent selection was already
        ' sent.
        lblSent.Visible = False
    End Sub

    Private Sub boxNumber_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxObsRate.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxPosRate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxPosRate.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' The trailing space separates the keyword from the mode word appended below.
        Dim str As String = "DUALANTENNAALIGN "

        ' Only index 1 disables. Any other index, including -1 with nothing selected, falls to
        ' ENABLE and appends both rates.
        Select Case boxEnabled.SelectedIndex
            Case 1 ' Disabled
                str = str & "DISABLE"
            Case Else
                str = str & "ENABLE"

                ' Indices 0 to 5 map to rates 1, 2, 4, 5, 10 and 20, and an index outside that
                ' range appends nothing. For example, observation index 3 with position index 4
                ' gives "DUALANTENNAALIGN ENABLE 5 10".
                Select Case boxObsRate.SelectedIndex
                    Case 0
                        str = str & " 1"
                    Case 1
                        str = str & " 2"
                    Case 2
                        str = str & " 4"
                    Case 3
                        str = str & " 5"
                    Case 4
                        str = str & " 10"
                    Case 5
                        str = str & " 20"
                End Select

                ' This uses the same index-to-rate mapping, and the position rate always follows
                ' the observation rate in the command.
                Select Case boxPosRate.SelectedIndex
                    Case 0
                        str = str & " 1"
                    Case 1
                        str = str & " 2"
                    Case 2
                        str = str & " 4"
                    Case 3
                        str = str & " 5"
                    Case 4
                        str = str & " 10"
                    Case 5
                        str = str & " 20"
                End Select
        End Select

        Form1.SendCommandToReceiver(str)

        ' The label is shown once SendCommandToReceiver returns, so it marks the current
        ' selections as the last ones sent.
        lblSent.Visible = True
    End Sub

End Class
