<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPorts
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
        Me.lblPort1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dot1 = New System.Windows.Forms.Label()
        Me.dot2 = New System.Windows.Forms.Label()
        Me.dot5 = New System.Windows.Forms.Label()
        Me.dot4 = New System.Windows.Forms.Label()
        Me.dot3 = New System.Windows.Forms.Label()
        Me.dot6 = New System.Windows.Forms.Label()
        Me.lblPort5 = New System.Windows.Forms.Label()
        Me.lblPort4 = New System.Windows.Forms.Label()
        Me.lblPort2 = New System.Windows.Forms.Label()
        Me.lblPort3 = New System.Windows.Forms.Label()
        Me.lblPort6 = New System.Windows.Forms.Label()
        Me.lblWaiting = New System.Windows.Forms.Label()
        Me.dotUnlogall = New System.Windows.Forms.Label()
        Me.lblUnlogall = New System.Windows.Forms.Label()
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
        'lblPort1
        '
        Me.lblPort1.AutoSize = True
        Me.lblPort1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPort1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort1.ForeColor = System.Drawing.Color.Blue
        Me.lblPort1.Location = New System.Drawing.Point(6, 35)
        Me.lblPort1.Name = "lblPort1"
        Me.lblPort1.Size = New System.Drawing.Size(47, 20)
        Me.lblPort1.TabIndex = 67
        Me.lblPort1.Text = "Port1"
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
        Me.Label3.Location = New System.Drawing.Point(125, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Ports"
        '
        'dot1
        '
        Me.dot1.BackColor = System.Drawing.Color.Black
        Me.dot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot1.Location = New System.Drawing.Point(0, 44)
        Me.dot1.Name = "dot1"
        Me.dot1.Size = New System.Drawing.Size(4, 4)
        Me.dot1.TabIndex = 76
        '
        'dot2
        '
        Me.dot2.BackColor = System.Drawing.Color.Black
        Me.dot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot2.Location = New System.Drawing.Point(0, 74)
        Me.dot2.Name = "dot2"
        Me.dot2.Size = New System.Drawing.Size(4, 4)
        Me.dot2.TabIndex = 77
        '
        'dot5
        '
        Me.dot5.BackColor = System.Drawing.Color.Black
        Me.dot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot5.Location = New System.Drawing.Point(0, 164)
        Me.dot5.Name = "dot5"
        Me.dot5.Size = New System.Drawing.Size(4, 4)
        Me.dot5.TabIndex = 96
        '
        'dot4
        '
        Me.dot4.BackColor = System.Drawing.Color.Black
        Me.dot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot4.Location = New System.Drawing.Point(0, 134)
        Me.dot4.Name = "dot4"
        Me.dot4.Size = New System.Drawing.Size(4, 4)
        Me.dot4.TabIndex = 95
        '
        'dot3
        '
        Me.dot3.BackColor = System.Drawing.Color.Black
        Me.dot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot3.Location = New System.Drawing.Point(0, 104)
        Me.dot3.Name = "dot3"
        Me.dot3.Size = New System.Drawing.Size(4, 4)
        Me.dot3.TabIndex = 94
        '
        'dot6
        '
        Me.dot6.BackColor = System.Drawing.Color.Black
        Me.dot6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dot6.Location = New System.Drawing.Point(0, 194)
        Me.dot6.Name = "dot6"
        Me.dot6.Size = New System.Drawing.Size(4, 4)
        Me.dot6.TabIndex = 93
        '
        'lblPort5
        '
        Me.lblPort5.AutoSize = True
        Me.lblPort5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPort5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort5.ForeColor = System.Drawing.Color.Blue
        Me.lblPort5.Location = New System.Drawing.Point(6, 155)
        Me.lblPort5.Name = "lblPort5"
        Me.lblPort5.Size = New System.Drawing.Size(47, 20)
        Me.lblPort5.TabIndex = 101
        Me.lblPort5.Text = "Port5"
        '
        'lblPort4
        '
        Me.lblPort4.AutoSize = True
        Me.lblPort4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPort4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort4.ForeColor = System.Drawing.Color.Blue
        Me.lblPort4.Location = New System.Drawing.Point(6, 125)
        Me.lblPort4.Name = "lblPort4"
        Me.lblPort4.Size = New System.Drawing.Size(47, 20)
        Me.lblPort4.TabIndex = 99
        Me.lblPort4.Text = "Port4"
        '
        'lblPort2
        '
        Me.lblPort2.AutoSize = True
        Me.lblPort2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPort2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort2.ForeColor = System.Drawing.Color.Blue
        Me.lblPort2.Location = New System.Drawing.Point(6, 65)
        Me.lblPort2.Name = "lblPort2"
        Me.lblPort2.Size = New System.Drawing.Size(47, 20)
        Me.lblPort2.TabIndex = 97
        Me.lblPort2.Text = "Port2"
        '
        'lblPort3
        '
        Me.lblPort3.AutoSize = True
        Me.lblPort3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPort3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort3.ForeColor = System.Drawing.Color.Blue
        Me.lblPort3.Location = New System.Drawing.Point(6, 95)
        Me.lblPort3.Name = "lblPort3"
        Me.lblPort3.Size = New System.Drawing.Size(47, 20)
        Me.lblPort3.TabIndex = 98
        Me.lblPort3.Text = "Port3"
        '
        'lblPort6
        '
        Me.lblPort6.AutoSize = True
        Me.lblPort6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPort6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort6.ForeColor = System.Drawing.Color.Blue
        Me.lblPort6.Location = New System.Drawing.Point(6, 185)
        Me.lblPort6.Name = "lblPort6"
        Me.lblPort6.Size = New System.Drawing.Size(47, 20)
        Me.lblPort6.TabIndex = 100
        Me.lblPort6.Text = "Port6"
        '
        'lblWaiting
        '
        Me.lblWaiting.AutoSize = True
        Me.lblWaiting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaiting.Location = New System.Drawing.Point(54, 35)
        Me.lblWaiting.Name = "lblWaiting"
        Me.lblWaiting.Size = New System.Drawing.Size(178, 20)
        Me.lblWaiting.TabIndex = 104
        Me.lblWaiting.Text = "Waiting for list of ports..."
        '
        'dotUnlogall
        '
        Me.dotUnlogall.BackColor = System.Drawing.Color.Black
        Me.dotUnlogall.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dotUnlogall.Location = New System.Drawing.Point(300, 44)
        Me.dotUnlogall.Name = "dotUnlogall"
        Me.dotUnlogall.Size = New System.Drawing.Size(4, 4)
        Me.dotUnlogall.TabIndex = 90
        '
        'lblUnlogall
        '
        Me.lblUnlogall.AutoSize = True
        Me.lblUnlogall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUnlogall.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnlogall.ForeColor = System.Drawing.Color.Blue
        Me.lblUnlogall.Location = New System.Drawing.Point(306, 35)
        Me.lblUnlogall.Name = "lblUnlogall"
        Me.lblUnlogall.Size = New System.Drawing.Size(101, 20)
        Me.lblUnlogall.TabIndex = 91
        Me.lblUnlogall.Text = "Stop Logging"
        '
        'ucPorts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblUnlogall)
        Me.Controls.Add(Me.dotUnlogall)
        Me.Controls.Add(Me.lblWaiting)
        Me.Controls.Add(Me.lblPort5)
        Me.Controls.Add(Me.lblPort4)
        Me.Controls.Add(Me.lblPort2)
        Me.Controls.Add(Me.lblPort3)
        Me.Controls.Add(Me.lblPort6)
        Me.Controls.Add(Me.dot5)
        Me.Controls.Add(Me.dot4)
        Me.Controls.Add(Me.dot3)
        Me.Controls.Add(Me.dot6)
        Me.Controls.Add(Me.dot2)
        Me.Controls.Add(Me.dot1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPort1)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucPorts"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblPort1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dot1 As System.Windows.Forms.Label
    Friend WithEvents dot2 As System.Windows.Forms.Label
    Friend WithEvents dot5 As System.Windows.Forms.Label
    Friend WithEvents dot4 As System.Windows.Forms.Label
    Friend WithEvents dot3 As System.Windows.Forms.Label
    Friend WithEvents dot6 As System.Windows.Forms.Label
    Friend WithEvents lblPort5 As System.Windows.Forms.Label
    Friend WithEvents lblPort4 As System.Windows.Forms.Label
    Friend WithEvents lblPort2 As System.Windows.Forms.Label
    Friend WithEvents lblPort3 As System.Windows.Forms.Label
    Friend WithEvents lblPort6 As System.Windows.Forms.Label
    Friend WithEvents lblWaiting As System.Windows.Forms.Label
    Friend WithEvents dotUnlogall As System.Windows.Forms.Label
    Friend WithEvents lblUnlogall As System.Windows.Forms.Label

End Class
