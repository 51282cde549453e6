''' <summary>
''' Correction Sources page: one link to each correction page below it. It sends no command.
''' </summary>
Public Class ucReceiverCorr

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        Dim blah As Boolean = Form1.Panel1.Controls.Contains(Me)
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back side button, and it returns to the Receiver Settings page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucReceiver)
    End Sub

    ''' <summary>
    ''' Both fonts are created once per page and shared by every link label below. Changing or
    ''' disposing either one here changes every link on the page.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' The underlined font is applied when the pointer leaves, so a link shows underlined at rest
    ''' and plain while hovered. Until the pointer first leaves a label, that label keeps whatever
    ''' font it already had.
    ''' </summary>
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' Form1 is used through the project's default form instance, so each click changes pages in
    ''' that one window by calling its GoToUC with the target page.
    ''' </summary>
    Private Sub lblHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    ''' <summary>
    ''' Entering a label removes the underline. This handler and its MouseLeave partner must both be
    ''' wired for the hover effect to toggle and not stick in one style.
    ''' </summary>
    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    ''' <summary>
    ''' This goes to the same page as the back side button handled above.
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

    ''' <summary>
    ''' The correction links from here down repeat the same three handlers, differing only in the
    ''' label and the Form1 page they name. Adding a source means a new label, its target page on
    ''' Form1 and all three handlers. Without the hover pair, the new link would keep its starting
    ''' font.
    ''' </summary>
    Private Sub lblGlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGlide.Click
        Form1.GoToUC(Form1.ucReceiverCorrGlide)
    End Sub
    Private Sub lblGlide_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGlide.MouseEnter
        lblGlide.Font = Font0
    End Sub
    Private Sub lblGlide_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGlide.MouseLeave
        lblGlide.Font = Font1
    End Sub

    Private Sub lblSbas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSbas.Click
        Form1.GoToUC(Form1.ucReceiverCorrSbas)
    End Sub
    Private Sub lblSbas_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSbas.MouseEnter
        lblSbas.Font = Font0
    End Sub
    Private Sub lblSbas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSbas.MouseLeave
        lblSbas.Font = Font1
    End Sub

    Private Sub lblOmni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOmni.Click
        Form1.GoToUC(Form1.ucReceiverCorrOmni)
    End Sub
    Private Sub lblOmni_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOmni.MouseEnter
        lblOmni.Font = Font0
    End Sub
    Private Sub lblOmni_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOmni.MouseLeave
        lblOmni.Font = Font1
    End Sub

    Private Sub lblTerra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTerra.Click
        Form1.GoToUC(Form1.ucReceiverCorrTerra)
    End Sub
    Private Sub lblTerra_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTerra.MouseEnter
        lblTerra.Font = Font0
    End Sub
    Private Sub lblTerra_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTerra.MouseLeave
        lblTerra.Font = Font1
    End Sub

    Private Sub lblRTK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRTK.Click
        Form1.GoToUC(Form1.ucReceiverCorrRTK)
    End Sub
    Private Sub lblRTK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRTK.MouseEnter
        lblRTK.Font = Font0
    End Sub
    Private Sub lblRTK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblRTK.MouseLeave
        lblRTK.Font = Font1
    End Sub

    ''' <summary>
    ''' The cell link navigates like the others. Any command that page sends would run from that
    ''' page, not from this list.
    ''' </summary>
    Private Sub lblCell_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub
    Private Sub lblCell_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCell.MouseEnter
        lblCell.Font = Font0
    End Sub
    ''' <summary>
    ''' This is the last leave handler. Like the rest, it reassigns the shared underlined instance
    ''' and does not create a new font each time.
    ''' </summary>
    Private Sub lblCell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCell.MouseLeave
        lblCell.Font = Font1
    End Sub

End Class
