<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverAdvancedEthIP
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
        Me.boxMode = New System.Windows.Forms.ComboBox()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.lblReceiverAdvanced = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblReceiverAdvancedEth = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.lblSM = New System.Windows.Forms.Label()
        Me.lblGW = New System.Windows.Forms.Label()
        Me.tbIP = New System.Windows.Forms.TextBox()
        Me.tbSM = New System.Windows.Forms.TextBox()
        Me.tbGW = New System.Windows.Forms.TextBox()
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
        Me.Label3.Location = New System.Drawing.Point(485, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "IP Address"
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
        'boxMode
        '
        Me.boxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxMode.FormattingEnabled = True
        Me.boxMode.Items.AddRange(New Object() {"DHCP (default)", "Static IP"})
        Me.boxMode.Location = New System.Drawing.Point(138, 62)
        Me.boxMode.Name = "boxMode"
        Me.boxMode.Size = New System.Drawing.Size(188, 28)
        Me.boxMode.TabIndex = 83
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(454, 155)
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
        Me.btnSet.Location = New System.Drawing.Point(332, 151)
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
        Me.Label4.Location = New System.Drawing.Point(26, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 20)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Ethernet Port:"
        '
        'lblReceiverAdvancedEth
        '
        Me.lblReceiverAdvancedEth.AutoSize = True
        Me.lblReceiverAdvancedEth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiverAdvancedEth.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiverAdvancedEth.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiverAdvancedEth.Location = New System.Drawing.Point(389, 0)
        Me.lblReceiverAdvancedEth.Name = "lblReceiverAdvancedEth"
        Me.lblReceiverAdvancedEth.Size = New System.Drawing.Size(71, 20)
        Me.lblReceiverAdvancedEth.TabIndex = 110
        Me.lblReceiverAdvancedEth.Text = "Ethernet"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(466, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 20)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "/"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 20)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "Address Mode:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(134, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 20)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "ETHA"
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.Location = New System.Drawing.Point(41, 95)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(91, 20)
        Me.lblIP.TabIndex = 114
        Me.lblIP.Text = "IP Address:"
        '
        'lblSM
        '
        Me.lblSM.AutoSize = True
        Me.lblSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSM.Location = New System.Drawing.Point(25, 125)
        Me.lblSM.Name = "lblSM"
        Me.lblSM.Size = New System.Drawing.Size(107, 20)
        Me.lblSM.TabIndex = 115
        Me.lblSM.Text = "Subnet Mask:"
        '
        'lblGW
        '
        Me.lblGW.AutoSize = True
        Me.lblGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGW.Location = New System.Drawing.Point(0, 155)
        Me.lblGW.Name = "lblGW"
        Me.lblGW.Size = New System.Drawing.Size(132, 20)
        Me.lblGW.TabIndex = 116
        Me.lblGW.Text = "Default Gateway:"
        '
        'tbIP
        '
        Me.tbIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIP.Location = New System.Drawing.Point(138, 92)
        Me.tbIP.Name = "tbIP"
        Me.tbIP.Size = New System.Drawing.Size(188, 26)
        Me.tbIP.TabIndex = 128
        Me.tbIP.Text = "192.168.1.2"
        '
        'tbSM
        '
        Me.tbSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSM.Location = New System.Drawing.Point(138, 122)
        Me.tbSM.Name = "tbSM"
        Me.tbSM.Size = New System.Drawing.Size(188, 26)
        Me.tbSM.TabIndex = 129
        Me.tbSM.Text = "255.255.255.0"
        '
        'tbGW
        '
        Me.tbGW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGW.Location = New System.Drawing.Point(138, 152)
        Me.tbGW.Name = "tbGW"
        Me.tbGW.Size = New System.Drawing.Size(188, 26)
        Me.tbGW.TabIndex = 130
        Me.tbGW.Text = "192.168.1.1"
        '
        'ucReceiverAdvancedEthIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.tbGW)
        Me.Controls.Add(Me.tbSM)
        Me.Controls.Add(Me.tbIP)
        Me.Controls.Add(Me.lblGW)
        Me.Controls.Add(Me.lblSM)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblReceiverAdvancedEth)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblReceiverAdvanced)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.boxMode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverAdvancedEthIP"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents lblReceiverAdvanced As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblReceiverAdvancedEth As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents lblSM As System.Windows.Forms.Label
    Friend WithEvents lblGW As System.Windows.Forms.Label
    Friend WithEvents tbIP As System.Windows.Forms.TextBox
    Friend WithEvents tbSM As System.Windows.Forms.TextBox
    Friend WithEvents tbGW As System.Windows.Forms.TextBox

End Class
