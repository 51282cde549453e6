''' <summary>
''' Page for turning the receiver's pdp filter on or off and, when it is on, choosing a mode and a
''' dynamics setting, which are sent as text commands through Form1.SendCommandToReceiver. The
''' breadcrumb labels and the mouse back button move to other pages through Form1.GoToUC. lblSent is
''' shown after Set and hidden again by every selection handler and by the parent-change reset, so
''' it stays visible only while the displayed choices match what was last sent. The mode and
''' dynamics boxes are shown only when the enable box is past its first item.
''' </summary>
Public Class ucReceiverCorrGlideAdv
    Private Sub WhenParentChanged(sender As Object, e As System.EventArgs) Handles Me.ParentChanged
        ' The control's parent changes both when it is added and when it is removed, so the reset
        ' runs only when it has just been placed in Form1.Panel1. Setting SelectedIndex from code
        ' does not raise SelectionChangeCommitted, so the boxes' visibility is set here directly
        ' rather than left to the handler below.
        If Form1.Panel1.Controls.Contains(Me) Then 'reset all the display, so ther is no carry over without waiting for a poll cycle
            lblSent.Visible = False
            boxEnableDisable.SelectedIndex = 0
            boxMode.SelectedIndex = 0
            boxMode.Visible = False
            lblMode.Visible = False
            boxDynamics.SelectedIndex = 0
            boxDynamics.Visible = False
            lblDynamics.Visible = False
        End If
    End Sub
    Private Sub BackMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the first extra mouse button, which acts as "back" to the glide page here.
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrGlide)
        End If
    End Sub


    ''' <summary>
    ''' Font0 (plain) is applied on hover and Font1 (underlined) on leave, so each breadcrumb label
    ''' drops its underline while the pointer is over it.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCorr_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub
    Private Sub lblCorr_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblGlide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGlide.Click
        Form1.GoToUC(Form1.ucReceiverCorrGlide)
    End Sub
    Private Sub lblGlide_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGlide.MouseEnter
        lblGlide.Font = Font0
    End Sub
    Private Sub lblGlide_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGlide.MouseLeave
        lblGlide.Font = Font1
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user changes. Index 0 hides the mode and dynamics
    ''' choices, and any other index shows them.
    ''' </summary>
    Private Sub boxEnableDisable_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxEnableDisable.SelectionChangeCommitted
        lblSent.Visible = False
        If boxEnableDisable.SelectedIndex = 0 Then
            boxMode.Visible = False
            lblMode.Visible = False
            boxDynamics.Visible = False
            lblDynamics.Visible = False
        Else
            boxMode.Visible = True
            lblMode.Visible = True
            boxDynamics.Visible = True
            lblDynamics.Visible = True
        End If
    End Sub

    Private Sub boxMode_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxMode.SelectionChangeCommitted
        ' Any new choice makes the display differ from what was sent, so the sent notice is
        ' cleared.
        lblSent.Visible = False
    End Sub

    Private Sub boxDynamics_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxDynamics.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        Dim command As String

        ' Index 0 sends only the disable command. Any other index sends enable, then one pdpmode
        ' command where mode index 0 means "normal" and any other index means "relative".
        If boxEnableDisable.SelectedIndex = 0 Then
            command = "pdpfilter disable"
            Form1.SendCommandToReceiver(command)
        Else
            command = "pdpfilter enable"
            Form1.SendCommandToReceiver(command)
            If boxMode.SelectedIndex = 0 Then
                ' Dynamics index 1 means static and 2 means dynamic. Anything else, including 0 or
                ' -1 for no selection, falls back to auto. For example, mode 1 with dynamics 2
                ' sends "pdpfilter enable" and then "pdpmode relative dynamic".
                Select Case boxDynamics.SelectedIndex
                    Case 1
                        Form1.SendCommandToReceiver("pdpmode normal static")
                    Case 2
                        Form1.SendCommandToReceiver("pdpmode normal dynamic")
                    Case Else
                        Form1.SendCommandToReceiver("pdpmode normal auto")
                End Select
            Else
                Select Case boxDynamics.SelectedIndex
                    Case 1
                        Form1.SendCommandToReceiver("pdpmode relative static")
                    Case 2
                        Form1.SendCommandToReceiver("pdpmode relative dynamic")
                    Case Else
                        Form1.SendCommandToReceiver("pdpmode relative auto")
                End Select
            End If
        End If
        ' Shown once the commands have been handed off. No result from the send calls is checked.
        lblSent.Visible = True
    End Sub
End Class
