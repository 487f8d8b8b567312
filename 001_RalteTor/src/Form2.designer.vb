<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenTableAdapter = New RalteTor.dbDataSetTableAdapters.kundenTableAdapter()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HausnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StadtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZusatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InternetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LAStrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LAHausnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LAPLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LAStadtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LALandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LAZusatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisgruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RabattDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SonstigesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzterAuftragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AngelegtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontonummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NachExcelExportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "kunden"
        Me.KundenBindingSource.DataSource = Me.DbDataSet
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.KundennummerDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.HausnummerDataGridViewTextBoxColumn, Me.PLZDataGridViewTextBoxColumn, Me.StadtDataGridViewTextBoxColumn, Me.LandDataGridViewTextBoxColumn, Me.ZusatzDataGridViewTextBoxColumn, Me.TelefonDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EMailDataGridViewTextBoxColumn, Me.InternetDataGridViewTextBoxColumn, Me.LAStrasseDataGridViewTextBoxColumn, Me.LAHausnummerDataGridViewTextBoxColumn, Me.LAPLZDataGridViewTextBoxColumn, Me.LAStadtDataGridViewTextBoxColumn, Me.LALandDataGridViewTextBoxColumn, Me.LAZusatzDataGridViewTextBoxColumn, Me.PreisgruppeDataGridViewTextBoxColumn, Me.RabattDataGridViewTextBoxColumn, Me.ZahlungsbedingungenDataGridViewTextBoxColumn, Me.SonstigesDataGridViewTextBoxColumn, Me.LetzterAuftragDataGridViewTextBoxColumn, Me.AngelegtDataGridViewTextBoxColumn, Me.BankDataGridViewTextBoxColumn, Me.BLZDataGridViewTextBoxColumn, Me.KontonummerDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.KundenBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 24)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(1069, 453)
        Me.DataGridView2.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KundennummerDataGridViewTextBoxColumn
        '
        Me.KundennummerDataGridViewTextBoxColumn.DataPropertyName = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.HeaderText = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.Name = "KundennummerDataGridViewTextBoxColumn"
        Me.KundennummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseDataGridViewTextBoxColumn
        '
        Me.StrasseDataGridViewTextBoxColumn.DataPropertyName = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.HeaderText = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        Me.StrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HausnummerDataGridViewTextBoxColumn
        '
        Me.HausnummerDataGridViewTextBoxColumn.DataPropertyName = "Hausnummer"
        Me.HausnummerDataGridViewTextBoxColumn.HeaderText = "Hausnummer"
        Me.HausnummerDataGridViewTextBoxColumn.Name = "HausnummerDataGridViewTextBoxColumn"
        Me.HausnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZDataGridViewTextBoxColumn
        '
        Me.PLZDataGridViewTextBoxColumn.DataPropertyName = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.HeaderText = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.Name = "PLZDataGridViewTextBoxColumn"
        Me.PLZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StadtDataGridViewTextBoxColumn
        '
        Me.StadtDataGridViewTextBoxColumn.DataPropertyName = "Stadt"
        Me.StadtDataGridViewTextBoxColumn.HeaderText = "Stadt"
        Me.StadtDataGridViewTextBoxColumn.Name = "StadtDataGridViewTextBoxColumn"
        Me.StadtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LandDataGridViewTextBoxColumn
        '
        Me.LandDataGridViewTextBoxColumn.DataPropertyName = "Land"
        Me.LandDataGridViewTextBoxColumn.HeaderText = "Land"
        Me.LandDataGridViewTextBoxColumn.Name = "LandDataGridViewTextBoxColumn"
        Me.LandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZusatzDataGridViewTextBoxColumn
        '
        Me.ZusatzDataGridViewTextBoxColumn.DataPropertyName = "Zusatz"
        Me.ZusatzDataGridViewTextBoxColumn.HeaderText = "Zusatz"
        Me.ZusatzDataGridViewTextBoxColumn.Name = "ZusatzDataGridViewTextBoxColumn"
        Me.ZusatzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonDataGridViewTextBoxColumn
        '
        Me.TelefonDataGridViewTextBoxColumn.DataPropertyName = "Telefon"
        Me.TelefonDataGridViewTextBoxColumn.HeaderText = "Telefon"
        Me.TelefonDataGridViewTextBoxColumn.Name = "TelefonDataGridViewTextBoxColumn"
        Me.TelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EMailDataGridViewTextBoxColumn
        '
        Me.EMailDataGridViewTextBoxColumn.DataPropertyName = "eMail"
        Me.EMailDataGridViewTextBoxColumn.HeaderText = "eMail"
        Me.EMailDataGridViewTextBoxColumn.Name = "EMailDataGridViewTextBoxColumn"
        Me.EMailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InternetDataGridViewTextBoxColumn
        '
        Me.InternetDataGridViewTextBoxColumn.DataPropertyName = "Internet"
        Me.InternetDataGridViewTextBoxColumn.HeaderText = "Internet"
        Me.InternetDataGridViewTextBoxColumn.Name = "InternetDataGridViewTextBoxColumn"
        Me.InternetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LAStrasseDataGridViewTextBoxColumn
        '
        Me.LAStrasseDataGridViewTextBoxColumn.DataPropertyName = "LAStrasse"
        Me.LAStrasseDataGridViewTextBoxColumn.HeaderText = "LAStrasse"
        Me.LAStrasseDataGridViewTextBoxColumn.Name = "LAStrasseDataGridViewTextBoxColumn"
        Me.LAStrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LAHausnummerDataGridViewTextBoxColumn
        '
        Me.LAHausnummerDataGridViewTextBoxColumn.DataPropertyName = "LAHausnummer"
        Me.LAHausnummerDataGridViewTextBoxColumn.HeaderText = "LAHausnummer"
        Me.LAHausnummerDataGridViewTextBoxColumn.Name = "LAHausnummerDataGridViewTextBoxColumn"
        Me.LAHausnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LAPLZDataGridViewTextBoxColumn
        '
        Me.LAPLZDataGridViewTextBoxColumn.DataPropertyName = "LAPLZ"
        Me.LAPLZDataGridViewTextBoxColumn.HeaderText = "LAPLZ"
        Me.LAPLZDataGridViewTextBoxColumn.Name = "LAPLZDataGridViewTextBoxColumn"
        Me.LAPLZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LAStadtDataGridViewTextBoxColumn
        '
        Me.LAStadtDataGridViewTextBoxColumn.DataPropertyName = "LAStadt"
        Me.LAStadtDataGridViewTextBoxColumn.HeaderText = "LAStadt"
        Me.LAStadtDataGridViewTextBoxColumn.Name = "LAStadtDataGridViewTextBoxColumn"
        Me.LAStadtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LALandDataGridViewTextBoxColumn
        '
        Me.LALandDataGridViewTextBoxColumn.DataPropertyName = "LALand"
        Me.LALandDataGridViewTextBoxColumn.HeaderText = "LALand"
        Me.LALandDataGridViewTextBoxColumn.Name = "LALandDataGridViewTextBoxColumn"
        Me.LALandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LAZusatzDataGridViewTextBoxColumn
        '
        Me.LAZusatzDataGridViewTextBoxColumn.DataPropertyName = "LAZusatz"
        Me.LAZusatzDataGridViewTextBoxColumn.HeaderText = "LAZusatz"
        Me.LAZusatzDataGridViewTextBoxColumn.Name = "LAZusatzDataGridViewTextBoxColumn"
        Me.LAZusatzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PreisgruppeDataGridViewTextBoxColumn
        '
        Me.PreisgruppeDataGridViewTextBoxColumn.DataPropertyName = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn.HeaderText = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn.Name = "PreisgruppeDataGridViewTextBoxColumn"
        Me.PreisgruppeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RabattDataGridViewTextBoxColumn
        '
        Me.RabattDataGridViewTextBoxColumn.DataPropertyName = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn.HeaderText = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn.Name = "RabattDataGridViewTextBoxColumn"
        Me.RabattDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZahlungsbedingungenDataGridViewTextBoxColumn
        '
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.DataPropertyName = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.HeaderText = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.Name = "ZahlungsbedingungenDataGridViewTextBoxColumn"
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SonstigesDataGridViewTextBoxColumn
        '
        Me.SonstigesDataGridViewTextBoxColumn.DataPropertyName = "Sonstiges"
        Me.SonstigesDataGridViewTextBoxColumn.HeaderText = "Sonstiges"
        Me.SonstigesDataGridViewTextBoxColumn.Name = "SonstigesDataGridViewTextBoxColumn"
        Me.SonstigesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LetzterAuftragDataGridViewTextBoxColumn
        '
        Me.LetzterAuftragDataGridViewTextBoxColumn.DataPropertyName = "letzterAuftrag"
        Me.LetzterAuftragDataGridViewTextBoxColumn.HeaderText = "letzterAuftrag"
        Me.LetzterAuftragDataGridViewTextBoxColumn.Name = "LetzterAuftragDataGridViewTextBoxColumn"
        Me.LetzterAuftragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AngelegtDataGridViewTextBoxColumn
        '
        Me.AngelegtDataGridViewTextBoxColumn.DataPropertyName = "angelegt"
        Me.AngelegtDataGridViewTextBoxColumn.HeaderText = "angelegt"
        Me.AngelegtDataGridViewTextBoxColumn.Name = "AngelegtDataGridViewTextBoxColumn"
        Me.AngelegtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BankDataGridViewTextBoxColumn
        '
        Me.BankDataGridViewTextBoxColumn.DataPropertyName = "Bank"
        Me.BankDataGridViewTextBoxColumn.HeaderText = "Bank"
        Me.BankDataGridViewTextBoxColumn.Name = "BankDataGridViewTextBoxColumn"
        Me.BankDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BLZDataGridViewTextBoxColumn
        '
        Me.BLZDataGridViewTextBoxColumn.DataPropertyName = "BLZ"
        Me.BLZDataGridViewTextBoxColumn.HeaderText = "BLZ"
        Me.BLZDataGridViewTextBoxColumn.Name = "BLZDataGridViewTextBoxColumn"
        Me.BLZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KontonummerDataGridViewTextBoxColumn
        '
        Me.KontonummerDataGridViewTextBoxColumn.DataPropertyName = "Kontonummer"
        Me.KontonummerDataGridViewTextBoxColumn.HeaderText = "Kontonummer"
        Me.KontonummerDataGridViewTextBoxColumn.Name = "KontonummerDataGridViewTextBoxColumn"
        Me.KontonummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckenToolStripMenuItem, Me.NachExcelExportierenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1069, 24)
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
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1069, 477)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.Text = "Kunden"
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundenTableAdapter As RalteTor.dbDataSetTableAdapters.kundenTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundennummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirmaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HausnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StadtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZusatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InternetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAStrasseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAHausnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAPLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAStadtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LALandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LAZusatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisgruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RabattDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZahlungsbedingungenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SonstigesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzterAuftragDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AngelegtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BLZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KontonummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NachExcelExportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
