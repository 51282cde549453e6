' Serves as a settings page that builds one "icomconfig" text command from a label, a protocol
' choice and an endpoint, and hands it to Form1.SendCommandToReceiver. Its breadcrumb labels
' switch pages through Form1.GoToUC and show hover feedback by swapping between two shared fonts.
' lblSent acts as a "sent" marker: it is shown after a send and hidden again when the protocol
' selection changes or the control is placed in Form1.Panel1.
Imports System.Drawing

Public Class ucReceiverAdvancedEthVCP2
    ''' <summary>
    ''' Shared by every breadcrumb label: Font0 (regular) is applied on mouse enter and Font1
    ''' (underlined) on mouse leave.
    ''' </summary>
    Dim Font0 As Font = New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Font = New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' Fires on every parent change, but the marker is only cleared when Form1.Panel1 now holds
        ' this control, so an old "sent" state is not shown when the page opens.
        If (Form1.Panel1.Controls.Contains(Me)) Then
            lblSent.Visible = False
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse's back side button; it returns to the ucReceiverAdvancedEthVCP
        ' page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then      ' Go back if mouse button pressed
            Form1.GoToUC(Form1.ucReceiverAdvancedEthVCP)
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

    Private Sub lblReceiverAdvancedEth_Click(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEth)
    End Sub
    Private Sub lblReceiverAdvancedEth_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.MouseEnter
        lblReceiverAdvancedEth.Font = Font0
    End Sub
    Private Sub lblReceiverAdvancedEth_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.MouseLeave
        lblReceiverAdvancedEth.Font = Font1
    End Sub

    Private Sub lblReceiverAdvancedEthVCP_Click(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEthVCP.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEthVCP)
    End Sub
    Private Sub lblReceiverAdvancedEthVCP_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEthVCP.MouseEnter
        lblReceiverAdvancedEthVCP.Font = Font0
    End Sub
    Private Sub lblReceiverAdvancedEthVCP_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEthVCP.MouseLeave
        lblReceiverAdvancedEthVCP.Font = Font1
    End Sub

    Private Sub boxProtocol_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxProtocol.SelectionChangeCommitted
        ' A new protocol choice means the last sent command no longer matches the form, so the
        ' marker is hidden.
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(sender As Object, e As System.EventArgs) Handles btnSet.Click
        Dim outstr As String = "icomconfig "
        outstr += lblVCPx2.Text + " "

        ' Any index other than 0 or 1, including -1 when nothing is selected, falls through to
        ' "udp".
        If boxProtocol.SelectedIndex = 0 Then
            outstr += "disable"
        Else
            If boxProtocol.SelectedIndex = 1 Then
                outstr += "tcp"
            Else
                outstr += "udp"
            End If

            ' Only the presence of a colon is checked; the endpoint text is otherwise appended
            ' exactly as typed. Disabling skips this check and sends no endpoint.
            If Not tbEndpoint.Text.Contains(":") Then
                MsgBox("Error: No colon was found in the Endpoint. You need to specify the colon and port number.")
                Exit Sub
            End If

            ' For example, label "1", index 1 and endpoint "name:5000" give "icomconfig 1 tcp
            ' name:5000"; index 0 gives "icomconfig 1 disable".
            outstr += " " + tbEndpoint.Text
        End If

        Form1.SendCommandToReceiver(outstr)
        ' Reached only after the command is handed off, so an endpoint error leaves the marker
        ' unchanged.
        lblSent.Visible = True
    End Sub
End Class
