<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReceiverCorr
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
        Me.lblReceiver = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblGlide = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSbas = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblOmni = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblTerra = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblRTK = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCell = New System.Windows.Forms.Label()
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
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "/"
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
        Me.lblReceiver.TabIndex = 2
        Me.lblReceiver.Text = "Receiver Settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(265, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "/"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(284, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Correction Sources"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(4, 4)
        Me.Label4.TabIndex = 5
        '
        'lblGlide
        '
        Me.lblGlide.AutoSize = True
        Me.lblGlide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGlide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlide.ForeColor = System.Drawing.Color.Blue
        Me.lblGlide.Location = New System.Drawing.Point(6, 35)
        Me.lblGlide.Name = "lblGlide"
        Me.lblGlide.Size = New System.Drawing.Size(99, 20)
        Me.lblGlide.TabIndex = 6
        Me.lblGlide.Text = "GL1DE Filter"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(4, 4)
        Me.Label5.TabIndex = 7
        '
        'lblSbas
        '
        Me.lblSbas.AutoSize = True
        Me.lblSbas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSbas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSbas.ForeColor = System.Drawing.Color.Blue
        Me.lblSbas.Location = New System.Drawing.Point(6, 65)
        Me.lblSbas.Name = "lblSbas"
        Me.lblSbas.Size = New System.Drawing.Size(110, 20)
        Me.lblSbas.TabIndex = 8
        Me.lblSbas.Text = "SBAS Settings"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(4, 4)
        Me.Label6.TabIndex = 9
        '
        'lblOmni
        '
        Me.lblOmni.AutoSize = True
        Me.lblOmni.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOmni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOmni.ForeColor = System.Drawing.Color.Blue
        Me.lblOmni.Location = New System.Drawing.Point(6, 95)
        Me.lblOmni.Name = "lblOmni"
        Me.lblOmni.Size = New System.Drawing.Size(75, 20)
        Me.lblOmni.TabIndex = 10
        Me.lblOmni.Text = "OmniStar"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(4, 4)
        Me.Label7.TabIndex = 11
        '
        'lblTerra
        '
        Me.lblTerra.AutoSize = True
        Me.lblTerra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTerra.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerra.ForeColor = System.Drawing.Color.Blue
        Me.lblTerra.Location = New System.Drawing.Point(6, 125)
        Me.lblTerra.Name = "lblTerra"
        Me.lblTerra.Size = New System.Drawing.Size(80, 20)
        Me.lblTerra.TabIndex = 12
        Me.lblTerra.Text = "TerraStar"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(4, 4)
        Me.Label8.TabIndex = 13
        '
        'lblRTK
        '
        Me.lblRTK.AutoSize = True
        Me.lblRTK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRTK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRTK.ForeColor = System.Drawing.Color.Blue
        Me.lblRTK.Location = New System.Drawing.Point(6, 155)
        Me.lblRTK.Name = "lblRTK"
        Me.lblRTK.Size = New System.Drawing.Size(42, 20)
        Me.lblRTK.TabIndex = 14
        Me.lblRTK.Text = "RTK"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(4, 4)
        Me.Label9.TabIndex = 15
        '
        'lblCell
        '
        Me.lblCell.AutoSize = True
        Me.lblCell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCell.ForeColor = System.Drawing.Color.Blue
        Me.lblCell.Location = New System.Drawing.Point(6, 185)
        Me.lblCell.Name = "lblCell"
        Me.lblCell.Size = New System.Drawing.Size(118, 20)
        Me.lblCell.TabIndex = 16
        Me.lblCell.Text = "Cellular Modem"
        '
        'ucReceiverCorr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblCell)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblRTK)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblTerra)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblOmni)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblSbas)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblGlide)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblReceiver)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHome)
        Me.Name = "ucReceiverCorr"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblReceiver As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblGlide As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblSbas As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblOmni As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblTerra As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblRTK As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblCell As System.Windows.Forms.Label

End Class
