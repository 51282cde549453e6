''' <summary>
''' A wizard page that lets the user jump to other wizard pages or open help web pages. Three labels
''' each pass a page held on Form1 to Form1.GoToUCWizard, so navigation goes through Form1's default
''' instance and the pages it owns. Those same labels swap between two shared fonts as the pointer
''' enters and leaves them. Three further labels hand a web address to Process.Start, which opens it
''' with the system's default handler.
''' </summary>
Public Class ucWizBOPUS3

    ''' <summary>
    ''' Every navigation label shares these two fonts: leaving a label sets Font1 (underlined), and
    ''' entering it sets Font0 (plain).
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        If Form1.Panel2.Controls.Contains(Me) Then
        End If
    End Sub

    Private Sub lblConfWiz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub

    Private Sub lblConfWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseEnter
        lblConfWiz.Font = Font0
    End Sub

    Private Sub lblConfWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseLeave
        lblConfWiz.Font = Font1
    End Sub


    Private Sub lblBaseWiz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.Click
        Form1.GoToUCWizard(Form1.ucWizBase)
    End Sub

    Private Sub lblBaseWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseEnter
        lblBaseWiz.Font = Font0
    End Sub

    Private Sub lblBaseWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseLeave
        lblBaseWiz.Font = Font1
    End Sub

    Private Sub lblOPUS1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOPUS1.Click
        Form1.GoToUCWizard(Form1.ucWizBOPUS1)
    End Sub

    Private Sub lblOPUS1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOPUS1.MouseEnter
        lblOPUS1.Font = Font0
    End Sub

    Private Sub lblOPUS1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOPUS1.MouseLeave
        lblOPUS1.Font = Font1
    End Sub

    ''' <summary>
    ''' Passing an address to Process.Start lets the shell pick the browser, so no browser path is
    ''' needed here.
    ''' </summary>
    Private Sub lblWebConvert4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebConvert4.Click
        Process.Start("http://www.welterex.com/support/firmware-software-and-manuals/firmware-software-updates/")

    End Sub

    Private Sub lblWebOPUS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebOPUS.Click
        Process.Start("https://www.ngs.noaa.gov/OPUS/")
    End Sub

    Private Sub lblWebMisavik_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebMisavik.Click
        Process.Start("http://localhost/articles/welterex-rtk-base-survey-opus/")

    End Sub
End Class
