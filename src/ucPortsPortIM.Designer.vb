<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsPortIM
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
        Me.lblCurrentRxMode = New System.Windows.Forms.Label()
        Me.lblPortsPort = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCurrentTxMode = New System.Windows.Forms.Label()
        Me.boxRX = New System.Windows.Forms.ComboBox()
        Me.boxTX = New System.Windows.Forms.ComboBox()
        Me.btnSet = New System.Windows.Forms.Button()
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
        'lblCurrentRxMode
        '
        Me.lblCurrentRxMode.AutoSize = True
        Me.lblCurrentRxMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentRxMode.Location = New System.Drawing.Point(22, 35)
        Me.lblCurrentRxMode.Name = "lblCurrentRxMode"
        Me.lblCurrentRxMode.Size = New System.Drawing.Size(160, 20)
        Me.lblCurrentRxMode.TabIndex = 85
        Me.lblCurrentRxMode.Text = "Receiver Input Mode:"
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
        Me.Label5.Location = New System.Drawing.Point(273, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 20)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Interface Modes"
        '
        'lblCurrentTxMode
        '
        Me.lblCurrentTxMode.AutoSize = True
        Me.lblCurrentTxMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTxMode.Location = New System.Drawing.Point(10, 65)
        Me.lblCurrentTxMode.Name = "lblCurrentTxMode"
        Me.lblCurrentTxMode.Size = New System.Drawing.Size(172, 20)
        Me.lblCurrentTxMode.TabIndex = 90
        Me.lblCurrentTxMode.Text = "Receiver Output Mode:"
        '
        'boxRX
        '
        Me.boxRX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxRX.FormattingEnabled = True
        Me.boxRX.Items.AddRange(New Object() {"None (Port is disabled)", "WELTEREX (Default, accepts commands)", "RTCMV3 (Accepts RTCM v3 corrections)", "RTCM (Accepts RTCM v2.x corrections)", "CMR (Accepts CMR/CMR+ corrections)", "RTCA (Accepts RTCA corrections)", "IMU (Communication with WelteRex SPAN IMUs)"})
        Me.boxRX.Location = New System.Drawing.Point(181, 32)
        Me.boxRX.Name = "boxRX"
        Me.boxRX.Size = New System.Drawing.Size(392, 28)
        Me.boxRX.TabIndex = 97
        '
        'boxTX
        '
        Me.boxTX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxTX.FormattingEnabled = True
        Me.boxTX.Items.AddRange(New Object() {"None (Port is disabled)", "WELTEREX (Default, generates logs)", "RTCMV3 (Generates RTCM v3 corrections)", "RTCM (Generates RTCM v2.x corrections)", "CMR (Generates CMR/CMR+ corrections)", "RTCA (Generates RTCA corrections)", "IMU (Communication with WelteRex SPAN IMUs)"})
        Me.boxTX.Location = New System.Drawing.Point(181, 62)
        Me.boxTX.Name = "boxTX"
        Me.boxTX.Size = New System.Drawing.Size(392, 28)
        Me.boxTX.TabIndex = 98
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.White
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(377, 96)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(116, 29)
        Me.btnSet.TabIndex = 103
        Me.btnSet.Text = "Set"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(373, 128)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 104
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'ucPortsPortIM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.boxTX)
        Me.Controls.Add(Me.boxRX)
        Me.Controls.Add(Me.lblCurrentTxMode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblPortsPort)
        Me.Controls.Add(Me.lblCurrentRxMode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPortsPortIM"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblPorts As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentRxMode As System.Windows.Forms.Label
    Friend WithEvents lblPortsPort As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTxMode As System.Windows.Forms.Label
    Friend WithEvents boxRX As System.Windows.Forms.ComboBox
    Friend WithEvents boxTX As System.Windows.Forms.ComboBox
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents lblSent As System.Windows.Forms.Label

End Class
