''' <summary>
''' A wizard page that clears its two diagnostic labels when it is placed in Form1's Panel2 and lets
''' three labels act as links to other wizard pages through Form1.GoToUCWizard, swapping their font
''' on hover; stopping the survey disables TimerDiag, resets the receiver's logging on this port,
''' then moves on to ucWizBOPUS3.
''' </summary>
Public Class ucWizBOPUS2
   'Nice formating:
   Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
   Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)


   Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
       ' This runs on every parent change, so the labels are cleared only when the control has
       ' just been added to Panel2, not when it is removed.
       If Form1.Panel2.Controls.Contains(Me) Then
           'Me is visible
           lblDiagText1.Text = ""
           lblDiagText2.Text = ""
       End If
   End Sub

   Private Sub lblConfWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConfWiz.Click
       Form1.GoToUCWizard(Form1.ucWizHome)
   End Sub

   Private Sub lblConfWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseEnter
       lblConfWiz.Font = Font0
   End Sub

   Private Sub lblConfWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseLeave
       lblConfWiz.Font = Font1
   End Sub

   Private Sub lblBaseWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBaseWiz.Click
       Form1.GoToUCWizard(Form1.ucWizBase)
   End Sub

   Private Sub lblBaseWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseEnter
       lblBaseWiz.Font = Font0
   End Sub

   Private Sub lblBaseWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseLeave
       lblBaseWiz.Font = Font1
   End Sub

   Private Sub lblOPUS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOPUS1.Click
       Form1.GoToUCWizard(Form1.ucWizBOPUS1)
   End Sub

   Private Sub lblOPUS1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOPUS1.MouseEnter
       lblOPUS1.Font = Font0
   End Sub

   Private Sub lblOPUS1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOPUS1.MouseLeave
       lblOPUS1.Font = Font1
   End Sub

   Private Sub btnStopSurvey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopSurvey.Click
       ' TimerDiag is disabled before any command is sent, so its ticks cannot run while the
       ' receiver's logging is being reset.
       Form1.TimerDiag.Enabled = False
       ' All logs on this port are dropped first, so gpggalong at ontime 1 is the only log left
       ' afterwards.
       Form1.SendCommandToReceiver("unlogall thisport")
       Form1.SendCommandToReceiver("log thisport gpggalong ontime 1")
       Form1.GoToUCWizard(Form1.ucWizBOPUS3)

   End Sub
End Class
