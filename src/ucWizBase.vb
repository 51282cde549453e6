''' <summary>
''' Wizard page that offers three ways to set up a base, plus a link back to the home page; each
''' choice hands its target page to Form1.GoToUCWizard, and the link swaps between the two fonts
''' below as the mouse moves over it.
''' </summary>
Public Class ucWizBase

    ''' <summary>
    ''' Regular is shown while the mouse is over the link, and underlined once it leaves.
    ''' </summary>
    Dim Font0 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    ''' <summary>
    ''' Runs whenever the page gains or loses a parent; the check passes only while it sits in
    ''' Form1.Panel2.
    ''' </summary>
    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged

        'Only initialize things in Form1 once!!!
        If Form1.Panel2.Controls.Contains(Me) Then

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

    Private Sub btnSelfSurvey_Click(sender As Object, e As EventArgs) Handles btnSelfSurvey.Click
        Form1.GoToUCWizard(Form1.ucWizBSelf1)
    End Sub

    Private Sub btnOPUSSurvey_Click(sender As Object, e As EventArgs) Handles btnOPUSSurvey.Click
        Form1.GoToUCWizard(Form1.ucWizBOPUS1)
    End Sub

    Private Sub btnEnterCoords_Click(sender As Object, e As EventArgs) Handles btnEnterCoords.Click
        Form1.GoToUCWizard(Form1.ucWizBMan1)
    End Sub

End Class
