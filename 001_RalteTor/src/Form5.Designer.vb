<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechnungsnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnzahlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HausnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProsteuerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GeldsteuerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NpreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BpreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProrabattDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GeldrabattDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtnettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtsteuerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechnungsbetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnzahlungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ForderungsbetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechnungsdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuftragBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.AuftragTableAdapter = New RalteTor.dbDataSetTableAdapters.auftragTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuftragBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.RechnungsnummerDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.PlzDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.ArtikelDataGridViewTextBoxColumn, Me.AnzahlDataGridViewTextBoxColumn, Me.ZahlungsbedingungenDataGridViewTextBoxColumn, Me.ArtDataGridViewTextBoxColumn, Me.HausnummerDataGridViewTextBoxColumn, Me.ProsteuerDataGridViewTextBoxColumn, Me.GeldsteuerDataGridViewTextBoxColumn, Me.NpreisDataGridViewTextBoxColumn, Me.BpreisDataGridViewTextBoxColumn, Me.ProrabattDataGridViewTextBoxColumn, Me.GeldrabattDataGridViewTextBoxColumn, Me.LieferartDataGridViewTextBoxColumn, Me.GesamtnettoDataGridViewTextBoxColumn, Me.GesamtsteuerDataGridViewTextBoxColumn, Me.RechnungsbetragDataGridViewTextBoxColumn, Me.AnzahlungDataGridViewTextBoxColumn, Me.ForderungsbetragDataGridViewTextBoxColumn, Me.RechnungsdatumDataGridViewTextBoxColumn, Me.SkontoDataGridViewTextBoxColumn, Me.BildDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AuftragBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1008, 724)
        Me.DataGridView1.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RechnungsnummerDataGridViewTextBoxColumn
        '
        Me.RechnungsnummerDataGridViewTextBoxColumn.DataPropertyName = "rechnungsnummer"
        Me.RechnungsnummerDataGridViewTextBoxColumn.HeaderText = "rechnungsnummer"
        Me.RechnungsnummerDataGridViewTextBoxColumn.Name = "RechnungsnummerDataGridViewTextBoxColumn"
        Me.RechnungsnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseDataGridViewTextBoxColumn
        '
        Me.StrasseDataGridViewTextBoxColumn.DataPropertyName = "strasse"
        Me.StrasseDataGridViewTextBoxColumn.HeaderText = "strasse"
        Me.StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        Me.StrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PlzDataGridViewTextBoxColumn
        '
        Me.PlzDataGridViewTextBoxColumn.DataPropertyName = "plz"
        Me.PlzDataGridViewTextBoxColumn.HeaderText = "plz"
        Me.PlzDataGridViewTextBoxColumn.Name = "PlzDataGridViewTextBoxColumn"
        Me.PlzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        Me.OrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtikelDataGridViewTextBoxColumn
        '
        Me.ArtikelDataGridViewTextBoxColumn.DataPropertyName = "artikel"
        Me.ArtikelDataGridViewTextBoxColumn.HeaderText = "artikel"
        Me.ArtikelDataGridViewTextBoxColumn.Name = "ArtikelDataGridViewTextBoxColumn"
        Me.ArtikelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AnzahlDataGridViewTextBoxColumn
        '
        Me.AnzahlDataGridViewTextBoxColumn.DataPropertyName = "anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.HeaderText = "anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.Name = "AnzahlDataGridViewTextBoxColumn"
        Me.AnzahlDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZahlungsbedingungenDataGridViewTextBoxColumn
        '
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.DataPropertyName = "zahlungsbedingungen"
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.HeaderText = "zahlungsbedingungen"
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.Name = "ZahlungsbedingungenDataGridViewTextBoxColumn"
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtDataGridViewTextBoxColumn
        '
        Me.ArtDataGridViewTextBoxColumn.DataPropertyName = "art"
        Me.ArtDataGridViewTextBoxColumn.HeaderText = "art"
        Me.ArtDataGridViewTextBoxColumn.Name = "ArtDataGridViewTextBoxColumn"
        Me.ArtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HausnummerDataGridViewTextBoxColumn
        '
        Me.HausnummerDataGridViewTextBoxColumn.DataPropertyName = "hausnummer"
        Me.HausnummerDataGridViewTextBoxColumn.HeaderText = "hausnummer"
        Me.HausnummerDataGridViewTextBoxColumn.Name = "HausnummerDataGridViewTextBoxColumn"
        Me.HausnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProsteuerDataGridViewTextBoxColumn
        '
        Me.ProsteuerDataGridViewTextBoxColumn.DataPropertyName = "prosteuer"
        Me.ProsteuerDataGridViewTextBoxColumn.HeaderText = "prosteuer"
        Me.ProsteuerDataGridViewTextBoxColumn.Name = "ProsteuerDataGridViewTextBoxColumn"
        Me.ProsteuerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GeldsteuerDataGridViewTextBoxColumn
        '
        Me.GeldsteuerDataGridViewTextBoxColumn.DataPropertyName = "geldsteuer"
        Me.GeldsteuerDataGridViewTextBoxColumn.HeaderText = "geldsteuer"
        Me.GeldsteuerDataGridViewTextBoxColumn.Name = "GeldsteuerDataGridViewTextBoxColumn"
        Me.GeldsteuerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NpreisDataGridViewTextBoxColumn
        '
        Me.NpreisDataGridViewTextBoxColumn.DataPropertyName = "npreis"
        Me.NpreisDataGridViewTextBoxColumn.HeaderText = "npreis"
        Me.NpreisDataGridViewTextBoxColumn.Name = "NpreisDataGridViewTextBoxColumn"
        Me.NpreisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BpreisDataGridViewTextBoxColumn
        '
        Me.BpreisDataGridViewTextBoxColumn.DataPropertyName = "bpreis"
        Me.BpreisDataGridViewTextBoxColumn.HeaderText = "bpreis"
        Me.BpreisDataGridViewTextBoxColumn.Name = "BpreisDataGridViewTextBoxColumn"
        Me.BpreisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProrabattDataGridViewTextBoxColumn
        '
        Me.ProrabattDataGridViewTextBoxColumn.DataPropertyName = "prorabatt"
        Me.ProrabattDataGridViewTextBoxColumn.HeaderText = "prorabatt"
        Me.ProrabattDataGridViewTextBoxColumn.Name = "ProrabattDataGridViewTextBoxColumn"
        Me.ProrabattDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GeldrabattDataGridViewTextBoxColumn
        '
        Me.GeldrabattDataGridViewTextBoxColumn.DataPropertyName = "geldrabatt"
        Me.GeldrabattDataGridViewTextBoxColumn.HeaderText = "geldrabatt"
        Me.GeldrabattDataGridViewTextBoxColumn.Name = "GeldrabattDataGridViewTextBoxColumn"
        Me.GeldrabattDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LieferartDataGridViewTextBoxColumn
        '
        Me.LieferartDataGridViewTextBoxColumn.DataPropertyName = "lieferart"
        Me.LieferartDataGridViewTextBoxColumn.HeaderText = "lieferart"
        Me.LieferartDataGridViewTextBoxColumn.Name = "LieferartDataGridViewTextBoxColumn"
        Me.LieferartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GesamtnettoDataGridViewTextBoxColumn
        '
        Me.GesamtnettoDataGridViewTextBoxColumn.DataPropertyName = "gesamtnetto"
        Me.GesamtnettoDataGridViewTextBoxColumn.HeaderText = "gesamtnetto"
        Me.GesamtnettoDataGridViewTextBoxColumn.Name = "GesamtnettoDataGridViewTextBoxColumn"
        Me.GesamtnettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GesamtsteuerDataGridViewTextBoxColumn
        '
        Me.GesamtsteuerDataGridViewTextBoxColumn.DataPropertyName = "gesamtsteuer"
        Me.GesamtsteuerDataGridViewTextBoxColumn.HeaderText = "gesamtsteuer"
        Me.GesamtsteuerDataGridViewTextBoxColumn.Name = "GesamtsteuerDataGridViewTextBoxColumn"
        Me.GesamtsteuerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RechnungsbetragDataGridViewTextBoxColumn
        '
        Me.RechnungsbetragDataGridViewTextBoxColumn.DataPropertyName = "rechnungsbetrag"
        Me.RechnungsbetragDataGridViewTextBoxColumn.HeaderText = "rechnungsbetrag"
        Me.RechnungsbetragDataGridViewTextBoxColumn.Name = "RechnungsbetragDataGridViewTextBoxColumn"
        Me.RechnungsbetragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AnzahlungDataGridViewTextBoxColumn
        '
        Me.AnzahlungDataGridViewTextBoxColumn.DataPropertyName = "anzahlung"
        Me.AnzahlungDataGridViewTextBoxColumn.HeaderText = "anzahlung"
        Me.AnzahlungDataGridViewTextBoxColumn.Name = "AnzahlungDataGridViewTextBoxColumn"
        Me.AnzahlungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ForderungsbetragDataGridViewTextBoxColumn
        '
        Me.ForderungsbetragDataGridViewTextBoxColumn.DataPropertyName = "forderungsbetrag"
        Me.ForderungsbetragDataGridViewTextBoxColumn.HeaderText = "forderungsbetrag"
        Me.ForderungsbetragDataGridViewTextBoxColumn.Name = "ForderungsbetragDataGridViewTextBoxColumn"
        Me.ForderungsbetragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RechnungsdatumDataGridViewTextBoxColumn
        '
        Me.RechnungsdatumDataGridViewTextBoxColumn.DataPropertyName = "rechnungsdatum"
        Me.RechnungsdatumDataGridViewTextBoxColumn.HeaderText = "rechnungsdatum"
        Me.RechnungsdatumDataGridViewTextBoxColumn.Name = "RechnungsdatumDataGridViewTextBoxColumn"
        Me.RechnungsdatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SkontoDataGridViewTextBoxColumn
        '
        Me.SkontoDataGridViewTextBoxColumn.DataPropertyName = "skonto"
        Me.SkontoDataGridViewTextBoxColumn.HeaderText = "skonto"
        Me.SkontoDataGridViewTextBoxColumn.Name = "SkontoDataGridViewTextBoxColumn"
        Me.SkontoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BildDataGridViewTextBoxColumn
        '
        Me.BildDataGridViewTextBoxColumn.DataPropertyName = "bild"
        Me.BildDataGridViewTextBoxColumn.HeaderText = "bild"
        Me.BildDataGridViewTextBoxColumn.Name = "BildDataGridViewTextBoxColumn"
        Me.BildDataGridViewTextBoxColumn.ReadOnly = True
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
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1008, 724)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.Text = "Aufträge"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuftragBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents AuftragBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuftragTableAdapter As RalteTor.dbDataSetTableAdapters.auftragTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechnungsnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirmaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnzahlDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZahlungsbedingungenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HausnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProsteuerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeldsteuerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NpreisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BpreisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProrabattDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeldrabattDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtnettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtsteuerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechnungsbetragDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnzahlungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ForderungsbetragDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechnungsdatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SkontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BildDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
