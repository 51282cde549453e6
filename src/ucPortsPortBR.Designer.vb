<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsPortBR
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
        Me.lblCurrentBaudRate = New System.Windows.Forms.Label()
        Me.lblCurrentMode = New System.Windows.Forms.Label()
        Me.lblPortsPort = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.boxBaudRate = New System.Windows.Forms.ComboBox()
        Me.boxParity = New System.Windows.Forms.ComboBox()
        Me.boxDataBits = New System.Windows.Forms.ComboBox()
        Me.boxStopBits = New System.Windows.Forms.ComboBox()
        Me.boxHandshake = New System.Windows.Forms.ComboBox()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.boxReceiverType = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.boxBreak = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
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
        'lblCurrentBaudRate
        '
        Me.lblCurrentBaudRate.AutoSize = True
        Me.lblCurrentBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBaudRate.Location = New System.Drawing.Point(48, 65)
        Me.lblCurrentBaudRate.Name = "lblCurrentBaudRate"
        Me.lblCurrentBaudRate.Size = New System.Drawing.Size(90, 20)
        Me.lblCurrentBaudRate.TabIndex = 85
        Me.lblCurrentBaudRate.Text = "Baud Rate:"
        '
        'lblCurrentMode
        '
        Me.lblCurrentMode.AutoSize = True
        Me.lblCurrentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentMode.Location = New System.Drawing.Point(86, 125)
        Me.lblCurrentMode.Name = "lblCurrentMode"
        Me.lblCurrentMode.Size = New System.Drawing.Size(52, 20)
        Me.lblCurrentMode.TabIndex = 86
        Me.lblCurrentMode.Text = "Parity:"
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
        Me.Label5.Size = New System.Drawing.Size(86, 20)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Baud Rate"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(59, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 20)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Data Bits:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(60, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 20)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "Stop Bits:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(43, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 20)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Handshake:"
        '
        'boxBaudRate
        '
        Me.boxBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxBaudRate.FormattingEnabled = True
        Me.boxBaudRate.Items.AddRange(New Object() {"300", "600", "900", "1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200", "230400"})
        Me.boxBaudRate.Location = New System.Drawing.Point(144, 62)
        Me.boxBaudRate.Name = "boxBaudRate"
        Me.boxBaudRate.Size = New System.Drawing.Size(190, 28)
        Me.boxBaudRate.TabIndex = 97
        '
        'boxParity
        '
        Me.boxParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxParity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxParity.FormattingEnabled = True
        Me.boxParity.Items.AddRange(New Object() {"No Parity (default)", "Even Parity", "Odd Parity"})
        Me.boxParity.Location = New System.Drawing.Point(144, 122)
        Me.boxParity.Name = "boxParity"
        Me.boxParity.Size = New System.Drawing.Size(190, 28)
        Me.boxParity.TabIndex = 99
        '
        'boxDataBits
        '
        Me.boxDataBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxDataBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxDataBits.FormattingEnabled = True
        Me.boxDataBits.Items.AddRange(New Object() {"7", "8 (default)"})
        Me.boxDataBits.Location = New System.Drawing.Point(144, 92)
        Me.boxDataBits.Name = "boxDataBits"
        Me.boxDataBits.Size = New System.Drawing.Size(190, 28)
        Me.boxDataBits.TabIndex = 98
        '
        'boxStopBits
        '
        Me.boxStopBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxStopBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxStopBits.FormattingEnabled = True
        Me.boxStopBits.Items.AddRange(New Object() {"1 (default)", "2"})
        Me.boxStopBits.Location = New System.Drawing.Point(144, 152)
        Me.boxStopBits.Name = "boxStopBits"
        Me.boxStopBits.Size = New System.Drawing.Size(190, 28)
        Me.boxStopBits.TabIndex = 100
        '
        'boxHandshake
        '
        Me.boxHandshake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxHandshake.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxHandshake.FormattingEnabled = True
        Me.boxHandshake.Items.AddRange(New Object() {"None (default)", "XON/XOFF software", "CTS/RTS hardware"})
        Me.boxHandshake.Location = New System.Drawing.Point(144, 182)
        Me.boxHandshake.Name = "boxHandshake"
        Me.boxHandshake.Size = New System.Drawing.Size(190, 28)
        Me.boxHandshake.TabIndex = 101
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.White
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(340, 62)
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
        Me.lblSent.Location = New System.Drawing.Point(462, 66)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 104
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'boxReceiverType
        '
        Me.boxReceiverType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxReceiverType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxReceiverType.FormattingEnabled = True
        Me.boxReceiverType.Items.AddRange(New Object() {"OEM6 and newer", "OEMV and older"})
        Me.boxReceiverType.Location = New System.Drawing.Point(144, 32)
        Me.boxReceiverType.Name = "boxReceiverType"
        Me.boxReceiverType.Size = New System.Drawing.Size(190, 28)
        Me.boxReceiverType.TabIndex = 96
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 20)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Receiver Type:"
        '
        'boxBreak
        '
        Me.boxBreak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxBreak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxBreak.FormattingEnabled = True
        Me.boxBreak.Items.AddRange(New Object() {"On (default)", "Off"})
        Me.boxBreak.Location = New System.Drawing.Point(144, 212)
        Me.boxBreak.Name = "boxBreak"
        Me.boxBreak.Size = New System.Drawing.Size(190, 28)
        Me.boxBreak.TabIndex = 102
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 20)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "Break Detection:"
        '
        'ucPortsPortBR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.boxBreak)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.boxReceiverType)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.boxHandshake)
        Me.Controls.Add(Me.boxStopBits)
        Me.Controls.Add(Me.boxDataBits)
        Me.Controls.Add(Me.boxParity)
        Me.Controls.Add(Me.boxBaudRate)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblPortsPort)
        Me.Controls.Add(Me.lblCurrentMode)
        Me.Controls.Add(Me.lblCurrentBaudRate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPortsPortBR"
        Me.Size = New System.Drawing.Size(650, 240)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblPorts As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentBaudRate As System.Windows.Forms.Label
    Friend WithEvents lblCurrentMode As System.Windows.Forms.Label
    Friend WithEvents lblPortsPort As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents boxBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents boxParity As System.Windows.Forms.ComboBox
    Friend WithEvents boxDataBits As System.Windows.Forms.ComboBox
    Friend WithEvents boxStopBits As System.Windows.Forms.ComboBox
    Friend WithEvents boxHandshake As System.Windows.Forms.ComboBox
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents boxReceiverType As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents boxBreak As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
