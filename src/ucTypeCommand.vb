''' <summary>
''' A user control where the user types commands one per line and sends each non-empty line, in
''' order, through Form1.SendCommandToReceiver, with the Send button enabled only while the box
''' holds text. Clicking lblHome or releasing the mouse's XButton1 over the control returns to
''' Form1.ucHome through Form1.GoToUC. The label swaps between two shared fonts as the pointer
''' enters and leaves it.
''' </summary>
Public Class ucTypeCommand
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
        End If
    End Sub


    Private Sub BackMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucHome)
        End If
    End Sub


    Private Sub lblHome_Click(sender As Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    ''' <summary>
    ''' The plain font shows while the pointer is over the label, and the underlined one returns
    ''' after it leaves.
    ''' </summary>
    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter

        lblHome.Font = Font0

    End Sub


    Private Sub lblHome_MouseLeave(sender As Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub tbCommands_TextChanged(sender As Object, e As System.EventArgs) Handles tbCommands.TextChanged

        ' Only a zero length disables sending, so a box holding just spaces still enables the
        ' button.
        If tbCommands.TextLength = 0 Then
            btnSend.Enabled = False
        Else
            btnSend.Enabled = True
        End If

    End Sub


    Private Sub btnSend_Click(sender As Object, e As System.EventArgs) Handles btnSend.Click

        Dim ArrayOfCommands() As String
        Dim nCommand As Integer

        ' One entry per line of the box, whatever line ending the platform's TextBox uses, so
        ' "A", an empty line and "B" give {"A", "", "B"}.
        ArrayOfCommands = tbCommands.Lines
        For nCommand = 0 To UBound(ArrayOfCommands)

            ' Empty lines are skipped, so {"A", "", "B"} sends "A" then "B".
            If ArrayOfCommands(nCommand).Length <> 0 Then
                Form1.SendCommandToReceiver(ArrayOfCommands(nCommand))
            End If
        Next
    End Sub

End Class
