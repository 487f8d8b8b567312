<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserInventur
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArtikelTableAdapter = New RalteTor.dbDataSetTableAdapters.artikelTableAdapter()
        Me.TableAdapterManager = New RalteTor.dbDataSetTableAdapters.TableAdapterManager()
        Me.ArtikelDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preisgruppe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ean = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet4 = New RalteTor.dbDataSet4()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbjahr = New System.Windows.Forms.ComboBox()
        Me.InventurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventurTableAdapter = New RalteTor.dbDataSetTableAdapters.inventurTableAdapter()
        Me.InventurDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Steuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKPreis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lieferantennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventurBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventurBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbartikelnummer = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.tbean = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.tbwarenbestand = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Details = New System.Windows.Forms.GroupBox()
        Me.lblaaenderung = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lblinventurjahr = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblid = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblbild = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblek = New System.Windows.Forms.Label()
        Me.lbllieferant = New System.Windows.Forms.Label()
        Me.lblvk = New System.Windows.Forms.Label()
        Me.lblsteuer = New System.Windows.Forms.Label()
        Me.lblbeschreibung = New System.Windows.Forms.Label()
        Me.lblartikel = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ArtikelTableAdapter1 = New RalteTor.dbDataSet4TableAdapters.artikelTableAdapter()
        Me.InventurTableAdapter1 = New RalteTor.dbDataSet4TableAdapters.inventurTableAdapter()
        Me.lblwarenwert = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.bebestaetigung = New System.Windows.Forms.CheckBox()
        Me.lblvkbrutto = New System.Windows.Forms.Label()
        Me.lblanzart = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventurDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventurBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventurBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Details.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label77.Location = New System.Drawing.Point(39, -4)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(103, 25)
        Me.Label77.TabIndex = 119
        Me.Label77.Text = "Inventur"
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "artikel"
        Me.ArtikelBindingSource.DataSource = Me.DbDataSet
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.angebotnr1TableAdapter = Nothing
        Me.TableAdapterManager.angebotnr2TableAdapter = Nothing
        Me.TableAdapterManager.angebotnrTableAdapter = Nothing
        Me.TableAdapterManager.artikel1TableAdapter = Nothing
        Me.TableAdapterManager.artikel2TableAdapter = Nothing
        Me.TableAdapterManager.artikelTableAdapter = Me.ArtikelTableAdapter
        Me.TableAdapterManager.auftrag1TableAdapter = Nothing
        Me.TableAdapterManager.auftrag21TableAdapter = Nothing
        Me.TableAdapterManager.auftrag2TableAdapter = Nothing
        Me.TableAdapterManager.auftrag3TableAdapter = Nothing
        Me.TableAdapterManager.auftragbezahltTableAdapter = Nothing
        Me.TableAdapterManager.auftragsbestnr1TableAdapter = Nothing
        Me.TableAdapterManager.auftragsbestnr2TableAdapter = Nothing
        Me.TableAdapterManager.auftragsbestnrTableAdapter = Nothing
        Me.TableAdapterManager.auftragTableAdapter = Nothing
        Me.TableAdapterManager.auftragzwei1TableAdapter = Nothing
        Me.TableAdapterManager.auftragzwei2TableAdapter = Nothing
        Me.TableAdapterManager.auftragzweiTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.bestellnr1TableAdapter = Nothing
        Me.TableAdapterManager.bestellnrTableAdapter = Nothing
        Me.TableAdapterManager.bondruckTableAdapter = Nothing
        Me.TableAdapterManager.einheit1TableAdapter = Nothing
        Me.TableAdapterManager.einheitTableAdapter = Nothing
        Me.TableAdapterManager.einstellungen1TableAdapter = Nothing
        Me.TableAdapterManager.einstellungen2TableAdapter = Nothing
        Me.TableAdapterManager.einstellungenTableAdapter = Nothing
        Me.TableAdapterManager.formular1TableAdapter = Nothing
        Me.TableAdapterManager.formularangebot1TableAdapter = Nothing
        Me.TableAdapterManager.formularangebotTableAdapter = Nothing
        Me.TableAdapterManager.formularauftragsbestaetigung1TableAdapter = Nothing
        Me.TableAdapterManager.formularauftragsbestaetigungTableAdapter = Nothing
        Me.TableAdapterManager.formularbestellung1TableAdapter = Nothing
        Me.TableAdapterManager.formularbestellungTableAdapter = Nothing
        Me.TableAdapterManager.formulargutschrift1TableAdapter = Nothing
        Me.TableAdapterManager.formulargutschriftTableAdapter = Nothing
        Me.TableAdapterManager.formularkostenvoranschlag1TableAdapter = Nothing
        Me.TableAdapterManager.formularkostenvoranschlagTableAdapter = Nothing
        Me.TableAdapterManager.formularlieferschein1TableAdapter = Nothing
        Me.TableAdapterManager.formularlieferscheinTableAdapter = Nothing
        Me.TableAdapterManager.formularmahnung1TableAdapter = Nothing
        Me.TableAdapterManager.formularmahnungTableAdapter = Nothing
        Me.TableAdapterManager.formularTableAdapter = Nothing
        Me.TableAdapterManager.gutschriftnr1TableAdapter = Nothing
        Me.TableAdapterManager.gutschriftnr2TableAdapter = Nothing
        Me.TableAdapterManager.gutschriftnrTableAdapter = Nothing
        Me.TableAdapterManager.inventur1TableAdapter = Nothing
        Me.TableAdapterManager.inventur2TableAdapter = Nothing
        Me.TableAdapterManager.inventurTableAdapter = Nothing
        Me.TableAdapterManager.kalender1TableAdapter = Nothing
        Me.TableAdapterManager.kalenderTableAdapter = Nothing
        Me.TableAdapterManager.kasselokalspeicherTableAdapter = Nothing
        Me.TableAdapterManager.kasselokalTableAdapter = Nothing
        Me.TableAdapterManager.kassenbestandTableAdapter = Nothing
        Me.TableAdapterManager.kassenbonnummerTableAdapter = Nothing
        Me.TableAdapterManager.kassenbuchTableAdapter = Nothing
        Me.TableAdapterManager.kassiererTableAdapter = Nothing
        Me.TableAdapterManager.kategorieTableAdapter = Nothing
        Me.TableAdapterManager.kostenvoranschlag1TableAdapter = Nothing
        Me.TableAdapterManager.kostenvoranschlagTableAdapter = Nothing
        Me.TableAdapterManager.kunden1TableAdapter = Nothing
        Me.TableAdapterManager.kunden2TableAdapter = Nothing
        Me.TableAdapterManager.kundenTableAdapter = Nothing
        Me.TableAdapterManager.lieferart1TableAdapter = Nothing
        Me.TableAdapterManager.lieferart2TableAdapter = Nothing
        Me.TableAdapterManager.lieferartTableAdapter = Nothing
        Me.TableAdapterManager.lieferscheinnr1TableAdapter = Nothing
        Me.TableAdapterManager.lieferscheinnr2TableAdapter = Nothing
        Me.TableAdapterManager.lieferscheinnrTableAdapter = Nothing
        Me.TableAdapterManager.mahnung1TableAdapter = Nothing
        Me.TableAdapterManager.mahnungTableAdapter = Nothing
        Me.TableAdapterManager.reparatur1TableAdapter = Nothing
        Me.TableAdapterManager.reparaturauftrag1TableAdapter = Nothing
        Me.TableAdapterManager.reparaturauftragTableAdapter = Nothing
        Me.TableAdapterManager.reparaturstartTableAdapter = Nothing
        Me.TableAdapterManager.reparaturTableAdapter = Nothing
        Me.TableAdapterManager.rgnr1TableAdapter = Nothing
        Me.TableAdapterManager.rgnr2TableAdapter = Nothing
        Me.TableAdapterManager.rgnrTableAdapter = Nothing
        Me.TableAdapterManager.smstextTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RalteTor.dbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usersTableAdapter = Nothing
        Me.TableAdapterManager.woerterbuchTableAdapter = Nothing
        Me.TableAdapterManager.zahlungsbedingungen1TableAdapter = Nothing
        Me.TableAdapterManager.zahlungsbedingungen2TableAdapter = Nothing
        Me.TableAdapterManager.zahlungsbedingungenTableAdapter = Nothing
        '
        'ArtikelDataGridView
        '
        Me.ArtikelDataGridView.AllowUserToAddRows = False
        Me.ArtikelDataGridView.AllowUserToDeleteRows = False
        Me.ArtikelDataGridView.AllowUserToOrderColumns = True
        Me.ArtikelDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArtikelDataGridView.AutoGenerateColumns = False
        Me.ArtikelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArtikelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.Preisgruppe, Me.DataGridViewTextBoxColumn10, Me.ean})
        Me.ArtikelDataGridView.DataSource = Me.ArtikelBindingSource1
        Me.ArtikelDataGridView.Location = New System.Drawing.Point(42, 545)
        Me.ArtikelDataGridView.Name = "ArtikelDataGridView"
        Me.ArtikelDataGridView.ReadOnly = True
        Me.ArtikelDataGridView.RowHeadersWidth = 4
        Me.ArtikelDataGridView.Size = New System.Drawing.Size(945, 159)
        Me.ArtikelDataGridView.TabIndex = 120
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Artikel"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Artikel"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Artikelnummer"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Artikelnummer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Beschreibung"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Beschreibung"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Lieferantennummer"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Lieferant"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Bild"
        Me.DataGridViewTextBoxColumn8.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Bild"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "EKPreis"
        Me.DataGridViewTextBoxColumn9.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "EKPreis"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'Preisgruppe
        '
        Me.Preisgruppe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Preisgruppe.DataPropertyName = "Preisgruppe"
        Me.Preisgruppe.FillWeight = 80.0!
        Me.Preisgruppe.HeaderText = "VKPreis"
        Me.Preisgruppe.Name = "Preisgruppe"
        Me.Preisgruppe.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Warenbestand"
        Me.DataGridViewTextBoxColumn10.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Warenbestand"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'ean
        '
        Me.ean.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ean.DataPropertyName = "ean"
        Me.ean.HeaderText = "EAN"
        Me.ean.Name = "ean"
        Me.ean.ReadOnly = True
        '
        'ArtikelBindingSource1
        '
        Me.ArtikelBindingSource1.DataMember = "artikel"
        Me.ArtikelBindingSource1.DataSource = Me.DbDataSet4
        '
        'DbDataSet4
        '
        Me.DbDataSet4.DataSetName = "dbDataSet4"
        Me.DbDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 529)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 13)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Artikelstammdaten:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 13)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Inventur für das Jahr:"
        '
        'cbjahr
        '
        Me.cbjahr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbjahr.FormattingEnabled = True
        Me.cbjahr.Items.AddRange(New Object() {"2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cbjahr.Location = New System.Drawing.Point(161, 23)
        Me.cbjahr.Name = "cbjahr"
        Me.cbjahr.Size = New System.Drawing.Size(52, 21)
        Me.cbjahr.TabIndex = 1
        Me.cbjahr.Text = "2011"
        '
        'InventurBindingSource
        '
        Me.InventurBindingSource.DataMember = "inventur"
        Me.InventurBindingSource.DataSource = Me.DbDataSet
        '
        'InventurTableAdapter
        '
        Me.InventurTableAdapter.ClearBeforeFill = True
        '
        'InventurDataGridView
        '
        Me.InventurDataGridView.AllowUserToAddRows = False
        Me.InventurDataGridView.AllowUserToDeleteRows = False
        Me.InventurDataGridView.AllowUserToOrderColumns = True
        Me.InventurDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InventurDataGridView.AutoGenerateColumns = False
        Me.InventurDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventurDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.Steuer, Me.VKPreis, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn17, Me.lieferantennummer})
        Me.InventurDataGridView.DataMember = ""
        Me.InventurDataGridView.DataSource = Me.InventurBindingSource2
        Me.InventurDataGridView.Location = New System.Drawing.Point(42, 314)
        Me.InventurDataGridView.Name = "InventurDataGridView"
        Me.InventurDataGridView.ReadOnly = True
        Me.InventurDataGridView.RowHeadersWidth = 4
        Me.InventurDataGridView.Size = New System.Drawing.Size(945, 212)
        Me.InventurDataGridView.TabIndex = 125
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn11.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Artikel"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Artikel"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Artikelnummer"
        Me.DataGridViewTextBoxColumn13.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Artikelnummer"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Beschreibung"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Beschreibung"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Bild"
        Me.DataGridViewTextBoxColumn18.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn18.HeaderText = "Bild"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "EKPreis"
        Me.DataGridViewTextBoxColumn19.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn19.HeaderText = "EKPreis(netto)"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'Steuer
        '
        Me.Steuer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Steuer.DataPropertyName = "Steuer"
        Me.Steuer.FillWeight = 60.0!
        Me.Steuer.HeaderText = "Steuer %"
        Me.Steuer.Name = "Steuer"
        Me.Steuer.ReadOnly = True
        '
        'VKPreis
        '
        Me.VKPreis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VKPreis.DataPropertyName = "VKPreis"
        Me.VKPreis.FillWeight = 60.0!
        Me.VKPreis.HeaderText = "VKPreis(netto)"
        Me.VKPreis.Name = "VKPreis"
        Me.VKPreis.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Warenbestand"
        Me.DataGridViewTextBoxColumn20.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn20.HeaderText = "Warenbestand"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ean"
        Me.DataGridViewTextBoxColumn17.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'lieferantennummer
        '
        Me.lieferantennummer.DataPropertyName = "lieferantennummer"
        Me.lieferantennummer.HeaderText = "Lieferant"
        Me.lieferantennummer.Name = "lieferantennummer"
        Me.lieferantennummer.ReadOnly = True
        Me.lieferantennummer.Visible = False
        '
        'InventurBindingSource2
        '
        Me.InventurBindingSource2.DataMember = "inventur"
        Me.InventurBindingSource2.DataSource = Me.DbDataSet4
        '
        'InventurBindingSource1
        '
        Me.InventurBindingSource1.DataMember = "inventur"
        Me.InventurBindingSource1.DataSource = Me.DbDataSet4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Artikelnummer eingeben:"
        '
        'tbartikelnummer
        '
        Me.tbartikelnummer.Location = New System.Drawing.Point(161, 49)
        Me.tbartikelnummer.Name = "tbartikelnummer"
        Me.tbartikelnummer.Size = New System.Drawing.Size(267, 21)
        Me.tbartikelnummer.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Location = New System.Drawing.Point(434, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "suchen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.tbean)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.tbwarenbestand)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.cbjahr)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbartikelnummer)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(49, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(525, 124)
        Me.GroupBox1.TabIndex = 129
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inventur"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Location = New System.Drawing.Point(434, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "suchen"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'tbean
        '
        Me.tbean.Location = New System.Drawing.Point(161, 73)
        Me.tbean.Name = "tbean"
        Me.tbean.Size = New System.Drawing.Size(267, 21)
        Me.tbean.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(25, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 13)
        Me.Label18.TabIndex = 137
        Me.Label18.Text = "oder EAN eingeben:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(235, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(284, 13)
        Me.Label17.TabIndex = 134
        Me.Label17.Text = "(Um eine alte Inventur als Vorlage zu nehmen hier klicken)"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button2.Location = New System.Drawing.Point(434, 96)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "speichern"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'tbwarenbestand
        '
        Me.tbwarenbestand.Location = New System.Drawing.Point(161, 98)
        Me.tbwarenbestand.Name = "tbwarenbestand"
        Me.tbwarenbestand.Size = New System.Drawing.Size(96, 21)
        Me.tbwarenbestand.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 13)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "Warenbestand eingeben:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "2)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 129
        Me.Label4.Text = "1)"
        '
        'Details
        '
        Me.Details.Controls.Add(Me.lblaaenderung)
        Me.Details.Controls.Add(Me.Button3)
        Me.Details.Controls.Add(Me.lblinventurjahr)
        Me.Details.Controls.Add(Me.Label15)
        Me.Details.Controls.Add(Me.lblid)
        Me.Details.Controls.Add(Me.Label16)
        Me.Details.Controls.Add(Me.lblbild)
        Me.Details.Controls.Add(Me.Label14)
        Me.Details.Controls.Add(Me.lblek)
        Me.Details.Controls.Add(Me.lbllieferant)
        Me.Details.Controls.Add(Me.lblvk)
        Me.Details.Controls.Add(Me.lblsteuer)
        Me.Details.Controls.Add(Me.lblbeschreibung)
        Me.Details.Controls.Add(Me.lblartikel)
        Me.Details.Controls.Add(Me.Label12)
        Me.Details.Controls.Add(Me.Label11)
        Me.Details.Controls.Add(Me.Label10)
        Me.Details.Controls.Add(Me.Label9)
        Me.Details.Controls.Add(Me.Label8)
        Me.Details.Controls.Add(Me.Label7)
        Me.Details.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Details.Location = New System.Drawing.Point(44, 150)
        Me.Details.Name = "Details"
        Me.Details.Size = New System.Drawing.Size(530, 158)
        Me.Details.TabIndex = 130
        Me.Details.TabStop = False
        Me.Details.Text = "Details"
        '
        'lblaaenderung
        '
        Me.lblaaenderung.AutoSize = True
        Me.lblaaenderung.BackColor = System.Drawing.Color.PaleGreen
        Me.lblaaenderung.Location = New System.Drawing.Point(343, 9)
        Me.lblaaenderung.Name = "lblaaenderung"
        Me.lblaaenderung.Size = New System.Drawing.Size(182, 13)
        Me.lblaaenderung.TabIndex = 136
        Me.lblaaenderung.Text = "ändere vorhandenen Inventurartikel"
        Me.lblaaenderung.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Tomato
        Me.Button3.Location = New System.Drawing.Point(261, 133)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(263, 23)
        Me.Button3.TabIndex = 135
        Me.Button3.Text = "ausgewählten Artikel aus Inventur löschen"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'lblinventurjahr
        '
        Me.lblinventurjahr.AutoSize = True
        Me.lblinventurjahr.Location = New System.Drawing.Point(104, 137)
        Me.lblinventurjahr.Name = "lblinventurjahr"
        Me.lblinventurjahr.Size = New System.Drawing.Size(31, 13)
        Me.lblinventurjahr.TabIndex = 134
        Me.lblinventurjahr.Text = "2000"
        Me.lblinventurjahr.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 133
        Me.Label15.Text = "Inventurjahr:"
        Me.Label15.Visible = False
        '
        'lblid
        '
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(104, 19)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(0, 13)
        Me.lblid.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "ID-Nr.:"
        '
        'lblbild
        '
        Me.lblbild.AutoSize = True
        Me.lblbild.Location = New System.Drawing.Point(104, 122)
        Me.lblbild.Name = "lblbild"
        Me.lblbild.Size = New System.Drawing.Size(0, 13)
        Me.lblbild.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Bild:"
        '
        'lblek
        '
        Me.lblek.AutoSize = True
        Me.lblek.Location = New System.Drawing.Point(104, 107)
        Me.lblek.Name = "lblek"
        Me.lblek.Size = New System.Drawing.Size(0, 13)
        Me.lblek.TabIndex = 11
        '
        'lbllieferant
        '
        Me.lbllieferant.AutoSize = True
        Me.lbllieferant.Location = New System.Drawing.Point(104, 92)
        Me.lbllieferant.Name = "lbllieferant"
        Me.lbllieferant.Size = New System.Drawing.Size(0, 13)
        Me.lbllieferant.TabIndex = 10
        '
        'lblvk
        '
        Me.lblvk.AutoSize = True
        Me.lblvk.Location = New System.Drawing.Point(104, 77)
        Me.lblvk.Name = "lblvk"
        Me.lblvk.Size = New System.Drawing.Size(0, 13)
        Me.lblvk.TabIndex = 9
        '
        'lblsteuer
        '
        Me.lblsteuer.AutoSize = True
        Me.lblsteuer.Location = New System.Drawing.Point(104, 62)
        Me.lblsteuer.Name = "lblsteuer"
        Me.lblsteuer.Size = New System.Drawing.Size(0, 13)
        Me.lblsteuer.TabIndex = 8
        '
        'lblbeschreibung
        '
        Me.lblbeschreibung.AutoSize = True
        Me.lblbeschreibung.Location = New System.Drawing.Point(104, 47)
        Me.lblbeschreibung.Name = "lblbeschreibung"
        Me.lblbeschreibung.Size = New System.Drawing.Size(0, 13)
        Me.lblbeschreibung.TabIndex = 7
        '
        'lblartikel
        '
        Me.lblartikel.AutoSize = True
        Me.lblartikel.Location = New System.Drawing.Point(104, 32)
        Me.lblartikel.Name = "lblartikel"
        Me.lblartikel.Size = New System.Drawing.Size(0, 13)
        Me.lblartikel.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "EK-Preis:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Lieferant:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "VK-Einzelpreis:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Steuer:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Beschreibung:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Artikel:"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(390, 529)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(242, 13)
        Me.Label13.TabIndex = 131
        Me.Label13.Text = "(Zum sortieren auf die Spaltenüberschrift klicken)"
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(615, 244)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(246, 23)
        Me.btnRun.TabIndex = 133
        Me.btnRun.Text = "Inventurdaten in Tabellenkalkulation exportieren"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        '
        'ArtikelTableAdapter1
        '
        Me.ArtikelTableAdapter1.ClearBeforeFill = True
        '
        'InventurTableAdapter1
        '
        Me.InventurTableAdapter1.ClearBeforeFill = True
        '
        'lblwarenwert
        '
        Me.lblwarenwert.AutoSize = True
        Me.lblwarenwert.Location = New System.Drawing.Point(722, 295)
        Me.lblwarenwert.Name = "lblwarenwert"
        Me.lblwarenwert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblwarenwert.Size = New System.Drawing.Size(28, 13)
        Me.lblwarenwert.TabIndex = 134
        Me.lblwarenwert.Text = "0,00"
        Me.lblwarenwert.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(612, 295)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 13)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Inventur-Warenwert:"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(615, 268)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(246, 23)
        Me.Button5.TabIndex = 136
        Me.Button5.Text = "Vergleich Inventur - Warenbestand"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(615, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(372, 209)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 132
        Me.PictureBox1.TabStop = False
        '
        'bebestaetigung
        '
        Me.bebestaetigung.AutoSize = True
        Me.bebestaetigung.Location = New System.Drawing.Point(393, 3)
        Me.bebestaetigung.Name = "bebestaetigung"
        Me.bebestaetigung.Size = New System.Drawing.Size(185, 17)
        Me.bebestaetigung.TabIndex = 137
        Me.bebestaetigung.Text = "keine Bestätigung beim speichern"
        Me.bebestaetigung.UseVisualStyleBackColor = True
        '
        'lblvkbrutto
        '
        Me.lblvkbrutto.AutoSize = True
        Me.lblvkbrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvkbrutto.Location = New System.Drawing.Point(614, 3)
        Me.lblvkbrutto.Name = "lblvkbrutto"
        Me.lblvkbrutto.Size = New System.Drawing.Size(162, 73)
        Me.lblvkbrutto.TabIndex = 138
        Me.lblvkbrutto.Text = "0,00"
        Me.lblvkbrutto.Visible = False
        '
        'lblanzart
        '
        Me.lblanzart.AutoSize = True
        Me.lblanzart.Location = New System.Drawing.Point(935, 298)
        Me.lblanzart.Name = "lblanzart"
        Me.lblanzart.Size = New System.Drawing.Size(13, 13)
        Me.lblanzart.TabIndex = 139
        Me.lblanzart.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(887, 298)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 140
        Me.Label20.Text = "Anzahl:"
        '
        'UserInventur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lblanzart)
        Me.Controls.Add(Me.lblwarenwert)
        Me.Controls.Add(Me.lblvkbrutto)
        Me.Controls.Add(Me.bebestaetigung)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Details)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.InventurDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ArtikelDataGridView)
        Me.Controls.Add(Me.Label77)
        Me.DoubleBuffered = True
        Me.Name = "UserInventur"
        Me.Size = New System.Drawing.Size(1025, 707)
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventurDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventurBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventurBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Details.ResumeLayout(False)
        Me.Details.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents ArtikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ArtikelTableAdapter As RalteTor.dbDataSetTableAdapters.artikelTableAdapter
    Friend WithEvents TableAdapterManager As RalteTor.dbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ArtikelDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbjahr As System.Windows.Forms.ComboBox
    Friend WithEvents InventurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventurTableAdapter As RalteTor.dbDataSetTableAdapters.inventurTableAdapter
    Friend WithEvents InventurDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbartikelnummer As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbwarenbestand As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Details As System.Windows.Forms.GroupBox
    Friend WithEvents lblartikel As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblek As System.Windows.Forms.Label
    Friend WithEvents lbllieferant As System.Windows.Forms.Label
    Friend WithEvents lblvk As System.Windows.Forms.Label
    Friend WithEvents lblsteuer As System.Windows.Forms.Label
    Friend WithEvents lblbeschreibung As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblbild As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblinventurjahr As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents tbean As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ArtikelBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DbDataSet4 As RalteTor.dbDataSet4
    Friend WithEvents ArtikelTableAdapter1 As RalteTor.dbDataSet4TableAdapters.artikelTableAdapter
    Friend WithEvents InventurBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents InventurTableAdapter1 As RalteTor.dbDataSet4TableAdapters.inventurTableAdapter
    Friend WithEvents InventurBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preisgruppe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ean As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblwarenwert As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblaaenderung As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Steuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKPreis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lieferantennummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents bebestaetigung As System.Windows.Forms.CheckBox
    Friend WithEvents lblvkbrutto As System.Windows.Forms.Label
    Friend WithEvents lblanzart As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label

End Class
