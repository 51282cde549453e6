<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverBase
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
        Me.lblFunction = New System.Windows.Forms.Label()
        Me.boxFunction = New System.Windows.Forms.ComboBox()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.boxAction = New System.Windows.Forms.ComboBox()
        Me.lblAction = New System.Windows.Forms.Label()
        Me.boxSurvey = New System.Windows.Forms.ComboBox()
        Me.lblSurvey = New System.Windows.Forms.Label()
        Me.lblLat = New System.Windows.Forms.Label()
        Me.lblLon = New System.Windows.Forms.Label()
        Me.lblAlt = New System.Windows.Forms.Label()
        Me.lblAlt2 = New System.Windows.Forms.Label()
        Me.lblLon2 = New System.Windows.Forms.Label()
        Me.lblLat2 = New System.Windows.Forms.Label()
        Me.tbLat = New System.Windows.Forms.TextBox()
        Me.tbLon = New System.Windows.Forms.TextBox()
        Me.tbAlt = New System.Windows.Forms.TextBox()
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
        Me.Label3.Location = New System.Drawing.Point(284, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Receiver Function"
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
        'lblFunction
        '
        Me.lblFunction.AutoSize = True
        Me.lblFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFunction.Location = New System.Drawing.Point(15, 35)
        Me.lblFunction.Name = "lblFunction"
        Me.lblFunction.Size = New System.Drawing.Size(75, 20)
        Me.lblFunction.TabIndex = 86
        Me.lblFunction.Text = "Function:"
        '
        'boxFunction
        '
        Me.boxFunction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxFunction.FormattingEnabled = True
        Me.boxFunction.Items.AddRange(New Object() {"Rover (default)", "Moving Base Station (ALIGN Master)", "Fixed Base Station, Tripod Mount", "Fixed Base Station, Permanent Mount"})
        Me.boxFunction.Location = New System.Drawing.Point(96, 32)
        Me.boxFunction.Name = "boxFunction"
        Me.boxFunction.Size = New System.Drawing.Size(373, 28)
        Me.boxFunction.TabIndex = 113
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(471, 64)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 120
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.White
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(475, 32)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(116, 29)
        Me.btnSet.TabIndex = 119
        Me.btnSet.Text = "Set"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'boxAction
        '
        Me.boxAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxAction.FormattingEnabled = True
        Me.boxAction.Items.AddRange(New Object() {"Enter a Fixed Lat / Lon / Alt", "Start Self-Survey", "Self-Survey is complete, Disable Self-Survey"})
        Me.boxAction.Location = New System.Drawing.Point(96, 62)
        Me.boxAction.Name = "boxAction"
        Me.boxAction.Size = New System.Drawing.Size(373, 28)
        Me.boxAction.TabIndex = 128
        '
        'lblAction
        '
        Me.lblAction.AutoSize = True
        Me.lblAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAction.Location = New System.Drawing.Point(32, 65)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(58, 20)
        Me.lblAction.TabIndex = 129
        Me.lblAction.Text = "Action:"
        '
        'boxSurvey
        '
        Me.boxSurvey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxSurvey.FormattingEnabled = True
        Me.boxSurvey.Items.AddRange(New Object() {"1 Minute", "24 Hours", "48 Hours", "96 Hours"})
        Me.boxSurvey.Location = New System.Drawing.Point(96, 92)
        Me.boxSurvey.Name = "boxSurvey"
        Me.boxSurvey.Size = New System.Drawing.Size(373, 28)
        Me.boxSurvey.TabIndex = 130
        '
        'lblSurvey
        '
        Me.lblSurvey.AutoSize = True
        Me.lblSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurvey.Location = New System.Drawing.Point(6, 95)
        Me.lblSurvey.Name = "lblSurvey"
        Me.lblSurvey.Size = New System.Drawing.Size(84, 20)
        Me.lblSurvey.TabIndex = 131
        Me.lblSurvey.Text = "Survey for:"
        '
        'lblLat
        '
        Me.lblLat.AutoSize = True
        Me.lblLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLat.Location = New System.Drawing.Point(19, 125)
        Me.lblLat.Name = "lblLat"
        Me.lblLat.Size = New System.Drawing.Size(113, 20)
        Me.lblLat.TabIndex = 132
        Me.lblLat.Text = "Fixed Latitude:"
        '
        'lblLon
        '
        Me.lblLon.AutoSize = True
        Me.lblLon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLon.Location = New System.Drawing.Point(6, 155)
        Me.lblLon.Name = "lblLon"
        Me.lblLon.Size = New System.Drawing.Size(126, 20)
        Me.lblLon.TabIndex = 133
        Me.lblLon.Text = "Fixed Longitude:"
        '
        'lblAlt
        '
        Me.lblAlt.AutoSize = True
        Me.lblAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt.Location = New System.Drawing.Point(23, 185)
        Me.lblAlt.Name = "lblAlt"
        Me.lblAlt.Size = New System.Drawing.Size(109, 20)
        Me.lblAlt.TabIndex = 134
        Me.lblAlt.Text = "Fixed Altitude:"
        '
        'lblAlt2
        '
        Me.lblAlt2.AutoSize = True
        Me.lblAlt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt2.Location = New System.Drawing.Point(330, 185)
        Me.lblAlt2.Name = "lblAlt2"
        Me.lblAlt2.Size = New System.Drawing.Size(180, 20)
        Me.lblAlt2.TabIndex = 137
        Me.lblAlt2.Text = "(-1000 to 10000 Meters)"
        '
        'lblLon2
        '
        Me.lblLon2.AutoSize = True
        Me.lblLon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLon2.Location = New System.Drawing.Point(330, 155)
        Me.lblLon2.Name = "lblLon2"
        Me.lblLon2.Size = New System.Drawing.Size(165, 20)
        Me.lblLon2.TabIndex = 136
        Me.lblLon2.Text = "(-180 to 180 Degrees)"
        '
        'lblLat2
        '
        Me.lblLat2.AutoSize = True
        Me.lblLat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLat2.Location = New System.Drawing.Point(330, 125)
        Me.lblLat2.Name = "lblLat2"
        Me.lblLat2.Size = New System.Drawing.Size(147, 20)
        Me.lblLat2.TabIndex = 135
        Me.lblLat2.Text = "(-90 to 90 Degrees)"
        '
        'tbLat
        '
        Me.tbLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLat.Location = New System.Drawing.Point(138, 122)
        Me.tbLat.Name = "tbLat"
        Me.tbLat.Size = New System.Drawing.Size(186, 26)
        Me.tbLat.TabIndex = 138
        '
        'tbLon
        '
        Me.tbLon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLon.Location = New System.Drawing.Point(138, 152)
        Me.tbLon.Name = "tbLon"
        Me.tbLon.Size = New System.Drawing.Size(186, 26)
        Me.tbLon.TabIndex = 139
        '
        'tbAlt
        '
        Me.tbAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAlt.Location = New System.Drawing.Point(138, 182)
        Me.tbAlt.Name = "tbAlt"
        Me.tbAlt.Size = New System.Drawing.Size(186, 26)
        Me.tbAlt.TabIndex = 140
        '
        'ucReceiverBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.tbAlt)
        Me.Controls.Add(Me.tbLon)
        Me.Controls.Add(Me.tbLat)
        Me.Controls.Add(Me.lblAlt2)
        Me.Controls.Add(Me.lblLon2)
        Me.Controls.Add(Me.lblLat2)
        Me.Controls.Add(Me.lblAlt)
        Me.Controls.Add(Me.lblLon)
        Me.Controls.Add(Me.lblLat)
        Me.Controls.Add(Me.lblSurvey)
        Me.Controls.Add(Me.boxSurvey)
        Me.Controls.Add(Me.lblAction)
        Me.Controls.Add(Me.boxAction)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.boxFunction)
        Me.Controls.Add(Me.lblFunction)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverBase"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFunction As System.Windows.Forms.Label
    Friend WithEvents boxFunction As System.Windows.Forms.ComboBox
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents boxAction As System.Windows.Forms.ComboBox
    Friend WithEvents lblAction As System.Windows.Forms.Label
    Friend WithEvents boxSurvey As System.Windows.Forms.ComboBox
    Friend WithEvents lblSurvey As System.Windows.Forms.Label
    Friend WithEvents lblLat As System.Windows.Forms.Label
    Friend WithEvents lblLon As System.Windows.Forms.Label
    Friend WithEvents lblAlt As System.Windows.Forms.Label
    Friend WithEvents lblAlt2 As System.Windows.Forms.Label
    Friend WithEvents lblLon2 As System.Windows.Forms.Label
    Friend WithEvents lblLat2 As System.Windows.Forms.Label
    Friend WithEvents tbLat As System.Windows.Forms.TextBox
    Friend WithEvents tbLon As System.Windows.Forms.TextBox
    Friend WithEvents tbAlt As System.Windows.Forms.TextBox

End Class
