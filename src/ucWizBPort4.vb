''' <summary>
''' Turns five labels into links that move the wizard to other pages held on Form1. Each link has
''' three handlers. A click passes a Form1 page instance to Form1.GoToUCWizard. Mouse enter and
''' leave swap between two font objects that all five labels share, so hovering gives visible
''' feedback.
''' </summary>
Public Class ucWizBPort4
    ''' <summary>
    ''' Every label gets this regular-style font on mouse enter, so its underline drops while the
    ''' pointer is over it.
    ''' </summary>
    Dim Font0 As Drawing.Font = New Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' Every label gets this underlined font back on mouse leave. From the first hover onward, a
    ''' label looks underlined whenever the pointer is elsewhere.
    ''' </summary>
    Dim Font1 As Drawing.Font = New Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(sender As Object, e As System.EventArgs) Handles Me.ParentChanged
        If Form1.Panel2.Controls.Contains(Me) Then

        End If
    End Sub

#Region "Links"

    ''' <summary>
    ''' Each click handler passes a different Form1 page object to GoToUCWizard. This one returns to
    ''' ucWizHome.
    ''' </summary>
    Private Sub lblConfWiz_Click(sender As System.Object, e As System.EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub

    Private Sub lblConfWiz_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblConfWiz.MouseEnter
        lblConfWiz.Font = Font0
    End Sub

    Private Sub lblConfWiz_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblConfWiz.MouseLeave
        lblConfWiz.Font = Font1
    End Sub

    Private Sub lblBaseWiz_Click(sender As System.Object, e As System.EventArgs) Handles lblBaseWiz.Click
        ' This link goes to the ucWizBase page.
        Form1.GoToUCWizard(Form1.ucWizBase)
    End Sub

    Private Sub lblBaseWiz_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblBaseWiz.MouseEnter
        lblBaseWiz.Font = Font0
    End Sub

    Private Sub lblBaseWiz_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblBaseWiz.MouseLeave
        lblBaseWiz.Font = Font1
    End Sub

    Private Sub lblSelectPort_Click(sender As System.Object, e As System.EventArgs) Handles lblSelectPort.Click
        ' This handler and the next two lead to ucWizBPort1, ucWizBPort2 and ucWizBPort3 in turn,
        ' which lets the user step back to any earlier step of this sequence.
        Form1.GoToUCWizard(Form1.ucWizBPort1)
    End Sub

    Private Sub lblSelectPort_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblSelectPort.MouseEnter
        lblSelectPort.Font = Font0
    End Sub

    Private Sub lblSelectPort_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblSelectPort.MouseLeave
        lblSelectPort.Font = Font1
    End Sub

    Private Sub lblSelectBaud_Click(sender As System.Object, e As System.EventArgs) Handles lblSelectBaud.Click
        Form1.GoToUCWizard(Form1.ucWizBPort2)
    End Sub

    Private Sub lblSelectBaud_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblSelectBaud.MouseEnter
        lblSelectBaud.Font = Font0
    End Sub

    Private Sub lblSelectBaud_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblSelectBaud.MouseLeave
        lblSelectBaud.Font = Font1
    End Sub

    Private Sub lblSelectFormat_Click(sender As System.Object, e As System.EventArgs) Handles lblSelectFormat.Click
        Form1.GoToUCWizard(Form1.ucWizBPort3)
    End Sub

    Private Sub lblSelectFormat_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblSelectFormat.MouseEnter
        lblSelectFormat.Font = Font0
    End Sub

    Private Sub lblSelectFormat_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblSelectFormat.MouseLeave
        lblSelectFormat.Font = Font1
    End Sub

#End Region

End Class
