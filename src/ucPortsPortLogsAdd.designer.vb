<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsPortLogsAdd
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
        Me.lblPorts = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblPortsPort = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPortsPortLogs = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblTrigger = New System.Windows.Forms.Label()
        Me.boxCategory = New System.Windows.Forms.ComboBox()
        Me.boxType = New System.Windows.Forms.ComboBox()
        Me.boxTrigger = New System.Windows.Forms.ComboBox()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.boxInterval = New System.Windows.Forms.ComboBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblSent = New System.Windows.Forms.Label()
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
        'lblPorts
        '
        Me.lblPorts.AutoSize = True
        Me.lblPorts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPorts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorts.ForeColor = System.Drawing.Color.Blue
        Me.lblPorts.Location = New System.Drawing.Point(125, 0)
        Me.lblPorts.Name = "lblPorts"
        Me.lblPorts.Size = New System.Drawing.Size(46, 20)
        Me.lblPorts.TabIndex = 68
        Me.lblPorts.Text = "Ports"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(106, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 20)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "/"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(177, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "/"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(10, 35)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(146, 20)
        Me.lblCategory.TabIndex = 85
        Me.lblCategory.Text = "Message Category:"
        '
        'lblPortsPort
        '
        Me.lblPortsPort.AutoSize = True
        Me.lblPortsPort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPortsPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortsPort.ForeColor = System.Drawing.Color.Blue
        Me.lblPortsPort.Location = New System.Drawing.Point(196, 0)
        Me.lblPortsPort.Name = "lblPortsPort"
        Me.lblPortsPort.Size = New System.Drawing.Size(52, 20)
        Me.lblPortsPort.TabIndex = 87
        Me.lblPortsPort.Text = "COMx"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(254, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 20)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "/"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(482, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 20)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Add Message"
        '
        'lblPortsPortLogs
        '
        Me.lblPortsPortLogs.AutoSize = True
        Me.lblPortsPortLogs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPortsPortLogs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortsPortLogs.ForeColor = System.Drawing.Color.Blue
        Me.lblPortsPortLogs.Location = New System.Drawing.Point(273, 0)
        Me.lblPortsPortLogs.Name = "lblPortsPortLogs"
        Me.lblPortsPortLogs.Size = New System.Drawing.Size(184, 20)
        Me.lblPortsPortLogs.TabIndex = 108
        Me.lblPortsPortLogs.Text = "Output Messages (Logs)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(463, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "/"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(44, 65)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(112, 20)
        Me.lblType.TabIndex = 110
        Me.lblType.Text = "Message Type"
        '
        'lblTrigger
        '
        Me.lblTrigger.AutoSize = True
        Me.lblTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrigger.Location = New System.Drawing.Point(94, 95)
        Me.lblTrigger.Name = "lblTrigger"
        Me.lblTrigger.Size = New System.Drawing.Size(62, 20)
        Me.lblTrigger.TabIndex = 111
        Me.lblTrigger.Text = "Trigger:"
        '
        'boxCategory
        '
        Me.boxCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxCategory.FormattingEnabled = True
        Me.boxCategory.Items.AddRange(New Object() {"NMEA", "RTCM v3", "RTCM", "CMR/CMR+", "Other"})
        Me.boxCategory.Location = New System.Drawing.Point(162, 32)
        Me.boxCategory.Name = "boxCategory"
        Me.boxCategory.Size = New System.Drawing.Size(190, 28)
        Me.boxCategory.TabIndex = 112
        '
        'boxType
        '
        Me.boxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxType.FormattingEnabled = True
        Me.boxType.Location = New System.Drawing.Point(162, 62)
        Me.boxType.Name = "boxType"
        Me.boxType.Size = New System.Drawing.Size(190, 28)
        Me.boxType.TabIndex = 113
        '
        'boxTrigger
        '
        Me.boxTrigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxTrigger.FormattingEnabled = True
        Me.boxTrigger.Items.AddRange(New Object() {"On Time", "Once", "On New", "On Changed"})
        Me.boxTrigger.Location = New System.Drawing.Point(162, 92)
        Me.boxTrigger.Name = "boxTrigger"
        Me.boxTrigger.Size = New System.Drawing.Size(190, 28)
        Me.boxTrigger.TabIndex = 114
        '
        'lblInterval
        '
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterval.Location = New System.Drawing.Point(91, 125)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(65, 20)
        Me.lblInterval.TabIndex = 115
        Me.lblInterval.Text = "Interval:"
        '
        'boxInterval
        '
        Me.boxInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxInterval.FormattingEnabled = True
        Me.boxInterval.Items.AddRange(New Object() {"100 Hz (If available)", "50 Hz (If available)", "20 Hz", "10 Hz", "5 Hz", "4 Hz", "2Hz", "1 Hz", "2 Seconds", "5 Seconds", "10 Seconds", "30 Seconds", "1 Minute", "2 Minutes"})
        Me.boxInterval.Location = New System.Drawing.Point(162, 122)
        Me.boxInterval.Name = "boxInterval"
        Me.boxInterval.Size = New System.Drawing.Size(190, 28)
        Me.boxInterval.TabIndex = 116
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.White
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(360, 122)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(116, 29)
        Me.btnAdd.TabIndex = 117
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(356, 154)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 118
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'ucPortsPortLogsAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.boxInterval)
        Me.Controls.Add(Me.lblInterval)
        Me.Controls.Add(Me.boxTrigger)
        Me.Controls.Add(Me.boxType)
        Me.Controls.Add(Me.boxCategory)
        Me.Controls.Add(Me.lblTrigger)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblPortsPortLogs)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblPortsPort)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPortsPortLogsAdd"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblPorts As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblPortsPort As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPortsPortLogs As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblTrigger As System.Windows.Forms.Label
    Friend WithEvents boxCategory As System.Windows.Forms.ComboBox
    Friend WithEvents boxType As System.Windows.Forms.ComboBox
    Friend WithEvents boxTrigger As System.Windows.Forms.ComboBox
    Friend WithEvents lblInterval As System.Windows.Forms.Label
    Friend WithEvents boxInterval As System.Windows.Forms.ComboBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblSent As System.Windows.Forms.Label

End Class
