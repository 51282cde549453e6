<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverAdvancedDualAnt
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
        Me.lblHome = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblReceiver = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.boxEnabled = New System.Windows.Forms.ComboBox()
        Me.boxObsRate = New System.Windows.Forms.ComboBox()
        Me.lblDualAnt = New System.Windows.Forms.Label()
        Me.lblObsRate = New System.Windows.Forms.Label()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.lblReceiverAdvanced = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.boxPosRate = New System.Windows.Forms.ComboBox()
        Me.lblPosRate = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblHome
        '
        Me.lblHome.AutoSize = True
        Me.lblHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHome.ForeColor = System.Drawing.Color.Blue
        Me.lblHome.Location = New System.Drawing.Point(-4, 0)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.Size = New System.Drawing.Size(104, 20)
        Me.lblHome.TabIndex = 0
        Me.lblHome.Text = "Configuration"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(106, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 20)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "/"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(389, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Dual Antenna"
        '
        'lblReceiver
        '
        Me.lblReceiver.AutoSize = True
        Me.lblReceiver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiver.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiver.Location = New System.Drawing.Point(125, 0)
        Me.lblReceiver.Name = "lblReceiver"
        Me.lblReceiver.Size = New System.Drawing.Size(134, 20)
        Me.lblReceiver.TabIndex = 78
        Me.lblReceiver.Text = "Receiver Settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(265, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "/"
        '
        'boxEnabled
        '
        Me.boxEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEnabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxEnabled.FormattingEnabled = True
        Me.boxEnabled.Items.AddRange(New Object() {"Enabled (default)", "Disabled"})
        Me.boxEnabled.Location = New System.Drawing.Point(149, 91)
        Me.boxEnabled.Name = "boxEnabled"
        Me.boxEnabled.Size = New System.Drawing.Size(180, 28)
        Me.boxEnabled.TabIndex = 81
        '
        'boxObsRate
        '
        Me.boxObsRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxObsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxObsRate.FormattingEnabled = True
        Me.boxObsRate.Items.AddRange(New Object() {"1 Hz (default)", "2 Hz", "4 Hz", "5 Hz", "10 Hz", "20 Hz"})
        Me.boxObsRate.Location = New System.Drawing.Point(149, 121)
        Me.boxObsRate.Name = "boxObsRate"
        Me.boxObsRate.Size = New System.Drawing.Size(180, 28)
        Me.boxObsRate.TabIndex = 83
        '
        'lblDualAnt
        '
        Me.lblDualAnt.AutoSize = True
        Me.lblDualAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualAnt.Location = New System.Drawing.Point(32, 94)
        Me.lblDualAnt.Name = "lblDualAnt"
        Me.lblDualAnt.Size = New System.Drawing.Size(111, 20)
        Me.lblDualAnt.TabIndex = 86
        Me.lblDualAnt.Text = "Dual Antenna:"
        '
        'lblObsRate
        '
        Me.lblObsRate.AutoSize = True
        Me.lblObsRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObsRate.Location = New System.Drawing.Point(6, 124)
        Me.lblObsRate.Name = "lblObsRate"
        Me.lblObsRate.Size = New System.Drawing.Size(137, 20)
        Me.lblObsRate.TabIndex = 87
        Me.lblObsRate.Text = "Observation Rate:"
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(457, 94)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 106
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.White
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(335, 90)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(116, 29)
        Me.btnSet.TabIndex = 105
        Me.btnSet.Text = "Set"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'lblReceiverAdvanced
        '
        Me.lblReceiverAdvanced.AutoSize = True
        Me.lblReceiverAdvanced.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiverAdvanced.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiverAdvanced.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiverAdvanced.Location = New System.Drawing.Point(284, 0)
        Me.lblReceiverAdvanced.Name = "lblReceiverAdvanced"
        Me.lblReceiverAdvanced.Size = New System.Drawing.Size(80, 20)
        Me.lblReceiverAdvanced.TabIndex = 107
        Me.lblReceiverAdvanced.Text = "Advanced"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(370, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "/"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(439, 20)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "This allows you to set the speed of the dual-antenna solution."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(316, 20)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "This is only for receivers with dual antennas."
        '
        'boxPosRate
        '
        Me.boxPosRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPosRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPosRate.FormattingEnabled = True
        Me.boxPosRate.Items.AddRange(New Object() {"1 Hz (default)", "2 Hz", "4 Hz", "5 Hz", "10 Hz", "20 Hz"})
        Me.boxPosRate.Location = New System.Drawing.Point(149, 151)
        Me.boxPosRate.Name = "boxPosRate"
        Me.boxPosRate.Size = New System.Drawing.Size(180, 28)
        Me.boxPosRate.TabIndex = 111
        '
        'lblPosRate
        '
        Me.lblPosRate.AutoSize = True
        Me.lblPosRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosRate.Location = New System.Drawing.Point(35, 154)
        Me.lblPosRate.Name = "lblPosRate"
        Me.lblPosRate.Size = New System.Drawing.Size(108, 20)
        Me.lblPosRate.TabIndex = 112
        Me.lblPosRate.Text = "Position Rate:"
        '
        'ucReceiverAdvancedDualAnt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblPosRate)
        Me.Controls.Add(Me.boxPosRate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblReceiverAdvanced)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.lblObsRate)
        Me.Controls.Add(Me.lblDualAnt)
        Me.Controls.Add(Me.boxObsRate)
        Me.Controls.Add(Me.boxEnabled)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverAdvancedDualAnt"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents boxObsRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblDualAnt As System.Windows.Forms.Label
    Friend WithEvents lblObsRate As System.Windows.Forms.Label
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents lblReceiverAdvanced As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents boxPosRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblPosRate As System.Windows.Forms.Label

End Class
