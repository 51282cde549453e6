<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverAdvanced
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblReceiver = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblGGAQuality = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblUndulation = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblFReset = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblEth = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblSoftwareModels = New System.Windows.Forms.Label()
        Me.lblDualAntenna = New System.Windows.Forms.Label()
        Me.lblBaseID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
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
        Me.Label3.Location = New System.Drawing.Point(284, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Advanced"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(4, 4)
        Me.Label4.TabIndex = 76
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
        Me.lblReceiver.TabIndex = 80
        Me.lblReceiver.Text = "Receiver Settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(265, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "/"
        '
        'lblGGAQuality
        '
        Me.lblGGAQuality.AutoSize = True
        Me.lblGGAQuality.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGGAQuality.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGGAQuality.ForeColor = System.Drawing.Color.Blue
        Me.lblGGAQuality.Location = New System.Drawing.Point(6, 65)
        Me.lblGGAQuality.Name = "lblGGAQuality"
        Me.lblGGAQuality.Size = New System.Drawing.Size(164, 20)
        Me.lblGGAQuality.TabIndex = 82
        Me.lblGGAQuality.Text = "GGA Quality Indicator"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(4, 4)
        Me.Label6.TabIndex = 83
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(4, 4)
        Me.Label5.TabIndex = 84
        '
        'lblUndulation
        '
        Me.lblUndulation.AutoSize = True
        Me.lblUndulation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUndulation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUndulation.ForeColor = System.Drawing.Color.Blue
        Me.lblUndulation.Location = New System.Drawing.Point(6, 95)
        Me.lblUndulation.Name = "lblUndulation"
        Me.lblUndulation.Size = New System.Drawing.Size(86, 20)
        Me.lblUndulation.TabIndex = 85
        Me.lblUndulation.Text = "Undulation"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(4, 4)
        Me.Label8.TabIndex = 86
        '
        'lblFReset
        '
        Me.lblFReset.AutoSize = True
        Me.lblFReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblFReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFReset.ForeColor = System.Drawing.Color.Blue
        Me.lblFReset.Location = New System.Drawing.Point(306, 185)
        Me.lblFReset.Name = "lblFReset"
        Me.lblFReset.Size = New System.Drawing.Size(191, 20)
        Me.lblFReset.TabIndex = 89
        Me.lblFReset.Text = "Reset to Factory Defaults"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(4, 4)
        Me.Label9.TabIndex = 88
        '
        'lblEth
        '
        Me.lblEth.AutoSize = True
        Me.lblEth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEth.ForeColor = System.Drawing.Color.Blue
        Me.lblEth.Location = New System.Drawing.Point(6, 35)
        Me.lblEth.Name = "lblEth"
        Me.lblEth.Size = New System.Drawing.Size(71, 20)
        Me.lblEth.TabIndex = 90
        Me.lblEth.Text = "Ethernet"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 194)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(4, 4)
        Me.Label10.TabIndex = 91
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(83, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 20)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "(OEM6+ only)"
        '
        'lblSoftwareModels
        '
        Me.lblSoftwareModels.AutoSize = True
        Me.lblSoftwareModels.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSoftwareModels.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftwareModels.ForeColor = System.Drawing.Color.Blue
        Me.lblSoftwareModels.Location = New System.Drawing.Point(6, 125)
        Me.lblSoftwareModels.Name = "lblSoftwareModels"
        Me.lblSoftwareModels.Size = New System.Drawing.Size(128, 20)
        Me.lblSoftwareModels.TabIndex = 95
        Me.lblSoftwareModels.Text = "Software Models"
        '
        'lblDualAntenna
        '
        Me.lblDualAntenna.AutoSize = True
        Me.lblDualAntenna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDualAntenna.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualAntenna.ForeColor = System.Drawing.Color.Blue
        Me.lblDualAntenna.Location = New System.Drawing.Point(6, 155)
        Me.lblDualAntenna.Name = "lblDualAntenna"
        Me.lblDualAntenna.Size = New System.Drawing.Size(107, 20)
        Me.lblDualAntenna.TabIndex = 96
        Me.lblDualAntenna.Text = "Dual Antenna"
        '
        'lblBaseID
        '
        Me.lblBaseID.AutoSize = True
        Me.lblBaseID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBaseID.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseID.ForeColor = System.Drawing.Color.Blue
        Me.lblBaseID.Location = New System.Drawing.Point(6, 185)
        Me.lblBaseID.Name = "lblBaseID"
        Me.lblBaseID.Size = New System.Drawing.Size(122, 20)
        Me.lblBaseID.TabIndex = 97
        Me.lblBaseID.Text = "Base Station ID"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(300, 194)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(4, 4)
        Me.Label12.TabIndex = 98
        '
        'ucReceiverAdvanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblBaseID)
        Me.Controls.Add(Me.lblDualAntenna)
        Me.Controls.Add(Me.lblSoftwareModels)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblEth)
        Me.Controls.Add(Me.lblFReset)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblUndulation)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblGGAQuality)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverAdvanced"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblGGAQuality As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblUndulation As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblFReset As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblEth As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSoftwareModels As System.Windows.Forms.Label
    Friend WithEvents lblDualAntenna As System.Windows.Forms.Label
    Friend WithEvents lblBaseID As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
