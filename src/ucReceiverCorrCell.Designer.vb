<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverCorrCell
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
        Me.lblCellStatus = New System.Windows.Forms.Label()
        Me.lblReceiver = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNTRIPStatus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCellConfig = New System.Windows.Forms.Label()
        Me.lblNTRIPConfig = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCellInfo = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCellSocket = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblCorr = New System.Windows.Forms.Label()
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
        Me.Label3.Location = New System.Drawing.Point(454, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Cellular Modem"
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
        'lblCellStatus
        '
        Me.lblCellStatus.AutoSize = True
        Me.lblCellStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCellStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblCellStatus.Location = New System.Drawing.Point(6, 65)
        Me.lblCellStatus.Name = "lblCellStatus"
        Me.lblCellStatus.Size = New System.Drawing.Size(150, 20)
        Me.lblCellStatus.TabIndex = 11
        Me.lblCellStatus.Text = "View Cellular Status"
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
        Me.lblReceiver.TabIndex = 1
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
        'lblNTRIPStatus
        '
        Me.lblNTRIPStatus.AutoSize = True
        Me.lblNTRIPStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNTRIPStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNTRIPStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblNTRIPStatus.Location = New System.Drawing.Point(6, 125)
        Me.lblNTRIPStatus.Name = "lblNTRIPStatus"
        Me.lblNTRIPStatus.Size = New System.Drawing.Size(145, 20)
        Me.lblNTRIPStatus.TabIndex = 13
        Me.lblNTRIPStatus.Text = "View NTRIP Status"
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
        'lblCellConfig
        '
        Me.lblCellConfig.AutoSize = True
        Me.lblCellConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCellConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellConfig.ForeColor = System.Drawing.Color.Blue
        Me.lblCellConfig.Location = New System.Drawing.Point(6, 155)
        Me.lblCellConfig.Name = "lblCellConfig"
        Me.lblCellConfig.Size = New System.Drawing.Size(134, 20)
        Me.lblCellConfig.TabIndex = 14
        Me.lblCellConfig.Text = "Configure Cellular"
        '
        'lblNTRIPConfig
        '
        Me.lblNTRIPConfig.AutoSize = True
        Me.lblNTRIPConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNTRIPConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNTRIPConfig.ForeColor = System.Drawing.Color.Blue
        Me.lblNTRIPConfig.Location = New System.Drawing.Point(6, 185)
        Me.lblNTRIPConfig.Name = "lblNTRIPConfig"
        Me.lblNTRIPConfig.Size = New System.Drawing.Size(129, 20)
        Me.lblNTRIPConfig.TabIndex = 15
        Me.lblNTRIPConfig.Text = "Configure NTRIP"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(4, 4)
        Me.Label8.TabIndex = 86
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(4, 4)
        Me.Label9.TabIndex = 87
        '
        'lblCellInfo
        '
        Me.lblCellInfo.AutoSize = True
        Me.lblCellInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCellInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellInfo.ForeColor = System.Drawing.Color.Blue
        Me.lblCellInfo.Location = New System.Drawing.Point(6, 35)
        Me.lblCellInfo.Name = "lblCellInfo"
        Me.lblCellInfo.Size = New System.Drawing.Size(184, 20)
        Me.lblCellInfo.TabIndex = 10
        Me.lblCellInfo.Text = "View Cellular Information"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(4, 4)
        Me.Label5.TabIndex = 89
        '
        'lblCellSocket
        '
        Me.lblCellSocket.AutoSize = True
        Me.lblCellSocket.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCellSocket.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellSocket.ForeColor = System.Drawing.Color.Blue
        Me.lblCellSocket.Location = New System.Drawing.Point(6, 95)
        Me.lblCellSocket.Name = "lblCellSocket"
        Me.lblCellSocket.Size = New System.Drawing.Size(148, 20)
        Me.lblCellSocket.TabIndex = 12
        Me.lblCellSocket.Text = "View Socket Status"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(4, 4)
        Me.Label10.TabIndex = 91
        '
        'lblCorr
        '
        Me.lblCorr.AutoSize = True
        Me.lblCorr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCorr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorr.ForeColor = System.Drawing.Color.Blue
        Me.lblCorr.Location = New System.Drawing.Point(284, 0)
        Me.lblCorr.Name = "lblCorr"
        Me.lblCorr.Size = New System.Drawing.Size(145, 20)
        Me.lblCorr.TabIndex = 2
        Me.lblCorr.Text = "Correction Sources"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(435, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "/"
        '
        'ucReceiverCorrCell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblCorr)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblCellSocket)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblCellInfo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblNTRIPConfig)
        Me.Controls.Add(Me.lblCellConfig)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblNTRIPStatus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.lblCellStatus)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverCorrCell"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCellStatus As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblNTRIPStatus As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCellConfig As System.Windows.Forms.Label
    Friend WithEvents lblNTRIPConfig As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblCellInfo As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCellSocket As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblCorr As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
