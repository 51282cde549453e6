''' <summary>
''' A page that sends the "unlogall" command to the receiver through Form1 and then shows a sent
''' confirmation. Its labels link to the home or ports pages, and the mouse back button also returns
''' to ports. The confirmation is hidden again whenever the control is placed into Form1.Panel1, so
''' each visit starts without it.
''' </summary>
Public Class ucPortsUnlogall
    ''' <summary>
    ''' Font0 (regular) is applied while the pointer is over a link, and Font1 (underlined) is
    ''' applied when it leaves.
    ''' </summary>
    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' ParentChanged fires on both adding and removing, so the check acts only when the control
        ' is now inside Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False
        End If
    End Sub

    Private Sub BackMouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) _
        Handles Me.MouseUp
        ' Only clicks on the control's own surface reach here, because child controls receive
        ' their own mouse events.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblPorts_Click(sender As System.Object, e As System.EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblPorts_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub

    Private Sub lblPorts_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub

    Private Sub btnUnlogall_Click(sender As System.Object, e As System.EventArgs) Handles btnUnlogall.Click
        Form1.SendCommandToReceiver("unlogall")
        ' Stays visible until the control is next placed into Panel1.
        lblSent.Visible = True
    End Sub

End Class
