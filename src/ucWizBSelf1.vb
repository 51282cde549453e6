''' <summary>
''' Self-survey setup screen: picks the survey length and sends the receiver the commands that start
''' it.
''' </summary>
Public Class ucWizBSelf1

    ''' <summary>
    ''' Hovering shows Font0 without the underline; leaving restores the underlined Font1 the
    ''' designer starts with.
    ''' </summary>
    Dim Font0 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged also fires on removal; the check limits the reset to when the control sits in
    ''' Panel2, so each visit starts at 1 Minute.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged

        'Only initialize things once
        If Form1.Panel2.Controls.Contains(Me) Then
            boxSurveyTime.SelectedIndex = 0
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

    Private Sub btnStartSurvey_Click(sender As Object, e As EventArgs) Handles btnStartSurvey.Click

        'Commands to do in Wizard 2 (screen with countdowns)
        'unlogall thisport
        'movingbasestation disable
        'fix none
        'posave on (On most receivers, the units are in hours, but on the R12/E-100, R12i/E-103, and extremeR12/E-110, posave is specified in minutes.)
        'log thisport gpggalong ontime 1
        'log thisport aveposa ontime 1

        Form1.GoToUCWizard(Form1.ucWizBSelf2)
        Form1.SendCommandToReceiver("unlogall thisport")
        Form1.SendCommandToReceiver("movingbasestation disable")
        Form1.SendCommandToReceiver("fix none")

        ' Index 3, or -1 with nothing selected, falls to Case Else and sends 24 hours.
        Select Case boxSurveyTime.SelectedIndex
            'NOTE: The index values are zero based!!!
            Case 0
                Form1.SendCommandToReceiver("posave on 0.01") '1 minutes = 0.0167 hours
            Case 1
                Form1.SendCommandToReceiver("posave on 0.16") '10 minutes = 1/6 hours = .1667
            Case 2
                Form1.SendCommandToReceiver("posave on 1")
            Case Else
                Form1.SendCommandToReceiver("posave on 24")
        End Select

        ' Set before the two log commands are sent.
        Form1.DoingSelfSurvey = True 'So we can start gpggalong on thisport in Form1
        Form1.SendCommandToReceiver("log thisport gpggalong ontime 1")
        Form1.SendCommandToReceiver("log thisport aveposa ontime 1")

    End Sub

End Class
