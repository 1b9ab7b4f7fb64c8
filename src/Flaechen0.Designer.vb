<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Flaechen0
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Seite7 = New System.Windows.Forms.Label()
        Me.Seite8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Seite7
        '
        Me.Seite7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Seite7.AutoSize = True
        Me.Seite7.BackColor = System.Drawing.Color.White
        Me.Seite7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite7.Location = New System.Drawing.Point(40, 124)
        Me.Seite7.Name = "Seite7"
        Me.Seite7.Size = New System.Drawing.Size(60, 16)
        Me.Seite7.TabIndex = 0
        Me.Seite7.Text = "Seite 7"
        '
        'Seite8
        '
        Me.Seite8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Seite8.AutoSize = True
        Me.Seite8.BackColor = System.Drawing.Color.White
        Me.Seite8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite8.Location = New System.Drawing.Point(40, 164)
        Me.Seite8.Name = "Seite8"
        Me.Seite8.Size = New System.Drawing.Size(60, 16)
        Me.Seite8.TabIndex = 1
        Me.Seite8.Text = "Seite 8"
        '
        'Flaechen0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Seite7)
        Me.Controls.Add(Me.Seite8)
        Me.Name = "Flaechen0"
        Me.Text = "Flaechen Inhalt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Seite7 As Label
    Friend WithEvents Seite8 As Label
End Class
