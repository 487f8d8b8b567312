<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.ArtikelTableAdapter = New RalteTor.dbDataSetTableAdapters.artikelTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NachExcelExportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuergruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisgruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKPreis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Warenbestand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ArtikelDataGridViewTextBoxColumn, Me.ArtikelnummerDataGridViewTextBoxColumn, Me.BeschreibungDataGridViewTextBoxColumn, Me.SteuergruppeDataGridViewTextBoxColumn, Me.PreisgruppeDataGridViewTextBoxColumn, Me.Column1, Me.LieferantennummerDataGridViewTextBoxColumn, Me.EKPreis, Me.Warenbestand, Me.BildDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ArtikelBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 24)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.Size = New System.Drawing.Size(1108, 762)
        Me.DataGridView1.TabIndex = 0
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "artikel"
        Me.ArtikelBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenToolStripMenuItem, Me.NachExcelExportierenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1108, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'NachExcelExportierenToolStripMenuItem
        '
        Me.NachExcelExportierenToolStripMenuItem.Name = "NachExcelExportierenToolStripMenuItem"
        Me.NachExcelExportierenToolStripMenuItem.Size = New System.Drawing.Size(136, 20)
        Me.NachExcelExportierenToolStripMenuItem.Text = "nach Excel exportieren"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.FillWeight = 25.0!
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtikelDataGridViewTextBoxColumn
        '
        Me.ArtikelDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ArtikelDataGridViewTextBoxColumn.DataPropertyName = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.HeaderText = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.Name = "ArtikelDataGridViewTextBoxColumn"
        Me.ArtikelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtikelnummerDataGridViewTextBoxColumn
        '
        Me.ArtikelnummerDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ArtikelnummerDataGridViewTextBoxColumn.DataPropertyName = "Artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn.FillWeight = 40.0!
        Me.ArtikelnummerDataGridViewTextBoxColumn.HeaderText = "Art-Nr."
        Me.ArtikelnummerDataGridViewTextBoxColumn.Name = "ArtikelnummerDataGridViewTextBoxColumn"
        Me.ArtikelnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BeschreibungDataGridViewTextBoxColumn
        '
        Me.BeschreibungDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BeschreibungDataGridViewTextBoxColumn.DataPropertyName = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.HeaderText = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.Name = "BeschreibungDataGridViewTextBoxColumn"
        Me.BeschreibungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuergruppeDataGridViewTextBoxColumn
        '
        Me.SteuergruppeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SteuergruppeDataGridViewTextBoxColumn.DataPropertyName = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.SteuergruppeDataGridViewTextBoxColumn.HeaderText = "Steuer %"
        Me.SteuergruppeDataGridViewTextBoxColumn.Name = "SteuergruppeDataGridViewTextBoxColumn"
        Me.SteuergruppeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PreisgruppeDataGridViewTextBoxColumn
        '
        Me.PreisgruppeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PreisgruppeDataGridViewTextBoxColumn.DataPropertyName = "Preisgruppe"
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.PreisgruppeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PreisgruppeDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.PreisgruppeDataGridViewTextBoxColumn.HeaderText = "Preis (netto)"
        Me.PreisgruppeDataGridViewTextBoxColumn.Name = "PreisgruppeDataGridViewTextBoxColumn"
        Me.PreisgruppeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 60.0!
        Me.Column1.HeaderText = "Preis (brutto)"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'LieferantennummerDataGridViewTextBoxColumn
        '
        Me.LieferantennummerDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LieferantennummerDataGridViewTextBoxColumn.DataPropertyName = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn.HeaderText = "Lieferant"
        Me.LieferantennummerDataGridViewTextBoxColumn.Name = "LieferantennummerDataGridViewTextBoxColumn"
        Me.LieferantennummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EKPreis
        '
        Me.EKPreis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EKPreis.DataPropertyName = "EKPreis"
        Me.EKPreis.FillWeight = 60.0!
        Me.EKPreis.HeaderText = "EKPreis"
        Me.EKPreis.Name = "EKPreis"
        Me.EKPreis.ReadOnly = True
        '
        'Warenbestand
        '
        Me.Warenbestand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Warenbestand.DataPropertyName = "Warenbestand"
        Me.Warenbestand.FillWeight = 70.0!
        Me.Warenbestand.HeaderText = "Bestand"
        Me.Warenbestand.Name = "Warenbestand"
        Me.Warenbestand.ReadOnly = True
        '
        'BildDataGridViewTextBoxColumn
        '
        Me.BildDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BildDataGridViewTextBoxColumn.DataPropertyName = "Bild"
        Me.BildDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.BildDataGridViewTextBoxColumn.HeaderText = "Bild"
        Me.BildDataGridViewTextBoxColumn.Name = "BildDataGridViewTextBoxColumn"
        Me.BildDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1108, 786)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form3"
        Me.Text = "Artikel"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents ArtikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArtikelTableAdapter As RalteTor.dbDataSetTableAdapters.artikelTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NachExcelExportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeschreibungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuergruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisgruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferantennummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKPreis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Warenbestand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BildDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
