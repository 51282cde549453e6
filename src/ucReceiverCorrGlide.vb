''' <summary>
''' Page for the GL1DE filter: sends enable or disable commands to the receiver and links to other
''' setup pages.
''' </summary>
Public Class ucReceiverCorrGlide

    'Font settings for the link labels so we can just easily point to them
    Dim Font0 As Font = New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' Both fonts are shared by all four link labels. Hovering drops the underline and leaving
    ''' restores it.
    ''' </summary>
    Dim Font1 As Font = New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)


    ''' <summary>
    ''' ParentChanged fires when the control is added and when it is removed, so this only acts once
    ''' it sits in Form1.Panel1 again and clears confirmations left from the last visit.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged

        'If our control is added to the screen, we'll make these labels invisible
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSentDisable.Visible = False
            lblSentEnable.Visible = False
        End If

    End Sub


    'What to do if the back button is clicked        
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back button. MouseUp here fires only over the control's own
        ' background, not over its labels or buttons.
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorr)  'Go to the correction sources user control
        End If
    End Sub


#Region " Navigation "

    '----------------------------------------------------------------------------------------------
    '                           Navigation
    '----------------------------------------------------------------------------------------------

    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub


    Private Sub lblCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub

    Private Sub lblCorr_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub

    Private Sub lblCorr_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

#End Region

#Region " Enable / Dissable GL1DE "

    '----------------------------------------------------------------------------------------------
    '                           Disable GL1DE
    '----------------------------------------------------------------------------------------------

    'Clicked to send the command that tells the reciver we don't want to filter the solution
    Private Sub btnDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisable.Click

        'Send the command to the reciever
        Call Form1.SendCommandToReceiver("pdpfilter disable")

        'Show/hide the labels that confirm the command was sent
        lblSentDisable.Visible = True
        ' Only one confirmation is shown at a time, so it always matches the last button pressed.
        lblSentEnable.Visible = False

    End Sub


    '----------------------------------------------------------------------------------------------
    '                           Enable GL1DE
    '----------------------------------------------------------------------------------------------

    'Clicked to send the command that tells the reciver we want to filter the solution
    Private Sub btnEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnable.Click

        'Send the command to the reciever
        Call Form1.SendCommandToReceiver("pdpfilter enable")
        ' Enabling sends a second command to set the filter mode, after the enable command;
        ' disabling sends no mode command.
        Call Form1.SendCommandToReceiver("pdpmode relative dynamic")

        'Show/hide the labels that confirm the command was sent
        lblSentDisable.Visible = False
        lblSentEnable.Visible = True

    End Sub

#End Region

#Region " Advanced Settings "

    Private Sub lblAdv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAdv.Click
        Form1.GoToUC(Form1.ucReceiverCorrGlideAdv)
    End Sub

    Private Sub lblAdv_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAdv.MouseEnter
        lblAdv.Font = Font0
    End Sub

    Private Sub lblAdv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAdv.MouseLeave
        lblAdv.Font = Font1
    End Sub

#End Region

End Class
