''' <summary>
''' A receiver Ethernet status page that also acts as a menu of links to related pages. Whenever it
''' is placed into Form1.Panel1, it resets its status labels to question marks and sends two
''' one-shot log requests to the receiver through Form1.SendCommandToReceiver. Every link label
''' navigates by passing a target page to Form1.GoToUC. Each link also swaps between the two shared
''' fonts as the pointer enters and leaves it. The mouse back button returns to the advanced
''' receiver page.
''' </summary>
Public Class ucReceiverAdvancedEth
    ''' <summary>
    ''' Font0 (regular) is applied while the pointer is over a link and Font1 (underlined) when it
    ''' leaves, so every link label shares these two instances instead of building a font on each
    ''' hover.
    ''' </summary>
    Private Font0 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As System.Object, e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged is raised both when the control is added to a container and when it is
        ' removed, so this check limits the refresh to the moment the page sits inside
        ' Form1.Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            ' Each field is reset to a question mark so that figures from an earlier visit do not
            ' stay on screen after the new requests are sent.
            lblMAC.Text = "MAC: ?"
            lblStatus.Text = "Status: ?"
            lblIP.Text = "IP Address: ?"
            lblSM.Text = "Subnet Mask: ?"
            lblGW.Text = "Default Gateway: ?"
            lblDNS.Text = "DNS: ?"
            ' Both commands end in "once", so the Ethernet status and the IP status logs are each
            ' requested a single time per visit.
            Form1.SendCommandToReceiver("log ethstatusa once")
            Form1.SendCommandToReceiver("log ipstatusa once")
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's first extra button, commonly the back button; every other button
        ' is ignored here.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvanced)
        End If
    End Sub

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    ''' <summary>
    ''' Entering removes the underline and leaving restores it, and each link label below repeats
    ''' this same pair of handlers.
    ''' </summary>
    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblReceiverAdvanced_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiverAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub

    Private Sub lblReceiverAdvanced_MouseEnter(sender As Object, e As System.EventArgs) Handles lblReceiverAdvanced.MouseEnter
        lblReceiverAdvanced.Font = Font0
    End Sub

    Private Sub lblReceiverAdvanced_MouseLeave(sender As Object, e As System.EventArgs) Handles lblReceiverAdvanced.MouseLeave
        lblReceiverAdvanced.Font = Font1
    End Sub

    ''' <summary>
    ''' Each of the four Set links below opens its own settings page through the same Form1.GoToUC
    ''' call.
    ''' </summary>
    Private Sub lblSetInt_Click(sender As Object, e As System.EventArgs) Handles lblSetInt.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEthInt)
    End Sub

    Private Sub lblSetInt_MouseEnter(sender As Object, e As System.EventArgs) Handles lblSetInt.MouseEnter
        lblSetInt.Font = Font0
    End Sub

    Private Sub lblSetInt_MouseLeave(sender As Object, e As System.EventArgs) Handles lblSetInt.MouseLeave
        lblSetInt.Font = Font1
    End Sub

    Private Sub lblSetIP_Click(sender As Object, e As System.EventArgs) Handles lblSetIP.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEthIP)
    End Sub

    Private Sub lblSetIP_MouseEnter(sender As Object, e As System.EventArgs) Handles lblSetIP.MouseEnter
        lblSetIP.Font = Font0
    End Sub

    Private Sub lblSetIP_MouseLeave(sender As Object, e As System.EventArgs) Handles lblSetIP.MouseLeave
        lblSetIP.Font = Font1
    End Sub

    Private Sub lblSetDNS_Click(sender As Object, e As System.EventArgs) Handles lblSetDNS.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEthDNS)
    End Sub

    Private Sub lblSetDNS_MouseEnter(sender As Object, e As System.EventArgs) Handles lblSetDNS.MouseEnter
        lblSetDNS.Font = Font0
    End Sub

    Private Sub lblSetDNS_MouseLeave(sender As Object, e As System.EventArgs) Handles lblSetDNS.MouseLeave
        lblSetDNS.Font = Font1
    End Sub

    Private Sub lblSetVCP_Click(sender As Object, e As System.EventArgs) Handles lblSetVCP.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEthVCP)
    End Sub

    Private Sub lblSetVCP_MouseEnter(sender As Object, e As System.EventArgs) Handles lblSetVCP.MouseEnter
        lblSetVCP.Font = Font0
    End Sub

    Private Sub lblSetVCP_MouseLeave(sender As Object, e As System.EventArgs) Handles lblSetVCP.MouseLeave
        lblSetVCP.Font = Font1
    End Sub
End Class
