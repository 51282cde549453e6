''' <summary>
''' A home panel whose four labels act as links and whose button sends a command to the receiver.
''' Clicking a label passes one of Form1's user controls to Form1.GoToUC, and the button sends the
''' text "saveconfig" through Form1.SendCommandToReceiver. Both calls go through the Form1 default
''' instance, so they act on whichever Form1 that instance refers to. Hovering over a label swaps
''' its font between the two shared Font objects.
''' </summary>
Public Class ucHome
    ''' <summary>
    ''' Every label uses these two Font instances: Font0 on mouse enter and Font1 on mouse leave.
    ''' After the pointer has left a label once, that label is underlined only while it is not
    ''' hovered.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As EventArgs) Handles MyBase.ParentChanged
        If Form1.Panel1.Controls.Contains(Me) = True Then

        End If
    End Sub

    Private Sub btnSaveConfig_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveConfig.Click
        Form1.SendCommandToReceiver("saveconfig")
    End Sub

    Private Sub lblReceiver_Click(sender As System.Object, e As System.EventArgs) Handles lblReceiver.Click
        ' Every label click follows this pattern, passing a different Form1 control to GoToUC.
        Form1.GoToUC(Form1.ucReceiver)
    End Sub

    Private Sub lblReceiver_MouseEnter(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub

    Private Sub lblReceiver_MouseLeave(sender As Object, e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblPorts_Click(sender As System.Object, e As System.EventArgs) Handles lblPorts.Click
        Form1.GoToUC(Form1.ucPorts)
    End Sub

    Private Sub lblPorts_MouseEnter(sender As Object, e As System.EventArgs) Handles lblPorts.MouseEnter
        lblPorts.Font = Font0
    End Sub

    Private Sub lblPorts_MouseLeave(sender As Object, e As System.EventArgs) Handles lblPorts.MouseLeave
        lblPorts.Font = Font1
    End Sub

    Private Sub lblScripts_Click(sender As System.Object, e As System.EventArgs) Handles lblScripts.Click
        Form1.GoToUC(Form1.ucScripts)
    End Sub

    Private Sub lblScripts_MouseEnter(sender As Object, e As System.EventArgs) Handles lblScripts.MouseEnter
        lblScripts.Font = Font0
    End Sub

    Private Sub lblScripts_MouseLeave(sender As Object, e As System.EventArgs) Handles lblScripts.MouseLeave
        lblScripts.Font = Font1
    End Sub

    Private Sub lblType_Click(sender As System.Object, e As System.EventArgs) Handles lblType.Click
        Form1.GoToUC(Form1.ucTypeCommand)
    End Sub

    Private Sub lblType_MouseEnter(sender As Object, e As System.EventArgs) Handles lblType.MouseEnter
        lblType.Font = Font0
    End Sub

    Private Sub lblType_MouseLeave(sender As Object, e As System.EventArgs) Handles lblType.MouseLeave
        lblType.Font = Font1
    End Sub
End Class
