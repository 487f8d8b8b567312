<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the window around one ucbackup control docked to fill it. SuspendLayout and
    ''' ResumeLayout(False) hold back layout until all properties are set.
    ''' </summary>
    Public Sub New()
        Me.Ucbackup1 = New ucbackup()
        Me.SuspendLayout()
        Me.Ucbackup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ucbackup1.Name = "Ucbackup1"
        Me.ClientSize = New System.Drawing.Size(1150, 760)
        Me.AutoScroll = True
        Me.Controls.Add(Me.Ucbackup1)
        Me.Name = "Form11"
        Me.Text = "Datensicherung ausführen"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Ucbackup1 As ucbackup
End Class
