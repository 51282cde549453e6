''' <summary>
''' Screen built around the dgvStreams grid, reached and left through Form1.GoToUC. When it is
''' placed in Form1.Panel1, it sends the receiver a command to log the source table on new data.
''' Clicking the third column of a data row copies that row's first cell into
''' ucReceiverCorrCellNMount.tbC1 and then switches to that screen. Breadcrumb labels jump back to
''' earlier screens and lose their underline while hovered. The mouse back button returns to
''' ucReceiverCorrCellNCfg.
''' </summary>
Public Class ucReceiverCorrCellNStreams

    ''' <summary>
    ''' Font0 is set on MouseEnter and the underlined Font1 on MouseLeave, so a label is underlined
    ''' except while the pointer is over it.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged also fires when the control is removed, so the Panel1 check keeps the command
    ''' from being sent on removal or when the control is hosted elsewhere.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        If (Form1.Panel1.Controls.Contains(Me)) Then
            Form1.SendCommandToReceiver("log ntripsourcetablea onnew") 'This displays the streams and not correction parameters like normal.
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
        End If
    End Sub

    ''' <summary>
    ''' The grid raises its own MouseUp, so the back button is handled here too, for clicks that
    ''' land on the grid.
    ''' </summary>
    Private Sub BackMouseUp2(sender As Object, e As MouseEventArgs) Handles dgvStreams.MouseUp
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)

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

    Private Sub lblCorr_Click(sender As Object, e As EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(sender As Object, e As EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(sender As Object, e As EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblReceiverCell_Click(sender As Object, e As EventArgs) Handles lblReceiverCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub

    Private Sub lblReceiverCell_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub

    Private Sub lblReceiverCell_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

    Private Sub lblReceiverCellNCfg_Click(sender As Object, e As EventArgs) Handles lblReceiverCellNCfg.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
    End Sub

    Private Sub lblReceiverCellNCfg_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverCellNCfg.MouseEnter
        lblReceiverCellNCfg.Font = Font0
    End Sub

    Private Sub lblReceiverCellNCfg_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverCellNCfg.MouseLeave
        lblReceiverCellNCfg.Font = Font1
    End Sub

    Private Sub dgvStreams_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvStreams.CellClick
        ' RowIndex is -1 for the header row, so the check skips header clicks.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then 'lRemove column
            Dim mount As String = dgvStreams.Rows(e.RowIndex).Cells.Item(0).Value
            ' The mount name is written before GoToUC, so tbC1 already holds it when the screen is
            ' shown.
            Form1.ucReceiverCorrCellNMount.tbC1.Text = mount
            Form1.GoToUC(Form1.ucReceiverCorrCellNMount)
        End If
    End Sub
End Class
