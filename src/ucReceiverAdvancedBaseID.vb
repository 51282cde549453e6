''' <summary>
''' User control where the user picks a differential correction format and a station ID and sends
''' the matching DGPSTXID command to the receiver through Form1. Three link labels and the mouse
''' back button switch Form1 to other screens, and the labels change font on hover. The lblSent
''' label confirms a send. It is hidden whenever the control is placed in Form1.Panel1 and whenever
''' the user commits a new format.
''' </summary>
Public Class ucReceiverAdvancedBaseID

    'Store fonts
    Dim Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' Font0 (plain) is applied on mouse enter and Font1 (underlined) on mouse leave, so a link
    ''' label is plain only while hovered.
    ''' </summary>
    Dim Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged

        'Make sure that this user control is visible and set default view
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False
            boxFormat.SelectedIndex = 0
        End If

    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        'Mouse button BACK pressed - make the previous screen visible
        If e.Button = MouseButtons.XButton1 Then
            ' XButton1 is the mouse's back side button, and it returns to the advanced receiver
            ' screen.
            Form1.GoToUC(Form1.ucReceiverAdvanced)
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

    Private Sub lblReceiverAdvanced_Click(sender As Object, e As EventArgs) Handles lblReceiverAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub

    Private Sub lblReceiverAdvanced_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverAdvanced.MouseEnter
        lblReceiverAdvanced.Font = Font0
    End Sub

    Private Sub lblReceiverAdvanced_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverAdvanced.MouseLeave
        lblReceiverAdvanced.Font = Font1
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user choices, so setting SelectedIndex in
    ''' WhenParentChanged does not trigger it.
    ''' </summary>
    Private Sub boxSignal_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxFormat.SelectionChangeCommitted
        'Changing the box selection to anything, so hide the lblSent text until a new value is set.
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        Dim command As String = "DGPSTXID "
        Dim selection As Integer = boxFormat.SelectedIndex

        Select Case selection
            ' Auto mode ignores the station ID text box entirely.
            Case 4 'Auto
                command &= "auto ANY"
            Case Else 'all others
                Dim stationID As String = textStationID.Text
                ' A blank ID becomes "0", so RTCM v2 with an empty box sends "DGPSTXID RTCM 0".
                ' Other text is sent as typed.
                If stationID = "" Then
                    stationID = "0"
                End If

                Select Case Me.boxFormat.SelectedIndex
                    Case 0 'RTCM v3
                        command &= "RTCMV3 " & stationID
                    Case 1 'RTCM v2
                        command &= "RTCM " & stationID
                    Case 2 'RTCA
                        command &= "RTCA " & stationID
                    Case 3 'CMR
                        command &= "CMR " & stationID
                    Case Else
                        'Catch-all for any selection without a command.
                End Select
        End Select

        Form1.SendCommandToReceiver(command)
        ' Stays shown until the next committed selection or the next time the control is placed in
        ' the panel.
        Me.lblSent.Visible = True
    End Sub
End Class
