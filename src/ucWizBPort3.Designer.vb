<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBPort3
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
        Me.lblConfWiz = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.lblBaseWiz = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSelectPort = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.boxDataFormat = New System.Windows.Forms.ComboBox()
        Me.cbUseGlonass = New System.Windows.Forms.CheckBox()
        Me.lblSelectBaud = New System.Windows.Forms.Label()
        Me.lblBaud = New System.Windows.Forms.Label()
        Me.SuspendLayout()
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
        Me.Label1.Size = New System.Drawing.Size(152, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Select Data Format:"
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
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.White
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(300, 95)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(185, 29)
        Me.btnNext.TabIndex = 78
        Me.btnNext.Text = "Use This Data Format"
        Me.btnNext.UseVisualStyleBackColor = False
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
        Me.Label3.Location = New System.Drawing.Point(36, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Select Data Format"
        '
        'lblSelectPort
        '
        Me.lblSelectPort.AutoSize = True
        Me.lblSelectPort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSelectPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectPort.ForeColor = System.Drawing.Color.Blue
        Me.lblSelectPort.Location = New System.Drawing.Point(16, 50)
        Me.lblSelectPort.Name = "lblSelectPort"
        Me.lblSelectPort.Size = New System.Drawing.Size(87, 20)
        Me.lblSelectPort.TabIndex = 87
        Me.lblSelectPort.Text = "Select Port"
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(109, 50)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(56, 20)
        Me.lblPort.TabIndex = 88
        Me.lblPort.Text = "COMX"
        '
        'boxDataFormat
        '
        Me.boxDataFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxDataFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxDataFormat.FormattingEnabled = True
        Me.boxDataFormat.Items.AddRange(New Object() {"RTCM v3", "CMR+"})
        Me.boxDataFormat.Location = New System.Drawing.Point(300, 25)
        Me.boxDataFormat.Name = "boxDataFormat"
        Me.boxDataFormat.Size = New System.Drawing.Size(185, 28)
        Me.boxDataFormat.TabIndex = 89
        '
        'cbUseGlonass
        '
        Me.cbUseGlonass.AutoSize = True
        Me.cbUseGlonass.Checked = True
        Me.cbUseGlonass.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUseGlonass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUseGlonass.Location = New System.Drawing.Point(300, 60)
        Me.cbUseGlonass.Name = "cbUseGlonass"
        Me.cbUseGlonass.Size = New System.Drawing.Size(139, 24)
        Me.cbUseGlonass.TabIndex = 91
        Me.cbUseGlonass.Text = "Use GLONASS"
        Me.cbUseGlonass.UseVisualStyleBackColor = True
        '
        'lblSelectBaud
        '
        Me.lblSelectBaud.AutoSize = True
        Me.lblSelectBaud.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSelectBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectBaud.ForeColor = System.Drawing.Color.Blue
        Me.lblSelectBaud.Location = New System.Drawing.Point(26, 75)
        Me.lblSelectBaud.Name = "lblSelectBaud"
        Me.lblSelectBaud.Size = New System.Drawing.Size(135, 20)
        Me.lblSelectBaud.TabIndex = 92
        Me.lblSelectBaud.Text = "Select Baud Rate"
        '
        'lblBaud
        '
        Me.lblBaud.AutoSize = True
        Me.lblBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaud.Location = New System.Drawing.Point(167, 75)
        Me.lblBaud.Name = "lblBaud"
        Me.lblBaud.Size = New System.Drawing.Size(45, 20)
        Me.lblBaud.TabIndex = 93
        Me.lblBaud.Text = "0000"
        '
        'ucWizBPort3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblBaud)
        Me.Controls.Add(Me.lblSelectBaud)
        Me.Controls.Add(Me.cbUseGlonass)
        Me.Controls.Add(Me.boxDataFormat)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.lblSelectPort)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Controls.Add(Me.btnNext)
        Me.Name = "ucWizBPort3"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSelectPort As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents boxDataFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cbUseGlonass As System.Windows.Forms.CheckBox
    Friend WithEvents lblSelectBaud As System.Windows.Forms.Label
    Friend WithEvents lblBaud As System.Windows.Forms.Label

End Class
