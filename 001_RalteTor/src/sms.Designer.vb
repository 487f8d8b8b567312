<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sms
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblempfaenger = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbnummer = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbnachricht = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Empfänger:"
        Me.lblempfaenger.AutoSize = True
        Me.lblempfaenger.Location = New System.Drawing.Point(100, 12)
        Me.lblempfaenger.Name = "lblempfaenger"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Handynummer:"
        Me.tbnummer.Location = New System.Drawing.Point(100, 37)
        Me.tbnummer.Name = "tbnummer"
        Me.tbnummer.Size = New System.Drawing.Size(200, 20)
        Me.tbnummer.TabIndex = 0
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Nachricht:"
        Me.tbnachricht.Location = New System.Drawing.Point(100, 65)
        Me.tbnachricht.MaxLength = 159
        Me.tbnachricht.Multiline = True
        Me.tbnachricht.Name = "tbnachricht"
        Me.tbnachricht.Size = New System.Drawing.Size(380, 90)
        Me.tbnachricht.TabIndex = 1
        Me.Button1.Location = New System.Drawing.Point(380, 165)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "SMS senden"
        Me.Button1.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 200)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbnachricht)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbnummer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblempfaenger)
        Me.Controls.Add(Me.Label1)
        Me.Name = "sms"
        Me.Text = "Kunde benachrichtigen (SMS)"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblempfaenger As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbnummer As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbnachricht As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
