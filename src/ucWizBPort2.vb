''' <summary>
''' Second page of a port-setup wizard, where the user picks a baud rate for the port shown in
''' lblPort. Each time the control is placed in Form1.Panel2, the rate box resets to its first
''' entry. Next checks the port and rate, copies both into ucWizBPort3's labels, then switches to
''' that page. Three labels act as links back to earlier wizard pages, shown underlined except while
''' the pointer is over them.
''' </summary>
Public Class ucWizBPort2
    ''' <summary>
    ''' Font0 is used while the pointer is over a link label and Font1 (underlined) otherwise; all
    ''' three labels share these two instances.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged fires on removal as well as on insertion, so the reset only happens when
        ' this page is actually being shown.
        If Form1.Panel2.Controls.Contains(Me) Then
            boxBuadRate.SelectedIndex = 0
        End If

    End Sub

    Private Sub lblConfWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub

    Private Sub lblConfWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseEnter
        lblConfWiz.Font = Font0
    End Sub

    Private Sub lblConfWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseLeave
        lblConfWiz.Font = Font1
    End Sub

    Private Sub lblBaseWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBaseWiz.Click
        Form1.GoToUCWizard(Form1.ucWizBase)
    End Sub

    Private Sub lblBaseWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseEnter
        lblBaseWiz.Font = Font0
    End Sub

    Private Sub lblBaseWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseLeave
        lblBaseWiz.Font = Font1
    End Sub

    Private Sub lblSelectPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelectPort.Click
        Form1.GoToUCWizard(Form1.ucWizBPort1)
    End Sub

    Private Sub lblSelectPort_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectPort.MouseEnter
        lblSelectPort.Font = Font0
    End Sub

    Private Sub lblSelectPort_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectPort.MouseLeave
        lblSelectPort.Font = Font1
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' test if the chosen port is the one we are connected to while a different baud rate is selected; that combination gets special instructions.
        If (lblPort.Text = Form1.lblReceiverComPort.Text And Not (boxBuadRate.SelectedItem = Form1.SerialPortSpeed)) Then
            ' Only this combination stays on the page, for example the connected port at a current
            ' 9600 with 115200 selected; any other port, or the same rate, proceeds.
            MsgBox("Error: You have selected the port you are currently connected to, but you have selected a different baud rate than you are currently using. This combination does not allow complete configuration of the port. Please use the baud rate you are currently connected at, reconfigure the port to use the desired baud rate and then disconnect/reconnect, or do this configuration while connected to a different port.")
        Else
            ' The labels are filled before navigating so ucWizBPort3 already shows the chosen
            ' values when it appears.
            Form1.ucWizBPort3.lblPort.Text = lblPort.Text
            Form1.ucWizBPort3.lblBaud.Text = boxBuadRate.SelectedItem
            Form1.GoToUCWizard(Form1.ucWizBPort3)
        End If
    End Sub
End Class
