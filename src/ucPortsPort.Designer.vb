<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsPort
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
        Me.lblHome = New System.Windows.Forms.Label
        Me.lblPorts = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblBullet1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPortsPort = New System.Windows.Forms.Label
        Me.lblBaudRate = New System.Windows.Forms.Label
        Me.lblInterfaceMode = New System.Windows.Forms.Label
        Me.lblLogs = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblCurrentBaudRate = New System.Windows.Forms.Label
        Me.lblCurrentMode = New System.Windows.Forms.Label
        Me.lblAutoConf = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnRefreshStats = New System.Windows.Forms.Button
        Me.lblStatTXBytes = New System.Windows.Forms.Label
        Me.lblStatRXBytes = New System.Windows.Forms.Label
        Me.lblStatAccRXBytes = New System.Windows.Forms.Label
        Me.lblStatDroppedBytes = New System.Windows.Forms.Label
        Me.lblStatInterrupts = New System.Windows.Forms.Label
        Me.lblStatBreaks = New System.Windows.Forms.Label
        Me.lblStatParityErrors = New System.Windows.Forms.Label
        Me.lblStatFrameErrors = New System.Windows.Forms.Label
        Me.lblStatOverruns = New System.Windows.Forms.Label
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
        'lblBullet1
        '
        Me.lblBullet1.BackColor = System.Drawing.Color.Black
        Me.lblBullet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBullet1.Location = New System.Drawing.Point(0, 44)
        Me.lblBullet1.Name = "lblBullet1"
        Me.lblBullet1.Size = New System.Drawing.Size(4, 4)
        Me.lblBullet1.TabIndex = 77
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
        'lblPortsPort
        '
        Me.lblPortsPort.AutoSize = True
        Me.lblPortsPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortsPort.Location = New System.Drawing.Point(196, 0)
        Me.lblPortsPort.Name = "lblPortsPort"
        Me.lblPortsPort.Size = New System.Drawing.Size(52, 20)
        Me.lblPortsPort.TabIndex = 79
        Me.lblPortsPort.Text = "COMx"
        '
        'lblBaudRate
        '
        Me.lblBaudRate.AutoSize = True
        Me.lblBaudRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaudRate.ForeColor = System.Drawing.Color.Blue
        Me.lblBaudRate.Location = New System.Drawing.Point(6, 35)
        Me.lblBaudRate.Name = "lblBaudRate"
        Me.lblBaudRate.Size = New System.Drawing.Size(86, 20)
        Me.lblBaudRate.TabIndex = 80
        Me.lblBaudRate.Text = "Baud Rate"
        '
        'lblInterfaceMode
        '
        Me.lblInterfaceMode.AutoSize = True
        Me.lblInterfaceMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInterfaceMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInterfaceMode.ForeColor = System.Drawing.Color.Blue
        Me.lblInterfaceMode.Location = New System.Drawing.Point(6, 65)
        Me.lblInterfaceMode.Name = "lblInterfaceMode"
        Me.lblInterfaceMode.Size = New System.Drawing.Size(125, 20)
        Me.lblInterfaceMode.TabIndex = 81
        Me.lblInterfaceMode.Text = "Interface Modes"
        '
        'lblLogs
        '
        Me.lblLogs.AutoSize = True
        Me.lblLogs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLogs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogs.ForeColor = System.Drawing.Color.Blue
        Me.lblLogs.Location = New System.Drawing.Point(6, 95)
        Me.lblLogs.Name = "lblLogs"
        Me.lblLogs.Size = New System.Drawing.Size(184, 20)
        Me.lblLogs.TabIndex = 82
        Me.lblLogs.Text = "Output Messages (Logs)"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(4, 4)
        Me.Label7.TabIndex = 83
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(4, 4)
        Me.Label8.TabIndex = 84
        '
        'lblCurrentBaudRate
        '
        Me.lblCurrentBaudRate.AutoSize = True
        Me.lblCurrentBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBaudRate.Location = New System.Drawing.Point(98, 35)
        Me.lblCurrentBaudRate.Name = "lblCurrentBaudRate"
        Me.lblCurrentBaudRate.Size = New System.Drawing.Size(93, 20)
        Me.lblCurrentBaudRate.TabIndex = 85
        Me.lblCurrentBaudRate.Text = "(speed, etc)"
        '
        'lblCurrentMode
        '
        Me.lblCurrentMode.AutoSize = True
        Me.lblCurrentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentMode.Location = New System.Drawing.Point(137, 65)
        Me.lblCurrentMode.Name = "lblCurrentMode"
        Me.lblCurrentMode.Size = New System.Drawing.Size(62, 20)
        Me.lblCurrentMode.TabIndex = 86
        Me.lblCurrentMode.Text = "(in, out)"
        '
        'lblAutoConf
        '
        Me.lblAutoConf.AutoSize = True
        Me.lblAutoConf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAutoConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAutoConf.ForeColor = System.Drawing.Color.Blue
        Me.lblAutoConf.Location = New System.Drawing.Point(6, 155)
        Me.lblAutoConf.Name = "lblAutoConf"
        Me.lblAutoConf.Size = New System.Drawing.Size(112, 20)
        Me.lblAutoConf.TabIndex = 87
        Me.lblAutoConf.Text = "AutoConfigure"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(4, 4)
        Me.Label5.TabIndex = 88
        '
        'btnRefreshStats
        '
        Me.btnRefreshStats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshStats.BackColor = System.Drawing.Color.White
        Me.btnRefreshStats.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshStats.Location = New System.Drawing.Point(527, 0)
        Me.btnRefreshStats.Name = "btnRefreshStats"
        Me.btnRefreshStats.Size = New System.Drawing.Size(120, 29)
        Me.btnRefreshStats.TabIndex = 89
        Me.btnRefreshStats.Text = "Refresh Stats"
        Me.btnRefreshStats.UseVisualStyleBackColor = False
        '
        'lblStatTXBytes
        '
        Me.lblStatTXBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatTXBytes.AutoSize = True
        Me.lblStatTXBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatTXBytes.Location = New System.Drawing.Point(421, 43)
        Me.lblStatTXBytes.Name = "lblStatTXBytes"
        Me.lblStatTXBytes.Size = New System.Drawing.Size(112, 20)
        Me.lblStatTXBytes.TabIndex = 90
        Me.lblStatTXBytes.Text = "Total TX Bytes"
        '
        'lblStatRXBytes
        '
        Me.lblStatRXBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatRXBytes.AutoSize = True
        Me.lblStatRXBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatRXBytes.Location = New System.Drawing.Point(418, 63)
        Me.lblStatRXBytes.Name = "lblStatRXBytes"
        Me.lblStatRXBytes.Size = New System.Drawing.Size(115, 20)
        Me.lblStatRXBytes.TabIndex = 91
        Me.lblStatRXBytes.Text = "Total RX Bytes"
        '
        'lblStatAccRXBytes
        '
        Me.lblStatAccRXBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatAccRXBytes.AutoSize = True
        Me.lblStatAccRXBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatAccRXBytes.Location = New System.Drawing.Point(385, 83)
        Me.lblStatAccRXBytes.Name = "lblStatAccRXBytes"
        Me.lblStatAccRXBytes.Size = New System.Drawing.Size(148, 20)
        Me.lblStatAccRXBytes.TabIndex = 92
        Me.lblStatAccRXBytes.Text = "Accepted RX Bytes"
        '
        'lblStatDroppedBytes
        '
        Me.lblStatDroppedBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatDroppedBytes.AutoSize = True
        Me.lblStatDroppedBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatDroppedBytes.Location = New System.Drawing.Point(418, 103)
        Me.lblStatDroppedBytes.Name = "lblStatDroppedBytes"
        Me.lblStatDroppedBytes.Size = New System.Drawing.Size(115, 20)
        Me.lblStatDroppedBytes.TabIndex = 93
        Me.lblStatDroppedBytes.Text = "Dropped Bytes"
        '
        'lblStatInterrupts
        '
        Me.lblStatInterrupts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatInterrupts.AutoSize = True
        Me.lblStatInterrupts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatInterrupts.Location = New System.Drawing.Point(455, 123)
        Me.lblStatInterrupts.Name = "lblStatInterrupts"
        Me.lblStatInterrupts.Size = New System.Drawing.Size(78, 20)
        Me.lblStatInterrupts.TabIndex = 94
        Me.lblStatInterrupts.Text = "Interrupts"
        '
        'lblStatBreaks
        '
        Me.lblStatBreaks.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatBreaks.AutoSize = True
        Me.lblStatBreaks.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatBreaks.Location = New System.Drawing.Point(474, 143)
        Me.lblStatBreaks.Name = "lblStatBreaks"
        Me.lblStatBreaks.Size = New System.Drawing.Size(59, 20)
        Me.lblStatBreaks.TabIndex = 95
        Me.lblStatBreaks.Text = "Breaks"
        '
        'lblStatParityErrors
        '
        Me.lblStatParityErrors.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatParityErrors.AutoSize = True
        Me.lblStatParityErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatParityErrors.Location = New System.Drawing.Point(438, 163)
        Me.lblStatParityErrors.Name = "lblStatParityErrors"
        Me.lblStatParityErrors.Size = New System.Drawing.Size(95, 20)
        Me.lblStatParityErrors.TabIndex = 96
        Me.lblStatParityErrors.Text = "Parity Errors"
        '
        'lblStatFrameErrors
        '
        Me.lblStatFrameErrors.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatFrameErrors.AutoSize = True
        Me.lblStatFrameErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatFrameErrors.Location = New System.Drawing.Point(431, 183)
        Me.lblStatFrameErrors.Name = "lblStatFrameErrors"
        Me.lblStatFrameErrors.Size = New System.Drawing.Size(102, 20)
        Me.lblStatFrameErrors.TabIndex = 97
        Me.lblStatFrameErrors.Text = "Frame Errors"
        '
        'lblStatOverruns
        '
        Me.lblStatOverruns.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatOverruns.AutoSize = True
        Me.lblStatOverruns.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatOverruns.Location = New System.Drawing.Point(387, 203)
        Me.lblStatOverruns.Name = "lblStatOverruns"
        Me.lblStatOverruns.Size = New System.Drawing.Size(146, 20)
        Me.lblStatOverruns.TabIndex = 98
        Me.lblStatOverruns.Text = "Hardware Overruns"
        '
        'ucPortsPort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblStatOverruns)
        Me.Controls.Add(Me.lblStatFrameErrors)
        Me.Controls.Add(Me.lblStatParityErrors)
        Me.Controls.Add(Me.lblStatBreaks)
        Me.Controls.Add(Me.lblStatInterrupts)
        Me.Controls.Add(Me.lblStatDroppedBytes)
        Me.Controls.Add(Me.lblStatAccRXBytes)
        Me.Controls.Add(Me.lblStatRXBytes)
        Me.Controls.Add(Me.lblStatTXBytes)
        Me.Controls.Add(Me.btnRefreshStats)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblAutoConf)
        Me.Controls.Add(Me.lblCurrentMode)
        Me.Controls.Add(Me.lblCurrentBaudRate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblLogs)
        Me.Controls.Add(Me.lblInterfaceMode)
        Me.Controls.Add(Me.lblBaudRate)
        Me.Controls.Add(Me.lblPortsPort)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblBullet1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPortsPort"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblPorts As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblBullet1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPortsPort As System.Windows.Forms.Label
    Friend WithEvents lblBaudRate As System.Windows.Forms.Label
    Friend WithEvents lblInterfaceMode As System.Windows.Forms.Label
    Friend WithEvents lblLogs As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentBaudRate As System.Windows.Forms.Label
    Friend WithEvents lblCurrentMode As System.Windows.Forms.Label
    Friend WithEvents lblAutoConf As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnRefreshStats As System.Windows.Forms.Button
    Friend WithEvents lblStatTXBytes As System.Windows.Forms.Label
    Friend WithEvents lblStatRXBytes As System.Windows.Forms.Label
    Friend WithEvents lblStatAccRXBytes As System.Windows.Forms.Label
    Friend WithEvents lblStatDroppedBytes As System.Windows.Forms.Label
    Friend WithEvents lblStatInterrupts As System.Windows.Forms.Label
    Friend WithEvents lblStatBreaks As System.Windows.Forms.Label
    Friend WithEvents lblStatParityErrors As System.Windows.Forms.Label
    Friend WithEvents lblStatFrameErrors As System.Windows.Forms.Label
    Friend WithEvents lblStatOverruns As System.Windows.Forms.Label

End Class
