<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsPortLogs
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    'Windows 窗体设计器可用来修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHome = New System.Windows.Forms.Label()
        Me.lblPorts = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblLogs = New System.Windows.Forms.Label()
        Me.lblPortsPort = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnRemoveAll = New System.Windows.Forms.Button()
        Me.dgvLogs = New System.Windows.Forms.DataGridView()
        Me.LogType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogTrigger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Interval = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblAddLog = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.dgvLogs, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblLogs
        '
        Me.lblLogs.AutoSize = True
        Me.lblLogs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogs.Location = New System.Drawing.Point(6, 35)
        Me.lblLogs.Name = "lblLogs"
        Me.lblLogs.Size = New System.Drawing.Size(48, 20)
        Me.lblLogs.TabIndex = 85
        Me.lblLogs.Text = "Logs:"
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
        Me.Label5.Size = New System.Drawing.Size(184, 20)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Output Messages (Logs)"
        '
        'btnRemoveAll
        '
        Me.btnRemoveAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveAll.BackColor = System.Drawing.Color.White
        Me.btnRemoveAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAll.Location = New System.Drawing.Point(531, 0)
        Me.btnRemoveAll.Name = "btnRemoveAll"
        Me.btnRemoveAll.Size = New System.Drawing.Size(116, 29)
        Me.btnRemoveAll.TabIndex = 104
        Me.btnRemoveAll.Text = "Remove All"
        Me.btnRemoveAll.UseVisualStyleBackColor = False
        '
        'dgvLogs
        '
        Me.dgvLogs.AllowUserToAddRows = False
        Me.dgvLogs.AllowUserToDeleteRows = False
        Me.dgvLogs.AllowUserToResizeRows = False
        Me.dgvLogs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvLogs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvLogs.BackgroundColor = System.Drawing.Color.White
        Me.dgvLogs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvLogs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLogs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LogType, Me.LogTrigger, Me.Interval, Me.lRemove})
        Me.dgvLogs.Location = New System.Drawing.Point(60, 35)
        Me.dgvLogs.Name = "dgvLogs"
        Me.dgvLogs.RowHeadersVisible = False
        Me.dgvLogs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvLogs.Size = New System.Drawing.Size(590, 141)
        Me.dgvLogs.TabIndex = 105
        '
        'LogType
        '
        Me.LogType.HeaderText = "Message Type"
        Me.LogType.Name = "LogType"
        Me.LogType.Width = 102
        '
        'LogTrigger
        '
        Me.LogTrigger.HeaderText = "Trigger"
        Me.LogTrigger.Name = "LogTrigger"
        Me.LogTrigger.Width = 65
        '
        'Interval
        '
        Me.Interval.HeaderText = "Interval"
        Me.Interval.Name = "Interval"
        Me.Interval.Width = 67
        '
        'lRemove
        '
        Me.lRemove.HeaderText = "Remove"
        Me.lRemove.Name = "lRemove"
        Me.lRemove.Text = "Remove"
        Me.lRemove.Width = 53
        '
        'lblAddLog
        '
        Me.lblAddLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAddLog.AutoSize = True
        Me.lblAddLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAddLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddLog.ForeColor = System.Drawing.Color.Blue
        Me.lblAddLog.Location = New System.Drawing.Point(6, 190)
        Me.lblAddLog.Name = "lblAddLog"
        Me.lblAddLog.Size = New System.Drawing.Size(120, 20)
        Me.lblAddLog.TabIndex = 106
        Me.lblAddLog.Text = "Add a Message"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(4, 4)
        Me.Label4.TabIndex = 107
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(4, 4)
        Me.Label6.TabIndex = 108
        '
        'ucPortsPortLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblAddLog)
        Me.Controls.Add(Me.dgvLogs)
        Me.Controls.Add(Me.btnRemoveAll)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblPortsPort)
        Me.Controls.Add(Me.lblLogs)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPortsPortLogs"
        Me.Size = New System.Drawing.Size(650, 220)
        CType(Me.dgvLogs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblPorts As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLogs As System.Windows.Forms.Label
    Friend WithEvents lblPortsPort As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnRemoveAll As System.Windows.Forms.Button
    Friend WithEvents dgvLogs As System.Windows.Forms.DataGridView
    Friend WithEvents lblAddLog As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LogType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LogTrigger As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Interval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lRemove As System.Windows.Forms.DataGridViewButtonColumn

End Class
