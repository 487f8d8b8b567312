<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kassenbuchonlineeinstellungen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kassenbuchonlineeinstellungen))
        Me.tbfirma = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbpasswort = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbbenutzer = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbemailsteuerberater = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'tbfirma
        '
        Me.tbfirma.Location = New System.Drawing.Point(167, 140)
        Me.tbfirma.Name = "tbfirma"
        Me.tbfirma.Size = New System.Drawing.Size(463, 20)
        Me.tbfirma.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Firma:"
        '
        'tbpasswort
        '
        Me.tbpasswort.Location = New System.Drawing.Point(167, 97)
        Me.tbpasswort.Name = "tbpasswort"
        Me.tbpasswort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbpasswort.Size = New System.Drawing.Size(463, 20)
        Me.tbpasswort.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Passwort:"
        '
        'tbbenutzer
        '
        Me.tbbenutzer.Location = New System.Drawing.Point(167, 56)
        Me.tbbenutzer.Name = "tbbenutzer"
        Me.tbbenutzer.Size = New System.Drawing.Size(463, 20)
        Me.tbbenutzer.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Benutzername:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(555, 217)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "eMail Steuerberater:"
        '
        'tbemailsteuerberater
        '
        Me.tbemailsteuerberater.Location = New System.Drawing.Point(167, 180)
        Me.tbemailsteuerberater.Name = "tbemailsteuerberater"
        Me.tbemailsteuerberater.Size = New System.Drawing.Size(463, 20)
        Me.tbemailsteuerberater.TabIndex = 16
        '
        'kassenbuchonlineeinstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 254)
        Me.Controls.Add(Me.tbemailsteuerberater)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbfirma)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbpasswort)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbbenutzer)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "kassenbuchonlineeinstellungen"
        Me.Text = "Kassenbuch Online Einstellungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbfirma As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbpasswort As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbbenutzer As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbemailsteuerberater As System.Windows.Forms.TextBox
End Class
