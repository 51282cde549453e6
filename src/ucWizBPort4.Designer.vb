<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBPort4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucWizBPort4))
        Me.lblConfWiz = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.lblBaseWiz = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSelectPort = New System.Windows.Forms.Label
        Me.lblPort = New System.Windows.Forms.Label
        Me.lblSelectBaud = New System.Windows.Forms.Label
        Me.lblBaud = New System.Windows.Forms.Label
        Me.lblSelectFormat = New System.Windows.Forms.Label
        Me.lblFormat = New System.Windows.Forms.Label
        Me.rtbNotes = New System.Windows.Forms.RichTextBox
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
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Done"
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
        Me.Label3.Location = New System.Drawing.Point(46, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Configuration Complete"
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
        'lblSelectFormat
        '
        Me.lblSelectFormat.AutoSize = True
        Me.lblSelectFormat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSelectFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectFormat.ForeColor = System.Drawing.Color.Blue
        Me.lblSelectFormat.Location = New System.Drawing.Point(36, 100)
        Me.lblSelectFormat.Name = "lblSelectFormat"
        Me.lblSelectFormat.Size = New System.Drawing.Size(148, 20)
        Me.lblSelectFormat.TabIndex = 94
        Me.lblSelectFormat.Text = "Select Data Format"
        '
        'lblFormat
        '
        Me.lblFormat.AutoSize = True
        Me.lblFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormat.Location = New System.Drawing.Point(190, 100)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(60, 20)
        Me.lblFormat.TabIndex = 95
        Me.lblFormat.Text = "Format"
        '
        'rtbNotes
        '
        Me.rtbNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbNotes.BackColor = System.Drawing.Color.White
        Me.rtbNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbNotes.ForeColor = System.Drawing.Color.Black
        Me.rtbNotes.Location = New System.Drawing.Point(304, 25)
        Me.rtbNotes.Name = "rtbNotes"
        Me.rtbNotes.ReadOnly = True
        Me.rtbNotes.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbNotes.Size = New System.Drawing.Size(343, 192)
        Me.rtbNotes.TabIndex = 96
        Me.rtbNotes.Text = resources.GetString("rtbNotes.Text")
        '
        'ucWizBPort4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.rtbNotes)
        Me.Controls.Add(Me.lblFormat)
        Me.Controls.Add(Me.lblSelectFormat)
        Me.Controls.Add(Me.lblBaud)
        Me.Controls.Add(Me.lblSelectBaud)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.lblSelectPort)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Name = "ucWizBPort4"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSelectPort As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents lblSelectBaud As System.Windows.Forms.Label
    Friend WithEvents lblBaud As System.Windows.Forms.Label
    Friend WithEvents lblSelectFormat As System.Windows.Forms.Label
    Friend WithEvents lblFormat As System.Windows.Forms.Label
    Friend WithEvents rtbNotes As System.Windows.Forms.RichTextBox

End Class
