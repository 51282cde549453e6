''' <summary>
''' A receiver settings page that turns two dropdown choices into one quality command and sends it
''' through Form1, with breadcrumb labels that jump to the home, receiver or advanced receiver
''' pages. Each time the page is placed in Form1.Panel1 the dropdowns return to their default
''' entries and the sent label is hidden. Changing either dropdown hides that label again, and
''' pressing Set sends the command and shows it.
''' </summary>
Public Class ucReceiverAdvancedGGA

    ''' <summary>
    ''' Font0 (plain) is applied while the pointer is over a breadcrumb label and Font1 (underlined)
    ''' once it leaves.
    ''' </summary>
    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged

        ' ParentChanged also fires when the page is removed, so the reset happens only when it has
        ' just been placed in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False

            ' The defaults are the first signal entry and the third number entry, so boxNumber
            ' must hold at least three items.
            boxSignal.SelectedIndex = 0
            boxNumber.SelectedIndex = 2
        End If

    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back button, which steps back one level.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvanced)
        End If
    End Sub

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
    ''' A new choice means the shown confirmation no longer matches, so it is hidden until Set is
    ''' pressed again.
    ''' </summary>
    Private Sub boxSignal_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxSignal.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    Private Sub boxNumber_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxNumber.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click

        ' This relies on both boxes having a selection, which the defaults set when the page is
        ' shown.
        Dim signal As String = CStr(boxSignal.SelectedItem)
        Dim number As String = CStr(boxNumber.SelectedItem)

        ' Only the text before the first space is sent: an entry "ABC xyz" becomes "ABC".
        If signal.Contains(" ") Then
            signal = signal.Substring(0, signal.IndexOf(" "))
        End If

        ' With signal "ABC" and number "5" the text sent is "GGAQUALITY 1 ABC 5".
        Form1.SendCommandToReceiver("GGAQUALITY 1 " & signal & " " & number)
        lblSent.Visible = True

    End Sub

End Class
