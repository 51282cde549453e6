<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPortsPortAuto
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
        Me.boxScripts = New System.Windows.Forms.ComboBox()
        Me.lblScript = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPortsPort = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPorts = New System.Windows.Forms.Label()
        Me.lblHome = New System.Windows.Forms.Label()
        Me.rtbScript = New System.Windows.Forms.RichTextBox()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'boxScripts
        '
        Me.boxScripts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.boxScripts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxScripts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxScripts.FormattingEnabled = True
        Me.boxScripts.Location = New System.Drawing.Point(10, 62)
        Me.boxScripts.Name = "boxScripts"
        Me.boxScripts.Size = New System.Drawing.Size(637, 28)
        Me.boxScripts.TabIndex = 80
        '
        'lblScript
        '
        Me.lblScript.AutoSize = True
        Me.lblScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScript.Location = New System.Drawing.Point(6, 35)
        Me.lblScript.Name = "lblScript"
        Me.lblScript.Size = New System.Drawing.Size(246, 20)
        Me.lblScript.TabIndex = 82
        Me.lblScript.Text = "What do you want this port to do?"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(273, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 20)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "AutoConfigure"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(254, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "/"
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
        Me.lblPortsPort.TabIndex = 94
        Me.lblPortsPort.Text = "COMx"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(177, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 20)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "/"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(106, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "/"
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
        Me.lblPorts.TabIndex = 91
        Me.lblPorts.Text = "Ports"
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
        Me.lblHome.TabIndex = 90
        Me.lblHome.Text = "Configuration"
        '
        'rtbScript
        '
        Me.rtbScript.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbScript.BackColor = System.Drawing.Color.White
        Me.rtbScript.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbScript.ForeColor = System.Drawing.Color.Black
        Me.rtbScript.Location = New System.Drawing.Point(0, 96)
        Me.rtbScript.Name = "rtbScript"
        Me.rtbScript.ReadOnly = True
        Me.rtbScript.Size = New System.Drawing.Size(650, 90)
        Me.rtbScript.TabIndex = 97
        Me.rtbScript.Text = ""
        '
        'btnRun
        '
        Me.btnRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRun.BackColor = System.Drawing.Color.White
        Me.btnRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRun.Location = New System.Drawing.Point(10, 192)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(68, 28)
        Me.btnRun.TabIndex = 98
        Me.btnRun.Text = "Run"
        Me.btnRun.UseVisualStyleBackColor = False
        '
        'lblSent
        '
        Me.lblSent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(84, 196)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 105
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'ucPortsPortAuto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.rtbScript)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPortsPort)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblPorts)
        Me.Controls.Add(Me.lblHome)
        Me.Controls.Add(Me.lblScript)
        Me.Controls.Add(Me.boxScripts)
        Me.Name = "ucPortsPortAuto"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents boxScripts As ComboBox
    Friend WithEvents lblScript As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblPortsPort As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblPorts As Label
    Friend WithEvents lblHome As Label
    Friend WithEvents rtbScript As RichTextBox
    Friend WithEvents btnRun As Button
    Friend WithEvents lblSent As Label
End Class
