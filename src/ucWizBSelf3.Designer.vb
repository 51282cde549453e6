<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBSelf3
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnConfigurePort = New System.Windows.Forms.Button()
        Me.lblConfWiz = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblBaseWiz = New System.Windows.Forms.Label()
        Me.lblSelfSurvey = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblLatitude = New System.Windows.Forms.Label()
        Me.lblLongitude = New System.Windows.Forms.Label()
        Me.lblElevation = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnConfigurePort
        '
        Me.btnConfigurePort.BackColor = System.Drawing.Color.White
        Me.btnConfigurePort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfigurePort.Location = New System.Drawing.Point(295, 150)
        Me.btnConfigurePort.Name = "btnConfigurePort"
        Me.btnConfigurePort.Size = New System.Drawing.Size(185, 29)
        Me.btnConfigurePort.TabIndex = 78
        Me.btnConfigurePort.Text = "Configure Port"
        Me.btnConfigurePort.UseVisualStyleBackColor = False
        '
        'lblConfWiz
        '
        Me.lblConfWiz.AutoSize = True
        Me.lblConfWiz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblConfWiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfWiz.ForeColor = System.Drawing.Color.Blue
        Me.lblConfWiz.Location = New System.Drawing.Point(-4, 0)
        Me.lblConfWiz.Name = "lblConfWiz"
        Me.lblConfWiz.Size = New System.Drawing.Size(165, 20)
        Me.lblConfWiz.TabIndex = 79
        Me.lblConfWiz.Text = "Configuration Wizards"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Collecting Data"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(300, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Document this information:"
        '
        'lblBaseWiz
        '
        Me.lblBaseWiz.AutoSize = True
        Me.lblBaseWiz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBaseWiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseWiz.ForeColor = System.Drawing.Color.Blue
        Me.lblBaseWiz.Location = New System.Drawing.Point(6, 25)
        Me.lblBaseWiz.Name = "lblBaseWiz"
        Me.lblBaseWiz.Size = New System.Drawing.Size(154, 20)
        Me.lblBaseWiz.TabIndex = 84
        Me.lblBaseWiz.Text = "Base Station Wizard"
        '
        'lblSelfSurvey
        '
        Me.lblSelfSurvey.AutoSize = True
        Me.lblSelfSurvey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSelfSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelfSurvey.ForeColor = System.Drawing.Color.Blue
        Me.lblSelfSurvey.Location = New System.Drawing.Point(16, 50)
        Me.lblSelfSurvey.Name = "lblSelfSurvey"
        Me.lblSelfSurvey.Size = New System.Drawing.Size(89, 20)
        Me.lblSelfSurvey.TabIndex = 85
        Me.lblSelfSurvey.Text = "Self Survey"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 20)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Document Coordinates"
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.Location = New System.Drawing.Point(300, 30)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(100, 20)
        Me.lblDateTime.TabIndex = 87
        Me.lblDateTime.Text = "Survey Date:"
        '
        'lblLatitude
        '
        Me.lblLatitude.AutoSize = True
        Me.lblLatitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.Location = New System.Drawing.Point(300, 60)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(71, 20)
        Me.lblLatitude.TabIndex = 88
        Me.lblLatitude.Text = "Latitude:"
        '
        'lblLongitude
        '
        Me.lblLongitude.AutoSize = True
        Me.lblLongitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.Location = New System.Drawing.Point(300, 90)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(84, 20)
        Me.lblLongitude.TabIndex = 89
        Me.lblLongitude.Text = "Longitude:"
        '
        'lblElevation
        '
        Me.lblElevation.AutoSize = True
        Me.lblElevation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElevation.Location = New System.Drawing.Point(300, 120)
        Me.lblElevation.Name = "lblElevation"
        Me.lblElevation.Size = New System.Drawing.Size(78, 20)
        Me.lblElevation.TabIndex = 90
        Me.lblElevation.Text = "Elevation:"
        '
        'ucWizBSelf3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblElevation)
        Me.Controls.Add(Me.lblLongitude)
        Me.Controls.Add(Me.lblLatitude)
        Me.Controls.Add(Me.lblDateTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSelfSurvey)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Controls.Add(Me.btnConfigurePort)
        Me.Name = "ucWizBSelf3"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnConfigurePort As System.Windows.Forms.Button
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents lblSelfSurvey As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents lblLatitude As System.Windows.Forms.Label
    Friend WithEvents lblLongitude As System.Windows.Forms.Label
    Friend WithEvents lblElevation As System.Windows.Forms.Label

End Class
