''' <summary>
''' A wizard page that shows the results of a receiver's position self-survey and lets the user save
''' them. Each time the control is placed into Form1.Panel2 it clears its result labels and hides
''' the save button. Three labels navigate to other wizard pages through Form1.GoToUCWizard and
''' change font as the pointer enters and leaves them. Saving copies the displayed coordinates and
''' the current time onto ucWizBSelf3, switches to that page, then sends three commands to the
''' receiver in a fixed order.
''' </summary>
Public Class ucWizBSelf2

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Font0 is set when the pointer enters a navigation label and Font1 when it leaves, so the
    ''' label drops its underline while hovered.
    ''' </summary>
    Dim Font0 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
    Dim Font1 As New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)

    Public Latitude As Double = 0
    Public Longitude As Double = 0
    Public Elevation As Decimal = 0

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged

        ' ParentChanged fires on removal as well as on insertion, so this check limits the reset
        ' to when the control has just been placed into Panel2.
        If Form1.Panel2.Controls.Contains(Me) Then

            lblStatus.Text = "Surveying. Please Wait..."

            ' Restoring a transparent background clears any fix-type colouring left from an
            ' earlier visit.
            lblFixType.BackColor = Color.Transparent
            lblFixType.Text = ""
            lblLatitude.Text = ""
            lblLongitude.Text = ""
            lblElevation.Text = ""
            lblAvePos.Text = ""
            btnSaveCoords.Visible = False

        End If


    End Sub

    '------------------------------
    '         SELECT WIZARD
    '------------------------------
    Private Sub lblConfWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConfWiz.Click
        Form1.GoToUCWizard(Form1.ucWizHome)
    End Sub
    Private Sub lblConfWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseEnter
        Me.lblConfWiz.Font = Font0
    End Sub
    Private Sub lblConfWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblConfWiz.MouseLeave
        Me.lblConfWiz.Font = Font1
    End Sub


    Private Sub lblBaseWiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBaseWiz.Click
        Form1.GoToUCWizard(Form1.ucWizBase)
    End Sub
    Private Sub lblBaseWiz_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseEnter
        Me.lblBaseWiz.Font = Font0
    End Sub
    Private Sub lblBaseWiz_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBaseWiz.MouseLeave
        Me.lblBaseWiz.Font = Font1
    End Sub


    Private Sub lblSelfSurvey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelfSurvey.Click
        Form1.GoToUCWizard(Form1.ucWizBSelf1)
    End Sub
    Private Sub lblSelfSurvey_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelfSurvey.MouseEnter
        Me.lblSelfSurvey.Font = Font0
    End Sub
    Private Sub lblSelfSurvey_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelfSurvey.MouseLeave
        Me.lblSelfSurvey.Font = Font1
    End Sub


    Private Sub btnSaveCoords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCoords.Click

        ' The label text is copied rather than numbers, so the next page shows exactly what was
        ' displayed here; Now is turned into text using the current culture's format.
        Form1.ucWizBSelf3.lblDateTime.Text = "Survey Date: " & Now
        Form1.ucWizBSelf3.lblLatitude.Text = Me.lblLatitude.Text
        Form1.ucWizBSelf3.lblLongitude.Text = Me.lblLongitude.Text
        Form1.ucWizBSelf3.lblElevation.Text = Me.lblElevation.Text

        ' The page switches before the commands are sent; saveconfig goes last so the stored
        ' configuration has averaging off and the aveposa log removed.
        Form1.GoToUCWizard(Form1.ucWizBSelf3)

        ' Turn off position avaraging for base station and stop saving to nvm
        Form1.SendCommandToReceiver("posave off")

        ' Unlog position averaging stream
        Form1.SendCommandToReceiver("unlog aveposa")

        ' Save configuration to receiver's nvm for clean reboot.
        Form1.SendCommandToReceiver("saveconfig")

    End Sub

End Class
