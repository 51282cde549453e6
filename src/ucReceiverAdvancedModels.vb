''' <summary>
''' Shows the receiver's software models in a grid and lets the user switch the active model. Each
''' time the control is placed into Form1.Panel1, it empties the grid and asks the receiver for its
''' valid models. This class adds no rows itself. Clicking "Activate" in the third column asks for
''' confirmation and then sends a model command to the receiver. The breadcrumb labels and the mouse
''' back button navigate through Form1.GoToUC.
''' </summary>
Public Class ucReceiverAdvancedModels
    ''' <summary>
    ''' Labels show Font1 (underlined) at rest and Font0 (plain) while hovered, so the underline
    ''' disappears under the pointer.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular) 'Normal Font
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline) 'Underlined Font

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles MyBase.ParentChanged

        ' ParentChanged fires when the control is removed as well as added, so this check
        ' refreshes only when the control is now in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then

            ' The grid is cleared before the request so rows from an earlier visit don't mix with
            ' the new reply.
            dgvModels.Rows.Clear()
            Form1.SendCommandToReceiver("log validmodelsa once")

        End If
    End Sub
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse's back button, which returns to the advanced receiver page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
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

    Private Sub dgvLogs_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvModels.CellClick

        ' RowIndex is -1 for header clicks, so this skips the header and acts only on the action
        ' column.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            If dgvModels.Rows(e.RowIndex).Cells(2).Value = "Activate" Then

                ' Column 0 holds the model name, so this sends "model <name>".
                Dim modelName As String = dgvModels.Rows(e.RowIndex).Cells(0).Value

                Dim result As DialogResult = MessageBox.Show("Changing the active software model will cause the receiver to reboot." + vbNewLine +
                                                             "You will need to disconnect/reconnect after the reboot." + vbNewLine + vbNewLine +
                                                             "Are you sure you want to change models?",
                                                             "Change Models",
                                                                MessageBoxButtons.OKCancel,
                                                                MessageBoxIcon.Exclamation)

                ' Cancel sends nothing and leaves the current model active.
                If result = DialogResult.OK Then
                    Form1.SendCommandToReceiver("model " & modelName)
                End If
            End If
        End If
    End Sub


End Class
