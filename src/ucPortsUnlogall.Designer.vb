<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsUnlogall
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
        Me.btnUnlogall = New System.Windows.Forms.Button()
        Me.lblPorts = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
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
        'btnUnlogall
        '
        Me.btnUnlogall.BackColor = System.Drawing.Color.White
        Me.btnUnlogall.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnlogall.Location = New System.Drawing.Point(242, 31)
        Me.btnUnlogall.Name = "btnUnlogall"
        Me.btnUnlogall.Size = New System.Drawing.Size(94, 29)
        Me.btnUnlogall.TabIndex = 65
        Me.btnUnlogall.Text = "UnLogAll"
        Me.btnUnlogall.UseVisualStyleBackColor = False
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
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 35)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(230, 20)
        Me.lblStatus.TabIndex = 70
        Me.lblStatus.Text = "This will stop all logs on all ports"
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(342, 35)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 71
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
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
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(4, 4)
        Me.Label4.TabIndex = 77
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(196, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 20)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Stop Logging"
        '
        'ucPortsUnlogall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.btnUnlogall)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPortsUnlogall"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents btnUnlogall As System.Windows.Forms.Button
    Friend WithEvents lblPorts As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
