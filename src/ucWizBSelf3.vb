' Provides a wizard page whose three link-style labels and one button each pass a target page to
' Form1.GoToUCWizard, which does the switching. The labels share two font fields: underlined while
' the pointer is away, plain while it hovers.
Imports System.Drawing.Font

Public Class ucWizBSelf3
    ''' <summary>
    ''' Both fonts are created once per control and shared by all three labels; they match in family
    ''' and 12-point size, so swapping them changes only the underline.
    ''' </summary>
    Dim Font0 As Font = New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As Font = New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' Determines whether or not the user control is inside of the panel
        Form1.Panel2.Controls.Contains(Me)
    End Sub

    Private Sub lblConfWiz_Click(sender As Object, e As EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub
    ''' <summary>
    ''' Until the pointer first leaves a label, it keeps the font set at design time; only then does
    ''' Font1 take over.
    ''' </summary>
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

    Private Sub lblSelfSurvey_Click(sender As Object, e As EventArgs) Handles lblSelfSurvey.Click
        Form1.GoToUCWizard(Form1.ucWizBSelf1)
    End Sub
    Private Sub lblSelfSurvey_MouseEnter(sender As Object, e As EventArgs) Handles lblSelfSurvey.MouseEnter
        lblSelfSurvey.Font = Font0
    End Sub
    Private Sub lblSelfSurvey_MouseLeave(sender As Object, e As EventArgs) Handles lblSelfSurvey.MouseLeave
        lblSelfSurvey.Font = Font1
    End Sub

    ''' <summary>
    ''' Unlike the labels, the button has no hover styling.
    ''' </summary>
    Private Sub btnConfigurePort_Click(sender As Object, e As EventArgs) Handles btnConfigurePort.Click
        Form1.GoToUCWizard(Form1.ucWizBPort1)
    End Sub
End Class
