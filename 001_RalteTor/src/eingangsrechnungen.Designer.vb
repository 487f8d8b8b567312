<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eingangsrechnungen
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eingangsrechnungen))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassenbonnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnzahlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtnettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtbruttoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gesamtsteuer1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gesamtsteuer2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gesamtsteuer3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassierernrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasseaufdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassiererDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassenbestandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kassenbuch1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet5 = New RalteTor.dbDataSet5()
        Me.KassenbuchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KassenbuchTableAdapter = New RalteTor.dbDataSetTableAdapters.kassenbuchTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblgesamt = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl0geld = New System.Windows.Forms.Label()
        Me.lbl7geld = New System.Windows.Forms.Label()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.cbstorno = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbezahltper = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl19geld = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Kassenbuch1TableAdapter = New RalteTor.dbDataSet5TableAdapters.kassenbuch1TableAdapter()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kassenbuch1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassenbuchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(704, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mit erfassten Eingangsrechnungen haben Sie immer eine finanzielle Übersicht über I" & _
            "hre getätigten Ein- und Ausgaben."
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.KassenbonnummerDataGridViewTextBoxColumn, Me.ArtikelDataGridViewTextBoxColumn, Me.PreisDataGridViewTextBoxColumn, Me.AnzahlDataGridViewTextBoxColumn, Me.GesamtDataGridViewTextBoxColumn, Me.ArtikelnummerDataGridViewTextBoxColumn, Me.ArtikelidDataGridViewTextBoxColumn, Me.GesamtnettoDataGridViewTextBoxColumn, Me.GesamtbruttoDataGridViewTextBoxColumn, Me.Gesamtsteuer1DataGridViewTextBoxColumn, Me.Gesamtsteuer2DataGridViewTextBoxColumn, Me.Gesamtsteuer3DataGridViewTextBoxColumn, Me.KassierernrDataGridViewTextBoxColumn, Me.KasseaufdateDataGridViewTextBoxColumn, Me.KassiererDataGridViewTextBoxColumn, Me.ZahlartDataGridViewTextBoxColumn, Me.KassenbestandDataGridViewTextBoxColumn, Me.PidDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Kassenbuch1BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 236)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.Size = New System.Drawing.Size(1025, 310)
        Me.DataGridView1.TabIndex = 1
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.FillWeight = 30.0!
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KassenbonnummerDataGridViewTextBoxColumn
        '
        Me.KassenbonnummerDataGridViewTextBoxColumn.DataPropertyName = "kassenbonnummer"
        Me.KassenbonnummerDataGridViewTextBoxColumn.HeaderText = "kassenbonnummer"
        Me.KassenbonnummerDataGridViewTextBoxColumn.Name = "KassenbonnummerDataGridViewTextBoxColumn"
        Me.KassenbonnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KassenbonnummerDataGridViewTextBoxColumn.Visible = False
        '
        'ArtikelDataGridViewTextBoxColumn
        '
        Me.ArtikelDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ArtikelDataGridViewTextBoxColumn.DataPropertyName = "artikel"
        Me.ArtikelDataGridViewTextBoxColumn.FillWeight = 160.0!
        Me.ArtikelDataGridViewTextBoxColumn.HeaderText = "Text"
        Me.ArtikelDataGridViewTextBoxColumn.Name = "ArtikelDataGridViewTextBoxColumn"
        Me.ArtikelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PreisDataGridViewTextBoxColumn
        '
        Me.PreisDataGridViewTextBoxColumn.DataPropertyName = "preis"
        Me.PreisDataGridViewTextBoxColumn.HeaderText = "preis"
        Me.PreisDataGridViewTextBoxColumn.Name = "PreisDataGridViewTextBoxColumn"
        Me.PreisDataGridViewTextBoxColumn.ReadOnly = True
        Me.PreisDataGridViewTextBoxColumn.Visible = False
        '
        'AnzahlDataGridViewTextBoxColumn
        '
        Me.AnzahlDataGridViewTextBoxColumn.DataPropertyName = "anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.HeaderText = "anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.Name = "AnzahlDataGridViewTextBoxColumn"
        Me.AnzahlDataGridViewTextBoxColumn.ReadOnly = True
        Me.AnzahlDataGridViewTextBoxColumn.Visible = False
        '
        'GesamtDataGridViewTextBoxColumn
        '
        Me.GesamtDataGridViewTextBoxColumn.DataPropertyName = "gesamt"
        Me.GesamtDataGridViewTextBoxColumn.HeaderText = "gesamt"
        Me.GesamtDataGridViewTextBoxColumn.Name = "GesamtDataGridViewTextBoxColumn"
        Me.GesamtDataGridViewTextBoxColumn.ReadOnly = True
        Me.GesamtDataGridViewTextBoxColumn.Visible = False
        '
        'ArtikelnummerDataGridViewTextBoxColumn
        '
        Me.ArtikelnummerDataGridViewTextBoxColumn.DataPropertyName = "artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn.HeaderText = "artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn.Name = "ArtikelnummerDataGridViewTextBoxColumn"
        Me.ArtikelnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArtikelnummerDataGridViewTextBoxColumn.Visible = False
        '
        'ArtikelidDataGridViewTextBoxColumn
        '
        Me.ArtikelidDataGridViewTextBoxColumn.DataPropertyName = "artikelid"
        Me.ArtikelidDataGridViewTextBoxColumn.HeaderText = "artikelid"
        Me.ArtikelidDataGridViewTextBoxColumn.Name = "ArtikelidDataGridViewTextBoxColumn"
        Me.ArtikelidDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArtikelidDataGridViewTextBoxColumn.Visible = False
        '
        'GesamtnettoDataGridViewTextBoxColumn
        '
        Me.GesamtnettoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GesamtnettoDataGridViewTextBoxColumn.DataPropertyName = "gesamtnetto"
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.GesamtnettoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.GesamtnettoDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.GesamtnettoDataGridViewTextBoxColumn.HeaderText = "Netto"
        Me.GesamtnettoDataGridViewTextBoxColumn.Name = "GesamtnettoDataGridViewTextBoxColumn"
        Me.GesamtnettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GesamtbruttoDataGridViewTextBoxColumn
        '
        Me.GesamtbruttoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GesamtbruttoDataGridViewTextBoxColumn.DataPropertyName = "gesamtbrutto"
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.GesamtbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.GesamtbruttoDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.GesamtbruttoDataGridViewTextBoxColumn.HeaderText = "Brutto"
        Me.GesamtbruttoDataGridViewTextBoxColumn.Name = "GesamtbruttoDataGridViewTextBoxColumn"
        Me.GesamtbruttoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Gesamtsteuer1DataGridViewTextBoxColumn
        '
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.DataPropertyName = "gesamtsteuer1"
        DataGridViewCellStyle3.Format = "C2"
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.HeaderText = "Steuer 1"
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.Name = "Gesamtsteuer1DataGridViewTextBoxColumn"
        Me.Gesamtsteuer1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Gesamtsteuer2DataGridViewTextBoxColumn
        '
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.DataPropertyName = "gesamtsteuer2"
        DataGridViewCellStyle4.Format = "C2"
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.HeaderText = "Steuer 2"
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.Name = "Gesamtsteuer2DataGridViewTextBoxColumn"
        Me.Gesamtsteuer2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Gesamtsteuer3DataGridViewTextBoxColumn
        '
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.DataPropertyName = "gesamtsteuer3"
        DataGridViewCellStyle5.Format = "C2"
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.HeaderText = "Steuer 3"
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.Name = "Gesamtsteuer3DataGridViewTextBoxColumn"
        Me.Gesamtsteuer3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'KassierernrDataGridViewTextBoxColumn
        '
        Me.KassierernrDataGridViewTextBoxColumn.DataPropertyName = "kassierernr"
        Me.KassierernrDataGridViewTextBoxColumn.HeaderText = "kassierernr"
        Me.KassierernrDataGridViewTextBoxColumn.Name = "KassierernrDataGridViewTextBoxColumn"
        Me.KassierernrDataGridViewTextBoxColumn.ReadOnly = True
        Me.KassierernrDataGridViewTextBoxColumn.Visible = False
        '
        'KasseaufdateDataGridViewTextBoxColumn
        '
        Me.KasseaufdateDataGridViewTextBoxColumn.DataPropertyName = "kasseaufdate"
        Me.KasseaufdateDataGridViewTextBoxColumn.HeaderText = "kasseaufdate"
        Me.KasseaufdateDataGridViewTextBoxColumn.Name = "KasseaufdateDataGridViewTextBoxColumn"
        Me.KasseaufdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.KasseaufdateDataGridViewTextBoxColumn.Visible = False
        '
        'KassiererDataGridViewTextBoxColumn
        '
        Me.KassiererDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.KassiererDataGridViewTextBoxColumn.DataPropertyName = "kassierer"
        Me.KassiererDataGridViewTextBoxColumn.HeaderText = "Benutzer"
        Me.KassiererDataGridViewTextBoxColumn.Name = "KassiererDataGridViewTextBoxColumn"
        Me.KassiererDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZahlartDataGridViewTextBoxColumn
        '
        Me.ZahlartDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ZahlartDataGridViewTextBoxColumn.DataPropertyName = "zahlart"
        Me.ZahlartDataGridViewTextBoxColumn.HeaderText = "Zahlart"
        Me.ZahlartDataGridViewTextBoxColumn.Name = "ZahlartDataGridViewTextBoxColumn"
        Me.ZahlartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KassenbestandDataGridViewTextBoxColumn
        '
        Me.KassenbestandDataGridViewTextBoxColumn.DataPropertyName = "kassenbestand"
        Me.KassenbestandDataGridViewTextBoxColumn.HeaderText = "kassenbestand"
        Me.KassenbestandDataGridViewTextBoxColumn.Name = "KassenbestandDataGridViewTextBoxColumn"
        Me.KassenbestandDataGridViewTextBoxColumn.ReadOnly = True
        Me.KassenbestandDataGridViewTextBoxColumn.Visible = False
        '
        'PidDataGridViewTextBoxColumn
        '
        Me.PidDataGridViewTextBoxColumn.DataPropertyName = "pid"
        Me.PidDataGridViewTextBoxColumn.HeaderText = "pid"
        Me.PidDataGridViewTextBoxColumn.Name = "PidDataGridViewTextBoxColumn"
        Me.PidDataGridViewTextBoxColumn.ReadOnly = True
        Me.PidDataGridViewTextBoxColumn.Visible = False
        '
        'Kassenbuch1BindingSource
        '
        Me.Kassenbuch1BindingSource.DataMember = "kassenbuch1"
        Me.Kassenbuch1BindingSource.DataSource = Me.DbDataSet5
        '
        'DbDataSet5
        '
        Me.DbDataSet5.DataSetName = "dbDataSet5"
        Me.DbDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KassenbuchBindingSource
        '
        Me.KassenbuchBindingSource.DataMember = "kassenbuch"
        Me.KassenbuchBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-3, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Bereits vorhandene Eingangsrechnungen:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(431, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "(Eingangsrechnungen sind alle Rechnungen die Sie von jemand anderem erhalten habe" & _
            "n)"
        '
        'KassenbuchTableAdapter
        '
        Me.KassenbuchTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblgesamt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lbl0geld)
        Me.GroupBox1.Controls.Add(Me.lbl7geld)
        Me.GroupBox1.Controls.Add(Me.lbl0)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lbl7)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lbl19)
        Me.GroupBox1.Controls.Add(Me.cbstorno)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cbezahltper)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.lbl19geld)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 145)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Eingangsrechnung erfassen:"
        '
        'lblgesamt
        '
        Me.lblgesamt.AutoSize = True
        Me.lblgesamt.Location = New System.Drawing.Point(134, 98)
        Me.lblgesamt.Name = "lblgesamt"
        Me.lblgesamt.Size = New System.Drawing.Size(28, 13)
        Me.lblgesamt.TabIndex = 28
        Me.lblgesamt.Text = "0,00"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(123, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(95, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(95, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "%"
        '
        'lbl0geld
        '
        Me.lbl0geld.AutoSize = True
        Me.lbl0geld.Location = New System.Drawing.Point(222, 77)
        Me.lbl0geld.Name = "lbl0geld"
        Me.lbl0geld.Size = New System.Drawing.Size(13, 13)
        Me.lbl0geld.TabIndex = 23
        Me.lbl0geld.Text = "0"
        '
        'lbl7geld
        '
        Me.lbl7geld.AutoSize = True
        Me.lbl7geld.Location = New System.Drawing.Point(222, 51)
        Me.lbl7geld.Name = "lbl7geld"
        Me.lbl7geld.Size = New System.Drawing.Size(13, 13)
        Me.lbl7geld.TabIndex = 22
        Me.lbl7geld.Text = "0"
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.Location = New System.Drawing.Point(79, 77)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(13, 13)
        Me.lbl0.TabIndex = 21
        Me.lbl0.Text = "0"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(116, 74)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Nettobetrag"
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Location = New System.Drawing.Point(79, 51)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(13, 13)
        Me.lbl7.TabIndex = 18
        Me.lbl7.Text = "7"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(116, 48)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Nettobetrag"
        '
        'lbl19
        '
        Me.lbl19.AutoSize = True
        Me.lbl19.Location = New System.Drawing.Point(79, 25)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(19, 13)
        Me.lbl19.TabIndex = 15
        Me.lbl19.Text = "19"
        '
        'cbstorno
        '
        Me.cbstorno.AutoSize = True
        Me.cbstorno.Location = New System.Drawing.Point(334, 104)
        Me.cbstorno.Name = "cbstorno"
        Me.cbstorno.Size = New System.Drawing.Size(293, 17)
        Me.cbstorno.TabIndex = 8
        Me.cbstorno.Text = "als Gutschrift (Storno für eine andere Eingangsrechnung)"
        Me.cbstorno.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(331, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "bezahlt per:"
        '
        'cbezahltper
        '
        Me.cbezahltper.FormattingEnabled = True
        Me.cbezahltper.Items.AddRange(New Object() {"Bank", "EC", "Bar"})
        Me.cbezahltper.Location = New System.Drawing.Point(401, 77)
        Me.cbezahltper.Name = "cbezahltper"
        Me.cbezahltper.Size = New System.Drawing.Size(121, 21)
        Me.cbezahltper.TabIndex = 7
        Me.cbezahltper.Text = "Bank"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(401, 51)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(226, 20)
        Me.DateTimePicker1.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(331, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Datum:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleGreen
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(647, 97)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 40)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lbl19geld
        '
        Me.lbl19geld.AutoSize = True
        Me.lbl19geld.Location = New System.Drawing.Point(222, 25)
        Me.lbl19geld.Name = "lbl19geld"
        Me.lbl19geld.Size = New System.Drawing.Size(13, 13)
        Me.lbl19geld.TabIndex = 6
        Me.lbl19geld.Text = "0"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(116, 22)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Nettobetrag"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(116, 117)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Bruttobetrag:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(401, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(226, 20)
        Me.TextBox1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(288, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "RG-Nr/Kennzeichen:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(98, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "%"
        '
        'Kassenbuch1TableAdapter
        '
        Me.Kassenbuch1TableAdapter.ClearBeforeFill = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(821, 115)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(182, 23)
        Me.Button5.TabIndex = 49
        Me.Button5.Text = "Geld aus Barkasse entnehmen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(821, 78)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(182, 23)
        Me.Button4.TabIndex = 48
        Me.Button4.Text = "Geld in Barkasse einzahlen"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'eingangsrechnungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1025, 546)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "eingangsrechnungen"
        Me.Text = "Eingangsrechnungen erfassen"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kassenbuch1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassenbuchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents KassenbuchBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KassenbuchTableAdapter As RalteTor.dbDataSetTableAdapters.kassenbuchTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl19geld As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbezahltper As System.Windows.Forms.ComboBox
    Friend WithEvents cbstorno As System.Windows.Forms.CheckBox
    Friend WithEvents DbDataSet5 As RalteTor.dbDataSet5
    Friend WithEvents Kassenbuch1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kassenbuch1TableAdapter As RalteTor.dbDataSet5TableAdapters.kassenbuch1TableAdapter
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl0geld As System.Windows.Forms.Label
    Friend WithEvents lbl7geld As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblgesamt As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KassenbonnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnzahlDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtikelidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtnettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GesamtbruttoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gesamtsteuer1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gesamtsteuer2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gesamtsteuer3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KassierernrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KasseaufdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KassiererDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZahlartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KassenbestandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
