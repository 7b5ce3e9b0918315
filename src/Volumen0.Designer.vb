<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volumen0
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Seite16 = New System.Windows.Forms.Label()
        Me.Seite24 = New System.Windows.Forms.Label()
        Me.Seite27 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Seite16
        '
        Me.Seite16.AutoSize = True
        Me.Seite16.BackColor = System.Drawing.Color.White
        Me.Seite16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Seite16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite16.Location = New System.Drawing.Point(66, 59)
        Me.Seite16.Name = "Seite16"
        Me.Seite16.Size = New System.Drawing.Size(68, 18)
        Me.Seite16.TabIndex = 0
        Me.Seite16.Text = "Seite 16"
        '
        'Seite24
        '
        Me.Seite24.AutoSize = True
        Me.Seite24.BackColor = System.Drawing.Color.White
        Me.Seite24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Seite24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite24.Location = New System.Drawing.Point(66, 97)
        Me.Seite24.Name = "Seite24"
        Me.Seite24.Size = New System.Drawing.Size(68, 18)
        Me.Seite24.TabIndex = 1
        Me.Seite24.Text = "Seite 24"
        '
        'Seite27
        '
        Me.Seite27.AutoSize = True
        Me.Seite27.BackColor = System.Drawing.Color.White
        Me.Seite27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Seite27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite27.Location = New System.Drawing.Point(66, 135)
        Me.Seite27.Name = "Seite27"
        Me.Seite27.Size = New System.Drawing.Size(68, 18)
        Me.Seite27.TabIndex = 2
        Me.Seite27.Text = "Seite 27"
        '
        'Volumen0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Seite16)
        Me.Controls.Add(Me.Seite24)
        Me.Controls.Add(Me.Seite27)
        Me.Name = "Volumen0"
        Me.Text = "Volumen Inhalt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Seite16 As System.Windows.Forms.Label
    Friend WithEvents Seite24 As System.Windows.Forms.Label
    Friend WithEvents Seite27 As System.Windows.Forms.Label
End Class
