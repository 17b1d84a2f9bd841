<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class marketmenu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'marketmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1054, 578)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "marketmenu"
        Me.Text = "GChat"
        Me.ResumeLayout(False)

    End Sub
End Class
