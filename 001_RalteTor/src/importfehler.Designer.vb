<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class importfehler
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tberror = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'tberror
        '
        Me.tberror.Name = "tberror"
        Me.tberror.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tberror.Multiline = True
        Me.tberror.ReadOnly = True
        Me.tberror.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tberror.TabIndex = 0
        '
        'importfehler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.tberror)
        Me.Name = "importfehler"
        Me.Text = "Importprotokoll"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents tberror As System.Windows.Forms.TextBox
End Class
