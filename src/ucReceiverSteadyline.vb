''' <summary>
''' Lets the user choose a SteadyLine mode and sends the matching receiver commands through
''' Form1.SendCommandToReceiver. Being placed in Form1.Panel1 resets the page. Committing a mode
''' choice updates the help text, the image and the visibility of the UAL limit boxes. btnSet then
''' turns the current choices into command strings. The breadcrumb labels and the mouse back button
''' navigate through Form1.GoToUC.
''' </summary>
Public Class ucReceiverSteadyline
    'fonts for label clicking
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged fires on both attach and detach, so this check limits the reset to when
        ' the control has just been placed in Form1.Panel1; each visit starts at index 0 with the
        ' UAL controls hidden.
        If Form1.Panel1.Controls.Contains(Me) Then
            'set combobox to default
            boxSteadyLineMode.SelectedIndex = 0
            pbModeImage.Visible = False
            lblInfo.Text = "SteadyLine requires an OEM6 series or newer receiver."

            'hide optional/advanced objects
            lblOper.Visible = False
            lblWarn.Visible = False
            boxOper.Visible = False
            boxWarn.Visible = False

            ' Default limits are list position 1, which btnSet_Click turns into 0.10 operational
            ' and 0.20 warning.
            boxOper.SelectedIndex = 1
            boxWarn.SelectedIndex = 1

            lblSent.Visible = False
        End If
    End Sub

    'Add some back navigation
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back side button, and it returns to the receiver page; only
        ' clicks on the control's own surface raise this, not clicks on child controls.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiver)
        End If
    End Sub

    Private Sub lblHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        ' Hovering removes the underline and leaving restores it, so the label's resting font is
        ' the underlined one.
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

    Private Sub boxSteadyLineMode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxSteadyLineMode.SelectionChangeCommitted
        ' Everything optional is hidden first so that only index 5 ends up showing the UAL boxes,
        ' and the sent notice stays cleared until Set is pressed again.
        lblSent.Visible = False
        lblOper.Visible = False
        lblWarn.Visible = False
        boxOper.Visible = False
        boxWarn.Visible = False

        Select Case boxSteadyLineMode.SelectedIndex
            Case 1
                lblInfo.Text = ""
                pbModeImage.Image = My.Resources.sl_transition
                pbModeImage.Visible = True
            Case 2
                lblInfo.Text = ""
                pbModeImage.Image = My.Resources.sl_accuracy
                pbModeImage.Visible = True
            Case 3
                lblInfo.Text = ""
                pbModeImage.Image = My.Resources.sl_maintain
                pbModeImage.Visible = True
            Case 4
                lblInfo.Text = "Reset will clear the saved offsets from a 'Maintain' solution."
                pbModeImage.Visible = False
            Case 5
                lblInfo.Text = "UAL mode is hard to describe. Please check the user manual for more information."
                pbModeImage.Visible = False
                lblOper.Visible = True
                lblWarn.Visible = True
                boxOper.Visible = True
                boxWarn.Visible = True
            ' Index 0, and -1 if nothing is selected, fall here.
            Case Else
                lblInfo.Text = "SteadyLine requires an OEM6 series receiver with firmware version 6.400 or higher."
                pbModeImage.Visible = False
        End Select
    End Sub

    Private Sub btnSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSet.Click

        If boxSteadyLineMode.SelectedIndex = 5 Then
            ' This compares list positions, not limit values, so it relies on both lists being in
            ' ascending order; equal positions pass.
            If (boxWarn.SelectedIndex < boxOper.SelectedIndex) Then
                MsgBox("Error: UAL Warning limit has to be larger than the Operational limit.")
                Exit Sub
            End If
        End If

        Select Case boxSteadyLineMode.SelectedIndex
            Case 1
                Form1.SendCommandToReceiver("STEADYLINE TRANSITION")
            Case 2
                Form1.SendCommandToReceiver("STEADYLINE PREFER_ACCURACY")
            Case 3
                Form1.SendCommandToReceiver("STEADYLINE MAINTAIN")
            Case 4
                Form1.SendCommandToReceiver("STEADYLINE RESET")
            Case 5
                Form1.SendCommandToReceiver("STEADYLINE UAL")
                ' Built as "UALCONTROL ENABLE <oper> <warn>"; for example, oper index 1 and warn
                ' index 1 give "UALCONTROL ENABLE 0.10 0.20". Unmatched indices, including 0, fall
                ' to the smallest values.
                Dim strUAL = "UALCONTROL ENABLE "
                Select Case boxOper.SelectedIndex
                    Case 1
                        strUAL = strUAL + "0.10"
                    Case 2
                        strUAL = strUAL + "0.20"
                    Case 3
                        strUAL = strUAL + "0.50"
                    Case Else
                        strUAL = strUAL + "0.05"
                End Select
                Select Case boxWarn.SelectedIndex
                    Case 1
                        strUAL = strUAL + " 0.20"
                    Case 2
                        strUAL = strUAL + " 0.50"
                    Case 3
                        strUAL = strUAL + " 1.00"
                    Case Else
                        strUAL = strUAL + " 0.10"
                End Select
                Form1.SendCommandToReceiver(strUAL)
            Case Else
                ' Any mode index outside 1–5 turns off both SteadyLine and UAL control.
                Form1.SendCommandToReceiver("STEADYLINE DISABLE")
                Form1.SendCommandToReceiver("UALCONTROL DISABLE")
        End Select
        ' This line is not reached when the UAL check above exits early.
        lblSent.Visible = True
    End Sub

End Class
