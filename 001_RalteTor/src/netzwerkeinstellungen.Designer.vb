<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class netzwerkeinstellungen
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
        Me.cblokal = New System.Windows.Forms.RadioButton()
        Me.cbnetz = New System.Windows.Forms.RadioButton()
        Me.tbserveradresse = New System.Windows.Forms.TextBox()
        Me.tbuser = New System.Windows.Forms.TextBox()
        Me.tbpasswort = New System.Windows.Forms.TextBox()
        Me.tbport = New System.Windows.Forms.TextBox()
        Me.tbdb = New System.Windows.Forms.TextBox()
        Me.cbssl = New System.Windows.Forms.ComboBox()
        Me.cbprotokoll = New System.Windows.Forms.ComboBox()
        Me.cbtimeout = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.cblokal.Location = New System.Drawing.Point(20, 15)
        Me.cblokal.Size = New System.Drawing.Size(330, 20)
        Me.cblokal.Name = "cblokal"
        Me.cblokal.Text = "lokale Datenbank (db.sdf)"
        Me.cblokal.Checked = True
        Me.cbnetz.Location = New System.Drawing.Point(20, 38)
        Me.cbnetz.Size = New System.Drawing.Size(330, 20)
        Me.cbnetz.Name = "cbnetz"
        Me.cbnetz.Text = "Netzwerk (MySQL-Server)"
        Dim beschriftung() As String = {"Serveradresse", "Benutzer", "Passwort", "Port", "Datenbank", "SSL-Modus", "Protokoll", "Timeout"}
        Dim felder() As System.Windows.Forms.Control = {Me.tbserveradresse, Me.tbuser, Me.tbpasswort, Me.tbport, Me.tbdb, Me.cbssl, Me.cbprotokoll, Me.cbtimeout}
        Dim namen() As String = {"tbserveradresse", "tbuser", "tbpasswort", "tbport", "tbdb", "cbssl", "cbprotokoll", "cbtimeout"}
        For i As Integer = 0 To 7
            Dim l As New System.Windows.Forms.Label()
            l.Text = beschriftung(i)
            l.Location = New System.Drawing.Point(20, 73 + i * 28)
            l.Size = New System.Drawing.Size(110, 20)
            Me.Controls.Add(l)
            felder(i).Name = namen(i)
            felder(i).Location = New System.Drawing.Point(135, 70 + i * 28)
            felder(i).Size = New System.Drawing.Size(215, 20)
            Me.Controls.Add(felder(i))
        Next
        Me.tbpasswort.UseSystemPasswordChar = True
        Me.cbssl.Items.AddRange(New Object() {"None", "Preferred", "Required"})
        Me.cbprotokoll.Items.AddRange(New Object() {"Socket", "Pipe", "Memory", "Unix"})
        Me.cbtimeout.Items.AddRange(New Object() {"15", "30", "60"})
        Me.Button1.Location = New System.Drawing.Point(135, 300)
        Me.Button1.Size = New System.Drawing.Size(215, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Übernehmen / Datenbank einrichten"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 345)
        Me.Controls.Add(Me.cblokal)
        Me.Controls.Add(Me.cbnetz)
        Me.Controls.Add(Me.Button1)
        Me.Name = "netzwerkeinstellungen"
        Me.Text = "Netzwerkeinstellungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents cblokal As System.Windows.Forms.RadioButton
    Friend WithEvents cbnetz As System.Windows.Forms.RadioButton
    Friend WithEvents tbserveradresse As System.Windows.Forms.TextBox
    Friend WithEvents tbuser As System.Windows.Forms.TextBox
    Friend WithEvents tbpasswort As System.Windows.Forms.TextBox
    Friend WithEvents tbport As System.Windows.Forms.TextBox
    Friend WithEvents tbdb As System.Windows.Forms.TextBox
    Friend WithEvents cbssl As System.Windows.Forms.ComboBox
    Friend WithEvents cbprotokoll As System.Windows.Forms.ComboBox
    Friend WithEvents cbtimeout As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
