''' <summary>
''' Lets the user pick an L-band correction mode, a satellite frequency and a baud rate, then builds
''' an ASSIGNLBAND command and passes it to Form1.SendCommandToReceiver. When the control is placed
''' in Form1.Panel1, it resets its selections and requests L-band info once. Changing the mode
''' refills the frequency list and shows or hides the frequency and baud controls. Any selection
''' change hides lblSent, and btnSet shows it again after sending. The breadcrumb labels move
''' between pages through Form1.GoToUC and swap between the two fonts on hover.
''' </summary>
Public Class ucReceiverCorrOmniSet
    ''' <summary>
    ''' Applied while the pointer is over a breadcrumb label, so the label loses its underline on
    ''' hover.
    ''' </summary>
    Dim Font0 As New System.Drawing.Font _
                ("Sans Serif", 12, FontStyle.Regular)

    ''' <summary>
    ''' Restored when the pointer leaves, putting the underline back.
    ''' </summary>
    Dim Font1 As New System.Drawing.Font _
                ("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged fires both when the control is added and when it is removed, so the Contains
    ''' check limits the reset to the moment the control is shown in Panel1.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False
            ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the
            ' hidden state for mode 0 is set by hand here rather than through
            ' boxMode_SelectionChangeCommitted.
            boxMode.SelectedIndex = 0
            boxFrequency.Visible = False
            lblFrequency.Visible = False
            ' Index 2 falls to Case Else in btnSet_Click, so the default rate sent is 1200.
            boxBaudRate.SelectedIndex = 2
            boxBaudRate.Visible = False
            lblBaudRate.Visible = False
            Form1.SendCommandToReceiver("log lbandinfoa once")
        End If
    End Sub

    ''' <summary>
    ''' XButton1 is the mouse's back button, and it returns to ucReceiverCorrOmni.
    ''' </summary>
    Private Sub BackMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp   'browser back button
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrOmni)
        End If
    End Sub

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

    Private Sub lblLband_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLband.Click
        Form1.GoToUC(Form1.ucReceiverCorrOmni)
    End Sub

    Private Sub lblLband_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLband.MouseEnter
        lblLband.Font = Font0
    End Sub

    Private Sub lblLband_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLband.MouseLeave
        lblLband.Font = Font1
    End Sub

    Private Sub boxMode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxMode.SelectionChangeCommitted
        lblSent.Visible = False
        ' Index 0 clears the list and adds nothing, so the frequency box is empty while it is
        ' hidden.
        PopulateFrequencyList(boxMode.SelectedIndex)
        If boxMode.SelectedIndex = 0 Then
            boxFrequency.Visible = False
            lblFrequency.Visible = False
            boxBaudRate.Visible = False
            lblBaudRate.Visible = False
        Else
            boxFrequency.Visible = True
            lblFrequency.Visible = True
            boxBaudRate.Visible = True
            lblBaudRate.Visible = True
        End If
    End Sub

    Private Sub boxFrequency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxFrequency.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    Private Sub boxBaudRate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxBaudRate.SelectionChangeCommitted
        lblSent.Visible = False
    End Sub

    ''' <summary>
    ''' For service 1 this adds eight entries and selects index 1. For service 2 it adds four
    ''' entries and selects index 0. Any other value leaves the list empty.
    ''' </summary>
    Private Sub PopulateFrequencyList(ByVal service As Integer)
        boxFrequency.Items.Clear()
        If service = 1 Then
            boxFrequency.Items.Add("MSV-E 1557.845 Mhz (North America, East)")
            boxFrequency.Items.Add("MSV-C 1557.835 Mhz (North America, Central)")
            boxFrequency.Items.Add("MSV-W 1557.855 Mhz (North America, West)")
            boxFrequency.Items.Add("AM-SAT 1535.1375 Mhz (Americas)")
            boxFrequency.Items.Add("EASAT 1535.1525 Mhz (Europe)")
            boxFrequency.Items.Add("AP-SAT 1535.1375 Mhz (Asia)")
            boxFrequency.Items.Add("OCSAT 1535.185 Mhz (Australia)")
            boxFrequency.Items.Add("AFSAT 1535.080 Mhz (Africa)")
            ' Index 1 is the MSV-C Central entry, the second item added above.
            boxFrequency.SelectedIndex = 1
        End If
        If service = 2 Then
            boxFrequency.Items.Add("MSAT-1 1547.547 MHz (West)")
            boxFrequency.Items.Add("MSAT-2 1557.571 MHz (West Central)")
            boxFrequency.Items.Add("MSAT-2 1557.897 MHz (East Central)")
            boxFrequency.Items.Add("MSAT-1 1547.646 MHz (East)")
            boxFrequency.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        If boxMode.SelectedIndex = 0 Then
            Form1.SendCommandToReceiver("ASSIGNLBAND IDLE")
        Else
            Dim cmd As String = "ASSIGNLBAND "
            If boxMode.SelectedIndex = 1 Then   'OmniStar
                cmd &= "OMNISTAR "
                ' The cases follow the order of the items added in PopulateFrequencyList for
                ' service 1. Index 0 (East) and an unselected -1 both fall to Case Else. Americas
                ' and Asia append the same digits.
                Select Case boxFrequency.SelectedIndex
                    Case 1      'Central
                        cmd &= "1557835"
                    Case 2      'West
                        cmd &= "1557855"
                    Case 3      'Americas
                        cmd &= "1535137500"
                    Case 4      'Europe
                        cmd &= "1535152500"
                    Case 5      'Asia
                        cmd &= "1535137500"
                    Case 6      'Oceania
                        cmd &= "1535185"
                    Case 7      'Africa
                        cmd &= "1535080"
                    Case Else      'East
                        cmd &= "1557845"
                End Select
            Else        'cdgps
                cmd &= "CDGPS "
                ' The cases follow the order of the items added for service 2. Index 0 (West) and
                ' -1 fall to Case Else.
                Select Case boxFrequency.SelectedIndex
                    Case 1      'West Central
                        cmd &= "1557571"
                    Case 2      'East Central
                        cmd &= "1557897"
                    Case 3      'East
                        cmd &= "1547646"
                    Case Else      'West
                        cmd &= "1547547"
                End Select
            End If

            cmd &= " "          'baud rate
            ' Index 2 has no case of its own and reaches Case Else, which gives 1200, the default
            ' from WhenParentChanged. For example, mode 1 with frequency index 1 and baud index 2
            ' produces "ASSIGNLBAND OMNISTAR 1557835 1200".
            Select Case boxBaudRate.SelectedIndex
                Case 0      '300
                    cmd &= "300"
                Case 1      '600
                    cmd &= "600"
                Case 3      '2400
                    cmd &= "2400"
                Case 4      '4800
                    cmd &= "4800"
                Case Else      '1200
                    cmd &= "1200"
            End Select
            Form1.SendCommandToReceiver(cmd)
        End If
        ' Shown for both the IDLE command and an assignment, once the command has been handed to
        ' Form1.SendCommandToReceiver. Any later selection change hides it again.
        lblSent.Visible = True
    End Sub
End Class
