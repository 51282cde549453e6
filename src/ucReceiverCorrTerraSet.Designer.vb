<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverCorrTerraSet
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
        Me.boxMode = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSent = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.lblLband = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCorr = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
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
        Me.Label3.Location = New System.Drawing.Point(555, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Configure"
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
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "/"
        '
        'boxMode
        '
        Me.boxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxMode.FormattingEnabled = True
        Me.boxMode.Items.AddRange(New Object() {"Idle (default)", "TerraStar, Auto"})
        Me.boxMode.Location = New System.Drawing.Point(123, 62)
        Me.boxMode.Name = "boxMode"
        Me.boxMode.Size = New System.Drawing.Size(180, 28)
        Me.boxMode.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 20)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "L-Band Mode:"
        '
        'lblSent
        '
        Me.lblSent.AutoSize = True
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.Location = New System.Drawing.Point(305, 93)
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
        Me.btnSet.Location = New System.Drawing.Point(309, 61)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(116, 29)
        Me.btnSet.TabIndex = 13
        Me.btnSet.Text = "Set"
        Me.btnSet.UseVisualStyleBackColor = False
        '
        'lblLband
        '
        Me.lblLband.AutoSize = True
        Me.lblLband.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLband.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLband.ForeColor = System.Drawing.Color.Blue
        Me.lblLband.Location = New System.Drawing.Point(454, 0)
        Me.lblLband.Name = "lblLband"
        Me.lblLband.Size = New System.Drawing.Size(76, 20)
        Me.lblLband.TabIndex = 3
        Me.lblLband.Text = "TerraStar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(435, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 20)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "/"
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(536, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 20)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "/"
        '
        'ucReceiverCorrTerraSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblCorr)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblLband)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.boxMode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverCorrTerraSet"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents lblLband As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCorr As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
