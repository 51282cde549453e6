<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverSteadyline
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucReceiverSteadyline))
        Me.lblHome = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblReceiver = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.boxSteadyLineMode = New System.Windows.Forms.ComboBox()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.pbModeImage = New System.Windows.Forms.PictureBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblOper = New System.Windows.Forms.Label()
        Me.boxOper = New System.Windows.Forms.ComboBox()
        Me.boxWarn = New System.Windows.Forms.ComboBox()
        Me.lblWarn = New System.Windows.Forms.Label()
        CType(Me.pbModeImage, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "SteadyLine"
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
        Me.lblReceiver.TabIndex = 80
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 20)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "SteadyLine Mode:"
        '
        'boxSteadyLineMode
        '
        Me.boxSteadyLineMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSteadyLineMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxSteadyLineMode.FormattingEnabled = True
        Me.boxSteadyLineMode.Items.AddRange(New Object() {"Disabled (default)", "Transition", "Prefer Accuracy (recommended)", "Maintain", "Reset Offsets", "UAL (User Accuracy Limits)"})
        Me.boxSteadyLineMode.Location = New System.Drawing.Point(149, 32)
        Me.boxSteadyLineMode.Name = "boxSteadyLineMode"
        Me.boxSteadyLineMode.Size = New System.Drawing.Size(268, 28)
        Me.boxSteadyLineMode.TabIndex = 83
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(497, 35)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(120, 20)
        Me.lblSent.TabIndex = 87
        Me.lblSent.Text = "Command Sent"
        Me.lblSent.Visible = False
        '
        'btnSet
        '
        Me.btnSet.BackColor = System.Drawing.Color.White
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(423, 31)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(68, 29)
        Me.btnSet.TabIndex = 86
        Me.btnSet.Text = "Set"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'pbModeImage
        '
        Me.pbModeImage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbModeImage.InitialImage = CType(resources.GetObject("pbModeImage.InitialImage"), System.Drawing.Image)
        Me.pbModeImage.Location = New System.Drawing.Point(0, 64)
        Me.pbModeImage.Name = "pbModeImage"
        Me.pbModeImage.Size = New System.Drawing.Size(650, 155)
        Me.pbModeImage.TabIndex = 88
        Me.pbModeImage.TabStop = False
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(6, 73)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(129, 20)
        Me.lblInfo.TabIndex = 89
        Me.lblInfo.Text = "Information Here"
        '
        'lblOper
        '
        Me.lblOper.AutoSize = True
        Me.lblOper.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOper.Location = New System.Drawing.Point(11, 107)
        Me.lblOper.Name = "lblOper"
        Me.lblOper.Size = New System.Drawing.Size(132, 20)
        Me.lblOper.TabIndex = 90
        Me.lblOper.Text = "Operational Limit:"
        '
        'boxOper
        '
        Me.boxOper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxOper.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxOper.FormattingEnabled = True
        Me.boxOper.Items.AddRange(New Object() {"5 cm (2 inches)", "10 cm (4 inches)", "20 cm (8 inches)", "50 cm (20 inches)"})
        Me.boxOper.Location = New System.Drawing.Point(149, 104)
        Me.boxOper.Name = "boxOper"
        Me.boxOper.Size = New System.Drawing.Size(268, 28)
        Me.boxOper.TabIndex = 92
        '
        'boxWarn
        '
        Me.boxWarn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxWarn.FormattingEnabled = True
        Me.boxWarn.Items.AddRange(New Object() {"10 cm (4 inches)", "20 cm (8 inches)", "50 cm (20 inches)", "100 cm (39 inches)"})
        Me.boxWarn.Location = New System.Drawing.Point(149, 138)
        Me.boxWarn.Name = "boxWarn"
        Me.boxWarn.Size = New System.Drawing.Size(268, 28)
        Me.boxWarn.TabIndex = 93
        '
        'lblWarn
        '
        Me.lblWarn.AutoSize = True
        Me.lblWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarn.Location = New System.Drawing.Point(34, 141)
        Me.lblWarn.Name = "lblWarn"
        Me.lblWarn.Size = New System.Drawing.Size(109, 20)
        Me.lblWarn.TabIndex = 94
        Me.lblWarn.Text = "Warning Limit:"
        '
        'ucReceiverSteadyline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblWarn)
        Me.Controls.Add(Me.boxWarn)
        Me.Controls.Add(Me.boxOper)
        Me.Controls.Add(Me.lblOper)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.boxSteadyLineMode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Controls.Add(Me.pbModeImage)
        Me.Name = "ucReceiverSteadyline"
        Me.Size = New System.Drawing.Size(650, 220)
        CType(Me.pbModeImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents boxSteadyLineMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents pbModeImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblOper As System.Windows.Forms.Label
    Friend WithEvents boxOper As System.Windows.Forms.ComboBox
    Friend WithEvents boxWarn As System.Windows.Forms.ComboBox
    Friend WithEvents lblWarn As System.Windows.Forms.Label

End Class
