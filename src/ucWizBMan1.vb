''' <summary>
''' A wizard page. Its two link labels jump to other wizard pages through Form1.GoToUCWizard and
''' change font while the pointer is over them. Its save button checks the typed latitude, longitude
''' and altitude, and then sends Form1 a fixed sequence of receiver commands. That sequence sets and
''' saves a fixed base position, and the button then moves the wizard on to the port page.
''' </summary>
Public Class ucWizBMan1
    ''' <summary>
    ''' Both link labels share these two fonts: Font0 (regular) while hovered, Font1 (underlined)
    ''' after the pointer leaves.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ParentChanged
        Form1.Panel2.Controls.Contains(Me)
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


    Private Sub btnSaveCoords_Click(sender As Object, e As EventArgs) Handles btnSaveCoords.Click

        ' Decimal keeps the typed digits exactly, so the command later gives back 40.123456 rather
        ' than a binary-rounded double. CDec follows the current culture's decimal separator; the
        ' command text always uses the invariant one.
        Dim dVal1 As Decimal = 0
        Dim dVal2 As Decimal = 0
        Dim dVal3 As Decimal = 0

        ' Each field is checked in turn for being empty, non-numeric, then out of range. The first
        ' failure shows a message and exits, so no command is sent unless all three pass.
        If tbLat.TextLength = 0 Then
            MsgBox("You need to enter a Latitude.")
            Exit Sub
        Else
            If Not IsNumeric(tbLat.Text) Then
                MsgBox("The Latitude you entered isn't numeric.")
                Exit Sub
            Else
                dVal1 = CDec(tbLat.Text)
                ' The bounds are inclusive: 90 is accepted, 90.0001 is rejected.
                If dVal1 < -90 Or dVal1 > 90 Then
                    MsgBox("Latitude needs to be between -90 and 90")
                    Exit Sub
                End If
            End If
        End If

        If tbLon.TextLength = 0 Then
            MsgBox("You need to enter a Longitude.")
            Exit Sub
        Else
            If Not IsNumeric(tbLon.Text) Then
                MsgBox("The Longitude you entered isn't numeric.")
                Exit Sub
            Else
                dVal2 = CDec(tbLon.Text)
                If dVal2 < -180 Or dVal2 > 180 Then
                    MsgBox("Longitude needs to be between -180 and 180")
                    Exit Sub
                End If
            End If
        End If

        If tbAlt.TextLength = 0 Then
            MsgBox("You need to enter a Altitude.")
            Exit Sub
        Else
            If Not IsNumeric(tbAlt.Text) Then
                MsgBox("The Altitude you entered isn't numeric.")
                Exit Sub
            Else
                dVal3 = CDec(tbAlt.Text)
                ' The range is in meters, per the message: -1000 and 10000 pass, 10000.5 fails.
                If dVal3 < -1000 Or dVal3 > 10000 Then
                    MsgBox("Altitude needs to be between -1000 and 10000 Meters")
                    Exit Sub
                End If
            End If
        End If

        ' These five commands go out in this order: the moving-base mode, any existing fix and
        ' position averaging are switched off before the new fixed position is set, and saveconfig
        ' is sent last.
        Form1.SendCommandToReceiver("movingbasestation disable")
        Form1.SendCommandToReceiver("fix none")
        Form1.SendCommandToReceiver("posave off")
        ' For example, inputs 40.123456, -3.5 and 650 produce "fix position 40.123456 -3.5 650"
        ' whatever the user's culture.
        Form1.SendCommandToReceiver(String.Format(System.Globalization.CultureInfo.InvariantCulture, "fix position {0} {1} {2}", dVal1, dVal2, dVal3))
        Form1.SendCommandToReceiver("saveconfig")
        Form1.GoToUCWizard(Form1.ucWizBPort1)

    End Sub
End Class
