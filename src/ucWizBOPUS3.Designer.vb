<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBOPUS3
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
        Me.lblConfWiz = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.lblBaseWiz = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblOPUS1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblWebOPUS = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblWebConvert4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblWebMisavik = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblConfWiz
        '
        Me.lblConfWiz.AutoSize = True
        Me.lblConfWiz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblConfWiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfWiz.ForeColor = System.Drawing.Color.Blue
        Me.lblConfWiz.Location = New System.Drawing.Point(-4, 0)
        Me.lblConfWiz.Name = "lblConfWiz"
        Me.lblConfWiz.Size = New System.Drawing.Size(165, 20)
        Me.lblConfWiz.TabIndex = 79
        Me.lblConfWiz.Text = "Configuration Wizards"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(300, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(340, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Wait 1 day for OPUS' base stations to log data."
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.White
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(300, 50)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(171, 29)
        Me.btn1.TabIndex = 78
        Me.btn1.Text = "Self Survey"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'lblBaseWiz
        '
        Me.lblBaseWiz.AutoSize = True
        Me.lblBaseWiz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBaseWiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseWiz.ForeColor = System.Drawing.Color.Blue
        Me.lblBaseWiz.Location = New System.Drawing.Point(6, 25)
        Me.lblBaseWiz.Name = "lblBaseWiz"
        Me.lblBaseWiz.Size = New System.Drawing.Size(154, 20)
        Me.lblBaseWiz.TabIndex = 86
        Me.lblBaseWiz.Text = "Base Station Wizard"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Collecting Data"
        '
        'lblOPUS1
        '
        Me.lblOPUS1.AutoSize = True
        Me.lblOPUS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOPUS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOPUS1.ForeColor = System.Drawing.Color.Blue
        Me.lblOPUS1.Location = New System.Drawing.Point(16, 50)
        Me.lblOPUS1.Name = "lblOPUS1"
        Me.lblOPUS1.Size = New System.Drawing.Size(106, 20)
        Me.lblOPUS1.TabIndex = 87
        Me.lblOPUS1.Text = "OPUS Survey"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 20)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Upload Data"
        '
        'lblWebOPUS
        '
        Me.lblWebOPUS.AutoSize = True
        Me.lblWebOPUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebOPUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebOPUS.ForeColor = System.Drawing.Color.Blue
        Me.lblWebOPUS.Location = New System.Drawing.Point(481, 60)
        Me.lblWebOPUS.Name = "lblWebOPUS"
        Me.lblWebOPUS.Size = New System.Drawing.Size(116, 20)
        Me.lblWebOPUS.TabIndex = 92
        Me.lblWebOPUS.Text = "OPUS Website"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(300, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 20)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Convert log file to RINEX v2.1 using"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(300, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(183, 20)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "Upload RINEX file to the"
        '
        'lblWebConvert4
        '
        Me.lblWebConvert4.AutoSize = True
        Me.lblWebConvert4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebConvert4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebConvert4.ForeColor = System.Drawing.Color.Blue
        Me.lblWebConvert4.Location = New System.Drawing.Point(557, 30)
        Me.lblWebConvert4.Name = "lblWebConvert4"
        Me.lblWebConvert4.Size = New System.Drawing.Size(73, 20)
        Me.lblWebConvert4.TabIndex = 95
        Me.lblWebConvert4.Text = "Convert4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(300, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(273, 20)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Wait for results from OPUS via e-mail."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(145, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(287, 20)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "More detailed instructions can be found"
        '
        'lblWebMisavik
        '
        Me.lblWebMisavik.AutoSize = True
        Me.lblWebMisavik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebMisavik.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebMisavik.ForeColor = System.Drawing.Color.Blue
        Me.lblWebMisavik.Location = New System.Drawing.Point(430, 197)
        Me.lblWebMisavik.Name = "lblWebMisavik"
        Me.lblWebMisavik.Size = New System.Drawing.Size(45, 20)
        Me.lblWebMisavik.TabIndex = 98
        Me.lblWebMisavik.Text = "here."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(300, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 20)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "Convert Lat/Lon to decimal degrees."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(300, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(301, 20)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "Start this wizard again, enter coordinates."
        '
        'ucWizBOPUS3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblWebMisavik)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblWebConvert4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblWebOPUS)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblOPUS1)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Name = "ucWizBOPUS3"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOPUS1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblWebOPUS As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblWebConvert4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblWebMisavik As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
