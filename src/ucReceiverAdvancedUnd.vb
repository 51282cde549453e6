''' <summary>
''' Lets the user pick an undulation model and send it to the receiver as a single text command
''' through Form1.SendCommandToReceiver. Each time the control is placed into Form1.Panel1, the list
''' returns to its first entry and the sent notice is hidden. The notice reappears after Set and
''' hides again when the user picks another entry. Clickable labels and the mouse thumb button move
''' to other controls through Form1.GoToUC, and a hovered label loses its underline.
''' </summary>
Public Class ucReceiverAdvancedUnd

    ''' <summary>
    ''' The regular font is applied while the pointer is over a navigation label, and the underlined
    ''' one when the pointer leaves it.
    ''' </summary>
    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    'When this becomes the active UserControl, select the default model -> lblSent.Visible = False
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires when the control is removed, so the reset runs only when Panel1
        ' now holds this control.
        If Form1.Panel1.Controls.Contains(Me) = True Then
            lblSent.Visible = False
            boxNumber.SelectedIndex = 0
        End If
    End Sub


    'Mouse Back Button on Mouse (Thumb Button)
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvanced)
        End If
    End Sub


    '-------------------------CLICK AND HOVER ON LABELS-------------------------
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
    Private Sub lblReceiverAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub
    Private Sub lblReceiverAdvanced_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.MouseEnter
        lblReceiverAdvanced.Font = Font0
    End Sub
    Private Sub lblReceiverAdvanced_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverAdvanced.MouseLeave
        lblReceiverAdvanced.Font = Font1
    End Sub

    ''' <summary>
    ''' This event fires only for selections the user makes, so the index reset in the parent
    ''' handler does not pass through here.
    ''' </summary>
    Private Sub boxNumber_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxNumber.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    'Set Button
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' Index 0, and also -1 when nothing is selected, fall to the Else branch and send EGM96.
        If boxNumber.SelectedIndex = 1 Then         '(OSU89B)
            Form1.SendCommandToReceiver("UNDULATION OSU89B")
        ElseIf boxNumber.SelectedIndex = 2 Then     '(Ellipsoid Only)
            Form1.SendCommandToReceiver("UNDULATION USER 0")
        Else                                        '(EGM96) (default)
            Form1.SendCommandToReceiver("UNDULATION EGM96")
        End If
        ' The notice is shown only after the command call returns, and it stays until the
        ' selection or the parent changes.
        lblSent.Visible = True
    End Sub

End Class
