<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class boneinstellungen
    Inherits System.Windows.Forms.UserControl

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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Zeile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bontext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fett = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Unterstrichen = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Extrabreit = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Links = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tblogo = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cbbarcode = New System.Windows.Forms.CheckBox()
        Me.cbeur = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Boneinstellungen"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Zeilen 1 bis 10: Kopf des Kassenbons, Zeile 11: Ende des Kassenbons"
        Me.Zeile.ReadOnly = True
        Me.Zeile.HeaderText = "Zeile"
        Me.Zeile.Name = "Zeile"
        Me.Zeile.Width = 50
        Me.Bontext.HeaderText = "Text"
        Me.Bontext.Name = "Bontext"
        Me.Bontext.Width = 330
        Me.Fett.HeaderText = "fett"
        Me.Fett.Name = "Fett"
        Me.Fett.Width = 60
        Me.Unterstrichen.HeaderText = "unterstrichen"
        Me.Unterstrichen.Name = "Unterstrichen"
        Me.Unterstrichen.Width = 80
        Me.Extrabreit.HeaderText = "extrabreit"
        Me.Extrabreit.Name = "Extrabreit"
        Me.Extrabreit.Width = 70
        Me.Links.HeaderText = "links"
        Me.Links.Name = "Links"
        Me.Links.Width = 60
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Zeile, Me.Bontext, Me.Fett, Me.Unterstrichen, Me.Extrabreit, Me.Links})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 62)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(700, 290)
        Me.DataGridView1.TabIndex = 2
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 368)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Logo (Bilddatei):"
        Me.tblogo.Location = New System.Drawing.Point(110, 365)
        Me.tblogo.Name = "tblogo"
        Me.tblogo.Size = New System.Drawing.Size(480, 20)
        Me.tblogo.TabIndex = 4
        Me.Button2.Location = New System.Drawing.Point(600, 363)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        Me.cbbarcode.AutoSize = True
        Me.cbbarcode.Location = New System.Drawing.Point(10, 395)
        Me.cbbarcode.Name = "cbbarcode"
        Me.cbbarcode.Size = New System.Drawing.Size(200, 17)
        Me.cbbarcode.TabIndex = 6
        Me.cbbarcode.Text = "Barcodes auf dem Kassenbon drucken"
        Me.cbeur.AutoSize = True
        Me.cbeur.Location = New System.Drawing.Point(10, 420)
        Me.cbeur.Name = "cbeur"
        Me.cbeur.Size = New System.Drawing.Size(300, 17)
        Me.cbeur.TabIndex = 7
        Me.cbeur.Text = "Beträge mit ""EUR"" statt mit Währungszeichen drucken"
        Me.Button1.Location = New System.Drawing.Point(10, 455)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Speichern"
        Me.Button1.UseVisualStyleBackColor = True
        Me.OpenFileDialog1.Filter = "Bilder|*.bmp;*.png;*.jpg;*.gif|Alle Dateien|*.*"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tblogo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cbbarcode)
        Me.Controls.Add(Me.cbeur)
        Me.Controls.Add(Me.Button1)
        Me.Name = "boneinstellungen"
        Me.Size = New System.Drawing.Size(1017, 708)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Zeile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bontext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fett As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Unterstrichen As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Extrabreit As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Links As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tblogo As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cbbarcode As System.Windows.Forms.CheckBox
    Friend WithEvents cbeur As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
