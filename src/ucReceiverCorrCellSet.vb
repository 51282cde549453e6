''' <summary>
''' A user control that builds text commands for cell settings and sends them to the receiver
''' through Form1.SendCommandToReceiver. Its navigation labels and the mouse side button switch the
''' screen shown by Form1 with Form1.GoToUC. The two fonts are shared by all four labels: Font0
''' (regular) is applied while the pointer is over a label, and Font1 (underlined) is applied when
''' it leaves. One button builds a "cellactivate" command from up to five carrier fields. The other
''' builds a "cellset" command from the selected function and an optional value.
''' </summary>
Public Class ucReceiverCorrCellSet
    Private Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' This runs only when the control has been placed in Form1.Panel1. Index 0 falls to Case
        ' Else in btnSetGPRS_Click, so the command keyword defaults to "apn" each time the screen
        ' is shown.
        If Form1.Panel1.Controls.Contains(Me) Then
            boxFunction.SelectedIndex = 0
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyClass.MouseUp
        ' XButton1 is the mouse's first side button, which this screen uses to step back to the
        ' ucReceiverCorrCell screen.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCell)
        End If
    End Sub

#Region "navigation labels"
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
#End Region

    Private Sub btnSetCDMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetCDMA.Click
        Dim Command As String
        Command = "cellactivate "
        ' Without a first carrier nothing is sent, so every command sent has at least one
        ' argument.
        If tbC1.Text.Length = 0 Then
            MsgBox("Carrier is required")
            Exit Sub
        End If
        Command = Command & tbC1.Text
        ' A field is appended only when every field before it is non-empty. For example, tbC1 "5",
        ' tbC2 "" and tbC3 "7" give "cellactivate 5", and tbC3 is ignored. Field text is added as
        ' typed, without any checks.
        If tbC2.Text.Length > 0 Then
            Command = Command & " " & tbC2.Text
            If tbC3.Text.Length > 0 Then
                Command = Command & " " & tbC3.Text
                If tbC4.Text.Length > 0 Then
                    Command = Command & " " & tbC4.Text
                    If tbC5.Text.Length > 0 Then
                        Command = Command & " " & tbC5.Text
                    End If
                End If
            End If
        End If
        Form1.SendCommandToReceiver(Command)
    End Sub

    Private Sub btnSetGPRS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetGPRS.Click
        Dim Command As String
        Command = "cellset "
        ' Index 1 gives "user" and index 2 gives "password". Any other index gives "apn",
        ' including 0 and -1 (no selection).
        Select Case boxFunction.SelectedIndex
            Case 1
                Command = Command & "user"
            Case 2
                Command = Command & "password"
            Case Else
                Command = Command & "apn"
        End Select
        ' The value is optional. If it is empty, only the keyword is sent, for example "cellset
        ' apn".
        If tbG1.Text.Length > 0 Then
            Command = Command & " " & tbG1.Text
        End If
        Form1.SendCommandToReceiver(Command)
    End Sub
End Class
