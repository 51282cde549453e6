''' <summary>
''' Lets a user choose a receiver role in boxFunction and, when btnSet is clicked, sends the
''' matching text commands through Form1.SendCommandToReceiver. UpdateVisibilities shows or hides
''' the action, survey and coordinate inputs to match the current function and action indices. It
''' runs when the control is placed in Form1.Panel1 and whenever a function or action choice is
''' committed. lblSent is the shared state across handlers: a completed send shows it, and any later
''' change to a selection or coordinate text hides it again. The top labels and the side mouse
''' button navigate through Form1.GoToUC.
''' </summary>
Public Class ucReceiverBase

    ''' <summary>
    ''' Both nav labels share these two fonts. Font0 (regular) is set on mouse enter and Font1
    ''' (underlined) on mouse leave, so a label shows underlined only while the pointer is away from
    ''' it.
    ''' </summary>
    Private Font0 As New Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged also fires when the control is removed, so the Contains check limits the reset
    ''' to when the control sits in Form1.Panel1. Setting SelectedIndex in code does not raise
    ''' SelectionChangeCommitted, so UpdateVisibilities has to be called explicitly here.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        'We don't want to do this if the Panel is being cleared because it's mostly empty
        If Form1.Panel1.Controls.Contains(Me) Then
            'Set combobox defaults
            boxFunction.SelectedIndex = 0
            ' Action index 1 is the self-survey choice, so its duration box appears once function
            ' index 3 is picked.
            boxAction.SelectedIndex = 1
            boxSurvey.SelectedIndex = 0

            UpdateVisibilities()
        End If
    End Sub

    'Side mouse button
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the first extended mouse button. MouseUp on the control itself is not raised
        ' by clicks that land on its child controls.
        If e.Button = System.Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiver)
        End If
    End Sub

    'Nav Links on top
    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub boxFunction_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles boxFunction.SelectionChangeCommitted
        UpdateVisibilities()
    End Sub
    Private Sub boxAction_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles boxAction.SelectionChangeCommitted
        UpdateVisibilities()
    End Sub
    Private Sub boxSurvey_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles boxSurvey.SelectionChangeCommitted
        ' The survey duration does not affect the layout, so only the sent confirmation is
        ' cleared.
        lblSent.Visible = False
    End Sub

    ''' <summary>
    ''' With function 3, action 0 falls to Case Else and shows the coordinate fields, action 1 shows
    ''' the survey duration box, and action 2 hides everything below the action box. lblSurvey
    ''' serves two roles, so each branch that shows it also resets its Text.
    ''' </summary>
    Public Sub UpdateVisibilities()
        lblSent.Visible = False
        Dim c As Integer = boxFunction.SelectedIndex
        ' Only index 3 offers further choices. Every other function hides the whole lower section
        ' and exits before the action index is read.
        If c = 3 Then
            lblAction.Visible = True
            boxAction.Visible = True
        Else
            lblAction.Visible = False
            boxAction.Visible = False
            lblSurvey.Visible = False
            boxSurvey.Visible = False
            lblLat.Visible = False
            lblLon.Visible = False
            lblAlt.Visible = False
            tbLat.Visible = False
            tbLon.Visible = False
            tbAlt.Visible = False
            lblLat2.Visible = False
            lblLon2.Visible = False
            lblAlt2.Visible = False
            Exit Sub
        End If

        ' Case Else also catches -1 when nothing is selected, so the coordinate inputs appear in
        ' that state.
        Dim a As Integer = boxAction.SelectedIndex
        Select Case a
            Case 1
                lblSurvey.Text = "Survey for:"
                lblSurvey.Visible = True
                boxSurvey.Visible = True
                lblLat.Visible = False
                lblLon.Visible = False
                lblAlt.Visible = False
                tbLat.Visible = False
                tbLon.Visible = False
                tbAlt.Visible = False
                lblLat2.Visible = False
                lblLon2.Visible = False
                lblAlt2.Visible = False
            Case 2
                lblSurvey.Visible = False
                boxSurvey.Visible = False
                lblLat.Visible = False
                lblLon.Visible = False
                lblAlt.Visible = False
                tbLat.Visible = False
                tbLon.Visible = False
                tbAlt.Visible = False
                lblLat2.Visible = False
                lblLon2.Visible = False
                lblAlt2.Visible = False
            Case Else
                lblSurvey.Text = "Use Decimal Degrees for Latitude and Longitude (12.345678, -87.645321)"
                lblSurvey.Visible = True
                boxSurvey.Visible = False
                lblLat.Visible = True
                lblLon.Visible = True
                lblAlt.Visible = True
                tbLat.Visible = True
                tbLon.Visible = True
                tbAlt.Visible = True
                lblLat2.Visible = True
                lblLon2.Visible = True
                lblAlt2.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Each function index sends its own fixed sequence of commands. lblSent is shown only after
    ''' that branch's sends have all been made, so a validation exit leaves it hidden.
    ''' </summary>
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim c As Integer = boxFunction.SelectedIndex

        Select Case c
            Case 0 'Rover
                Form1.SendCommandToReceiver("posave off")
                Form1.SendCommandToReceiver("fix none")
                Form1.SendCommandToReceiver("movingbasestation disable")
                lblSent.Visible = True
            Case 1 'Moving Base Station
                Form1.SendCommandToReceiver("posave off")
                Form1.SendCommandToReceiver("fix none")
                Form1.SendCommandToReceiver("movingbasestation enable")
                lblSent.Visible = True
            Case 2 'Fixed Base Station, Tripod Mount
                Form1.SendCommandToReceiver("movingbasestation disable")
                Form1.SendCommandToReceiver("fix none")
                Form1.SendCommandToReceiver("posave on 0.01")
                lblSent.Visible = True
            Case 3 'Fixed Base Station, Permanent Mount
                Dim b As Integer = boxAction.SelectedIndex
                ' An action index outside 0 to 2, such as -1 with nothing selected, matches no
                ' case. In that case nothing is sent and lblSent stays hidden.
                Select Case b
                    Case 0 'Enter a Fixed Lat / Lon / Alt
                        ' Each value is checked in turn for empty text, then IsNumeric, then
                        ' range, and the first failure shows a message and exits. So no command is
                        ' sent unless all three values pass. For example, a Lat of "95" is numeric
                        ' and converts to 95, but it fails the range check.
                        Dim Lat As Decimal = 0
                        Dim Lon As Decimal = 0
                        Dim Alt As Decimal = 0
                        If tbLat.TextLength = 0 Then
                            MsgBox("You need to enter a Latitude.")
                            Exit Sub
                        ElseIf Not IsNumeric(tbLat.Text) Then
                            MsgBox("The Latitude you entered isn't numeric.")
                            Exit Sub
                        Else
                            ' IsNumeric has already accepted the text, so this conversion reads it
                            ' under the current culture.
                            Lat = CType(tbLat.Text, Decimal)
                        End If
                        If (Lat < -90) Or (Lat > 90) Then
                            MsgBox("Latitude needs to be between -90 and 90")
                            Exit Sub
                        End If
                        If tbLon.TextLength = 0 Then
                            MsgBox("You need to enter a Longitude.")
                            Exit Sub
                        ElseIf Not IsNumeric(tbLon.Text) Then
                            MsgBox("The Longitude you entered isn't numeric.")
                            Exit Sub
                        Else
                            Lon = CType(tbLon.Text, Decimal)
                        End If
                        If (Lon < -180) Or (Lon > 180) Then
                            MsgBox("Longitude needs to be between -180 and 180")
                            Exit Sub
                        End If
                        If tbAlt.TextLength = 0 Then
                            MsgBox("You need to enter a Altitude.")
                            Exit Sub
                        ElseIf Not IsNumeric(tbAlt.Text) Then
                            MsgBox("The Altitude you entered isn't numeric.")
                            Exit Sub
                        Else
                            Alt = CType(tbAlt.Text, Decimal)
                        End If
                        ' The message gives the unit as meters; the bounds are inclusive, so
                        ' exactly -1000 or 10000 passes.
                        If (Alt < -1000) Or (Alt > 10000) Then
                            MsgBox("Altitude needs to be between -1000 and 10000 Meters")
                            Exit Sub
                        End If
                        ' Sends one line, e.g. Lat 12.345678, Lon -87.645321, Alt 250 gives "fix
                        ' position 12.345678 -87.645321 250". Each Decimal is formatted with the
                        ' invariant culture.
                        Form1.SendCommandToReceiver(String.Format(System.Globalization.CultureInfo.InvariantCulture, "fix position {0} {1} {2}", Lat, Lon, Alt))
                        lblSent.Visible = True
                    Case 1 'Start Self-Survey
                        ' Moving base is disabled and fix cleared before averaging starts, the
                        ' same order used by the tripod case.
                        Form1.SendCommandToReceiver("movingbasestation disable")
                        Form1.SendCommandToReceiver("fix none")
                        ' Survey indices 1 to 3 map to 24, 48 and 96. Index 0, or no selection,
                        ' falls to Case Else and sends the same argument as the tripod case.
                        Select Case boxSurvey.SelectedIndex
                            Case 1 '24 hours
                                Form1.SendCommandToReceiver("posave on 24")
                            Case 2 '48 hours
                                Form1.SendCommandToReceiver("posave on 48")
                            Case 3 '96 hours 
                                Form1.SendCommandToReceiver("posave on 96")
                            Case Else
                                Form1.SendCommandToReceiver("posave on 0.01")
                        End Select
                        lblSent.Visible = True
                    Case 2 'Self-Survey is complete, Disable Self-Survey
                        ' Only averaging is turned off here; the fix and moving base settings are
                        ' left as they were.
                        Form1.SendCommandToReceiver("posave off")
                        lblSent.Visible = True
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Editing any coordinate box hides lblSent, so the label is visible only while the text still
    ''' matches what was last sent.
    ''' </summary>
    Private Sub tbLat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbLat.TextChanged
        lblSent.Visible = False
    End Sub

    Private Sub tbLon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbLon.TextChanged
        lblSent.Visible = False
    End Sub

    Private Sub tbAlt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAlt.TextChanged
        lblSent.Visible = False
    End Sub

End Class
