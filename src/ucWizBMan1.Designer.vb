<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWizBMan1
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
        Me.btnSaveCoords = New System.Windows.Forms.Button()
        Me.lblConfWiz = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.lblBaseWiz = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblElevation = New System.Windows.Forms.Label()
        Me.lblLongitude = New System.Windows.Forms.Label()
        Me.lblLatitude = New System.Windows.Forms.Label()
        Me.tbLat = New System.Windows.Forms.TextBox()
        Me.tbLon = New System.Windows.Forms.TextBox()
        Me.tbAlt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnSaveCoords
        '
        Me.btnSaveCoords.BackColor = System.Drawing.Color.White
        Me.btnSaveCoords.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveCoords.Location = New System.Drawing.Point(300, 120)
        Me.btnSaveCoords.Name = "btnSaveCoords"
        Me.btnSaveCoords.Size = New System.Drawing.Size(171, 29)
        Me.btnSaveCoords.TabIndex = 78
        Me.btnSaveCoords.Text = "Save Coordinates"
        Me.btnSaveCoords.UseVisualStyleBackColor = False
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
        Me.Label1.Size = New System.Drawing.Size(173, 20)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Enter your coordinates:"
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
        Me.Label3.Location = New System.Drawing.Point(16, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 20)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Enter Coordinates"
        '
        'lblElevation
        '
        Me.lblElevation.AutoSize = True
        Me.lblElevation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElevation.Location = New System.Drawing.Point(300, 90)
        Me.lblElevation.Name = "lblElevation"
        Me.lblElevation.Size = New System.Drawing.Size(78, 20)
        Me.lblElevation.TabIndex = 93
        Me.lblElevation.Text = "Elevation:"
        '
        'lblLongitude
        '
        Me.lblLongitude.AutoSize = True
        Me.lblLongitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.Location = New System.Drawing.Point(300, 60)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(84, 20)
        Me.lblLongitude.TabIndex = 92
        Me.lblLongitude.Text = "Longitude:"
        '
        'lblLatitude
        '
        Me.lblLatitude.AutoSize = True
        Me.lblLatitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.Location = New System.Drawing.Point(300, 30)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(71, 20)
        Me.lblLatitude.TabIndex = 91
        Me.lblLatitude.Text = "Latitude:"
        '
        'tbLat
        '
        Me.tbLat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLat.Location = New System.Drawing.Point(390, 27)
        Me.tbLat.Name = "tbLat"
        Me.tbLat.Size = New System.Drawing.Size(140, 26)
        Me.tbLat.TabIndex = 128
        Me.tbLat.Text = "40.123456"
        '
        'tbLon
        '
        Me.tbLon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLon.Location = New System.Drawing.Point(390, 57)
        Me.tbLon.Name = "tbLon"
        Me.tbLon.Size = New System.Drawing.Size(140, 26)
        Me.tbLon.TabIndex = 129
        Me.tbLon.Text = "-90.123456"
        '
        'tbAlt
        '
        Me.tbAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAlt.Location = New System.Drawing.Point(390, 87)
        Me.tbAlt.Name = "tbAlt"
        Me.tbAlt.Size = New System.Drawing.Size(140, 26)
        Me.tbAlt.TabIndex = 130
        Me.tbAlt.Text = "200.123"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(536, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "(Meters)"
        '
        'ucWizBMan1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbAlt)
        Me.Controls.Add(Me.tbLon)
        Me.Controls.Add(Me.tbLat)
        Me.Controls.Add(Me.lblElevation)
        Me.Controls.Add(Me.lblLongitude)
        Me.Controls.Add(Me.lblLatitude)
        Me.Controls.Add(Me.lblBaseWiz)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblConfWiz)
        Me.Controls.Add(Me.btnSaveCoords)
        Me.Name = "ucWizBMan1"
        Me.Size = New System.Drawing.Size(650, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSaveCoords As System.Windows.Forms.Button
    Friend WithEvents lblConfWiz As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lblBaseWiz As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblElevation As System.Windows.Forms.Label
    Friend WithEvents lblLongitude As System.Windows.Forms.Label
    Friend WithEvents lblLatitude As System.Windows.Forms.Label
    Friend WithEvents tbLat As System.Windows.Forms.TextBox
    Friend WithEvents tbLon As System.Windows.Forms.TextBox
    Friend WithEvents tbAlt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
