<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBSelf1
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
        Me.btnStartSurvey = New System.Windows.Forms.Button()
        Me.lblConfWiz = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblBaseWiz = New System.Windows.Forms.Label()
        Me.boxSurveyTime = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnStartSurvey
        '
        Me.btnStartSurvey.BackColor = System.Drawing.Color.White
        Me.btnStartSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartSurvey.Location = New System.Drawing.Point(300, 60)
        Me.btnStartSurvey.Name = "btnStartSurvey"
        Me.btnStartSurvey.Size = New System.Drawing.Size(185, 29)
        Me.btnStartSurvey.TabIndex = 78
        Me.btnStartSurvey.Text = "Start Survey"
        Me.btnStartSurvey.UseVisualStyleBackColor = False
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
        Me.Label3.Location = New System.Drawing.Point(16, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Self Survey"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(300, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Survey for:"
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
        'boxSurveyTime
        '
        Me.boxSurveyTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSurveyTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxSurveyTime.FormattingEnabled = True
        Me.boxSurveyTime.Items.AddRange(New Object() {"1 Minute", "10 Minutes", "1 Hour", "24 Hours"})
        Me.boxSurveyTime.Location = New System.Drawing.Point(300, 25)
        Me.boxSurveyTime.Name = "boxSurveyTime"
        Me.boxSurveyTime.Size = New System.Drawing.Size(185, 28)
        Me.boxSurveyTime.TabIndex = 85
        '
        'ucWizBSelf1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.boxSurveyTime)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Controls.Add(Me.btnStartSurvey)
        Me.Name = "ucWizBSelf1"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStartSurvey As System.Windows.Forms.Button
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents boxSurveyTime As System.Windows.Forms.ComboBox

End Class
