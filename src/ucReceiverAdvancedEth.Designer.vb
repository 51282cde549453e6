<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverAdvancedEth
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
        Me.lblReceiverAdvanced = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSetInt = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblMAC = New System.Windows.Forms.Label()
        Me.lblSetIP = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.lblSM = New System.Windows.Forms.Label()
        Me.lblGW = New System.Windows.Forms.Label()
        Me.lblDNS = New System.Windows.Forms.Label()
        Me.lblSetDNS = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblSetVCP = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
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
        Me.Label3.Size = New System.Drawing.Size(71, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Ethernet"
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
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(4, 4)
        Me.Label5.TabIndex = 110
        '
        'lblSetInt
        '
        Me.lblSetInt.AutoSize = True
        Me.lblSetInt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSetInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetInt.ForeColor = System.Drawing.Color.Blue
        Me.lblSetInt.Location = New System.Drawing.Point(6, 35)
        Me.lblSetInt.Name = "lblSetInt"
        Me.lblSetInt.Size = New System.Drawing.Size(73, 20)
        Me.lblSetInt.TabIndex = 111
        Me.lblSetInt.Text = "Interface"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(308, 65)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(60, 20)
        Me.lblStatus.TabIndex = 114
        Me.lblStatus.Text = "Status:"
        '
        'lblMAC
        '
        Me.lblMAC.AutoSize = True
        Me.lblMAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMAC.Location = New System.Drawing.Point(308, 35)
        Me.lblMAC.Name = "lblMAC"
        Me.lblMAC.Size = New System.Drawing.Size(48, 20)
        Me.lblMAC.TabIndex = 113
        Me.lblMAC.Text = "MAC:"
        '
        'lblSetIP
        '
        Me.lblSetIP.AutoSize = True
        Me.lblSetIP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSetIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetIP.ForeColor = System.Drawing.Color.Blue
        Me.lblSetIP.Location = New System.Drawing.Point(6, 65)
        Me.lblSetIP.Name = "lblSetIP"
        Me.lblSetIP.Size = New System.Drawing.Size(87, 20)
        Me.lblSetIP.TabIndex = 115
        Me.lblSetIP.Text = "IP Address"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(4, 4)
        Me.Label4.TabIndex = 116
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.Location = New System.Drawing.Point(308, 95)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(91, 20)
        Me.lblIP.TabIndex = 117
        Me.lblIP.Text = "IP Address:"
        '
        'lblSM
        '
        Me.lblSM.AutoSize = True
        Me.lblSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSM.Location = New System.Drawing.Point(308, 125)
        Me.lblSM.Name = "lblSM"
        Me.lblSM.Size = New System.Drawing.Size(107, 20)
        Me.lblSM.TabIndex = 118
        Me.lblSM.Text = "Subnet Mask:"
        '
        'lblGW
        '
        Me.lblGW.AutoSize = True
        Me.lblGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGW.Location = New System.Drawing.Point(308, 155)
        Me.lblGW.Name = "lblGW"
        Me.lblGW.Size = New System.Drawing.Size(132, 20)
        Me.lblGW.TabIndex = 119
        Me.lblGW.Text = "Default Gateway:"
        '
        'lblDNS
        '
        Me.lblDNS.AutoSize = True
        Me.lblDNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDNS.Location = New System.Drawing.Point(308, 185)
        Me.lblDNS.Name = "lblDNS"
        Me.lblDNS.Size = New System.Drawing.Size(47, 20)
        Me.lblDNS.TabIndex = 120
        Me.lblDNS.Text = "DNS:"
        '
        'lblSetDNS
        '
        Me.lblSetDNS.AutoSize = True
        Me.lblSetDNS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSetDNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetDNS.ForeColor = System.Drawing.Color.Blue
        Me.lblSetDNS.Location = New System.Drawing.Point(6, 95)
        Me.lblSetDNS.Name = "lblSetDNS"
        Me.lblSetDNS.Size = New System.Drawing.Size(43, 20)
        Me.lblSetDNS.TabIndex = 121
        Me.lblSetDNS.Text = "DNS"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(4, 4)
        Me.Label8.TabIndex = 122
        '
        'lblSetVCP
        '
        Me.lblSetVCP.AutoSize = True
        Me.lblSetVCP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSetVCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetVCP.ForeColor = System.Drawing.Color.Blue
        Me.lblSetVCP.Location = New System.Drawing.Point(6, 125)
        Me.lblSetVCP.Name = "lblSetVCP"
        Me.lblSetVCP.Size = New System.Drawing.Size(135, 20)
        Me.lblSetVCP.TabIndex = 123
        Me.lblSetVCP.Text = "Virtual COM Ports"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(4, 4)
        Me.Label9.TabIndex = 124
        '
        'ucReceiverAdvancedEth
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblSetVCP)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblSetDNS)
        Me.Controls.Add(Me.lblDNS)
        Me.Controls.Add(Me.lblGW)
        Me.Controls.Add(Me.lblSM)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblSetIP)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblMAC)
        Me.Controls.Add(Me.lblSetInt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblReceiverAdvanced)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverAdvancedEth"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblReceiverAdvanced As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblSetInt As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblMAC As System.Windows.Forms.Label
    Friend WithEvents lblSetIP As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents lblSM As System.Windows.Forms.Label
    Friend WithEvents lblGW As System.Windows.Forms.Label
    Friend WithEvents lblDNS As System.Windows.Forms.Label
    Friend WithEvents lblSetDNS As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblSetVCP As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
