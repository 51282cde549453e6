''' <summary>
''' Lets the user pick automatic or static addressing for the receiver's Ethernet interface and
''' sends the matching ipconfig command through Form1.SendCommandToReceiver. The mode box shows or
''' hides the IP, subnet mask and gateway fields, and lblSent confirms a send until a setting
''' changes or the control is shown again. Breadcrumb labels and the mouse back button move to other
''' pages with Form1.GoToUC, swapping fonts on hover.
''' </summary>
Public Class ucReceiverAdvancedEthIP
    ''' <summary>
    ''' Shared by the four breadcrumb labels: hovering sets the regular font and leaving sets the
    ''' underlined one.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' ParentChanged also fires on removal, so the reset runs only when the control has just been
    ''' placed in Form1.Panel1. Setting SelectedIndex in code does not raise
    ''' SelectionChangeCommitted, so the static fields are hidden here directly.
    ''' </summary>
    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles MyBase.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) Then
            lblSent.Visible = False
            boxMode.SelectedIndex = 0
            lblIP.Visible = False
            lblSM.Visible = False
            lblGW.Visible = False
            tbIP.Visible = False
            tbSM.Visible = False
            tbGW.Visible = False
        End If
    End Sub

    Private Sub BackMouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse's back side button; it returns one level up, to the Ethernet page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverAdvancedEth)
        End If
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(sender As Object, e As EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblReceiverAdvanced_Click(sender As Object, e As EventArgs) Handles lblReceiverAdvanced.Click
        Form1.GoToUC(Form1.ucReceiverAdvanced)
    End Sub

    Private Sub lblReceiverAdvanced_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverAdvanced.MouseEnter
        lblReceiverAdvanced.Font = Font0
    End Sub

    Private Sub lblReceiverAdvanced_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverAdvanced.MouseLeave
        lblReceiverAdvanced.Font = Font1
    End Sub

    Private Sub lblReceiverAdvancedEth_Click(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.Click
        Form1.GoToUC(Form1.ucReceiverAdvancedEth)
    End Sub

    Private Sub lblReceiverAdvancedEth_MouseEnter(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.MouseEnter
        lblReceiverAdvancedEth.Font = Font0
    End Sub

    Private Sub lblReceiverAdvancedEth_MouseLeave(sender As Object, e As EventArgs) Handles lblReceiverAdvancedEth.MouseLeave
        lblReceiverAdvancedEth.Font = Font1
    End Sub

    ''' <summary>
    ''' Index 0 is the DHCP choice, as btnSet_Click also assumes; any other index shows the three
    ''' static-address fields. Hiding lblSent keeps the confirmation tied to the settings last sent.
    ''' </summary>
    Private Sub boxSpeed_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles boxMode.SelectionChangeCommitted
        lblSent.Visible = False
        If boxMode.SelectedIndex = 0 Then
            lblIP.Visible = False
            lblSM.Visible = False
            lblGW.Visible = False
            tbIP.Visible = False
            tbSM.Visible = False
            tbGW.Visible = False
        Else
            lblIP.Visible = True
            lblSM.Visible = True
            lblGW.Visible = True
            tbIP.Visible = True
            tbSM.Visible = True
            tbGW.Visible = True
        End If
    End Sub

    Private Sub boxDuplex_SelectionChangeCommitted(sender As Object, e As EventArgs)
        lblSent.Visible = False
    End Sub

    Private Sub boxCrossover_SelectionChangeCommitted(sender As Object, e As EventArgs)
        lblSent.Visible = False
    End Sub

    Private Sub boxPower_SelectionChangeCommitted(sender As Object, e As EventArgs)
        lblSent.Visible = False
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        Dim command As String
        command = "ipconfig etha "
        If boxMode.SelectedIndex = 0 Then
            command = command & "dhcp"
        Else
            command = command & "static "
            command = command + tbIP.Text + " " + tbSM.Text + " " + tbGW.Text
        End If
        Form1.SendCommandToReceiver(command)
        ' Shown only after SendCommandToReceiver returns, and hidden again by the next mode change
        ' or visit.
        lblSent.Visible = True
    End Sub

End Class
