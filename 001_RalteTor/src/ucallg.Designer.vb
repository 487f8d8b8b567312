<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucallg
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lblid = New System.Windows.Forms.Label()
        Me.ZahlungsbedingungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlungsbedingungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbzbvorschau = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblid2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LieferartDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferartBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ZahlungsbedingungenTableAdapter = New RalteTor.dbDataSetTableAdapters.zahlungsbedingungenTableAdapter()
        Me.TableAdapterManager = New RalteTor.dbDataSetTableAdapters.TableAdapterManager()
        Me.LieferartTableAdapter = New RalteTor.dbDataSetTableAdapters.lieferartTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ZahlungsbedingungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LieferartDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LieferartBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(39, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(354, 33)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "allgemeine Einstellungen"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.lblid)
        Me.GroupBox1.Controls.Add(Me.ZahlungsbedingungenDataGridView)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbzbvorschau)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(47, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(935, 267)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Zahlungsbedingungen bearbeiten"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(649, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(249, 13)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "(im Beispiel 3%Skonto und Gesamtnetto: 199,75€)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label11.Location = New System.Drawing.Point(481, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "<Skonto>"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label10.Location = New System.Drawing.Point(481, 239)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "<Rechnungsdatum>"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label9.Location = New System.Drawing.Point(481, 209)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "<Skontobetrag>"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(589, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(228, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Schreibt an diese Stelle das Rechnungsdatum."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(589, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(203, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Schreibt an diese Stelle das Skonto in %."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(589, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(273, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Schreibt an diese Stelle den errechneten Skontobetrag."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(481, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(319, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Folgende  Variablen können Sie in Ihre Texte einsetzen:"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button3.Location = New System.Drawing.Point(484, 162)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "neu"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lblid
        '
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(568, 92)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(13, 13)
        Me.lblid.TabIndex = 24
        Me.lblid.Text = "0"
        Me.lblid.Visible = False
        '
        'ZahlungsbedingungenDataGridView
        '
        Me.ZahlungsbedingungenDataGridView.AllowUserToAddRows = False
        Me.ZahlungsbedingungenDataGridView.AllowUserToDeleteRows = False
        Me.ZahlungsbedingungenDataGridView.AllowUserToOrderColumns = True
        Me.ZahlungsbedingungenDataGridView.AutoGenerateColumns = False
        Me.ZahlungsbedingungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZahlungsbedingungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.ZahlungsbedingungenDataGridView.DataSource = Me.ZahlungsbedingungenBindingSource
        Me.ZahlungsbedingungenDataGridView.Location = New System.Drawing.Point(16, 43)
        Me.ZahlungsbedingungenDataGridView.Name = "ZahlungsbedingungenDataGridView"
        Me.ZahlungsbedingungenDataGridView.ReadOnly = True
        Me.ZahlungsbedingungenDataGridView.Size = New System.Drawing.Size(438, 208)
        Me.ZahlungsbedingungenDataGridView.TabIndex = 23
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 25
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Feld1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Zahlungsbedingungen"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 370
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button2.Location = New System.Drawing.Point(668, 162)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "löschen"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Location = New System.Drawing.Point(839, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(484, 108)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(430, 48)
        Me.TextBox1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(481, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "neu/bearbeiten"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "existierende Zahlungsbedingungen:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(714, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(481, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Vorschau:"
        '
        'tbzbvorschau
        '
        Me.tbzbvorschau.Location = New System.Drawing.Point(484, 43)
        Me.tbzbvorschau.Multiline = True
        Me.tbzbvorschau.Name = "tbzbvorschau"
        Me.tbzbvorschau.ReadOnly = True
        Me.tbzbvorschau.Size = New System.Drawing.Size(430, 38)
        Me.tbzbvorschau.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblid2)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.LieferartDataGridView)
        Me.GroupBox2.Location = New System.Drawing.Point(48, 344)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(934, 244)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lieferarten"
        '
        'lblid2
        '
        Me.lblid2.AutoSize = True
        Me.lblid2.Location = New System.Drawing.Point(549, 44)
        Me.lblid2.Name = "lblid2"
        Me.lblid2.Size = New System.Drawing.Size(13, 13)
        Me.lblid2.TabIndex = 29
        Me.lblid2.Text = "0"
        Me.lblid2.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Location = New System.Drawing.Point(484, 145)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "neu"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button5.Location = New System.Drawing.Point(668, 145)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "löschen"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button6.Location = New System.Drawing.Point(839, 145)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "speichern"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(481, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Lieferart:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(484, 68)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(429, 71)
        Me.TextBox2.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "existierende Lieferarten:"
        '
        'LieferartDataGridView
        '
        Me.LieferartDataGridView.AllowUserToAddRows = False
        Me.LieferartDataGridView.AllowUserToDeleteRows = False
        Me.LieferartDataGridView.AllowUserToOrderColumns = True
        Me.LieferartDataGridView.AutoGenerateColumns = False
        Me.LieferartDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LieferartDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.LieferartDataGridView.DataSource = Me.LieferartBindingSource
        Me.LieferartDataGridView.Location = New System.Drawing.Point(16, 44)
        Me.LieferartDataGridView.Name = "LieferartDataGridView"
        Me.LieferartDataGridView.ReadOnly = True
        Me.LieferartDataGridView.Size = New System.Drawing.Size(438, 180)
        Me.LieferartDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 25
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Feld1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Lieferart"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 370
        '
        'LieferartBindingSource
        '
        Me.LieferartBindingSource.DataMember = "lieferart"
        Me.LieferartBindingSource.DataSource = Me.DbDataSet
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.ListBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(48, 594)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(934, 113)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Artikeleinheiten"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(406, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(438, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Hier können die verschiedenen Einheiten der Artikel erstellt, geändert und gelösc" & _
    "ht werden."
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(306, 63)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "löschen"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(306, 30)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "hinzufügen"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(137, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "<=======>"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(200, 49)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(16, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(117, 82)
        Me.ListBox1.TabIndex = 0
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.angebotnr1TableAdapter = Nothing
        Me.TableAdapterManager.angebotnr2TableAdapter = Nothing
        Me.TableAdapterManager.angebotnrTableAdapter = Nothing
        Me.TableAdapterManager.artikel1TableAdapter = Nothing
        Me.TableAdapterManager.artikel2TableAdapter = Nothing
        Me.TableAdapterManager.artikelTableAdapter = Nothing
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
        Me.TableAdapterManager.zahlungsbedingungenTableAdapter = Me.ZahlungsbedingungenTableAdapter
        '
        'LieferartTableAdapter
        '
        Me.LieferartTableAdapter.ClearBeforeFill = True
        '
        'ucallg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Name = "ucallg"
        Me.Size = New System.Drawing.Size(1024, 710)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ZahlungsbedingungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LieferartDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LieferartBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbzbvorschau As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DbDataSet As RalteTor.dbDataSet
    Friend WithEvents ZahlungsbedingungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZahlungsbedingungenTableAdapter As RalteTor.dbDataSetTableAdapters.zahlungsbedingungenTableAdapter
    Friend WithEvents TableAdapterManager As RalteTor.dbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ZahlungsbedingungenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LieferartDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferartBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LieferartTableAdapter As RalteTor.dbDataSetTableAdapters.lieferartTableAdapter
    Friend WithEvents lblid2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

End Class
