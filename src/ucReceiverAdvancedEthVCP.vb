''' <summary>
''' A user-control page that lists the receiver's Ethernet virtual COM port settings in a grid and
''' offers breadcrumb labels for moving to other pages through Form1.GoToUC. Each time it is placed
''' into Form1.Panel1, it clears the grid and sends the receiver a one-time request for the port
''' configuration log. Clicking the fourth column of a row copies that row's port, protocol and
''' endpoint into the ucReceiverAdvancedEthVCP2 page and then switches to that page.
''' </summary>
Public Class ucReceiverAdvancedEthVCP

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' ParentChanged fires on removal as well as on insertion, so this check limits the refresh
        ' to when the control is actually shown in Panel1. Clearing first keeps rows from an
        ' earlier visit from mixing with the new reply.
        If Form1.Panel1.Controls.Contains(Me) Then
            dgvLogs.Rows.Clear()
            Form1.SendCommandToReceiver("log icomconfiga once")
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        ' Handles Me.MouseUp only catches clicks on the control's own surface, not on child
        ' controls such as the grid.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then 'this is the Back mouse button
            Form1.GoToUC(Form1.ucReceiverAdvancedEth)
        End If
    End Sub

#Region "Navigation"
    ''' <summary>
    ''' Hovering a breadcrumb shows Font0, which has no underline, and leaving restores the
    ''' underlined Font1.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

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

    Private Sub lblReceiverAdvancedEth_Click(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEth)
    End Sub

    Private Sub lblReceiverAdvancedEth_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.MouseEnter
        lblReceiverAdvancedEth.Font = Font0
    End Sub

    Private Sub lblReceiverAdvancedEth_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.MouseLeave
        lblReceiverAdvancedEth.Font = Font1
    End Sub
#End Region

    Private Sub dgvLogs_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvLogs.CellClick
        ' A RowIndex of -1 is the header row, so header clicks are ignored, as are clicks in
        ' columns 0 to 2.
        If e.ColumnIndex <> 3 OrElse e.RowIndex < 0 Then Exit Sub
        Dim VCP As String = dgvLogs.Rows(e.RowIndex).Cells(0).Value
        Dim Protocol As String = dgvLogs.Rows(e.RowIndex).Cells(1).Value
        Dim Endpoint As String = dgvLogs.Rows(e.RowIndex).Cells(2).Value

        Form1.ucReceiverAdvancedEthVCP2.lblVCPx1.Text = VCP
        Form1.ucReceiverAdvancedEthVCP2.lblVCPx2.Text = VCP

        ' "TCP" selects index 1 and "UDP" selects index 2. Any other text, including an empty
        ' cell, falls back to index 0.
        If Protocol = "TCP" Then
            Form1.ucReceiverAdvancedEthVCP2.boxProtocol.SelectedIndex = 1
        ElseIf Protocol = "UDP" Then
            Form1.ucReceiverAdvancedEthVCP2.boxProtocol.SelectedIndex = 2
        Else
            Form1.ucReceiverAdvancedEthVCP2.boxProtocol.SelectedIndex = 0
        End If

        Form1.ucReceiverAdvancedEthVCP2.tbEndpoint.Text = Endpoint
        ' The target page's fields are filled before the switch, so they already hold this row's
        ' values when that page appears.
        Form1.GoToUC(Form1.ucReceiverAdvancedEthVCP2)
    End Sub
End Class
