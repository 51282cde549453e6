''' <summary>
''' A receiver settings page that chooses a DNS mode and sends it to the receiver as one text
''' command. When the page is placed in Form1.Panel1 it resets to mode 0 with the DNS text box
''' hidden. Choosing any other mode shows the box. Set builds a "dnsconfig" command and passes it to
''' Form1.SendCommandToReceiver. The breadcrumb labels and the mouse Back button move to other pages
''' through Form1.GoToUC. lblSent marks a sent command and is hidden again whenever the mode
''' changes.
''' </summary>
Public Class ucReceiverAdvancedEthDNS
    ''' <summary>
    ''' Font0 (regular) is applied on mouse enter and Font1 (underline) on mouse leave, so a
    ''' breadcrumb label loses its underline while the pointer is over it.
    ''' </summary>
    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is removed, so the Panel1 check keeps the
        ' reset from running then; the reset is needed because the SelectionChangeCommitted
        ' handler does not run when SelectedIndex is set in code.
        If Form1.Panel1.Controls.Contains(Me) Then 'Only when loading
            lblSent.Visible = False
            boxMode.SelectedIndex = 0
            lblDNS1.Visible = False
            tbDNS1.Visible = False
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse Back button and leads to the parent Ethernet page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvancedEth)
        End If
    End Sub

    ''' <summary>
    ''' Each breadcrumb label jumps straight to its page in the Home, Receiver, Advanced, Ethernet
    ''' chain.
    ''' </summary>
    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub
    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub
    Private Sub lblReceiverAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub
    Private Sub lblReceiverAdvanced_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.MouseEnter
        lblReceiverAdvanced.Font = Font0
    End Sub
    Private Sub lblReceiverAdvanced_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.MouseLeave
        lblReceiverAdvanced.Font = Font1
    End Sub
    Private Sub lblReceiverAdvancedEth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvancedEth.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEth)
    End Sub
    Private Sub lblReceiverAdvancedEth_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvancedEth.MouseEnter
        lblReceiverAdvancedEth.Font = Font0
    End Sub
    Private Sub lblReceiverAdvancedEth_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvancedEth.MouseLeave
        lblReceiverAdvancedEth.Font = Font1
    End Sub

    ''' <summary>
    ''' This runs only for a selection the user commits, and it keeps the DNS box visible for every
    ''' mode except index 0.
    ''' </summary>
    Private Sub boxSpeed_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxMode.SelectionChangeCommitted
        ' Hiding the sent marker shows that the current selection has not yet been sent.
        lblSent.Visible = False
        If boxMode.SelectedIndex = 0 Then
            lblDNS1.Visible = False
            tbDNS1.Visible = False
        Else
            lblDNS1.Visible = True
            tbDNS1.Visible = True
        End If
    End Sub

    Private Sub boxDuplex_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        lblSent.Visible = False
    End Sub

    Private Sub boxCrossover_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        lblSent.Visible = False
    End Sub

    Private Sub boxPower_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim Command As String = "dnsconfig "
        'Mode
        If boxMode.SelectedIndex = 0 Then
            Command += "0"
        Else
            Command = Command & "1 " & tbDNS1.Text 'Note that there is no value selected in Dynamic Mode
        End If

        Form1.SendCommandToReceiver(Command)
        ' The marker only shows that a command was handed to the sender; nothing here reads a
        ' reply.
        lblSent.Visible = True
    End Sub
End Class
