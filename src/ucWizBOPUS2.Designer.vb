<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBOPUS2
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
        Me.btnStopSurvey = New System.Windows.Forms.Button()
        Me.lblConfWiz = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.lblBaseWiz = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOPUS1 = New System.Windows.Forms.Label()
        Me.lblDiagText2 = New System.Windows.Forms.Label()
        Me.lblDiagText1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnStopSurvey
        '
        Me.btnStopSurvey.BackColor = System.Drawing.Color.White
        Me.btnStopSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStopSurvey.Location = New System.Drawing.Point(300, 90)
        Me.btnStopSurvey.Name = "btnStopSurvey"
        Me.btnStopSurvey.Size = New System.Drawing.Size(171, 29)
        Me.btnStopSurvey.TabIndex = 78
        Me.btnStopSurvey.Text = "Stop Data Capture"
        Me.btnStopSurvey.UseVisualStyleBackColor = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(300, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Please Wait..."
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.White
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(300, 50)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(171, 29)
        Me.btn1.TabIndex = 78
        Me.btn1.Text = "Self Survey"
        Me.btn1.UseVisualStyleBackColor = False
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
        Me.lblBaseWiz.TabIndex = 86
        Me.lblBaseWiz.Text = "Base Station Wizard"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Collecting Data"
        '
        'lblOPUS1
        '
        Me.lblOPUS1.AutoSize = True
        Me.lblOPUS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOPUS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOPUS1.ForeColor = System.Drawing.Color.Blue
        Me.lblOPUS1.Location = New System.Drawing.Point(16, 50)
        Me.lblOPUS1.Name = "lblOPUS1"
        Me.lblOPUS1.Size = New System.Drawing.Size(106, 20)
        Me.lblOPUS1.TabIndex = 87
        Me.lblOPUS1.Text = "OPUS Survey"
        '
        'lblDiagText2
        '
        Me.lblDiagText2.AutoSize = True
        Me.lblDiagText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiagText2.Location = New System.Drawing.Point(300, 60)
        Me.lblDiagText2.Name = "lblDiagText2"
        Me.lblDiagText2.Size = New System.Drawing.Size(52, 20)
        Me.lblDiagText2.TabIndex = 89
        Me.lblDiagText2.Text = "Text 2"
        '
        'lblDiagText1
        '
        Me.lblDiagText1.AutoSize = True
        Me.lblDiagText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiagText1.Location = New System.Drawing.Point(300, 30)
        Me.lblDiagText1.Name = "lblDiagText1"
        Me.lblDiagText1.Size = New System.Drawing.Size(52, 20)
        Me.lblDiagText1.TabIndex = 88
        Me.lblDiagText1.Text = "Text 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(102, 158)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(399, 20)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "OPUS requires 24 hours of data for an accurate survey."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(102, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(408, 20)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "This program will log data in 24 hour blocks until stopped."
        '
        'ucWizBOPUS2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblDiagText2)
        Me.Controls.Add(Me.lblDiagText1)
        Me.Controls.Add(Me.lblOPUS1)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Controls.Add(Me.btnStopSurvey)
        Me.Name = "ucWizBOPUS2"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStopSurvey As System.Windows.Forms.Button
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOPUS1 As System.Windows.Forms.Label
    Friend WithEvents lblDiagText2 As System.Windows.Forms.Label
    Friend WithEvents lblDiagText1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
