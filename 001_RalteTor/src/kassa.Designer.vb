<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kassa
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UcPOS1 = New RalteTor.ucPOS()
        Me.SuspendLayout()
        Me.UcPOS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcPOS1.Name = "UcPOS1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1024, 740)
        Me.Controls.Add(Me.UcPOS1)
        Me.Name = "kassa"
        Me.Text = "Kasse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents UcPOS1 As RalteTor.ucPOS
End Class
