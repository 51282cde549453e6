''' <summary>
''' Wizard home page control whose base-station button asks Form1 to switch the wizard to Form1's
''' ucWizBase page.
''' </summary>
Public Class ucWizHome

	Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
	Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)


	Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
		If Form1.Panel2.Controls.Contains(Me) Then
		End If
	End Sub

	''' <summary>
	''' This control only names the target page; Form1's GoToUCWizard does the actual switching.
	''' </summary>
	Private Sub btnBaseStationWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseStationWizard.Click
		Form1.GoToUCWizard(Form1.ucWizBase)
	End Sub

End Class
