Partial Class ucPOSEinstellungen
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbtabelle = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbtouch = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassiererDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasseaufDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasseaufdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassezuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassezudateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KassenbonnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BondruckerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GesamtbetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasselokalspeicherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.tbzbon = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblnetto = New System.Windows.Forms.TextBox()
        Me.lblsteuer3 = New System.Windows.Forms.TextBox()
        Me.lblsteuer2 = New System.Windows.Forms.TextBox()
        Me.lblsteuer1 = New System.Windows.Forms.TextBox()
        Me.lblbrutto = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbx = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbkassiererkassenbestand = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblzbar = New System.Windows.Forms.Label()
        Me.lblzec = New System.Windows.Forms.Label()
        Me.lblpid = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.cbdetail = New System.Windows.Forms.CheckBox()
        Me.lblbarlokal = New System.Windows.Forms.Label()
        Me.lbleclokal = New System.Windows.Forms.Label()
        Me.btnkassenstart = New System.Windows.Forms.Button()
        Me.KasselokalspeicherTableAdapter = New RalteTor.dbDataSetTableAdapters.kasselokalspeicherTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbdatumsauswahl = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dgvgreen = New System.Windows.Forms.Label()
        Me.cbecoffen = New System.Windows.Forms.CheckBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KasselokalspeicherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bondrucker auswähler:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(138, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(283, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(135, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(283, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Kassierer:"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(138, 46)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(283, 21)
        Me.ComboBox2.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbecoffen)
        Me.GroupBox2.Controls.Add(Me.cbtabelle)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cbtouch)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(51, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(435, 173)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wer ist an der Kasse?"
        '
        'cbtabelle
        '
        Me.cbtabelle.AutoSize = True
        Me.cbtabelle.Location = New System.Drawing.Point(16, 93)
        Me.cbtabelle.Name = "cbtabelle"
        Me.cbtabelle.Size = New System.Drawing.Size(101, 30)
        Me.cbtabelle.TabIndex = 58
        Me.cbtabelle.Text = "POS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tabellenansicht"
        Me.cbtabelle.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(135, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(267, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "(Kassierer werden in der Benutzerverwaltung angelegt.)"
        '
        'cbtouch
        '
        Me.cbtouch.AutoSize = True
        Me.cbtouch.Location = New System.Drawing.Point(135, 100)
        Me.cbtouch.Name = "cbtouch"
        Me.cbtouch.Size = New System.Drawing.Size(283, 17)
        Me.cbtouch.TabIndex = 5
        Me.cbtouch.Text = "Touchscreen Unterstützung (Tastenpanel) einschalten"
        Me.cbtouch.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(33, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 33)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Point of Sale"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 354)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(206, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Tagesabschluss / Z-Bon drucken"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.KassiererDataGridViewTextBoxColumn, Me.KasseaufDataGridViewTextBoxColumn, Me.KasseaufdateDataGridViewTextBoxColumn, Me.KassezuDataGridViewTextBoxColumn, Me.KassezudateDataGridViewTextBoxColumn, Me.KassenbonnummerDataGridViewTextBoxColumn, Me.BondruckerDataGridViewTextBoxColumn, Me.ZahlartDataGridViewTextBoxColumn, Me.GesamtbetragDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.KasselokalspeicherBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(51, 373)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(662, 308)
        Me.DataGridView1.TabIndex = 10
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'KassiererDataGridViewTextBoxColumn
        '
        Me.KassiererDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.KassiererDataGridViewTextBoxColumn.DataPropertyName = "kassierer"
        Me.KassiererDataGridViewTextBoxColumn.HeaderText = "Kassierer bei Beginn"
        Me.KassiererDataGridViewTextBoxColumn.Name = "KassiererDataGridViewTextBoxColumn"
        Me.KassiererDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KasseaufDataGridViewTextBoxColumn
        '
        Me.KasseaufDataGridViewTextBoxColumn.DataPropertyName = "kasseauf"
        Me.KasseaufDataGridViewTextBoxColumn.HeaderText = "kasseauf"
        Me.KasseaufDataGridViewTextBoxColumn.Name = "KasseaufDataGridViewTextBoxColumn"
        Me.KasseaufDataGridViewTextBoxColumn.ReadOnly = True
        Me.KasseaufDataGridViewTextBoxColumn.Visible = False
        '
        'KasseaufdateDataGridViewTextBoxColumn
        '
        Me.KasseaufdateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.KasseaufdateDataGridViewTextBoxColumn.DataPropertyName = "kasseaufdate"
        Me.KasseaufdateDataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.KasseaufdateDataGridViewTextBoxColumn.HeaderText = "Kassenstart"
        Me.KasseaufdateDataGridViewTextBoxColumn.Name = "KasseaufdateDataGridViewTextBoxColumn"
        Me.KasseaufdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KassezuDataGridViewTextBoxColumn
        '
        Me.KassezuDataGridViewTextBoxColumn.DataPropertyName = "kassezu"
        Me.KassezuDataGridViewTextBoxColumn.HeaderText = "kassezu"
        Me.KassezuDataGridViewTextBoxColumn.Name = "KassezuDataGridViewTextBoxColumn"
        Me.KassezuDataGridViewTextBoxColumn.ReadOnly = True
        Me.KassezuDataGridViewTextBoxColumn.Visible = False
        '
        'KassezudateDataGridViewTextBoxColumn
        '
        Me.KassezudateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.KassezudateDataGridViewTextBoxColumn.DataPropertyName = "kassezudate"
        Me.KassezudateDataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.KassezudateDataGridViewTextBoxColumn.HeaderText = "Kassenende"
        Me.KassezudateDataGridViewTextBoxColumn.Name = "KassezudateDataGridViewTextBoxColumn"
        Me.KassezudateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KassenbonnummerDataGridViewTextBoxColumn
        '
        Me.KassenbonnummerDataGridViewTextBoxColumn.DataPropertyName = "kassenbonnummer"
        Me.KassenbonnummerDataGridViewTextBoxColumn.HeaderText = "kassenbonnummer"
        Me.KassenbonnummerDataGridViewTextBoxColumn.Name = "KassenbonnummerDataGridViewTextBoxColumn"
        Me.KassenbonnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KassenbonnummerDataGridViewTextBoxColumn.Visible = False
        '
        'BondruckerDataGridViewTextBoxColumn
        '
        Me.BondruckerDataGridViewTextBoxColumn.DataPropertyName = "bondrucker"
        Me.BondruckerDataGridViewTextBoxColumn.HeaderText = "bondrucker"
        Me.BondruckerDataGridViewTextBoxColumn.Name = "BondruckerDataGridViewTextBoxColumn"
        Me.BondruckerDataGridViewTextBoxColumn.ReadOnly = True
        Me.BondruckerDataGridViewTextBoxColumn.Visible = False
        '
        'ZahlartDataGridViewTextBoxColumn
        '
        Me.ZahlartDataGridViewTextBoxColumn.DataPropertyName = "zahlart"
        Me.ZahlartDataGridViewTextBoxColumn.HeaderText = "zahlart"
        Me.ZahlartDataGridViewTextBoxColumn.Name = "ZahlartDataGridViewTextBoxColumn"
        Me.ZahlartDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZahlartDataGridViewTextBoxColumn.Visible = False
        '
        'GesamtbetragDataGridViewTextBoxColumn
        '
        Me.GesamtbetragDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.GesamtbetragDataGridViewTextBoxColumn.DataPropertyName = "gesamtbetrag"
        Me.GesamtbetragDataGridViewTextBoxColumn.FillWeight = 60.0!
        Me.GesamtbetragDataGridViewTextBoxColumn.HeaderText = "Gesamtbetrag"
        Me.GesamtbetragDataGridViewTextBoxColumn.Name = "GesamtbetragDataGridViewTextBoxColumn"
        Me.GesamtbetragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KasselokalspeicherBindingSource
        '
        Me.KasselokalspeicherBindingSource.DataMember = "kasselokalspeicher"
        Me.KasselokalspeicherBindingSource.DataSource = Me.DbDataSetBindingSource
        '
        'DbDataSetBindingSource
        '
        Me.DbDataSetBindingSource.DataSource = Me.DbDataSet
        Me.DbDataSetBindingSource.Position = 0
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbzbon
        '
        Me.tbzbon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbzbon.Location = New System.Drawing.Point(730, 57)
        Me.tbzbon.Multiline = True
        Me.tbzbon.Name = "tbzbon"
        Me.tbzbon.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbzbon.Size = New System.Drawing.Size(270, 436)
        Me.tbzbon.TabIndex = 11
        Me.tbzbon.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(767, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(183, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Tagesabschluss / Z-Bon Detail"
        '
        'lblnetto
        '
        Me.lblnetto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblnetto.BackColor = System.Drawing.SystemColors.Control
        Me.lblnetto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblnetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetto.Location = New System.Drawing.Point(900, 517)
        Me.lblnetto.Name = "lblnetto"
        Me.lblnetto.ReadOnly = True
        Me.lblnetto.Size = New System.Drawing.Size(100, 15)
        Me.lblnetto.TabIndex = 40
        Me.lblnetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblsteuer3
        '
        Me.lblsteuer3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblsteuer3.BackColor = System.Drawing.SystemColors.Control
        Me.lblsteuer3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblsteuer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsteuer3.Location = New System.Drawing.Point(900, 541)
        Me.lblsteuer3.Name = "lblsteuer3"
        Me.lblsteuer3.ReadOnly = True
        Me.lblsteuer3.Size = New System.Drawing.Size(100, 15)
        Me.lblsteuer3.TabIndex = 41
        Me.lblsteuer3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblsteuer2
        '
        Me.lblsteuer2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblsteuer2.BackColor = System.Drawing.SystemColors.Control
        Me.lblsteuer2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblsteuer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsteuer2.Location = New System.Drawing.Point(900, 559)
        Me.lblsteuer2.Name = "lblsteuer2"
        Me.lblsteuer2.ReadOnly = True
        Me.lblsteuer2.Size = New System.Drawing.Size(100, 15)
        Me.lblsteuer2.TabIndex = 43
        Me.lblsteuer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblsteuer1
        '
        Me.lblsteuer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblsteuer1.BackColor = System.Drawing.SystemColors.Control
        Me.lblsteuer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblsteuer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsteuer1.Location = New System.Drawing.Point(900, 577)
        Me.lblsteuer1.Name = "lblsteuer1"
        Me.lblsteuer1.ReadOnly = True
        Me.lblsteuer1.Size = New System.Drawing.Size(100, 15)
        Me.lblsteuer1.TabIndex = 42
        Me.lblsteuer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblbrutto
        '
        Me.lblbrutto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblbrutto.BackColor = System.Drawing.SystemColors.Control
        Me.lblbrutto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblbrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbrutto.Location = New System.Drawing.Point(900, 595)
        Me.lblbrutto.Name = "lblbrutto"
        Me.lblbrutto.ReadOnly = True
        Me.lblbrutto.Size = New System.Drawing.Size(100, 15)
        Me.lblbrutto.TabIndex = 39
        Me.lblbrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(727, 577)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 16)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Steuer1:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(727, 559)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 16)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Steuer2:"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(727, 517)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 16)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Netto:"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(727, 541)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 16)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Steuer3:"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(727, 595)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 16)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Gesamt:"
        '
        'tbx
        '
        Me.tbx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbx.BackColor = System.Drawing.SystemColors.Control
        Me.tbx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbx.Location = New System.Drawing.Point(900, 499)
        Me.tbx.Name = "tbx"
        Me.tbx.ReadOnly = True
        Me.tbx.Size = New System.Drawing.Size(100, 15)
        Me.tbx.TabIndex = 45
        Me.tbx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(727, 499)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 16)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Positionen:"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 67)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(182, 23)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Geld in Barkasse einzahlen"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.cbkassiererkassenbestand)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Location = New System.Drawing.Point(499, 73)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(214, 272)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kassenbestand"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(16, 243)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(182, 23)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "EC auf 0,00 setzen"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(40, 205)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 29)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(14, 217)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "EC:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 179)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Bar:"
        '
        'cbkassiererkassenbestand
        '
        Me.cbkassiererkassenbestand.FormattingEnabled = True
        Me.cbkassiererkassenbestand.Location = New System.Drawing.Point(64, 33)
        Me.cbkassiererkassenbestand.Name = "cbkassiererkassenbestand"
        Me.cbkassiererkassenbestand.Size = New System.Drawing.Size(134, 21)
        Me.cbkassiererkassenbestand.TabIndex = 50
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(14, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Kassierer:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(40, 167)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 29)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "0"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(16, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(182, 23)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "Geld aus Barkasse entnehmen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 16)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "aktueller Kassensturz:"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(767, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "Barkasse:"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(907, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "EC:"
        '
        'lblzbar
        '
        Me.lblzbar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblzbar.AutoSize = True
        Me.lblzbar.Location = New System.Drawing.Point(818, 41)
        Me.lblzbar.Name = "lblzbar"
        Me.lblzbar.Size = New System.Drawing.Size(13, 13)
        Me.lblzbar.TabIndex = 50
        Me.lblzbar.Text = "0"
        '
        'lblzec
        '
        Me.lblzec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblzec.AutoSize = True
        Me.lblzec.Location = New System.Drawing.Point(928, 41)
        Me.lblzec.Name = "lblzec"
        Me.lblzec.Size = New System.Drawing.Size(13, 13)
        Me.lblzec.TabIndex = 51
        Me.lblzec.Text = "0"
        '
        'lblpid
        '
        Me.lblpid.AutoSize = True
        Me.lblpid.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpid.ForeColor = System.Drawing.Color.Gray
        Me.lblpid.Location = New System.Drawing.Point(82, 58)
        Me.lblpid.Name = "lblpid"
        Me.lblpid.Size = New System.Drawing.Size(10, 12)
        Me.lblpid.TabIndex = 52
        Me.lblpid.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(39, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 12)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "Terminal:"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.PaleGreen
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(730, 626)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(270, 32)
        Me.Button7.TabIndex = 55
        Me.Button7.Text = "angezeigten Tagesabschluss drucken"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'cbdetail
        '
        Me.cbdetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbdetail.AutoSize = True
        Me.cbdetail.BackColor = System.Drawing.Color.PaleGreen
        Me.cbdetail.Location = New System.Drawing.Point(887, 663)
        Me.cbdetail.Name = "cbdetail"
        Me.cbdetail.Size = New System.Drawing.Size(113, 17)
        Me.cbdetail.TabIndex = 56
        Me.cbdetail.Text = "Details mitdrucken"
        Me.cbdetail.UseVisualStyleBackColor = False
        '
        'lblbarlokal
        '
        Me.lblbarlokal.AutoSize = True
        Me.lblbarlokal.Location = New System.Drawing.Point(731, 667)
        Me.lblbarlokal.Name = "lblbarlokal"
        Me.lblbarlokal.Size = New System.Drawing.Size(13, 13)
        Me.lblbarlokal.TabIndex = 57
        Me.lblbarlokal.Text = "0"
        Me.lblbarlokal.Visible = False
        '
        'lbleclokal
        '
        Me.lbleclokal.AutoSize = True
        Me.lbleclokal.Location = New System.Drawing.Point(776, 668)
        Me.lbleclokal.Name = "lbleclokal"
        Me.lbleclokal.Size = New System.Drawing.Size(13, 13)
        Me.lbleclokal.TabIndex = 58
        Me.lbleclokal.Text = "0"
        Me.lbleclokal.Visible = False
        '
        'btnkassenstart
        '
        Me.btnkassenstart.Location = New System.Drawing.Point(70, 252)
        Me.btnkassenstart.Name = "btnkassenstart"
        Me.btnkassenstart.Size = New System.Drawing.Size(402, 36)
        Me.btnkassenstart.TabIndex = 59
        Me.btnkassenstart.Text = "Starte Kasse"
        Me.btnkassenstart.UseVisualStyleBackColor = True
        '
        'KasselokalspeicherTableAdapter
        '
        Me.KasselokalspeicherTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Kassenbon-Nr:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(89, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(74, 20)
        Me.TextBox1.TabIndex = 61
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(340, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(59, 23)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "drucken"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbdatumsauswahl)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Location = New System.Drawing.Point(70, 294)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(402, 47)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wiederholungsdruck"
        '
        'cbdatumsauswahl
        '
        Me.cbdatumsauswahl.FormattingEnabled = True
        Me.cbdatumsauswahl.Location = New System.Drawing.Point(205, 18)
        Me.cbdatumsauswahl.Name = "cbdatumsauswahl"
        Me.cbdatumsauswahl.Size = New System.Drawing.Size(129, 21)
        Me.cbdatumsauswahl.TabIndex = 63
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(174, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "vom:"
        '
        'dgvgreen
        '
        Me.dgvgreen.AutoSize = True
        Me.dgvgreen.Location = New System.Drawing.Point(35, 373)
        Me.dgvgreen.Name = "dgvgreen"
        Me.dgvgreen.Size = New System.Drawing.Size(13, 13)
        Me.dgvgreen.TabIndex = 66
        Me.dgvgreen.Text = "0"
        Me.dgvgreen.Visible = False
        '
        'cbecoffen
        '
        Me.cbecoffen.AutoSize = True
        Me.cbecoffen.Location = New System.Drawing.Point(135, 119)
        Me.cbecoffen.Name = "cbecoffen"
        Me.cbecoffen.Size = New System.Drawing.Size(200, 17)
        Me.cbecoffen.TabIndex = 59
        Me.cbecoffen.Text = "Bei EC-Kassierung Schublade öffnen"
        Me.cbecoffen.UseVisualStyleBackColor = True
        '
        'ucPOSEinstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgvgreen)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnkassenstart)
        Me.Controls.Add(Me.lbleclokal)
        Me.Controls.Add(Me.lblbarlokal)
        Me.Controls.Add(Me.cbdetail)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblpid)
        Me.Controls.Add(Me.lblzec)
        Me.Controls.Add(Me.lblzbar)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.tbx)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblnetto)
        Me.Controls.Add(Me.lblsteuer3)
        Me.Controls.Add(Me.lblsteuer2)
        Me.Controls.Add(Me.lblsteuer1)
        Me.Controls.Add(Me.lblbrutto)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tbzbon)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.DoubleBuffered = True
        Me.Name = "ucPOSEinstellungen"
        Me.Size = New System.Drawing.Size(1025, 707)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KasselokalspeicherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
