Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.DGV = New System.Windows.Forms.DataGridView
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Art = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rechnungsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Firma = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nachname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Vorname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Strasse = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HSNr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PLZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Ort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Land = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Netto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Steuer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RGDatum = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.kdnr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WeiterbearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DruckenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label8 = New System.Windows.Forms.Label
        Me.AuftragBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet
        Me.AuftragTableAdapter = New RalteTor.dbDataSetTableAdapters.auftragTableAdapter
        Me.Doc1 = New IDEALSoftware.VpeStandard.VpeControl
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.lblanzahl = New System.Windows.Forms.Label
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.AuftragBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Auftragsübersicht vom:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(126, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "01.01.2000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(188, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "bis:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(209, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "01.01.2000"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Rechnung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(384, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Netto :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(434, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "0"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckFileExists = False
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.FileName = "*.txt"
        Me.SaveFileDialog1.Title = "Daten exportieren"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(850, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 24)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Daten in eine Datei exportieren"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(434, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(384, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "MwSt :"
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.AllowUserToOrderColumns = True
        Me.DGV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Art, Me.Rechnungsnummer, Me.Firma, Me.Nachname, Me.Vorname, Me.Strasse, Me.HSNr, Me.PLZ, Me.Ort, Me.Land, Me.Netto, Me.Steuer, Me.Column3, Me.RGDatum, Me.Column1, Me.Column2, Me.kdnr})
        Me.DGV.ContextMenuStrip = Me.ContextMenuStrip2
        Me.DGV.Location = New System.Drawing.Point(2, 68)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersWidth = 4
        Me.DGV.Size = New System.Drawing.Size(1083, 602)
        Me.DGV.TabIndex = 12
        '
        'ID
        '
        Me.ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ID.FillWeight = 20.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'Art
        '
        Me.Art.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Art.FillWeight = 63.74718!
        Me.Art.HeaderText = "Auftragsart"
        Me.Art.Name = "Art"
        Me.Art.ReadOnly = True
        '
        'Rechnungsnummer
        '
        Me.Rechnungsnummer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Rechnungsnummer.FillWeight = 63.74718!
        Me.Rechnungsnummer.HeaderText = "Auftragsnr."
        Me.Rechnungsnummer.Name = "Rechnungsnummer"
        Me.Rechnungsnummer.ReadOnly = True
        '
        'Firma
        '
        Me.Firma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Firma.FillWeight = 79.68398!
        Me.Firma.HeaderText = "Firma"
        Me.Firma.Name = "Firma"
        Me.Firma.ReadOnly = True
        '
        'Nachname
        '
        Me.Nachname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nachname.FillWeight = 79.68398!
        Me.Nachname.HeaderText = "Nachname"
        Me.Nachname.Name = "Nachname"
        Me.Nachname.ReadOnly = True
        '
        'Vorname
        '
        Me.Vorname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Vorname.FillWeight = 79.68398!
        Me.Vorname.HeaderText = "Vorname"
        Me.Vorname.Name = "Vorname"
        Me.Vorname.ReadOnly = True
        '
        'Strasse
        '
        Me.Strasse.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Strasse.FillWeight = 79.68398!
        Me.Strasse.HeaderText = "Strasse"
        Me.Strasse.Name = "Strasse"
        Me.Strasse.ReadOnly = True
        '
        'HSNr
        '
        Me.HSNr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.HSNr.FillWeight = 39.84199!
        Me.HSNr.HeaderText = "HS-Nr."
        Me.HSNr.Name = "HSNr"
        Me.HSNr.ReadOnly = True
        '
        'PLZ
        '
        Me.PLZ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PLZ.FillWeight = 39.84199!
        Me.PLZ.HeaderText = "PLZ"
        Me.PLZ.Name = "PLZ"
        Me.PLZ.ReadOnly = True
        '
        'Ort
        '
        Me.Ort.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Ort.FillWeight = 79.68398!
        Me.Ort.HeaderText = "Ort"
        Me.Ort.Name = "Ort"
        Me.Ort.ReadOnly = True
        '
        'Land
        '
        Me.Land.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Land.FillWeight = 63.74718!
        Me.Land.HeaderText = "Land"
        Me.Land.Name = "Land"
        Me.Land.ReadOnly = True
        '
        'Netto
        '
        Me.Netto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Netto.FillWeight = 55.77879!
        Me.Netto.HeaderText = "Netto"
        Me.Netto.Name = "Netto"
        Me.Netto.ReadOnly = True
        '
        'Steuer
        '
        Me.Steuer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Steuer.FillWeight = 55.77879!
        Me.Steuer.HeaderText = "Steuer"
        Me.Steuer.Name = "Steuer"
        Me.Steuer.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 55.77879!
        Me.Column3.HeaderText = "Brutto"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'RGDatum
        '
        Me.RGDatum.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RGDatum.FillWeight = 95.62078!
        Me.RGDatum.HeaderText = "RG.-Datum"
        Me.RGDatum.Name = "RGDatum"
        Me.RGDatum.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 63.74718!
        Me.Column1.HeaderText = "bezahlt am"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 63.74718!
        Me.Column2.HeaderText = "bezahlt mit"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'kdnr
        '
        Me.kdnr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.kdnr.FillWeight = 50.0!
        Me.kdnr.HeaderText = "KdNr."
        Me.kdnr.Name = "kdnr"
        Me.kdnr.ReadOnly = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WeiterbearbeitenToolStripMenuItem, Me.DruckenToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(163, 48)
        '
        'WeiterbearbeitenToolStripMenuItem
        '
        Me.WeiterbearbeitenToolStripMenuItem.Name = "WeiterbearbeitenToolStripMenuItem"
        Me.WeiterbearbeitenToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.WeiterbearbeitenToolStripMenuItem.Text = "weiterbearbeiten"
        '
        'DruckenToolStripMenuItem1
        '
        Me.DruckenToolStripMenuItem1.Name = "DruckenToolStripMenuItem1"
        Me.DruckenToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.DruckenToolStripMenuItem1.Text = "Druckvorschau"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(520, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "pfad"
        Me.Label8.Visible = False
        '
        'AuftragBindingSource
        '
        Me.AuftragBindingSource.DataMember = "auftrag"
        Me.AuftragBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuftragTableAdapter
        '
        Me.AuftragTableAdapter.ClearBeforeFill = True
        '
        'Doc1
        '
        Me.Doc1.DocFileReadOnly = False
        Me.Doc1.EnableHelpRouting = False
        Me.Doc1.EnablePrintSetupDialog = True
        Me.Doc1.ExternalWindow = True
        Me.Doc1.GridMode = IDEALSoftware.VpeStandard.GridMode.InBackground
        Me.Doc1.GridVisible = False
        Me.Doc1.Location = New System.Drawing.Point(1046, 8)
        Me.Doc1.Name = "Doc1"
        Me.Doc1.PageFormat = CType(-1, IDEALSoftware.VpeStandard.PageFormat)
        Me.Doc1.PageHeight = 29.7
        Me.Doc1.PageOrientation = IDEALSoftware.VpeStandard.PageOrientation.Portrait
        Me.Doc1.PageScroller = True
        Me.Doc1.PageScrollerTracking = True
        Me.Doc1.PageWidth = 21.0
        Me.Doc1.PaperView = True
        Me.Doc1.PreviewCtrl = IDEALSoftware.VpeStandard.PreviewCtrl.Full
        Me.Doc1.Rulers = True
        Me.Doc1.RulersMeasure = IDEALSoftware.VpeStandard.RulersMeasure.Centimeters
        Me.Doc1.Size = New System.Drawing.Size(28, 31)
        Me.Doc1.StatusBar = True
        Me.Doc1.StatusSegment = True
        Me.Doc1.SwapFileName = Nothing
        Me.Doc1.TabIndex = 15
        Me.Doc1.TabStop = False
        Me.Doc1.tbAbout = True
        Me.Doc1.tbClose = True
        Me.Doc1.tbGrid = False
        Me.Doc1.tbHelp = True
        Me.Doc1.tbMail = True
        Me.Doc1.tbNavigate = True
        Me.Doc1.tbOpen = True
        Me.Doc1.tbPrint = True
        Me.Doc1.tbSave = True
        Me.Doc1.tbScale = True
        Me.Doc1.Text = "SYLERIX-Auftrag: Druckansicht"
        Me.Doc1.ToolBar = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(383, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Brutto :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(434, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 16)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(32, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(189, 26)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "INFO: Mit rechter Maustaste kann " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gedruckt und weiterbearbeitet werden."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(660, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(171, 24)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Daten ausdrucken"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(660, 37)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(171, 23)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "in Excel öffnen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(850, 38)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(186, 23)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "per eMail versenden"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lblanzahl
        '
        Me.lblanzahl.AutoSize = True
        Me.lblanzahl.Location = New System.Drawing.Point(209, 8)
        Me.lblanzahl.Name = "lblanzahl"
        Me.lblanzahl.Size = New System.Drawing.Size(13, 13)
        Me.lblanzahl.TabIndex = 22
        Me.lblanzahl.Text = "0"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1086, 670)
        Me.Controls.Add(Me.lblanzahl)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Doc1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form7"
        Me.Text = "Auftragsübersicht"
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.AuftragBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
