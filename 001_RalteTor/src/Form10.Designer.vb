<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ProtokollKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Size = New System.Drawing.Size(600, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Die Datenbank muss aktualisiert werden. Bitte führen Sie vorher eine Datensicherung aus."
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProtokollKopierenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ProtokollKopierenToolStripMenuItem.Name = "ProtokollKopierenToolStripMenuItem"
        Me.ProtokollKopierenToolStripMenuItem.Text = "Protokoll kopieren"
        Me.TextBox1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.TextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TextBox1.Location = New System.Drawing.Point(12, 52)
        Me.TextBox1.Size = New System.Drawing.Size(600, 330)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Text = ""
        Me.Button2.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(12, 392)
        Me.Button2.Size = New System.Drawing.Size(200, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Datensicherung ausführen"
        Me.Button1.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(412, 392)
        Me.Button1.Size = New System.Drawing.Size(200, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Datenbankupdate ausführen"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 432)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.KeyPreview = True
        Me.Name = "Form10"
        Me.Text = "Datenbankupdate"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ProtokollKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
