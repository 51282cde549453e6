''' <summary>
''' Collects an NTRIP mount point, username, password, correction format and GGA send interval, then
''' sends them to the receiver as one command. When the control is placed into Form1.Panel1, it
''' fills in default list choices and asks the receiver for its source table once. The breadcrumb
''' labels and the mouse back button move to other pages through Form1.GoToUC, and the labels share
''' two fonts to show hover. On Set, the fields are checked and the command string is built from
''' them. It is sent through Form1.SendCommandToReceiver, and the entered values are then stored in
''' application settings.
''' </summary>
Public Class ucReceiverCorrCellNMount
    ''' <summary>
    ''' Font0 is the plain face shown while the pointer is over a menu label, and Font1 is the
    ''' underlined face restored when it leaves; every label below shares both.
    ''' </summary>
    Dim Font0 As Drawing.Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Drawing.Font = New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' If the parent control is the panel on Form 1...
        If Form1.Panel1.Controls.Contains(Me) Then
            ' An index of -1 means nothing is chosen; selecting the first entry gives the command
            ' builder in btnSet_Click a defined starting choice.
            If boxFormat.SelectedIndex = -1 Then boxFormat.SelectedIndex = 0
            If boxSendGGA.SelectedIndex = -1 Then boxSendGGA.SelectedIndex = 0

            Form1.SendCommandToReceiver("log ntripsourcetable once")
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse back button, which returns to the configuration page one level up.
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
        End If
    End Sub
#Region "Menu Click Events"
    'Menu click events
    Private Sub lblHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblReceiverCell_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub

    Private Sub lblReceiverCell_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub

    Private Sub lblReceiverCell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

    Private Sub lblReceiverCellNCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCellNCfg.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
    End Sub

    Private Sub lblReceiverCellNCfg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCellNCfg.MouseEnter
        lblReceiverCellNCfg.Font = Font0
    End Sub

    Private Sub lblReceiverCellNCfg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCellNCfg.MouseLeave
        lblReceiverCellNCfg.Font = Font1
    End Sub
#End Region

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' Checks run in order and stop at the first failure, so an empty mount point is reported
        ' before an empty username even when both are blank.
        If tbC1.Text.Length = 0 Then
            MsgBox("You need to specify a mount point.")
            Exit Sub
        ElseIf tbC2.Text.Length = 0 Then
            MsgBox("You need to specify a username.")
            Exit Sub
        ElseIf tbC3.Text.Length = 0 Then
            MsgBox("You need to specify a password.")
            Exit Sub
        End If

        ' Fields are joined with single spaces in the command, so a space inside one would split
        ' it into extra arguments.
        If tbC1.Text.Contains(" ") Then
            MsgBox("The mount point cannot contain spaces.")
            Exit Sub
        ElseIf tbC2.Text.Contains(" ") Then
            MsgBox("The username cannot contain spaces.")
            Exit Sub
        ElseIf tbC3.Text.Contains(" ") Then
            MsgBox("The password cannot contain spaces.")
            Exit Sub
        End If

        Dim X As String
        X = "ntripclient mount " & tbC1.Text & " " & tbC2.Text & " " & tbC3.Text & " "
        ' Index 0, and any index not listed, gives RTCMV3; for example, mount ABC, user u,
        ' password p and index 0 build "ntripclient mount ABC u p RTCMV3".
        Select Case boxFormat.SelectedIndex
            Case 1
                X = X & "CMR"
            Case 2
                X = X & "RTCM"
            Case 3
                X = X & "RTCA"
            Case 4
                X = X & "FKP"
            Case Else
                X = X & "RTCMV3"
        End Select

        ' Indexes 1 and 2 append the GGA interval in seconds as a further argument; any other
        ' index appends nothing.
        Select Case boxSendGGA.SelectedIndex
            Case 1 :
                X = X & " 10" '10 seconds
            Case 2 :
                X = X & " 30" '30 seconds
        End Select

        ' The command is sent before settings are saved, so a failed save does not stop the
        ' receiver from being configured.
        Form1.SendCommandToReceiver(X)
        ' Any exception while storing or saving settings is caught without a message, so the user
        ' is not told if the values were not kept.
        Try
            My.Settings.SavedNTRIPMountPoint = tbC1.Text
            My.Settings.SavedNTRIPUsername = tbC2.Text
            My.Settings.SavedNTRIPPassword = tbC3.Text
            My.Settings.SavedNTRIPFormat = boxFormat.SelectedIndex
            My.Settings.SavedNTRIPGGAInterval = boxSendGGA.SelectedIndex
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

End Class
