Partial Class ucreparatur
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label34 As System.Windows.Forms.Label
        Dim BeschreibungLabel As System.Windows.Forms.Label
        Dim PreisgruppeLabel As System.Windows.Forms.Label
        Dim ArtikelnummerLabel As System.Windows.Forms.Label
        Dim ArtikelLabel As System.Windows.Forms.Label
        Dim RabattLabel As System.Windows.Forms.Label
        Dim SteuergruppeLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbort = New System.Windows.Forms.ComboBox()
        Me.tbangenommen = New System.Windows.Forms.ComboBox()
        Me.tbmobil = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.globalekundensuche = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.tbstrasse = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbhausnr = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tbkdnr = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tbemail = New System.Windows.Forms.TextBox()
        Me.tbtelefon = New System.Windows.Forms.TextBox()
        Me.tbplz = New System.Windows.Forms.TextBox()
        Me.tbfirma = New System.Windows.Forms.TextBox()
        Me.tbvorname = New System.Windows.Forms.TextBox()
        Me.tbname = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.globalerartikelfilter = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.SteuergruppeComboBox = New System.Windows.Forms.ComboBox()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbanzahl = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbeinheit = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BeschreibungTextBox = New System.Windows.Forms.TextBox()
        Me.PreisgruppeTextBox = New System.Windows.Forms.TextBox()
        Me.ArtikelnummerTextBox = New System.Windows.Forms.TextBox()
        Me.ArtikelTextBox = New System.Windows.Forms.TextBox()
        Me.dgvartikel = New System.Windows.Forms.DataGridView()
        Me.ArtikelnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuergruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisgruppeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKPreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarenbestandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.cbrepmax = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbpasswort = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbzubehoer = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbbemerkung = New System.Windows.Forms.TextBox()
        Me.tbseriennummer = New System.Windows.Forms.TextBox()
        Me.tbgeraet = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbausgeliefertam = New System.Windows.Forms.CheckBox()
        Me.tbschadensbeschreibung = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.dgvauftrag = New System.Windows.Forms.DataGridView()
        Me.Anzahl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Artikelnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Artikel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stückzahl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MwSt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Steuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nettogesamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brutto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prorabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bild = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Einheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.dgvkunden = New System.Windows.Forms.DataGridView()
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
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RabattDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlungsbedingungenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SonstigesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzterAuftragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AngelegtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontonummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundennummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gesamtpreislabel = New System.Windows.Forms.Label()
        Me.tbnetto = New System.Windows.Forms.Label()
        Me.tbrgbetrag = New System.Windows.Forms.Label()
        Me.tbsteuer = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Doc = New IDEALSoftware.VpeStandard.VpeControl()
        Me.lblrepauftragsnummer = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbrepbon = New System.Windows.Forms.CheckBox()
        Me.cbzubehoerliste = New System.Windows.Forms.CheckBox()
        Me.KundenTableAdapter = New RalteTor.dbDataSetTableAdapters.kundenTableAdapter()
        Me.ArtikelTableAdapter = New RalteTor.dbDataSetTableAdapters.artikelTableAdapter()
        Label34 = New System.Windows.Forms.Label()
        BeschreibungLabel = New System.Windows.Forms.Label()
        PreisgruppeLabel = New System.Windows.Forms.Label()
        ArtikelnummerLabel = New System.Windows.Forms.Label()
        ArtikelLabel = New System.Windows.Forms.Label()
        RabattLabel = New System.Windows.Forms.Label()
        SteuergruppeLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvartikel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvauftrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvkunden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(12, 78)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(43, 13)
        Label34.TabIndex = 41
        Label34.Text = "Einheit:"
        '
        'BeschreibungLabel
        '
        BeschreibungLabel.AutoSize = True
        BeschreibungLabel.Location = New System.Drawing.Point(12, 105)
        BeschreibungLabel.Name = "BeschreibungLabel"
        BeschreibungLabel.Size = New System.Drawing.Size(75, 13)
        BeschreibungLabel.TabIndex = 39
        BeschreibungLabel.Text = "Beschreibung:"
        '
        'PreisgruppeLabel
        '
        PreisgruppeLabel.AutoSize = True
        PreisgruppeLabel.Location = New System.Drawing.Point(12, 149)
        PreisgruppeLabel.Name = "PreisgruppeLabel"
        PreisgruppeLabel.Size = New System.Drawing.Size(68, 13)
        PreisgruppeLabel.TabIndex = 37
        PreisgruppeLabel.Text = "Preis(netto):"
        '
        'ArtikelnummerLabel
        '
        ArtikelnummerLabel.AutoSize = True
        ArtikelnummerLabel.Location = New System.Drawing.Point(12, 23)
        ArtikelnummerLabel.Name = "ArtikelnummerLabel"
        ArtikelnummerLabel.Size = New System.Drawing.Size(79, 13)
        ArtikelnummerLabel.TabIndex = 33
        ArtikelnummerLabel.Text = "Artikelnummer:"
        '
        'ArtikelLabel
        '
        ArtikelLabel.AutoSize = True
        ArtikelLabel.Location = New System.Drawing.Point(12, 51)
        ArtikelLabel.Name = "ArtikelLabel"
        ArtikelLabel.Size = New System.Drawing.Size(41, 13)
        ArtikelLabel.TabIndex = 31
        ArtikelLabel.Text = "Artikel:"
        '
        'RabattLabel
        '
        RabattLabel.AutoSize = True
        RabattLabel.Location = New System.Drawing.Point(12, 225)
        RabattLabel.Name = "RabattLabel"
        RabattLabel.Size = New System.Drawing.Size(61, 13)
        RabattLabel.TabIndex = 47
        RabattLabel.Text = "Rabatt % :"
        '
        'SteuergruppeLabel
        '
        SteuergruppeLabel.AutoSize = True
        SteuergruppeLabel.Location = New System.Drawing.Point(12, 200)
        SteuergruppeLabel.Name = "SteuergruppeLabel"
        SteuergruppeLabel.Size = New System.Drawing.Size(43, 13)
        SteuergruppeLabel.TabIndex = 43
        SteuergruppeLabel.Text = "Steuer:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(33, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 33)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Reparaturauftrag"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 204)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Datum:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(114, 202)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "angenommen von:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 259)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Lieferdatum:"
        Me.Label4.Visible = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(114, 251)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker2.TabIndex = 18
        Me.DateTimePicker2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Vorname:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(177, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Firma:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "PLZ:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(130, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Ort:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbort)
        Me.GroupBox1.Controls.Add(Me.tbangenommen)
        Me.GroupBox1.Controls.Add(Me.tbmobil)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.globalekundensuche)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.tbstrasse)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.tbhausnr)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.tbkdnr)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.tbemail)
        Me.GroupBox1.Controls.Add(Me.tbtelefon)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tbplz)
        Me.GroupBox1.Controls.Add(Me.tbfirma)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tbvorname)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tbname)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(322, 298)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kunde:"
        '
        'tbort
        '
        Me.tbort.FormattingEnabled = True
        Me.tbort.Location = New System.Drawing.Point(163, 130)
        Me.tbort.Name = "tbort"
        Me.tbort.Size = New System.Drawing.Size(150, 21)
        Me.tbort.TabIndex = 47
        '
        'tbangenommen
        '
        Me.tbangenommen.FormattingEnabled = True
        Me.tbangenommen.Location = New System.Drawing.Point(114, 227)
        Me.tbangenommen.Name = "tbangenommen"
        Me.tbangenommen.Size = New System.Drawing.Size(199, 21)
        Me.tbangenommen.TabIndex = 17
        Me.tbangenommen.Text = "Admin"
        '
        'tbmobil
        '
        Me.tbmobil.Location = New System.Drawing.Point(206, 154)
        Me.tbmobil.Name = "tbmobil"
        Me.tbmobil.Size = New System.Drawing.Size(107, 21)
        Me.tbmobil.TabIndex = 14
        Me.tbmobil.Text = "+"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(169, 159)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "Mobil:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(195, 278)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 13)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "Filter:"
        '
        'globalekundensuche
        '
        Me.globalekundensuche.Location = New System.Drawing.Point(234, 274)
        Me.globalekundensuche.Name = "globalekundensuche"
        Me.globalekundensuche.Size = New System.Drawing.Size(79, 21)
        Me.globalekundensuche.TabIndex = 19
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(12, 278)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(176, 15)
        Me.CheckBox3.TabIndex = 31
        Me.CheckBox3.Text = "Kunden ohne Kundennr. neu anlegen"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'tbstrasse
        '
        Me.tbstrasse.Location = New System.Drawing.Point(71, 105)
        Me.tbstrasse.Name = "tbstrasse"
        Me.tbstrasse.Size = New System.Drawing.Size(140, 21)
        Me.tbstrasse.TabIndex = 9
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 109)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "Strasse:"
        '
        'tbhausnr
        '
        Me.tbhausnr.Location = New System.Drawing.Point(261, 107)
        Me.tbhausnr.Name = "tbhausnr"
        Me.tbhausnr.Size = New System.Drawing.Size(52, 21)
        Me.tbhausnr.TabIndex = 10
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(217, 110)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Hs-Nr.:"
        '
        'tbkdnr
        '
        Me.tbkdnr.Location = New System.Drawing.Point(72, 34)
        Me.tbkdnr.Name = "tbkdnr"
        Me.tbkdnr.Size = New System.Drawing.Size(99, 21)
        Me.tbkdnr.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Kd-Nr:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(72, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(243, 22)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "vorhandene Kunden einblenden  >>"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'tbemail
        '
        Me.tbemail.Location = New System.Drawing.Point(71, 178)
        Me.tbemail.Name = "tbemail"
        Me.tbemail.Size = New System.Drawing.Size(243, 21)
        Me.tbemail.TabIndex = 15
        '
        'tbtelefon
        '
        Me.tbtelefon.Location = New System.Drawing.Point(71, 154)
        Me.tbtelefon.Name = "tbtelefon"
        Me.tbtelefon.Size = New System.Drawing.Size(94, 21)
        Me.tbtelefon.TabIndex = 13
        '
        'tbplz
        '
        Me.tbplz.Location = New System.Drawing.Point(71, 130)
        Me.tbplz.Name = "tbplz"
        Me.tbplz.Size = New System.Drawing.Size(56, 21)
        Me.tbplz.TabIndex = 11
        '
        'tbfirma
        '
        Me.tbfirma.Location = New System.Drawing.Point(220, 34)
        Me.tbfirma.Name = "tbfirma"
        Me.tbfirma.Size = New System.Drawing.Size(94, 21)
        Me.tbfirma.TabIndex = 6
        '
        'tbvorname
        '
        Me.tbvorname.Location = New System.Drawing.Point(71, 81)
        Me.tbvorname.Name = "tbvorname"
        Me.tbvorname.Size = New System.Drawing.Size(243, 21)
        Me.tbvorname.TabIndex = 8
        '
        'tbname
        '
        Me.tbname.Location = New System.Drawing.Point(72, 57)
        Me.tbname.Name = "tbname"
        Me.tbname.Size = New System.Drawing.Size(242, 21)
        Me.tbname.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "eMail:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Telefon:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.globalerartikelfilter)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(RabattLabel)
        Me.GroupBox4.Controls.Add(Me.RabattTextBox)
        Me.GroupBox4.Controls.Add(SteuergruppeLabel)
        Me.GroupBox4.Controls.Add(Me.SteuergruppeComboBox)
        Me.GroupBox4.Controls.Add(Me.tbanzahl)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Label34)
        Me.GroupBox4.Controls.Add(Me.cbeinheit)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(BeschreibungLabel)
        Me.GroupBox4.Controls.Add(Me.BeschreibungTextBox)
        Me.GroupBox4.Controls.Add(PreisgruppeLabel)
        Me.GroupBox4.Controls.Add(Me.PreisgruppeTextBox)
        Me.GroupBox4.Controls.Add(ArtikelnummerLabel)
        Me.GroupBox4.Controls.Add(Me.ArtikelnummerTextBox)
        Me.GroupBox4.Controls.Add(ArtikelLabel)
        Me.GroupBox4.Controls.Add(Me.ArtikelTextBox)
        Me.GroupBox4.Controls.Add(Me.dgvartikel)
        Me.GroupBox4.Location = New System.Drawing.Point(37, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(322, 643)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Artikelverwaltung"
        Me.GroupBox4.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(124, 322)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 13)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "Filter:"
        '
        'globalerartikelfilter
        '
        Me.globalerartikelfilter.Location = New System.Drawing.Point(165, 319)
        Me.globalerartikelfilter.Name = "globalerartikelfilter"
        Me.globalerartikelfilter.Size = New System.Drawing.Size(148, 21)
        Me.globalerartikelfilter.TabIndex = 55
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Red
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(171, 246)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(59, 23)
        Me.Button6.TabIndex = 54
        Me.Button6.Text = "löschen"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(99, 247)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 16)
        Me.Label30.TabIndex = 53
        Me.Label30.Text = "0"
        Me.Label30.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(15, 247)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 16)
        Me.Label29.TabIndex = 52
        Me.Label29.Text = "POS:"
        Me.Label29.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(236, 246)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(59, 23)
        Me.Button5.TabIndex = 51
        Me.Button5.Text = "ändern"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(173, 203)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 13)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "%"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(15, 299)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(165, 15)
        Me.CheckBox2.TabIndex = 49
        Me.CheckBox2.Text = "(Artikel ohne Art-Nr. neu anlegen)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(14, 271)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(281, 27)
        Me.Button4.TabIndex = 48
        Me.Button4.Text = "in Materialliste übernehmen --->"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'RabattTextBox
        '
        Me.RabattTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Rabatt", True))
        Me.RabattTextBox.Location = New System.Drawing.Point(97, 222)
        Me.RabattTextBox.MaxLength = 5
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.Size = New System.Drawing.Size(74, 21)
        Me.RabattTextBox.TabIndex = 46
        Me.RabattTextBox.Text = "0,00"
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "kunden"
        Me.KundenBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "dbDataSet"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SteuergruppeComboBox
        '
        Me.SteuergruppeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Steuergruppe", True))
        Me.SteuergruppeComboBox.FormattingEnabled = True
        Me.SteuergruppeComboBox.Items.AddRange(New Object() {"19", "7", "20", "10", "0"})
        Me.SteuergruppeComboBox.Location = New System.Drawing.Point(97, 197)
        Me.SteuergruppeComboBox.MaxLength = 2
        Me.SteuergruppeComboBox.Name = "SteuergruppeComboBox"
        Me.SteuergruppeComboBox.Size = New System.Drawing.Size(74, 21)
        Me.SteuergruppeComboBox.TabIndex = 45
        Me.SteuergruppeComboBox.Text = "19"
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "artikel"
        Me.ArtikelBindingSource.DataSource = Me.DbDataSet
        '
        'tbanzahl
        '
        Me.tbanzahl.Location = New System.Drawing.Point(97, 173)
        Me.tbanzahl.Name = "tbanzahl"
        Me.tbanzahl.Size = New System.Drawing.Size(74, 21)
        Me.tbanzahl.TabIndex = 44
        Me.tbanzahl.Text = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 176)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(43, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Anzahl:"
        '
        'cbeinheit
        '
        Me.cbeinheit.FormattingEnabled = True
        Me.cbeinheit.Location = New System.Drawing.Point(97, 75)
        Me.cbeinheit.Name = "cbeinheit"
        Me.cbeinheit.Size = New System.Drawing.Size(133, 21)
        Me.cbeinheit.TabIndex = 35
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(174, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "€"
        '
        'BeschreibungTextBox
        '
        Me.BeschreibungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Beschreibung", True))
        Me.BeschreibungTextBox.Location = New System.Drawing.Point(97, 102)
        Me.BeschreibungTextBox.MaxLength = 2500
        Me.BeschreibungTextBox.Multiline = True
        Me.BeschreibungTextBox.Name = "BeschreibungTextBox"
        Me.BeschreibungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BeschreibungTextBox.Size = New System.Drawing.Size(217, 38)
        Me.BeschreibungTextBox.TabIndex = 36
        '
        'PreisgruppeTextBox
        '
        Me.PreisgruppeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Preisgruppe", True))
        Me.PreisgruppeTextBox.Location = New System.Drawing.Point(97, 146)
        Me.PreisgruppeTextBox.Name = "PreisgruppeTextBox"
        Me.PreisgruppeTextBox.Size = New System.Drawing.Size(74, 21)
        Me.PreisgruppeTextBox.TabIndex = 38
        Me.PreisgruppeTextBox.Text = "0,00"
        '
        'ArtikelnummerTextBox
        '
        Me.ArtikelnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Artikelnummer", True))
        Me.ArtikelnummerTextBox.Location = New System.Drawing.Point(97, 20)
        Me.ArtikelnummerTextBox.Name = "ArtikelnummerTextBox"
        Me.ArtikelnummerTextBox.Size = New System.Drawing.Size(217, 21)
        Me.ArtikelnummerTextBox.TabIndex = 32
        '
        'ArtikelTextBox
        '
        Me.ArtikelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Artikel", True))
        Me.ArtikelTextBox.Location = New System.Drawing.Point(97, 48)
        Me.ArtikelTextBox.MaxLength = 94
        Me.ArtikelTextBox.Name = "ArtikelTextBox"
        Me.ArtikelTextBox.Size = New System.Drawing.Size(217, 21)
        Me.ArtikelTextBox.TabIndex = 34
        '
        'dgvartikel
        '
        Me.dgvartikel.AllowUserToAddRows = False
        Me.dgvartikel.AllowUserToDeleteRows = False
        Me.dgvartikel.AllowUserToOrderColumns = True
        Me.dgvartikel.AutoGenerateColumns = False
        Me.dgvartikel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvartikel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ArtikelnummerDataGridViewTextBoxColumn, Me.ArtikelDataGridViewTextBoxColumn, Me.BeschreibungDataGridViewTextBoxColumn, Me.SteuergruppeDataGridViewTextBoxColumn, Me.PreisgruppeDataGridViewTextBoxColumn1, Me.LieferantennummerDataGridViewTextBoxColumn, Me.BildDataGridViewTextBoxColumn, Me.EKPreisDataGridViewTextBoxColumn, Me.WarenbestandDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn1})
        Me.dgvartikel.DataSource = Me.ArtikelBindingSource
        Me.dgvartikel.Location = New System.Drawing.Point(6, 341)
        Me.dgvartikel.Name = "dgvartikel"
        Me.dgvartikel.ReadOnly = True
        Me.dgvartikel.Size = New System.Drawing.Size(308, 294)
        Me.dgvartikel.TabIndex = 0
        '
        'ArtikelnummerDataGridViewTextBoxColumn
        '
        Me.ArtikelnummerDataGridViewTextBoxColumn.DataPropertyName = "Artikelnummer"
        Me.ArtikelnummerDataGridViewTextBoxColumn.HeaderText = "Art.-Nr."
        Me.ArtikelnummerDataGridViewTextBoxColumn.Name = "ArtikelnummerDataGridViewTextBoxColumn"
        Me.ArtikelnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArtikelnummerDataGridViewTextBoxColumn.Width = 50
        '
        'ArtikelDataGridViewTextBoxColumn
        '
        Me.ArtikelDataGridViewTextBoxColumn.DataPropertyName = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.HeaderText = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.Name = "ArtikelDataGridViewTextBoxColumn"
        Me.ArtikelDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArtikelDataGridViewTextBoxColumn.Width = 120
        '
        'BeschreibungDataGridViewTextBoxColumn
        '
        Me.BeschreibungDataGridViewTextBoxColumn.DataPropertyName = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.HeaderText = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.Name = "BeschreibungDataGridViewTextBoxColumn"
        Me.BeschreibungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuergruppeDataGridViewTextBoxColumn
        '
        Me.SteuergruppeDataGridViewTextBoxColumn.DataPropertyName = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn.HeaderText = "Steuergruppe"
        Me.SteuergruppeDataGridViewTextBoxColumn.Name = "SteuergruppeDataGridViewTextBoxColumn"
        Me.SteuergruppeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PreisgruppeDataGridViewTextBoxColumn1
        '
        Me.PreisgruppeDataGridViewTextBoxColumn1.DataPropertyName = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn1.HeaderText = "Preisgruppe"
        Me.PreisgruppeDataGridViewTextBoxColumn1.Name = "PreisgruppeDataGridViewTextBoxColumn1"
        Me.PreisgruppeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'LieferantennummerDataGridViewTextBoxColumn
        '
        Me.LieferantennummerDataGridViewTextBoxColumn.DataPropertyName = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn.HeaderText = "Lieferantennummer"
        Me.LieferantennummerDataGridViewTextBoxColumn.Name = "LieferantennummerDataGridViewTextBoxColumn"
        Me.LieferantennummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BildDataGridViewTextBoxColumn
        '
        Me.BildDataGridViewTextBoxColumn.DataPropertyName = "Bild"
        Me.BildDataGridViewTextBoxColumn.HeaderText = "Bild"
        Me.BildDataGridViewTextBoxColumn.Name = "BildDataGridViewTextBoxColumn"
        Me.BildDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EKPreisDataGridViewTextBoxColumn
        '
        Me.EKPreisDataGridViewTextBoxColumn.DataPropertyName = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn.HeaderText = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn.Name = "EKPreisDataGridViewTextBoxColumn"
        Me.EKPreisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WarenbestandDataGridViewTextBoxColumn
        '
        Me.WarenbestandDataGridViewTextBoxColumn.DataPropertyName = "Warenbestand"
        Me.WarenbestandDataGridViewTextBoxColumn.HeaderText = "Warenbestand"
        Me.WarenbestandDataGridViewTextBoxColumn.Name = "WarenbestandDataGridViewTextBoxColumn"
        Me.WarenbestandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox2.Controls.Add(Me.cbrepmax)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.tbpasswort)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.tbzubehoer)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.tbbemerkung)
        Me.GroupBox2.Controls.Add(Me.tbseriennummer)
        Me.GroupBox2.Controls.Add(Me.tbgeraet)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.cbausgeliefertam)
        Me.GroupBox2.Location = New System.Drawing.Point(39, 366)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(322, 331)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gerät"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(116, 307)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker3.TabIndex = 27
        '
        'cbrepmax
        '
        Me.cbrepmax.FormattingEnabled = True
        Me.cbrepmax.Items.AddRange(New Object() {"10", "20", "30", "50", "75", "100", "125", "150", "175", "200", "250", "300", "350", "400", "450", "500"})
        Me.cbrepmax.Location = New System.Drawing.Point(72, 273)
        Me.cbrepmax.Name = "cbrepmax"
        Me.cbrepmax.Size = New System.Drawing.Size(55, 21)
        Me.cbrepmax.TabIndex = 25
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(130, 276)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "€"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 276)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 26)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Reparatur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bis max.:"
        '
        'tbpasswort
        '
        Me.tbpasswort.Location = New System.Drawing.Point(71, 207)
        Me.tbpasswort.Multiline = True
        Me.tbpasswort.Name = "tbpasswort"
        Me.tbpasswort.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbpasswort.Size = New System.Drawing.Size(243, 60)
        Me.tbpasswort.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 39)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Passwörter," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zusätze," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extra's:"
        '
        'tbzubehoer
        '
        Me.tbzubehoer.Location = New System.Drawing.Point(71, 102)
        Me.tbzubehoer.Multiline = True
        Me.tbzubehoer.Name = "tbzubehoer"
        Me.tbzubehoer.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbzubehoer.Size = New System.Drawing.Size(243, 99)
        Me.tbzubehoer.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 39)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "mit-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "geliefertes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zubehör:"
        '
        'tbbemerkung
        '
        Me.tbbemerkung.Location = New System.Drawing.Point(71, 75)
        Me.tbbemerkung.Name = "tbbemerkung"
        Me.tbbemerkung.Size = New System.Drawing.Size(243, 21)
        Me.tbbemerkung.TabIndex = 22
        '
        'tbseriennummer
        '
        Me.tbseriennummer.Location = New System.Drawing.Point(71, 48)
        Me.tbseriennummer.Name = "tbseriennummer"
        Me.tbseriennummer.Size = New System.Drawing.Size(243, 21)
        Me.tbseriennummer.TabIndex = 21
        '
        'tbgeraet
        '
        Me.tbgeraet.Location = New System.Drawing.Point(71, 23)
        Me.tbgeraet.Name = "tbgeraet"
        Me.tbgeraet.Size = New System.Drawing.Size(243, 21)
        Me.tbgeraet.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Gerät:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Seriennr:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Bemerkung:"
        '
        'cbausgeliefertam
        '
        Me.cbausgeliefertam.AutoSize = True
        Me.cbausgeliefertam.Location = New System.Drawing.Point(12, 308)
        Me.cbausgeliefertam.Name = "cbausgeliefertam"
        Me.cbausgeliefertam.Size = New System.Drawing.Size(105, 17)
        Me.cbausgeliefertam.TabIndex = 26
        Me.cbausgeliefertam.Text = "auszuliefern am:"
        Me.cbausgeliefertam.UseVisualStyleBackColor = True
        '
        'tbschadensbeschreibung
        '
        Me.tbschadensbeschreibung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbschadensbeschreibung.Location = New System.Drawing.Point(427, 79)
        Me.tbschadensbeschreibung.Multiline = True
        Me.tbschadensbeschreibung.Name = "tbschadensbeschreibung"
        Me.tbschadensbeschreibung.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbschadensbeschreibung.Size = New System.Drawing.Size(586, 207)
        Me.tbschadensbeschreibung.TabIndex = 30
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(424, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 13)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Schadensbeschreibung:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.dgvauftrag)
        Me.GroupBox3.Location = New System.Drawing.Point(427, 322)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(586, 311)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Materialliste:"
        '
        'dgvauftrag
        '
        Me.dgvauftrag.AllowDrop = True
        Me.dgvauftrag.AllowUserToAddRows = False
        Me.dgvauftrag.AllowUserToDeleteRows = False
        Me.dgvauftrag.AllowUserToOrderColumns = True
        Me.dgvauftrag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvauftrag.CausesValidation = False
        Me.dgvauftrag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvauftrag.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Anzahl, Me.Artikelnummer, Me.Artikel, Me.Beschreibung, Me.Preis, Me.Stückzahl, Me.MwSt, Me.Steuer, Me.Nettogesamt, Me.Brutto, Me.prorabatt, Me.rabatt, Me.Bild, Me.Einheit})
        Me.dgvauftrag.Location = New System.Drawing.Point(0, 19)
        Me.dgvauftrag.Name = "dgvauftrag"
        Me.dgvauftrag.ReadOnly = True
        Me.dgvauftrag.RowHeadersWidth = 4
        Me.dgvauftrag.Size = New System.Drawing.Size(586, 292)
        Me.dgvauftrag.TabIndex = 10
        '
        'Anzahl
        '
        Me.Anzahl.HeaderText = "POS"
        Me.Anzahl.Name = "Anzahl"
        Me.Anzahl.ReadOnly = True
        Me.Anzahl.Width = 35
        '
        'Artikelnummer
        '
        Me.Artikelnummer.HeaderText = "Art-Nr:"
        Me.Artikelnummer.Name = "Artikelnummer"
        Me.Artikelnummer.ReadOnly = True
        Me.Artikelnummer.Width = 65
        '
        'Artikel
        '
        Me.Artikel.HeaderText = "Artikel"
        Me.Artikel.Name = "Artikel"
        Me.Artikel.ReadOnly = True
        Me.Artikel.Width = 130
        '
        'Beschreibung
        '
        Me.Beschreibung.HeaderText = "Text"
        Me.Beschreibung.Name = "Beschreibung"
        Me.Beschreibung.ReadOnly = True
        '
        'Preis
        '
        Me.Preis.HeaderText = "Preis"
        Me.Preis.Name = "Preis"
        Me.Preis.ReadOnly = True
        Me.Preis.Width = 60
        '
        'Stückzahl
        '
        Me.Stückzahl.HeaderText = "Stückzahl"
        Me.Stückzahl.Name = "Stückzahl"
        Me.Stückzahl.ReadOnly = True
        Me.Stückzahl.Width = 60
        '
        'MwSt
        '
        Me.MwSt.HeaderText = "MwSt %"
        Me.MwSt.Name = "MwSt"
        Me.MwSt.ReadOnly = True
        Me.MwSt.Width = 75
        '
        'Steuer
        '
        Me.Steuer.HeaderText = "Steuer"
        Me.Steuer.Name = "Steuer"
        Me.Steuer.ReadOnly = True
        Me.Steuer.Width = 60
        '
        'Nettogesamt
        '
        Me.Nettogesamt.HeaderText = "ges.Netto"
        Me.Nettogesamt.Name = "Nettogesamt"
        Me.Nettogesamt.ReadOnly = True
        Me.Nettogesamt.Width = 70
        '
        'Brutto
        '
        Me.Brutto.HeaderText = "Brutto"
        Me.Brutto.Name = "Brutto"
        Me.Brutto.ReadOnly = True
        Me.Brutto.Width = 60
        '
        'prorabatt
        '
        Me.prorabatt.HeaderText = "Rabatt %"
        Me.prorabatt.Name = "prorabatt"
        Me.prorabatt.ReadOnly = True
        Me.prorabatt.Width = 60
        '
        'rabatt
        '
        Me.rabatt.HeaderText = "Rabatt"
        Me.rabatt.Name = "rabatt"
        Me.rabatt.ReadOnly = True
        Me.rabatt.Width = 60
        '
        'Bild
        '
        Me.Bild.HeaderText = "Bild"
        Me.Bild.Name = "Bild"
        Me.Bild.ReadOnly = True
        '
        'Einheit
        '
        Me.Einheit.HeaderText = "Einheit"
        Me.Einheit.Name = "Einheit"
        Me.Einheit.ReadOnly = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(825, 305)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(188, 23)
        Me.Button2.TabIndex = 104
        Me.Button2.Text = "<<  Artikelliste einblenden"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(743, 652)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(270, 23)
        Me.Button3.TabIndex = 102
        Me.Button3.Text = "Reparaturauftrag drucken und speichern"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'dgvkunden
        '
        Me.dgvkunden.AllowUserToAddRows = False
        Me.dgvkunden.AllowUserToDeleteRows = False
        Me.dgvkunden.AllowUserToOrderColumns = True
        Me.dgvkunden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvkunden.AutoGenerateColumns = False
        Me.dgvkunden.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.dgvkunden.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvkunden.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.HausnummerDataGridViewTextBoxColumn, Me.PLZDataGridViewTextBoxColumn, Me.StadtDataGridViewTextBoxColumn, Me.LandDataGridViewTextBoxColumn, Me.ZusatzDataGridViewTextBoxColumn, Me.TelefonDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EMailDataGridViewTextBoxColumn, Me.InternetDataGridViewTextBoxColumn, Me.LAStrasseDataGridViewTextBoxColumn, Me.LAHausnummerDataGridViewTextBoxColumn, Me.LAPLZDataGridViewTextBoxColumn, Me.LAStadtDataGridViewTextBoxColumn, Me.LALandDataGridViewTextBoxColumn, Me.LAZusatzDataGridViewTextBoxColumn, Me.PreisgruppeDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.RabattDataGridViewTextBoxColumn, Me.ZahlungsbedingungenDataGridViewTextBoxColumn, Me.SonstigesDataGridViewTextBoxColumn, Me.LetzterAuftragDataGridViewTextBoxColumn, Me.AngelegtDataGridViewTextBoxColumn, Me.BankDataGridViewTextBoxColumn, Me.BLZDataGridViewTextBoxColumn, Me.KontonummerDataGridViewTextBoxColumn, Me.KundennummerDataGridViewTextBoxColumn, Me.SkontoDataGridViewTextBoxColumn})
        Me.dgvkunden.DataSource = Me.KundenBindingSource
        Me.dgvkunden.Location = New System.Drawing.Point(427, 65)
        Me.dgvkunden.Name = "dgvkunden"
        Me.dgvkunden.ReadOnly = True
        Me.dgvkunden.Size = New System.Drawing.Size(586, 221)
        Me.dgvkunden.TabIndex = 22
        Me.dgvkunden.Visible = False
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirmaDataGridViewTextBoxColumn.Width = 80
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
        Me.HausnummerDataGridViewTextBoxColumn.Width = 80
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
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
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
        'KundennummerDataGridViewTextBoxColumn
        '
        Me.KundennummerDataGridViewTextBoxColumn.DataPropertyName = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.HeaderText = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.Name = "KundennummerDataGridViewTextBoxColumn"
        Me.KundennummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SkontoDataGridViewTextBoxColumn
        '
        Me.SkontoDataGridViewTextBoxColumn.DataPropertyName = "skonto"
        Me.SkontoDataGridViewTextBoxColumn.HeaderText = "skonto"
        Me.SkontoDataGridViewTextBoxColumn.Name = "SkontoDataGridViewTextBoxColumn"
        Me.SkontoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'gesamtpreislabel
        '
        Me.gesamtpreislabel.AutoSize = True
        Me.gesamtpreislabel.Location = New System.Drawing.Point(392, 647)
        Me.gesamtpreislabel.Name = "gesamtpreislabel"
        Me.gesamtpreislabel.Size = New System.Drawing.Size(13, 13)
        Me.gesamtpreislabel.TabIndex = 24
        Me.gesamtpreislabel.Text = "0"
        Me.gesamtpreislabel.Visible = False
        '
        'tbnetto
        '
        Me.tbnetto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbnetto.AutoSize = True
        Me.tbnetto.Location = New System.Drawing.Point(465, 674)
        Me.tbnetto.Name = "tbnetto"
        Me.tbnetto.Size = New System.Drawing.Size(13, 13)
        Me.tbnetto.TabIndex = 25
        Me.tbnetto.Text = "0"
        '
        'tbrgbetrag
        '
        Me.tbrgbetrag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbrgbetrag.AutoSize = True
        Me.tbrgbetrag.Location = New System.Drawing.Point(680, 674)
        Me.tbrgbetrag.Name = "tbrgbetrag"
        Me.tbrgbetrag.Size = New System.Drawing.Size(13, 13)
        Me.tbrgbetrag.TabIndex = 26
        Me.tbrgbetrag.Text = "0"
        '
        'tbsteuer
        '
        Me.tbsteuer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbsteuer.AutoSize = True
        Me.tbsteuer.Location = New System.Drawing.Point(570, 674)
        Me.tbsteuer.Name = "tbsteuer"
        Me.tbsteuer.Size = New System.Drawing.Size(13, 13)
        Me.tbsteuer.TabIndex = 27
        Me.tbsteuer.Text = "0"
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(428, 674)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "Netto:"
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(528, 674)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 13)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Steuer:"
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(633, 674)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "Gesamt:"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(39, 36)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(165, 23)
        Me.Button7.TabIndex = 100
        Me.Button7.Text = "AGB für Reparaturaufträge"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(286, 36)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 101
        Me.Button8.Text = "neu"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Doc
        '
        Me.Doc.DocFileReadOnly = False
        Me.Doc.EnableHelpRouting = False
        Me.Doc.EnablePrintSetupDialog = True
        Me.Doc.ExternalWindow = True
        Me.Doc.GridMode = CType(1, IDEALSoftware.VpeStandard.GridMode)
        Me.Doc.GridVisible = False
        Me.Doc.Location = New System.Drawing.Point(789, 9)
        Me.Doc.Name = "Doc"
        Me.Doc.PageFormat = CType(-1, IDEALSoftware.VpeStandard.PageFormat)
        Me.Doc.PageHeight = 29.7R
        Me.Doc.PageOrientation = IDEALSoftware.VpeStandard.PageOrientation.Portrait
        Me.Doc.PageScroller = True
        Me.Doc.PageScrollerTracking = True
        Me.Doc.PageWidth = 21.0R
        Me.Doc.PaperView = True
        Me.Doc.PreviewCtrl = CType(1, IDEALSoftware.VpeStandard.PreviewCtrl)
        Me.Doc.Rulers = True
        Me.Doc.RulersMeasure = CType(0, IDEALSoftware.VpeStandard.RulersMeasure)
        Me.Doc.Size = New System.Drawing.Size(63, 33)
        Me.Doc.StatusBar = True
        Me.Doc.StatusSegment = True
        Me.Doc.SwapFileName = Nothing
        Me.Doc.TabIndex = 34
        Me.Doc.TabStop = False
        Me.Doc.tbAbout = True
        Me.Doc.tbClose = True
        Me.Doc.tbGrid = False
        Me.Doc.tbHelp = True
        Me.Doc.tbMail = True
        Me.Doc.tbNavigate = True
        Me.Doc.tbOpen = True
        Me.Doc.tbPrint = True
        Me.Doc.tbSave = True
        Me.Doc.tbScale = True
        Me.Doc.Text = "SYLERIX-Auftrag Reparaturauftrag Druckvorschau"
        Me.Doc.ToolBar = True
        '
        'lblrepauftragsnummer
        '
        Me.lblrepauftragsnummer.AutoSize = True
        Me.lblrepauftragsnummer.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrepauftragsnummer.ForeColor = System.Drawing.Color.Red
        Me.lblrepauftragsnummer.Location = New System.Drawing.Point(420, 3)
        Me.lblrepauftragsnummer.Name = "lblrepauftragsnummer"
        Me.lblrepauftragsnummer.Size = New System.Drawing.Size(0, 58)
        Me.lblrepauftragsnummer.TabIndex = 35
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(887, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 28
        Me.PictureBox1.TabStop = False
        '
        'cbrepbon
        '
        Me.cbrepbon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbrepbon.AutoSize = True
        Me.cbrepbon.Location = New System.Drawing.Point(743, 681)
        Me.cbrepbon.Name = "cbrepbon"
        Me.cbrepbon.Size = New System.Drawing.Size(177, 17)
        Me.cbrepbon.TabIndex = 103
        Me.cbrepbon.Text = "Reparaturbeleg auf Bondrucker"
        Me.cbrepbon.UseVisualStyleBackColor = True
        '
        'cbzubehoerliste
        '
        Me.cbzubehoerliste.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbzubehoerliste.AutoSize = True
        Me.cbzubehoerliste.Enabled = False
        Me.cbzubehoerliste.Location = New System.Drawing.Point(917, 681)
        Me.cbzubehoerliste.Name = "cbzubehoerliste"
        Me.cbzubehoerliste.Size = New System.Drawing.Size(85, 17)
        Me.cbzubehoerliste.TabIndex = 104
        Me.cbzubehoerliste.Text = "Zubehörliste"
        Me.cbzubehoerliste.UseVisualStyleBackColor = True
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'ucreparatur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cbzubehoerliste)
        Me.Controls.Add(Me.cbrepbon)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.dgvkunden)
        Me.Controls.Add(Me.tbschadensbeschreibung)
        Me.Controls.Add(Me.Doc)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tbsteuer)
        Me.Controls.Add(Me.tbrgbetrag)
        Me.Controls.Add(Me.tbnetto)
        Me.Controls.Add(Me.gesamtpreislabel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblrepauftragsnummer)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucreparatur"
        Me.Size = New System.Drawing.Size(1054, 729)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvartikel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgvauftrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvkunden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
