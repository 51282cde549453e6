''' <summary>
''' Third page of a base-port setup wizard: it shows the port and baud rate from earlier pages and
''' lets the user pick a data format and whether to include GLONASS. The underlined labels jump back
''' to earlier wizard pages through Form1.GoToUCWizard. The Next button copies the choices to
''' ucWizBPort4, shows that page, then sends a fixed series of commands through
''' Form1.SendCommandToReceiver with 100 ms pauses between them, ending with saveconfig.
''' </summary>
Public Class ucWizBPort3

    ''' <summary>
    ''' All four navigation labels share these two fonts. Hovering sets Font0 so the underline
    ''' disappears, and leaving restores the underlined Font1.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)


    ''' <summary>
    ''' ParentChanged fires both when the control is added and when it is removed, so the Contains
    ''' check limits the reset to when it is placed in Panel2. Each visit therefore starts with
    ''' index 0 (RTCM) selected.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ParentChanged
        If Form1.Panel2.Controls.Contains(Me) Then
            boxDataFormat.SelectedIndex = 0
        End If
    End Sub

    Private Sub lblConfWiz_Click(sender As Object, e As EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub

    Private Sub lblConfWiz_MouseEnter(sender As Object, e As EventArgs) Handles lblConfWiz.MouseEnter
        lblConfWiz.Font = Font0
    End Sub


    Private Sub lblConfWiz_MouseLeave(sender As Object, e As EventArgs) Handles lblConfWiz.MouseLeave
        lblConfWiz.Font = Font1
    End Sub

    Private Sub lblBaseWiz_Click(sender As Object, e As EventArgs) Handles lblBaseWiz.Click
        Form1.GoToUCWizard(Form1.ucWizBase)
    End Sub

    Private Sub lblBaseWiz_MouseEnter(sender As Object, e As EventArgs) Handles lblBaseWiz.MouseEnter
        lblBaseWiz.Font = Font0
    End Sub


    Private Sub lblBaseWiz_MouseLeave(sender As Object, e As EventArgs) Handles lblBaseWiz.MouseLeave
        lblBaseWiz.Font = Font1
    End Sub


    Private Sub lblSelectPort_Click(sender As Object, e As EventArgs) Handles lblSelectPort.Click
        Form1.GoToUCWizard(Form1.ucWizBPort1)
    End Sub

    Private Sub lblSelectPort_MouseEnter(sender As Object, e As EventArgs) Handles lblSelectPort.MouseEnter
        lblSelectPort.Font = Font0
    End Sub


    Private Sub lblSelectPort_MouseLeave(sender As Object, e As EventArgs) Handles lblSelectPort.MouseLeave
        lblSelectPort.Font = Font1
    End Sub

    Private Sub lblSelectBaud_Click(sender As Object, e As EventArgs) Handles lblSelectBaud.Click
        Form1.GoToUCWizard(Form1.ucWizBPort2)
    End Sub

    Private Sub lblSelectBaud_MouseEnter(sender As Object, e As EventArgs) Handles lblSelectBaud.MouseEnter
        lblSelectBaud.Font = Font0
    End Sub


    Private Sub lblSelectBaud_MouseLeave(sender As Object, e As EventArgs) Handles lblSelectBaud.MouseLeave
        lblSelectBaud.Font = Font1
    End Sub


    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' The summary labels are filled before GoToUCWizard so the next page already shows the
        ' values when it appears.
        Form1.ucWizBPort4.lblPort.Text = lblPort.Text
        Form1.ucWizBPort4.lblBaud.Text = lblBaud.Text
        Form1.ucWizBPort4.lblFormat.Text = boxDataFormat.SelectedItem
        Form1.GoToUCWizard(Form1.ucWizBPort4)
        ' This runs on the UI thread, so DoEvents lets the new page paint before the sleeps below
        ' block the window.
        Application.DoEvents()
        ' The port and baud come from this page's labels. UNLOGALL follows so that logs already
        ' running on that port are cleared and only the set chosen below remains.
        Form1.SendCommandToReceiver("COM " + lblPort.Text + " " + lblBaud.Text + " N 8 1 N OFF ON")
        Threading.Thread.Sleep(100)
        Form1.SendCommandToReceiver("UNLOGALL " + lblPort.Text)
        Application.DoEvents()
        Threading.Thread.Sleep(100)
        ' Index 0 is RTCM and any other index takes the CMR branch. The trailing number on each
        ' LOG is the interval passed to the receiver.
        If boxDataFormat.SelectedIndex = 0 Then ''RTCM
            ' With GLONASS checked, the RTCM branch sends six LOG commands; without it, three.
            If cbUseGlonass.Checked Then
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1004 ONTIME 1")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1012 ONTIME 1")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1006 ONTIME 10")
                Application.DoEvents()
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1033 ONTIME 10")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1019 ONTIME 120")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1020 ONTIME 120")

            Else
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1004 ONTIME 1")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1006 ONTIME 10")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " RTCM1019 ONTIME 120")

            End If
            Threading.Thread.Sleep(100)
            ' The port's interface mode is set to match the format after its logs have been
            ' requested.
            Form1.SendCommandToReceiver("INTERFACEMODE " + lblPort.Text + " WELTEREX RTCMV3 OFF")
        Else ''CMR
            ' With GLONASS checked, CMRGLOOBS is added between CMROBS and CMRPLUS.
            If cbUseGlonass.Checked Then
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " CMROBS ONTIME 1")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " CMRGLOOBS ONTIME 1")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " CMRPLUS ONTIME 1")
            Else
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " CMROBS ONTIME 1")
                Threading.Thread.Sleep(100)
                Form1.SendCommandToReceiver("LOG " + lblPort.Text + " CMRPLUS ONTIME 1")
            End If
            Threading.Thread.Sleep(100)
            Form1.SendCommandToReceiver("INTERFACEMODE " + lblPort.Text + " WELTEREX CMR OFF")
        End If
        Application.DoEvents()
        Threading.Thread.Sleep(100)
        ' saveconfig is sent last, so it runs after every port, log and mode command.
        Form1.SendCommandToReceiver("saveconfig")
    End Sub

End Class
