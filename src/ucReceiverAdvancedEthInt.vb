''' <summary>
''' A user control for configuring one Ethernet interface on the receiver: four combo boxes pick
''' speed, duplex, crossover and power, and btnSet_Click turns the chosen indices into an "ethconfig
''' etha" command string passed to Form1.SendCommandToReceiver. lblSent confirms a send and is
''' hidden again whenever a box is changed or the control is re-shown in Form1.Panel1, when every
''' box also returns to index 0, which maps to "auto". Breadcrumb labels and the mouse back button
''' navigate through Form1.GoToUC.
''' </summary>
Public Class ucReceiverAdvancedEthInt

    ''' <summary>
    ''' Shared by all four breadcrumb labels: a label gets Font0 (regular) while the pointer is over
    ''' it and Font1 (underlined) once it leaves.
    ''' </summary>
    Dim Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' Fires on both attach and detach, so the reset runs only when the control is actually inside
    ''' Form1.Panel1; it leaves no confirmation visible and puts every option back on "auto".
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False

            boxSpeed.SelectedIndex = 0
            boxDuplex.SelectedIndex = 0
            boxCrossover.SelectedIndex = 0
            boxPower.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' XButton1 is the mouse's side "back" button; it returns to ucReceiverAdvancedEth, the same
    ''' target as the last breadcrumb label.
    ''' </summary>
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvancedEth)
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
    Private Sub lblReceiverAdvancedEth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvancedEth.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEth)
    End Sub
    Private Sub lblReceiverAdvancedEth_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverAdvancedEth.MouseEnter
        lblReceiverAdvancedEth.Font = Font0
    End Sub
    Private Sub lblReceiverAdvancedEth_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverAdvancedEth.MouseLeave
        lblReceiverAdvancedEth.Font = Font1
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user choices, not for the SelectedIndex assignments
    ''' in WhenParentChanged; hiding lblSent keeps the notice from showing once the selections
    ''' differ from what was last sent.
    ''' </summary>
    Private Sub boxSpeed_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxSpeed.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxDuplex_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxDuplex.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxCrossover_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxCrossover.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub
    Private Sub boxPower_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxPower.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    ''' <summary>
    ''' Tokens are appended in a fixed order (speed, duplex, crossover, power), each followed by a
    ''' space. In every box only indices 1 and 2 select a specific value, and any other index,
    ''' including 0 or -1, gives "auto". Example: speed 2, duplex 2, crossover 0, power 1 gives
    ''' "ethconfig etha 100 full auto powerdown " with a trailing space.
    ''' </summary>
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim command As String
        command = "ethconfig etha "

        If boxSpeed.SelectedIndex = 1 Then
            command = command & "10 "
        ElseIf boxSpeed.SelectedIndex = 2 Then
            command = command & "100 "
        Else
            command = command & "auto "
        End If

        If boxDuplex.SelectedIndex = 1 Then
            command = command & "half "
        ElseIf boxDuplex.SelectedIndex = 2 Then
            command = command & "full "
        Else
            command = command & "auto "
        End If

        If boxCrossover.SelectedIndex = 1 Then
            command = command & "mdi "
        ElseIf boxCrossover.SelectedIndex = 2 Then
            command = command & "mdix "
        Else
            command = command & "auto "
        End If

        If boxPower.SelectedIndex = 1 Then
            command = command & "powerdown "
        ElseIf boxPower.SelectedIndex = 2 Then
            command = command & "normal "
        Else
            command = command & "auto "
        End If

        ' lblSent is shown only if the send call returns without throwing.
        Form1.SendCommandToReceiver(command)
        lblSent.Visible = True

    End Sub
End Class
