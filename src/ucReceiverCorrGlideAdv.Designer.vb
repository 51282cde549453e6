<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverCorrGlideAdv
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
        Me.boxEnableDisable = New System.Windows.Forms.ComboBox()
        Me.boxMode = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblDynamics = New System.Windows.Forms.Label()
        Me.boxDynamics = New System.Windows.Forms.ComboBox()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.lblGlide = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCorr = New System.Windows.Forms.Label()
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
        Me.Label3.Location = New System.Drawing.Point(559, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "/  Advanced"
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
        'boxEnableDisable
        '
        Me.boxEnableDisable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEnableDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxEnableDisable.FormattingEnabled = True
        Me.boxEnableDisable.Items.AddRange(New Object() {"Disabled (default)", "Enable"})
        Me.boxEnableDisable.Location = New System.Drawing.Point(98, 62)
        Me.boxEnableDisable.Name = "boxEnableDisable"
        Me.boxEnableDisable.Size = New System.Drawing.Size(180, 28)
        Me.boxEnableDisable.TabIndex = 81
        '
        'boxMode
        '
        Me.boxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxMode.FormattingEnabled = True
        Me.boxMode.Items.AddRange(New Object() {"Normal (default)", "Relative (GL1DE)"})
        Me.boxMode.Location = New System.Drawing.Point(98, 92)
        Me.boxMode.Name = "boxMode"
        Me.boxMode.Size = New System.Drawing.Size(180, 28)
        Me.boxMode.TabIndex = 83
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 20)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "PDP Filter:"
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(39, 95)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(53, 20)
        Me.lblMode.TabIndex = 87
        Me.lblMode.Text = "Mode:"
        '
        'lblDynamics
        '
        Me.lblDynamics.AutoSize = True
        Me.lblDynamics.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDynamics.Location = New System.Drawing.Point(10, 125)
        Me.lblDynamics.Name = "lblDynamics"
        Me.lblDynamics.Size = New System.Drawing.Size(82, 20)
        Me.lblDynamics.TabIndex = 88
        Me.lblDynamics.Text = "Dynamics:"
        '
        'boxDynamics
        '
        Me.boxDynamics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxDynamics.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxDynamics.FormattingEnabled = True
        Me.boxDynamics.Items.AddRange(New Object() {"Automatic (default)", "Static", "Dynamic"})
        Me.boxDynamics.Location = New System.Drawing.Point(98, 122)
        Me.boxDynamics.Name = "boxDynamics"
        Me.boxDynamics.Size = New System.Drawing.Size(180, 28)
        Me.boxDynamics.TabIndex = 89
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(284, 92)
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
        Me.btnSet.Location = New System.Drawing.Point(284, 62)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(116, 29)
        Me.btnSet.TabIndex = 105
        Me.btnSet.Text = "Set"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'lblGlide
        '
        Me.lblGlide.AutoSize = True
        Me.lblGlide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGlide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlide.ForeColor = System.Drawing.Color.Blue
        Me.lblGlide.Location = New System.Drawing.Point(454, 0)
        Me.lblGlide.Name = "lblGlide"
        Me.lblGlide.Size = New System.Drawing.Size(102, 20)
        Me.lblGlide.TabIndex = 107
        Me.lblGlide.Text = "GL1DE Filter"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(435, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 20)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "/"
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
        Me.lblCorr.TabIndex = 109
        Me.lblCorr.Text = "Correction Sources"
        '
        'ucReceiverCorrGlideAdv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblCorr)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblGlide)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.boxDynamics)
        Me.Controls.Add(Me.lblDynamics)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.boxMode)
        Me.Controls.Add(Me.boxEnableDisable)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverCorrGlideAdv"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblReceiver As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents boxEnableDisable As ComboBox
    Friend WithEvents boxMode As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents lblMode As Label
    Friend WithEvents lblDynamics As Label
    Friend WithEvents boxDynamics As ComboBox
    Friend WithEvents lblSent As Label
    Friend WithEvents btnSet As Button
    Friend WithEvents lblGlide As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblCorr As Label
End Class
