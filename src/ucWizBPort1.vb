''' <summary>
''' Lets the user pick a receiver port as a wizard step. Each time the control is placed in Form1's
''' Panel2, the port list is emptied and the receiver is asked once for its port configuration. Next
''' passes the chosen port to the following step.
''' </summary>
Public Class ucWizBPort1

    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        ' ParentChanged also fires when the control is removed, so this check sends the query only
        ' when it is shown.
        If Form1.Panel2.Controls.Contains(Me) Then
            boxPorts.Items.Clear()
            ' Ask the receiver about online ports
            Form1.SendCommandToReceiver("log comconfiga once")
        End If
    End Sub

    Private Sub lblConfWiz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub

    Private Sub lblConfWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseEnter
        lblConfWiz.Font = Font0
    End Sub

    Private Sub lblConfWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseLeave
        lblConfWiz.Font = Font1
    End Sub

    Private Sub lblBaseWiz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.Click
        Form1.GoToUCWizard(Form1.ucWizBase)
    End Sub

    Private Sub lblBaseWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseEnter
        lblBaseWiz.Font = Font0
    End Sub

    Private Sub lblBaseWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseLeave
        lblBaseWiz.Font = Font1
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' With no port selected, Next does nothing.
        If boxPorts.SelectedItem Is Nothing Then Exit Sub
        ' The port is written into the next step's label before switching, so it is already shown
        ' when that step appears.
        Form1.ucWizBPort2.lblPort.Text = boxPorts.SelectedItem
        Form1.GoToUCWizard(Form1.ucWizBPort2)
    End Sub
End Class
