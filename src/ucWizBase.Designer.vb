<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBase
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
        Me.btnSelfSurvey = New System.Windows.Forms.Button()
        Me.lblConfWiz = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnOPUSSurvey = New System.Windows.Forms.Button()
        Me.btnEnterCoords = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnSelfSurvey
        '
        Me.btnSelfSurvey.BackColor = System.Drawing.Color.White
        Me.btnSelfSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelfSurvey.Location = New System.Drawing.Point(300, 25)
        Me.btnSelfSurvey.Name = "btnSelfSurvey"
        Me.btnSelfSurvey.Size = New System.Drawing.Size(185, 29)
        Me.btnSelfSurvey.TabIndex = 78
        Me.btnSelfSurvey.Text = "Self Survey"
        Me.btnSelfSurvey.UseVisualStyleBackColor = False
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
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 20)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Base Station Wizard"
        '
        'btnOPUSSurvey
        '
        Me.btnOPUSSurvey.BackColor = System.Drawing.Color.White
        Me.btnOPUSSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOPUSSurvey.Location = New System.Drawing.Point(300, 60)
        Me.btnOPUSSurvey.Name = "btnOPUSSurvey"
        Me.btnOPUSSurvey.Size = New System.Drawing.Size(185, 29)
        Me.btnOPUSSurvey.TabIndex = 81
        Me.btnOPUSSurvey.Text = "OPUS Survey"
        Me.btnOPUSSurvey.UseVisualStyleBackColor = False
        '
        'btnEnterCoords
        '
        Me.btnEnterCoords.BackColor = System.Drawing.Color.White
        Me.btnEnterCoords.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnterCoords.Location = New System.Drawing.Point(300, 95)
        Me.btnEnterCoords.Name = "btnEnterCoords"
        Me.btnEnterCoords.Size = New System.Drawing.Size(185, 29)
        Me.btnEnterCoords.TabIndex = 82
        Me.btnEnterCoords.Text = "Enter Coordinates"
        Me.btnEnterCoords.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(300, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Find location how?"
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
        'ucWizBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnEnterCoords)
        Me.Controls.Add(Me.btnOPUSSurvey)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Controls.Add(Me.btnSelfSurvey)
        Me.Name = "ucWizBase"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelfSurvey As System.Windows.Forms.Button
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnOPUSSurvey As System.Windows.Forms.Button
    Friend WithEvents btnEnterCoords As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button

End Class
