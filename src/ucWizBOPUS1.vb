''' <summary>
''' Offers the first step of an OPUS data capture, with underlined link labels that lead back to the
''' home or base wizard and lose the underline while hovered. Starting the survey checks the link
''' speed and asks for a file name. It then resets the receiver's logging, records the capture state
''' on Form1 and requests the logs before moving to the next step.
''' </summary>
Public Class ucWizBOPUS1

    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        If Form1.Panel2.Controls.Contains(Me) Then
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

    Private Sub btnStartSurvey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartSurvey.Click
        ' OPUS capture needs at least 38,400 bps; on a slower serial or Simulator link a message is
        ' shown and no command reaches the receiver. A Network link has no serial speed.
        If Form1.SerialPort >= 0 And Form1.SerialPortSpeed < 38400 Then
            MsgBox("You need to be connected at 38,400 bps or faster for OPUS data capture.")
            Exit Sub
        End If

        Dim dlg As New SaveFileDialog()
        dlg.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        dlg.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' The default name is the receiver serial number, then the date as year with two-digit
        ' month and day, then two-digit hour, minute and second; a time of 9:05:03 gives 090503.
        dlg.FileName = Form1.ReceiverSerialNumber & "-" & Year(Now) & Format(Month(Now), "00") & Format(DatePart(DateInterval.Day, Now), "00") & "-" & _
        Format(DatePart(DateInterval.Hour, Now), "00") & Format(Minute(Now), "00") & Format(Second(Now), "00")
        dlg.FilterIndex = 1
        dlg.RestoreDirectory = True

        If dlg.ShowDialog = DialogResult.OK Then

            ' Moving-base mode, any fixed position and all logs on this port are cleared first, so
            ' the file gets only the logs requested below.
            Form1.SendCommandToReceiver("movingbasestation disable")
            Form1.SendCommandToReceiver("fix none")
            Form1.SendCommandToReceiver("UNLOGALL THISPORT")

            ' Capture state is set before any LOG command is sent, so it is ready when the first
            ' message arrives; 86400 seconds is 24 hours.
            Form1.LogFileName = dlg.FileName
            Form1.LogSecondsRemaining = 86400
            Form1.LoggedDataByteCount = 0
            Form1.TimerDiag.Enabled = True

            ' Over 24 hours these rates give 8640 range records, 1440 positions and 144 version
            ' records.
            Form1.SendCommandToReceiver("LOG THISPORT RANGEA ONTIME 10")
            Form1.SendCommandToReceiver("LOG THISPORT BESTPOSA ONTIME 60")
            Form1.SendCommandToReceiver("LOG THISPORT IONUTCA ONTIME 10")
            Form1.SendCommandToReceiver("LOG THISPORT RAWEPHEMA ONTIME 10")
            Form1.SendCommandToReceiver("LOG THISPORT GLORAWEPHEMA ONTIME 10")
            Form1.SendCommandToReceiver("LOG THISPORT VERSIONA ONTIME 600")

            ' This is reached only after OK, so cancelling the dialog leaves the receiver
            ' untouched.
            Form1.GoToUCWizard(Form1.ucWizBOPUS2)      ' Bring up the next wizard dialog ...

        End If
    End Sub
End Class
