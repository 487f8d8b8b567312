<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wiederkehrendezahlungen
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wiederkehrendezahlungen))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DbDataSet6 = New RalteTor.dbDataSet6()
        Me.AuftragzweiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuftragzweiTableAdapter = New RalteTor.dbDataSet6TableAdapters.auftragzweiTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.art = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechnungsnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RechnungsdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gesamtnetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WztageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WzerledigtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WznextterminDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ZahlungNichtMehrWiederholenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechnungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AuftragErstellenUndAusdruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuftragzweiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(3, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(228, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Alle wiederkehrenden Zahlungen anzeigen"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.art, Me.RechnungsnummerDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.PlzDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.RechnungsdatumDataGridViewTextBoxColumn, Me.gesamtnetto, Me.IDDataGridViewTextBoxColumn, Me.WzDataGridViewTextBoxColumn, Me.WztageDataGridViewTextBoxColumn, Me.WzerledigtDataGridViewTextBoxColumn, Me.WznextterminDataGridViewTextBoxColumn})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.AuftragzweiBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 84)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.Size = New System.Drawing.Size(927, 536)
        Me.DataGridView1.TabIndex = 1
        '
        'DbDataSet6
        '
        Me.DbDataSet6.DataSetName = "dbDataSet6"
        Me.DbDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuftragzweiBindingSource
        '
        Me.AuftragzweiBindingSource.DataMember = "auftragzwei"
        Me.AuftragzweiBindingSource.DataSource = Me.DbDataSet6
        '
        'AuftragzweiTableAdapter
        '
        Me.AuftragzweiTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(226, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(437, 31)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fällige wiederkehrende Zahlungen:"
        '
        'art
        '
        Me.art.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.art.DataPropertyName = "art"
        Me.art.FillWeight = 80.0!
        Me.art.HeaderText = "Art"
        Me.art.Name = "art"
        Me.art.ReadOnly = True
        '
        'RechnungsnummerDataGridViewTextBoxColumn
        '
        Me.RechnungsnummerDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RechnungsnummerDataGridViewTextBoxColumn.DataPropertyName = "rechnungsnummer"
        Me.RechnungsnummerDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.RechnungsnummerDataGridViewTextBoxColumn.HeaderText = "Auftrag Nr."
        Me.RechnungsnummerDataGridViewTextBoxColumn.Name = "RechnungsnummerDataGridViewTextBoxColumn"
        Me.RechnungsnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PlzDataGridViewTextBoxColumn
        '
        Me.PlzDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PlzDataGridViewTextBoxColumn.DataPropertyName = "plz"
        Me.PlzDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.PlzDataGridViewTextBoxColumn.HeaderText = "PLZ"
        Me.PlzDataGridViewTextBoxColumn.Name = "PlzDataGridViewTextBoxColumn"
        Me.PlzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        Me.OrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RechnungsdatumDataGridViewTextBoxColumn
        '
        Me.RechnungsdatumDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RechnungsdatumDataGridViewTextBoxColumn.DataPropertyName = "rechnungsdatum"
        Me.RechnungsdatumDataGridViewTextBoxColumn.HeaderText = "RG-Datum"
        Me.RechnungsdatumDataGridViewTextBoxColumn.Name = "RechnungsdatumDataGridViewTextBoxColumn"
        Me.RechnungsdatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'gesamtnetto
        '
        Me.gesamtnetto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.gesamtnetto.DataPropertyName = "gesamtnetto"
        Me.gesamtnetto.FillWeight = 80.0!
        Me.gesamtnetto.HeaderText = "Netto"
        Me.gesamtnetto.Name = "gesamtnetto"
        Me.gesamtnetto.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'WzDataGridViewTextBoxColumn
        '
        Me.WzDataGridViewTextBoxColumn.DataPropertyName = "wz"
        Me.WzDataGridViewTextBoxColumn.HeaderText = "wz"
        Me.WzDataGridViewTextBoxColumn.Name = "WzDataGridViewTextBoxColumn"
        Me.WzDataGridViewTextBoxColumn.ReadOnly = True
        Me.WzDataGridViewTextBoxColumn.Visible = False
        '
        'WztageDataGridViewTextBoxColumn
        '
        Me.WztageDataGridViewTextBoxColumn.DataPropertyName = "wztage"
        Me.WztageDataGridViewTextBoxColumn.HeaderText = "wztage"
        Me.WztageDataGridViewTextBoxColumn.Name = "WztageDataGridViewTextBoxColumn"
        Me.WztageDataGridViewTextBoxColumn.ReadOnly = True
        Me.WztageDataGridViewTextBoxColumn.Visible = False
        '
        'WzerledigtDataGridViewTextBoxColumn
        '
        Me.WzerledigtDataGridViewTextBoxColumn.DataPropertyName = "wzerledigt"
        Me.WzerledigtDataGridViewTextBoxColumn.HeaderText = "wzerledigt"
        Me.WzerledigtDataGridViewTextBoxColumn.Name = "WzerledigtDataGridViewTextBoxColumn"
        Me.WzerledigtDataGridViewTextBoxColumn.ReadOnly = True
        Me.WzerledigtDataGridViewTextBoxColumn.Visible = False
        '
        'WznextterminDataGridViewTextBoxColumn
        '
        Me.WznextterminDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.WznextterminDataGridViewTextBoxColumn.DataPropertyName = "wznexttermin"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WznextterminDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.WznextterminDataGridViewTextBoxColumn.HeaderText = "Termin"
        Me.WznextterminDataGridViewTextBoxColumn.Name = "WznextterminDataGridViewTextBoxColumn"
        Me.WznextterminDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZahlungNichtMehrWiederholenToolStripMenuItem, Me.RechnungToolStripMenuItem, Me.AuftragErstellenUndAusdruckenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(578, 70)
        '
        'ZahlungNichtMehrWiederholenToolStripMenuItem
        '
        Me.ZahlungNichtMehrWiederholenToolStripMenuItem.Name = "ZahlungNichtMehrWiederholenToolStripMenuItem"
        Me.ZahlungNichtMehrWiederholenToolStripMenuItem.Size = New System.Drawing.Size(577, 22)
        Me.ZahlungNichtMehrWiederholenToolStripMenuItem.Text = "Zahlung nicht mehr wiederholen"
        '
        'RechnungToolStripMenuItem
        '
        Me.RechnungToolStripMenuItem.Name = "RechnungToolStripMenuItem"
        Me.RechnungToolStripMenuItem.Size = New System.Drawing.Size(577, 22)
        Me.RechnungToolStripMenuItem.Text = "Auftrag erstellen und bearbeiten (es wird automatisch ein neuen Zahlungstermin er" & _
            "stellt)"
        '
        'AuftragErstellenUndAusdruckenToolStripMenuItem
        '
        Me.AuftragErstellenUndAusdruckenToolStripMenuItem.Name = "AuftragErstellenUndAusdruckenToolStripMenuItem"
        Me.AuftragErstellenUndAusdruckenToolStripMenuItem.Size = New System.Drawing.Size(577, 22)
        Me.AuftragErstellenUndAusdruckenToolStripMenuItem.Text = "Auftrag erstellen und sofort ausdrucken (es wird automatisch ein neuer Zahlungster" & _
            "min erstellt)"
        '
        'wiederkehrendezahlungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 620)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "wiederkehrendezahlungen"
        Me.Text = "Fällige wiederkehrende Zahlungen"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuftragzweiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DbDataSet6 As RalteTor.dbDataSet6
    Friend WithEvents AuftragzweiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuftragzweiTableAdapter As RalteTor.dbDataSet6TableAdapters.auftragzweiTableAdapter
    Friend WithEvents art As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechnungsnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirmaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RechnungsdatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gesamtnetto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WztageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WzerledigtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WznextterminDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ZahlungNichtMehrWiederholenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RechnungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AuftragErstellenUndAusdruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
