<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Meldebestand
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Meldebestand))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.artikelnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.artikel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.warenbestand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mbestand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lieferant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ean = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ekpreis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.artikelnummer, Me.artikel, Me.warenbestand, Me.mbestand, Me.lieferant, Me.ean, Me.ekpreis})
        Me.DataGridView1.Location = New System.Drawing.Point(0, 38)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(984, 593)
        Me.DataGridView1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "aktualisieren"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(120, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "suche:"
        Me.Label1.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(335, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Suche abbrechen"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(478, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "0"
        Me.Label2.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(864, 9)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "drucken"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'artikelnummer
        '
        Me.artikelnummer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.artikelnummer.FillWeight = 35.0!
        Me.artikelnummer.HeaderText = "Artikelnummer"
        Me.artikelnummer.Name = "artikelnummer"
        Me.artikelnummer.ReadOnly = True
        '
        'artikel
        '
        Me.artikel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.artikel.HeaderText = "Artikel"
        Me.artikel.Name = "artikel"
        Me.artikel.ReadOnly = True
        '
        'warenbestand
        '
        Me.warenbestand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.warenbestand.FillWeight = 35.0!
        Me.warenbestand.HeaderText = "Warenbestand"
        Me.warenbestand.Name = "warenbestand"
        Me.warenbestand.ReadOnly = True
        '
        'mbestand
        '
        Me.mbestand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.mbestand.FillWeight = 35.0!
        Me.mbestand.HeaderText = "Meldebestand"
        Me.mbestand.Name = "mbestand"
        Me.mbestand.ReadOnly = True
        '
        'lieferant
        '
        Me.lieferant.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.lieferant.FillWeight = 70.0!
        Me.lieferant.HeaderText = "Lieferant"
        Me.lieferant.Name = "lieferant"
        Me.lieferant.ReadOnly = True
        '
        'ean
        '
        Me.ean.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ean.FillWeight = 40.0!
        Me.ean.HeaderText = "EAN"
        Me.ean.Name = "ean"
        Me.ean.ReadOnly = True
        '
        'ekpreis
        '
        Me.ekpreis.HeaderText = "ekpreis"
        Me.ekpreis.Name = "ekpreis"
        Me.ekpreis.ReadOnly = True
        Me.ekpreis.Visible = False
        '
        'Meldebestand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 631)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Meldebestand"
        Me.Text = "Artikel mit weniger Bestand als Meldebestand"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents artikelnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents artikel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents warenbestand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mbestand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lieferant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ean As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ekpreis As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
