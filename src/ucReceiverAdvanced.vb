' A menu page that routes clicks on its labels to other pages of the main form and can send a
' factory reset command to the receiver. Each label click passes one of the page instances held by
' Form1 to Form1.GoToUC, which performs the switch. A mouse back-button release on the page
' returns to the receiver page. All labels share two font objects, which flip each label between
' underlined at rest and plain while the pointer is over it. The reset path asks for confirmation
' twice before Form1.SendCommandToReceiver is called.
Option Strict On
Option Explicit On

Public Class ucReceiverAdvanced

    ''' <summary>
    ''' Raised whenever this control is attached to or detached from a parent container.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        Dim blah As Boolean = Form1.Panel1.Controls.Contains(Me)
    End Sub

    ''' <summary>
    ''' XButton1 is the mouse's first extra button, usually "back". The event fires only for
    ''' releases over the control's own surface; releases over a child label go to that label
    ''' instead.
    ''' </summary>
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    ''' <summary>
    ''' Both fonts are created once and shared by every label, so each hover swaps a reference
    ''' instead of allocating a new font. Font0 is plain and is shown while hovering, and Font1 is
    ''' underlined and is shown at rest. Reversing them would underline only on hover.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)
    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub


    ''' <summary>
    ''' Every label click handler below follows the same shape: it hands Form1.GoToUC the page
    ''' instance that matches its label.
    ''' </summary>
    Private Sub lblReceiver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblEth_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEth.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEth)
    End Sub
    Private Sub lblEth_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEth.MouseEnter
        lblEth.Font = Font0
    End Sub
    Private Sub lblEth_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEth.MouseLeave
        lblEth.Font = Font1
    End Sub

    Private Sub lblGGAQuality_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGGAQuality.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedGGA)
    End Sub
    Private Sub lblGGAQuality_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGGAQuality.MouseEnter
        lblGGAQuality.Font = Font0
    End Sub
    Private Sub lblGGAQuality_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGGAQuality.MouseLeave
        lblGGAQuality.Font = Font1
    End Sub

    Private Sub lblUndulation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUndulation.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedUnd)
    End Sub
    Private Sub lblUndulation_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUndulation.MouseEnter
        lblUndulation.Font = Font0
    End Sub
    Private Sub lblUndulation_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUndulation.MouseLeave
        lblUndulation.Font = Font1
    End Sub

    Private Sub lblSoftwareModels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSoftwareModels.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedModels)
    End Sub
    Private Sub lblSoftwareModels_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSoftwareModels.MouseEnter
        lblSoftwareModels.Font = Font0
    End Sub
    Private Sub lblSoftwareModels_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSoftwareModels.MouseLeave
        lblSoftwareModels.Font = Font1
    End Sub

    Private Sub lblDualAntenna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDualAntenna.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedDualAnt)
    End Sub
    Private Sub lblDualAntenna_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDualAntenna.MouseEnter
        lblDualAntenna.Font = Font0
    End Sub
    Private Sub lblDualAntenna_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDualAntenna.MouseLeave
        lblDualAntenna.Font = Font1
    End Sub

    Private Sub lblBaseID_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseID.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedBaseID)
    End Sub
    Private Sub lblBaseID_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseID.MouseEnter
        lblBaseID.Font = Font0
    End Sub
    Private Sub lblBaseID_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseID.MouseLeave
        lblBaseID.Font = Font1
    End Sub

    ''' <summary>
    ''' Two confirmation steps guard the reset. Cancel or closing either box produces Cancel, so the
    ''' handler exits without sending anything. Only OK followed by OK reaches the send.
    ''' </summary>
    Private Sub lblFReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFReset.Click
        Dim ret As DialogResult = MessageBox.Show("Are you sure you want to reset the receiver to factory defaults?", "Factory Reset", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If ret = Windows.Forms.DialogResult.OK Then
            Dim ret2 As DialogResult = MessageBox.Show("Are you absolutely sure that this is what you intend to do?" & vbCrLf & "All receiver settings will go back to the factory default." & vbCrLf & vbCrLf & "Are you sure you want to reset the receiver to factory defaults?", "Factory Reset", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            If ret2 = Windows.Forms.DialogResult.OK Then
                ' The literal text "freset" goes to the receiver through the main form's command
                ' sender. This handler does not format or check that text.
                Form1.SendCommandToReceiver("freset")
                ' The notice appears as soon as the send call returns. Nothing here waits for or
                ' checks a reply from the receiver, and the connection is left for the user to
                ' restart by hand.
                MsgBox("Factory Reset command sent." & vbCrLf & vbCrLf & "Gve the receiver a minute to reboot." & vbCrLf & "You will also need to disconnect/reconnect.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The reset label uses the same hover font swap as the navigation labels, even though clicking
    ''' it does not change pages.
    ''' </summary>
    Private Sub lblFReset_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFReset.MouseEnter
        lblFReset.Font = Font0
    End Sub
    Private Sub lblFReset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFReset.MouseLeave
        lblFReset.Font = Font1
    End Sub

End Class
