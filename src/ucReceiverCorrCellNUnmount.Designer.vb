<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverCorrCellNUnmount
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
        Me.btnUnmount = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCorr = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout
        '
        'lblHome
        '
        Me.lblHome.AutoSize = true
        Me.lblHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblHome.ForeColor = System.Drawing.Color.Blue
        Me.lblHome.Location = New System.Drawing.Point(-4, 0)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.Size = New System.Drawing.Size(104, 20)
        Me.lblHome.TabIndex = 0
        Me.lblHome.Text = "Configuration"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(106, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 20)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "/"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(581, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "/ Unmount"
        '
        'lblReceiver
        '
        Me.lblReceiver.AutoSize = true
        Me.lblReceiver.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblReceiver.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiver.Location = New System.Drawing.Point(125, 0)
        Me.lblReceiver.Name = "lblReceiver"
        Me.lblReceiver.Size = New System.Drawing.Size(71, 20)
        Me.lblReceiver.TabIndex = 1
        Me.lblReceiver.Text = "Receiver"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(202, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "/"
        '
        'lblReceiverCell
        '
        Me.lblReceiverCell.AutoSize = true
        Me.lblReceiverCell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiverCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblReceiverCell.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiverCell.Location = New System.Drawing.Point(336, 0)
        Me.lblReceiverCell.Name = "lblReceiverCell"
        Me.lblReceiverCell.Size = New System.Drawing.Size(92, 20)
        Me.lblReceiverCell.TabIndex = 3
        Me.lblReceiverCell.Text = "Cell Modem"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(434, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 20)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "/"
        '
        'lblReceiverCellNCfg
        '
        Me.lblReceiverCellNCfg.AutoSize = true
        Me.lblReceiverCellNCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReceiverCellNCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblReceiverCellNCfg.ForeColor = System.Drawing.Color.Blue
        Me.lblReceiverCellNCfg.Location = New System.Drawing.Point(453, 0)
        Me.lblReceiverCellNCfg.Name = "lblReceiverCellNCfg"
        Me.lblReceiverCellNCfg.Size = New System.Drawing.Size(129, 20)
        Me.lblReceiverCellNCfg.TabIndex = 4
        Me.lblReceiverCellNCfg.Text = "Configure NTRIP"
        '
        'btnUnmount
        '
        Me.btnUnmount.BackColor = System.Drawing.Color.White
        Me.btnUnmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnUnmount.Location = New System.Drawing.Point(337, 61)
        Me.btnUnmount.Name = "btnUnmount"
        Me.btnUnmount.Size = New System.Drawing.Size(157, 29)
        Me.btnUnmount.TabIndex = 10
        Me.btnUnmount.Text = "Unmount Stream"
        Me.btnUnmount.UseVisualStyleBackColor = false
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(325, 20)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Do you want to unmount the current stream?"
        '
        'lblCorr
        '
        Me.lblCorr.AutoSize = true
        Me.lblCorr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCorr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblCorr.ForeColor = System.Drawing.Color.Blue
        Me.lblCorr.Location = New System.Drawing.Point(221, 0)
        Me.lblCorr.Name = "lblCorr"
        Me.lblCorr.Size = New System.Drawing.Size(90, 20)
        Me.lblCorr.TabIndex = 2
        Me.lblCorr.Text = "Corrections"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(317, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 128
        Me.Label7.Text = "/"
        '
        'ucReceiverCorrCellNUnmount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblCorr)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnUnmount)
        Me.Controls.Add(Me.lblReceiverCellNCfg)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblReceiverCell)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverCorrCellNUnmount"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblReceiverCell As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblReceiverCellNCfg As System.Windows.Forms.Label
    Friend WithEvents btnUnmount As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCorr As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
