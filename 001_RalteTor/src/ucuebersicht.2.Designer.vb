Partial Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbangebot = New System.Windows.Forms.CheckBox()
        Me.cbrechnung = New System.Windows.Forms.CheckBox()
        Me.cbgutschrift = New System.Windows.Forms.CheckBox()
        Me.cbbestellung = New System.Windows.Forms.CheckBox()
        Me.cblieferschein = New System.Windows.Forms.CheckBox()
        Me.cbkostenvoranschlag = New System.Windows.Forms.CheckBox()
        Me.cbauftragsbestätigung = New System.Windows.Forms.CheckBox()
        Me.cbmahnung = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.globalekundensuche = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.cbinfo = New System.Windows.Forms.CheckBox()
        Me.cbsammel = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbauswahla = New System.Windows.Forms.ComboBox()
        Me.tba = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbauswahlb = New System.Windows.Forms.ComboBox()
        Me.tbb = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker10 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblanzahl = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbloffenerechnung = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbloffenerbetrag = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.auftragzweiDataGridView = New System.Windows.Forms.DataGridView()
        Me.bezahlt = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gesamtnetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gesamtsteuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.projektnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InEinenNeuenAuftragKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XRechnungErzeugenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbrgbezahlt = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbezahltper = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tbrgbetrag = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tbrgbetragmwst = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tbrgbetragnetto = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Doc1 = New IDEALSoftware.VpeStandard.VpeControl()
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.auftragzweiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.auftragzweiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.auftragzweiTableAdapter = New RalteTor.dbDataSetTableAdapters.auftragzweiTableAdapter()
        Me.Auftragzwei1TableAdapter = New RalteTor.dbDataSetTableAdapters.auftragzwei1TableAdapter()
        Me.TableAdapterManager = New RalteTor.dbDataSetTableAdapters.TableAdapterManager()
        Me.DbDataSet4 = New RalteTor.dbDataSet4()
        Me.AuftragzweiBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuftragzweiBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuftragzweiTableAdapter1 = New RalteTor.dbDataSet4TableAdapters.auftragzweiTableAdapter()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.auftragzweiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(8, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Auftragsübersicht"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cbangebot, Me.cbrechnung, Me.cbgutschrift, Me.cbbestellung, Me.cblieferschein, Me.cbkostenvoranschlag, Me.cbauftragsbestätigung, Me.cbmahnung})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(470, 66)
        Me.GroupBox1.Text = "Anzeigen"
        Dim arten() As System.Windows.Forms.CheckBox = {Me.cbangebot, Me.cbrechnung, Me.cbgutschrift, Me.cbbestellung, Me.cblieferschein, Me.cbkostenvoranschlag, Me.cbauftragsbestätigung, Me.cbmahnung}
        Dim arttexte() As String = {"Angebot", "Rechnung", "Gutschrift", "Bestellung", "Lieferschein", "Kostenvoranschlag", "Auftragsbestätigung", "Mahnung"}
        Dim artx() As Integer = {8, 100, 240, 385}
        For i As Integer = 0 To 7
            arten(i).Name = "cb" & arttexte(i).ToLower()
            arten(i).Text = arttexte(i)
            arten(i).AutoSize = True
            arten(i).Location = New System.Drawing.Point(artx(i Mod 4), 18 + (i \ 4) * 22)
        Next
        '
        'Label36, globalekundensuche, Button4, Button5, cbinfo, cbsammel
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(488, 36)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Suche:"
        Me.globalekundensuche.Location = New System.Drawing.Point(536, 33)
        Me.globalekundensuche.Name = "globalekundensuche"
        Me.globalekundensuche.Size = New System.Drawing.Size(180, 20)
        Me.Button4.Location = New System.Drawing.Point(488, 60)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 24)
        Me.Button4.Text = "Alle anzeigen"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button5.Location = New System.Drawing.Point(582, 60)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(138, 24)
        Me.Button5.Text = "wiederkehrende Zahlungen"
        Me.Button5.UseVisualStyleBackColor = True
        Me.cbinfo.AutoSize = True
        Me.cbinfo.Location = New System.Drawing.Point(590, 105)
        Me.cbinfo.Name = "cbinfo"
        Me.cbinfo.Text = "Kundeninfo"
        Me.cbsammel.AutoSize = True
        Me.cbsammel.Location = New System.Drawing.Point(604, 90)
        Me.cbsammel.Name = "cbsammel"
        Me.cbsammel.Text = "Sammelrechnung"
        Me.cbsammel.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.cbauswahla, Me.tba, Me.Label10, Me.cbauswahlb, Me.tbb, Me.Label11, Me.Button2})
        Me.GroupBox2.Location = New System.Drawing.Point(722, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 90)
        Me.GroupBox2.Text = "Filter"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "1."
        Me.cbauswahla.Location = New System.Drawing.Point(24, 17)
        Me.cbauswahla.Name = "cbauswahla"
        Me.cbauswahla.Size = New System.Drawing.Size(105, 21)
        Me.tba.Location = New System.Drawing.Point(133, 17)
        Me.tba.Name = "tba"
        Me.tba.Size = New System.Drawing.Size(100, 20)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "2."
        Me.cbauswahlb.Location = New System.Drawing.Point(24, 42)
        Me.cbauswahlb.Name = "cbauswahlb"
        Me.cbauswahlb.Size = New System.Drawing.Size(105, 21)
        Me.tbb.Location = New System.Drawing.Point(133, 42)
        Me.tbb.Name = "tbb"
        Me.tbb.Size = New System.Drawing.Size(100, 20)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Spalte / enthält"
        Me.Button2.Location = New System.Drawing.Point(153, 65)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 22)
        Me.Button2.Text = "Filtern"
        Me.Button2.UseVisualStyleBackColor = True
        Me.cbauswahla.Items.AddRange(New Object() {"rechnungsnummer", "art", "firma", "nachname", "vorname", "strasse", "plz", "ort", "land", "projektnummer", "mitarbeiter"})
        Me.cbauswahlb.Items.AddRange(New Object() {"rechnungsnummer", "art", "firma", "nachname", "vorname", "strasse", "plz", "ort", "land", "projektnummer", "mitarbeiter"})
        '
        'Label4, ComboBox1, Label5, DateTimePicker10, Label6, DateTimePicker2, Button1
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Auswertung:"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Angebot", "Rechnung", "Gutschrift", "Bestellung", "Lieferschein", "Kostenvoranschlag", "Auftragsbestätigung", "Mahnung"})
        Me.ComboBox1.Location = New System.Drawing.Point(80, 103)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(130, 21)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(216, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "von"
        Me.DateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker10.Location = New System.Drawing.Point(244, 103)
        Me.DateTimePicker10.Name = "DateTimePicker10"
        Me.DateTimePicker10.Size = New System.Drawing.Size(95, 20)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(344, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "bis"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(368, 103)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(95, 20)
        Me.Button1.Location = New System.Drawing.Point(470, 101)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 24)
        Me.Button1.Text = "Auswertung"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Zähler und offene Rechnungen
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Anzahl:"
        Me.lblanzahl.AutoSize = True
        Me.lblanzahl.Location = New System.Drawing.Point(56, 132)
        Me.lblanzahl.Name = "lblanzahl"
        Me.lblanzahl.Text = "0"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(110, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "offene Rechnungen:"
        Me.lbloffenerechnung.AutoSize = True
        Me.lbloffenerechnung.Location = New System.Drawing.Point(216, 132)
        Me.lbloffenerechnung.Name = "lbloffenerechnung"
        Me.lbloffenerechnung.Text = "0"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(260, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "offener Betrag:"
        Me.lbloffenerbetrag.AutoSize = True
        Me.lbloffenerbetrag.Location = New System.Drawing.Point(346, 132)
        Me.lbloffenerbetrag.Name = "lbloffenerbetrag"
        Me.lbloffenerbetrag.Text = "0"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(470, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "ID:"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(492, 132)
        Me.Label3.Name = "Label3"
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(560, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Rechte Maustaste / Doppelklick: bearbeiten, drucken, löschen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klick auf das Feld ""bezahlt"": Zahlung erfassen."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.LightYellow
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(4)
        Me.Label18.Visible = False
        '
        'auftragzweiDataGridView
        '
        Me.auftragzweiDataGridView.AllowUserToAddRows = False
        Me.auftragzweiDataGridView.AllowUserToDeleteRows = False
        Me.auftragzweiDataGridView.AllowUserToOrderColumns = True
        Me.auftragzweiDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.auftragzweiDataGridView.AutoGenerateColumns = False
        Me.auftragzweiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.auftragzweiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bezahlt, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.gesamtnetto, Me.DataGridViewTextBoxColumn10, Me.Column1, Me.gesamtsteuer, Me.DataGridViewTextBoxColumn28, Me.Column2, Me.projektnummer})
        Me.auftragzweiDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.auftragzweiDataGridView.Location = New System.Drawing.Point(0, 156)
        Me.auftragzweiDataGridView.MultiSelect = False
        Me.auftragzweiDataGridView.Name = "auftragzweiDataGridView"
        Me.auftragzweiDataGridView.ReadOnly = True
        Me.auftragzweiDataGridView.RowHeadersWidth = 20
        Me.auftragzweiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.auftragzweiDataGridView.Size = New System.Drawing.Size(1017, 551)
        Dim spalten(,) As String = {{"bezahlt", "bezahlt", "50"}, {"rechnungsnummer", "Nr.", "60"}, {"art", "Art", "110"}, {"firma", "Firma", "130"},
            {"nachname", "Nachname", "100"}, {"vorname", "Vorname", "90"}, {"strasse", "Straße", "110"}, {"hausnummer", "Hs-Nr.", "45"},
            {"plz", "PLZ", "50"}, {"ort", "Ort", "100"}, {"gesamtnetto", "Netto", "70"}, {"land", "Land", "60"}, {"ID", "ID", "40"},
            {"gesamtsteuer", "MwSt", "60"}, {"rechnungsdatum", "Datum", "110"}, {"", "Brutto", "80"}, {"projektnummer", "Projekt", "80"}}
        For s As Integer = 0 To spalten.GetUpperBound(0)
            Me.auftragzweiDataGridView.Columns(s).DataPropertyName = spalten(s, 0)
            Me.auftragzweiDataGridView.Columns(s).HeaderText = spalten(s, 1)
            Me.auftragzweiDataGridView.Columns(s).Width = CInt(spalten(s, 2))
            Me.auftragzweiDataGridView.Columns(s).ReadOnly = True
        Next
        Me.bezahlt.Name = "bezahlt"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.gesamtnetto.Name = "gesamtnetto"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.Column1.Name = "Column1"
        Me.gesamtsteuer.Name = "gesamtsteuer"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.Column2.Name = "Column2"
        Me.projektnummer.Name = "projektnummer"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.DruckenToolStripMenuItem, Me.InEinenNeuenAuftragKopierenToolStripMenuItem, Me.XRechnungErzeugenToolStripMenuItem, Me.LöschenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "bearbeiten"
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Text = "drucken"
        Me.InEinenNeuenAuftragKopierenToolStripMenuItem.Name = "InEinenNeuenAuftragKopierenToolStripMenuItem"
        Me.InEinenNeuenAuftragKopierenToolStripMenuItem.Text = "in einen neuen Auftrag kopieren"
        Me.XRechnungErzeugenToolStripMenuItem.Name = "XRechnungErzeugenToolStripMenuItem"
        Me.XRechnungErzeugenToolStripMenuItem.Text = "XRechnung erzeugen"
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Text = "löschen"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label14, Me.cbrgbezahlt, Me.Label15, Me.cbezahltper, Me.Label16, Me.DateTimePicker1, Me.Label22, Me.ComboBox2, Me.Label19, Me.tbrgbetrag, Me.Label20, Me.tbrgbetragmwst, Me.Label21, Me.tbrgbetragnetto, Me.Button3, Me.Button10})
        Me.Panel1.Location = New System.Drawing.Point(340, 200)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 250)
        Me.Panel1.Visible = False
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(10, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Zahlung erfassen"
        Me.cbrgbezahlt.AutoSize = True
        Me.cbrgbezahlt.Checked = True
        Me.cbrgbezahlt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbrgbezahlt.Location = New System.Drawing.Point(110, 34)
        Me.cbrgbezahlt.Name = "cbrgbezahlt"
        Me.cbrgbezahlt.Text = "bezahlt"
        Me.cbezahltper.Items.AddRange(New Object() {"Bank", "EC", "Bar"})
        Me.cbezahltper.Location = New System.Drawing.Point(110, 60)
        Me.cbezahltper.Name = "cbezahltper"
        Me.cbezahltper.Size = New System.Drawing.Size(170, 21)
        Me.cbezahltper.Text = "Bank"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(110, 88)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(170, 20)
        Me.ComboBox2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox2.Location = New System.Drawing.Point(110, 116)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(170, 21)
        Me.tbrgbetrag.Location = New System.Drawing.Point(110, 144)
        Me.tbrgbetrag.Name = "tbrgbetrag"
        Me.tbrgbetrag.Size = New System.Drawing.Size(170, 20)
        Me.tbrgbetragmwst.Location = New System.Drawing.Point(110, 170)
        Me.tbrgbetragmwst.Name = "tbrgbetragmwst"
        Me.tbrgbetragmwst.Size = New System.Drawing.Size(170, 20)
        Me.tbrgbetragnetto.Location = New System.Drawing.Point(110, 196)
        Me.tbrgbetragnetto.Name = "tbrgbetragnetto"
        Me.tbrgbetragnetto.Size = New System.Drawing.Size(170, 20)
        Dim beschriftung() As System.Windows.Forms.Label = {Me.Label15, Me.Label16, Me.Label22, Me.Label19, Me.Label20, Me.Label21}
        Dim beschriftungen() As String = {"Label15", "bezahlt per:", "Label16", "bezahlt am:", "Label22", "Skonto %:", "Label19", "Betrag:", "Label20", "MwSt:", "Label21", "Netto:"}
        For i As Integer = 0 To 5
            beschriftung(i).AutoSize = True
            beschriftung(i).Location = New System.Drawing.Point(10, 63 + i * 27 - If(i > 3, i - 3, 0))
            beschriftung(i).Name = beschriftungen(2 * i)
            beschriftung(i).Text = beschriftungen(2 * i + 1)
        Next
        Me.Button3.Location = New System.Drawing.Point(110, 222)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 24)
        Me.Button3.Text = "Speichern"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button10.Location = New System.Drawing.Point(196, 222)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(84, 24)
        Me.Button10.Text = "Abbrechen"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Doc1
        '
        Me.Doc1.ExternalWindow = True
        Me.Doc1.Location = New System.Drawing.Point(990, 4)
        Me.Doc1.Name = "Doc1"
        Me.Doc1.Size = New System.Drawing.Size(20, 20)
        Me.Doc1.TabStop = False
        Me.Doc1.Text = "SYLERIX-Auftrag: Druckansicht"
        Me.Doc1.Visible = False
        '
        'Datasets, BindingSources, TableAdapter
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.auftragzweiBindingSource.DataMember = "auftragzwei"
        Me.auftragzweiBindingSource.DataSource = Me.DbDataSet
        Me.auftragzweiBindingSource1.DataMember = "auftragzwei"
        Me.auftragzweiBindingSource1.DataSource = Me.DbDataSet
        Me.auftragzweiTableAdapter.ClearBeforeFill = True
        Me.Auftragzwei1TableAdapter.ClearBeforeFill = True
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = RalteTor.dbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.DbDataSet4.DataSetName = "dbDataSet4"
        Me.DbDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AuftragzweiBindingSource2.DataMember = "auftragzwei"
        Me.AuftragzweiBindingSource2.DataSource = Me.DbDataSet4
        Me.AuftragzweiBindingSource3.DataMember = "auftragzwei"
        Me.AuftragzweiBindingSource3.DataSource = Me.DbDataSet4
        Me.AuftragzweiTableAdapter1.ClearBeforeFill = True
        '
        'ucuebersicht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.auftragzweiDataGridView)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.GroupBox1, Me.Label36, Me.globalekundensuche, Me.Button4, Me.Button5, Me.cbinfo, Me.cbsammel, Me.GroupBox2, Me.Label4, Me.ComboBox1, Me.Label5, Me.DateTimePicker10, Me.Label6, Me.DateTimePicker2, Me.Button1, Me.Label7, Me.lblanzahl, Me.Label8, Me.lbloffenerechnung, Me.Label12, Me.lbloffenerbetrag, Me.Label2, Me.Label3, Me.Label13, Me.Doc1})
        Me.Name = "ucuebersicht"
        Me.Size = New System.Drawing.Size(1017, 707)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.auftragzweiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
