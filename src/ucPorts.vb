''' <summary>
''' A user control page that asks the receiver for its port configuration and lets the user pick one
''' of six port labels. Whenever it is placed in Form1.Panel1, it returns to a waiting state:
''' lblWaiting shows the default text, the six port labels and dots are hidden, listcount is reset
''' and the log requests go to the receiver. Clicking a port label stores that label's text in
''' Form1.SelectedReceiverPort and then opens ucPortsPort. The home link and the mouse back button
''' both return to ucHome, and the unlogall link opens ucPortsUnlogall. The hover handlers swap
''' fonts, showing regular text under the pointer and underlined text otherwise.
''' </summary>
Public Class ucPorts
    ''' <summary>
    ''' Font0 is applied while the pointer is over a link label. Font1 restores the underlined link
    ''' look when the pointer leaves.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)
    ''' <summary>
    ''' This text is put into lblWaiting on every attach. The lblPort1 hover handlers also compare
    ''' against it, so lblPort1 keeps its current font while it shows this text.
    ''' </summary>
    Dim defaulttext As String = "Waiting for list of ports..."
    ''' <summary>
    ''' Public, and set back to 0 each time the page is attached to the panel.
    ''' </summary>
    Public listcount As Integer = 0
    ''' <summary>
    ''' ParentChanged is raised on removal as well as on insertion. The Contains check limits the
    ''' reset and the receiver commands to the moment the control is actually inside Form1.Panel1.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lblWaiting.Text = defaulttext
            lblWaiting.Visible = True
            dot1.Visible = False
            dot2.Visible = False
            dot3.Visible = False
            dot4.Visible = False
            dot5.Visible = False
            dot6.Visible = False
            lblPort1.Visible = False
            lblPort2.Visible = False
            lblPort3.Visible = False
            lblPort4.Visible = False
            lblPort5.Visible = False
            lblPort6.Visible = False
            listcount = 0
            ' The "once" log is sent again on every visit, so returning to this page requests the
            ' configuration again.
            Form1.SendCommandToReceiver("log comconfiga once")
            ' The match requires a literal double quote before OEM6. For example, a model label
            ' reading "OEM6 triggers the extra icomconfiga request, while OEM6 without the quote
            ' does not.
            If Form1.lblReceiverModel.Text.StartsWith("""OEM6") Then
                Form1.SendCommandToReceiver("log icomconfiga once")
            End If
        End If
    End Sub
    Private Sub BackMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back side button, so it acts as a back shortcut to the home
        ' page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucHome)
        End If
    End Sub
    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(sender As Object, e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(sender As Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub
    Private Sub lblPort1_Click(sender As System.Object, e As System.EventArgs) Handles lblPort1.Click
        ' The stored value is exactly whatever text the label shows, and the selection is set
        ' before navigating.
        Form1.SelectedReceiverPort = lblPort1.Text
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPort1_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPort1.MouseEnter
        ' Of the six port labels, only lblPort1 has this default-text guard; the other five swap
        ' fonts unconditionally.
        If lblPort1.Text <> defaulttext Then lblPort1.Font = Font0
    End Sub
    Private Sub lblPort1_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPort1.MouseLeave
        If lblPort1.Text <> defaulttext Then lblPort1.Font = Font1
    End Sub
    Private Sub lblPort2_Click(sender As System.Object, e As System.EventArgs) Handles lblPort2.Click
        Form1.SelectedReceiverPort = lblPort2.Text
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPort2_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPort2.MouseEnter
        lblPort2.Font = Font0
    End Sub
    Private Sub lblPort2_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPort2.MouseLeave
        lblPort2.Font = Font1
    End Sub
    Private Sub lblPort3_Click(sender As System.Object, e As System.EventArgs) Handles lblPort3.Click
        Form1.SelectedReceiverPort = lblPort3.Text
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPort3_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPort3.MouseEnter
        lblPort3.Font = Font0
    End Sub
    Private Sub lblPort3_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPort3.MouseLeave
        lblPort3.Font = Font1
    End Sub
    Private Sub lblPort4_Click(sender As System.Object, e As System.EventArgs) Handles lblPort4.Click
        Form1.SelectedReceiverPort = lblPort4.Text
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPort4_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPort4.MouseEnter
        lblPort4.Font = Font0
    End Sub
    Private Sub lblPort4_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPort4.MouseLeave
        lblPort4.Font = Font1
    End Sub
    Private Sub lblPort5_Click(sender As System.Object, e As System.EventArgs) Handles lblPort5.Click
        Form1.SelectedReceiverPort = lblPort5.Text
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPort5_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPort5.MouseEnter
        lblPort5.Font = Font0
    End Sub
    Private Sub lblPort5_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPort5.MouseLeave
        lblPort5.Font = Font1
    End Sub
    Private Sub lblPort6_Click(sender As System.Object, e As System.EventArgs) Handles lblPort6.Click
        Form1.SelectedReceiverPort = lblPort6.Text
        Form1.GoToUC(Form1.ucPortsPort)
    End Sub
    Private Sub lblPort6_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPort6.MouseEnter
        lblPort6.Font = Font0
    End Sub
    Private Sub lblPort6_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPort6.MouseLeave
        lblPort6.Font = Font1
    End Sub
    ''' <summary>
    ''' Unlike the port labels, this link sets no selected port before it navigates.
    ''' </summary>
    Private Sub lblUnlogall_Click(sender As System.Object, e As System.EventArgs) Handles lblUnlogall.Click
        Form1.GoToUC(Form1.ucPortsUnlogall)
    End Sub
    Private Sub lblUnlogall_MouseEnter(sender As Object, e As System.EventArgs) Handles lblUnlogall.MouseEnter
        lblUnlogall.Font = Font0
    End Sub
    Private Sub lblUnlogall_MouseLeave(sender As Object, e As System.EventArgs) Handles lblUnlogall.MouseLeave
        lblUnlogall.Font = Font1
    End Sub
End Class
