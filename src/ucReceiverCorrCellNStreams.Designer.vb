<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverCorrCellNStreams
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
        Me.lblReceiverCell = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblReceiverCellNCfg = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvStreams = New System.Windows.Forms.DataGridView()
        Me.LogType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LogTrigger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblCorr = New System.Windows.Forms.Label()
        CType(Me.dgvStreams, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label3.Location = New System.Drawing.Point(581, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "/ Streams"
        '
        'lblReceiver
        '
        Me.lblReceiver.AutoSize = True
        Me.lblReceiver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiver.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiver.Location = New System.Drawing.Point(125, 0)
        Me.lblReceiver.Name = "lblReceiver"
        Me.lblReceiver.Size = New System.Drawing.Size(71, 20)
        Me.lblReceiver.TabIndex = 1
        Me.lblReceiver.Text = "Receiver"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(202, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "/"
        '
        'lblReceiverCell
        '
        Me.lblReceiverCell.AutoSize = True
        Me.lblReceiverCell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiverCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiverCell.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiverCell.Location = New System.Drawing.Point(336, 0)
        Me.lblReceiverCell.Name = "lblReceiverCell"
        Me.lblReceiverCell.Size = New System.Drawing.Size(92, 20)
        Me.lblReceiverCell.TabIndex = 3
        Me.lblReceiverCell.Text = "Cell Modem"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(317, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 20)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "/"
        '
        'lblReceiverCellNCfg
        '
        Me.lblReceiverCellNCfg.AutoSize = True
        Me.lblReceiverCellNCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiverCellNCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiverCellNCfg.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiverCellNCfg.Location = New System.Drawing.Point(453, 0)
        Me.lblReceiverCellNCfg.Name = "lblReceiverCellNCfg"
        Me.lblReceiverCellNCfg.Size = New System.Drawing.Size(129, 20)
        Me.lblReceiverCellNCfg.TabIndex = 4
        Me.lblReceiverCellNCfg.Text = "Configure NTRIP"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(434, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 20)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "/"
        '
        'dgvStreams
        '
        Me.dgvStreams.AllowUserToAddRows = False
        Me.dgvStreams.AllowUserToDeleteRows = False
        Me.dgvStreams.AllowUserToResizeRows = False
        Me.dgvStreams.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvStreams.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvStreams.BackgroundColor = System.Drawing.Color.White
        Me.dgvStreams.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvStreams.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStreams.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LogType, Me.LogTrigger, Me.lRemove})
        Me.dgvStreams.Location = New System.Drawing.Point(3, 23)
        Me.dgvStreams.Name = "dgvStreams"
        Me.dgvStreams.RowHeadersVisible = False
        Me.dgvStreams.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvStreams.Size = New System.Drawing.Size(644, 194)
        Me.dgvStreams.TabIndex = 10
        '
        'LogType
        '
        Me.LogType.HeaderText = "Stream Name"
        Me.LogType.Name = "LogType"
        Me.LogType.Width = 96
        '
        'LogTrigger
        '
        Me.LogTrigger.HeaderText = "Format"
        Me.LogTrigger.Name = "LogTrigger"
        Me.LogTrigger.Width = 64
        '
        'lRemove
        '
        Me.lRemove.HeaderText = "Use Stream"
        Me.lRemove.Name = "lRemove"
        Me.lRemove.Text = "Mount"
        Me.lRemove.Width = 68
        '
        'lblCorr
        '
        Me.lblCorr.AutoSize = True
        Me.lblCorr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCorr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorr.ForeColor = System.Drawing.Color.Blue
        Me.lblCorr.Location = New System.Drawing.Point(221, 0)
        Me.lblCorr.Name = "lblCorr"
        Me.lblCorr.Size = New System.Drawing.Size(90, 20)
        Me.lblCorr.TabIndex = 2
        Me.lblCorr.Text = "Corrections"
        '
        'ucReceiverCorrCellNStreams
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblCorr)
        Me.Controls.Add(Me.dgvStreams)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblReceiverCellNCfg)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblReceiverCell)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverCorrCellNStreams"
        Me.Size = New System.Drawing.Size(650, 220)
        CType(Me.dgvStreams, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblHome As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblReceiver As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblReceiverCell As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblReceiverCellNCfg As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents dgvStreams As DataGridView
    Friend WithEvents LogType As DataGridViewTextBoxColumn
    Friend WithEvents LogTrigger As DataGridViewTextBoxColumn
    Friend WithEvents lRemove As DataGridViewButtonColumn
    Friend WithEvents lblCorr As Label
End Class
