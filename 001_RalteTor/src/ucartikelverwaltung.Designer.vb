Partial Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim ArtikelLabel As System.Windows.Forms.Label
        Dim ArtikelnummerLabel As System.Windows.Forms.Label
        Dim BeschreibungLabel As System.Windows.Forms.Label
        Dim SteuergruppeLabel As System.Windows.Forms.Label
        Dim PreisgruppeLabel As System.Windows.Forms.Label
        Dim LieferantennummerLabel As System.Windows.Forms.Label
        Dim BildLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.ArtikelTextBox = New System.Windows.Forms.TextBox()
        Me.ArtikelnummerTextBox = New System.Windows.Forms.TextBox()
        Me.BeschreibungTextBox = New System.Windows.Forms.TextBox()
        Me.SteuergruppeComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cbrunden = New System.Windows.Forms.CheckBox()
        Me.lblok = New System.Windows.Forms.Label()
        Me.lblokakt = New System.Windows.Forms.Label()
        Me.LieferantennummerTextBox = New System.Windows.Forms.ComboBox()
        Me.cbkeinwarenbestandabziehen = New System.Windows.Forms.CheckBox()
        Me.tbmeldebestand = New System.Windows.Forms.TextBox()
        Me.lblean = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cbkat = New System.Windows.Forms.ComboBox()
        Me.tbean = New System.Windows.Forms.TextBox()
        Me.cbeinheit = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WarenbestandTextBox = New System.Windows.Forms.TextBox()
        Me.EinkaufspreisTextBox = New System.Windows.Forms.TextBox()
        Me.PreisgruppeComboBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BildLabel1 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kategorie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ean = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet4 = New RalteTor.dbDataSet4()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblbruttowert = New System.Windows.Forms.Label()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.ArtikelTableAdapter = New RalteTor.dbDataSetTableAdapters.artikelTableAdapter()
        Me.TableAdapterManager = New RalteTor.dbDataSetTableAdapters.TableAdapterManager()
        Me.ArtikelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ArtikelTableAdapter1 = New RalteTor.dbDataSet4TableAdapters.artikelTableAdapter()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.platzhalter1 = New System.Windows.Forms.Label()
        Me.lblartikelanzahl = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        ArtikelLabel = New System.Windows.Forms.Label()
        ArtikelnummerLabel = New System.Windows.Forms.Label()
        BeschreibungLabel = New System.Windows.Forms.Label()
        SteuergruppeLabel = New System.Windows.Forms.Label()
        PreisgruppeLabel = New System.Windows.Forms.Label()
        LieferantennummerLabel = New System.Windows.Forms.Label()
        BildLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(18, 25)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 2
        IDLabel.Text = "ID:"
        '
        'ArtikelLabel
        '
        ArtikelLabel.AutoSize = True
        ArtikelLabel.Location = New System.Drawing.Point(18, 51)
        ArtikelLabel.Name = "ArtikelLabel"
        ArtikelLabel.Size = New System.Drawing.Size(39, 13)
        ArtikelLabel.TabIndex = 4
        ArtikelLabel.Text = "Artikel:"
        '
        'ArtikelnummerLabel
        '
        ArtikelnummerLabel.AutoSize = True
        ArtikelnummerLabel.Location = New System.Drawing.Point(18, 77)
        ArtikelnummerLabel.Name = "ArtikelnummerLabel"
        ArtikelnummerLabel.Size = New System.Drawing.Size(76, 13)
        ArtikelnummerLabel.TabIndex = 6
        ArtikelnummerLabel.Text = "Artikelnummer:"
        '
        'BeschreibungLabel
        '
        BeschreibungLabel.AutoSize = True
        BeschreibungLabel.Location = New System.Drawing.Point(18, 103)
        BeschreibungLabel.Name = "BeschreibungLabel"
        BeschreibungLabel.Size = New System.Drawing.Size(75, 13)
        BeschreibungLabel.TabIndex = 8
        BeschreibungLabel.Text = "Beschreibung:"
        '
        'SteuergruppeLabel
        '
        SteuergruppeLabel.AutoSize = True
        SteuergruppeLabel.Location = New System.Drawing.Point(18, 213)
        SteuergruppeLabel.Name = "SteuergruppeLabel"
        SteuergruppeLabel.Size = New System.Drawing.Size(63, 13)
        SteuergruppeLabel.TabIndex = 10
        SteuergruppeLabel.Text = "Steuer in %:"
        '
        'PreisgruppeLabel
        '
        PreisgruppeLabel.AutoSize = True
        PreisgruppeLabel.Location = New System.Drawing.Point(18, 265)
        PreisgruppeLabel.Name = "PreisgruppeLabel"
        PreisgruppeLabel.Size = New System.Drawing.Size(74, 13)
        PreisgruppeLabel.TabIndex = 12
        PreisgruppeLabel.Text = "Verkaufspreis:"
        '
        'LieferantennummerLabel
        '
        LieferantennummerLabel.AutoSize = True
        LieferantennummerLabel.Location = New System.Drawing.Point(18, 320)
        LieferantennummerLabel.Name = "LieferantennummerLabel"
        LieferantennummerLabel.Size = New System.Drawing.Size(51, 13)
        LieferantennummerLabel.TabIndex = 14
        LieferantennummerLabel.Text = "Lieferant:"
        '
        'BildLabel
        '
        BildLabel.AutoSize = True
        BildLabel.Location = New System.Drawing.Point(18, 397)
        BildLabel.Name = "BildLabel"
        BildLabel.Size = New System.Drawing.Size(27, 13)
        BildLabel.TabIndex = 18
        BildLabel.Text = "Bild:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(18, 240)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(106, 13)
        Label3.TabIndex = 18
        Label3.Text = "Einkaufspreis (netto):"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(18, 345)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(80, 13)
        Label4.TabIndex = 20
        Label4.Text = "Warenbestand:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(18, 186)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(42, 13)
        Label18.TabIndex = 28
        Label18.Text = "Einheit:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(18, 162)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(32, 13)
        Label19.TabIndex = 31
        Label19.Text = "EAN:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(18, 293)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(75, 13)
        Label20.TabIndex = 33
        Label20.Text = "Warengruppe:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(538, 527)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(67, 13)
        Label26.TabIndex = 123
        Label26.Text = "Artikel filtern:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(206, 345)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(77, 13)
        Label27.TabIndex = 37
        Label27.Text = "Meldebestand:"
        '
        'IDTextBox
        '
        Me.IDTextBox.Enabled = False
        Me.IDTextBox.Location = New System.Drawing.Point(124, 22)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(121, 20)
        Me.IDTextBox.TabIndex = 3
        '
        'ArtikelTextBox
        '
        Me.ArtikelTextBox.Location = New System.Drawing.Point(124, 48)
        Me.ArtikelTextBox.Name = "ArtikelTextBox"
        Me.ArtikelTextBox.Size = New System.Drawing.Size(387, 20)
        Me.ArtikelTextBox.TabIndex = 4
        '
        'ArtikelnummerTextBox
        '
        Me.ArtikelnummerTextBox.Location = New System.Drawing.Point(124, 74)
        Me.ArtikelnummerTextBox.Name = "ArtikelnummerTextBox"
        Me.ArtikelnummerTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ArtikelnummerTextBox.TabIndex = 5
        '
        'BeschreibungTextBox
        '
        Me.BeschreibungTextBox.Location = New System.Drawing.Point(124, 100)
        Me.BeschreibungTextBox.MaxLength = 2500
        Me.BeschreibungTextBox.Multiline = True
        Me.BeschreibungTextBox.Name = "BeschreibungTextBox"
        Me.BeschreibungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BeschreibungTextBox.Size = New System.Drawing.Size(387, 55)
        Me.BeschreibungTextBox.TabIndex = 6
        '
        'SteuergruppeComboBox
        '
        Me.SteuergruppeComboBox.FormattingEnabled = True
        Me.SteuergruppeComboBox.Items.AddRange(New Object() {"19", "7", "20", "10", "0"})
        Me.SteuergruppeComboBox.Location = New System.Drawing.Point(124, 210)
        Me.SteuergruppeComboBox.MaxLength = 2
        Me.SteuergruppeComboBox.Name = "SteuergruppeComboBox"
        Me.SteuergruppeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.SteuergruppeComboBox.TabIndex = 9
        Me.SteuergruppeComboBox.Text = "19"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.cbrunden)
        Me.GroupBox1.Controls.Add(Me.lblok)
        Me.GroupBox1.Controls.Add(Me.lblokakt)
        Me.GroupBox1.Controls.Add(Me.LieferantennummerTextBox)
        Me.GroupBox1.Controls.Add(Me.cbkeinwarenbestandabziehen)
        Me.GroupBox1.Controls.Add(Me.tbmeldebestand)
        Me.GroupBox1.Controls.Add(Label27)
        Me.GroupBox1.Controls.Add(Me.lblean)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Label20)
        Me.GroupBox1.Controls.Add(Me.cbkat)
        Me.GroupBox1.Controls.Add(Me.tbean)
        Me.GroupBox1.Controls.Add(Label19)
        Me.GroupBox1.Controls.Add(Me.cbeinheit)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.WarenbestandTextBox)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.EinkaufspreisTextBox)
        Me.GroupBox1.Controls.Add(Me.PreisgruppeComboBox)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(BildLabel)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(Me.BildLabel1)
        Me.GroupBox1.Controls.Add(Me.IDTextBox)
        Me.GroupBox1.Controls.Add(ArtikelLabel)
        Me.GroupBox1.Controls.Add(Me.ArtikelTextBox)
        Me.GroupBox1.Controls.Add(LieferantennummerLabel)
        Me.GroupBox1.Controls.Add(ArtikelnummerLabel)
        Me.GroupBox1.Controls.Add(Me.ArtikelnummerTextBox)
        Me.GroupBox1.Controls.Add(PreisgruppeLabel)
        Me.GroupBox1.Controls.Add(BeschreibungLabel)
        Me.GroupBox1.Controls.Add(Me.SteuergruppeComboBox)
        Me.GroupBox1.Controls.Add(Me.BeschreibungTextBox)
        Me.GroupBox1.Controls.Add(SteuergruppeLabel)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Location = New System.Drawing.Point(49, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 425)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Artikeldetails"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(484, 266)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 13)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = ")"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(355, 265)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "("
        '
        'cbrunden
        '
        Me.cbrunden.AutoSize = True
        Me.cbrunden.Location = New System.Drawing.Point(366, 265)
        Me.cbrunden.Name = "cbrunden"
        Me.cbrunden.Size = New System.Drawing.Size(125, 17)
        Me.cbrunden.TabIndex = 43
        Me.cbrunden.Text = "2 Nachkommastellen"
        Me.cbrunden.UseVisualStyleBackColor = True
        '
        'lblok
        '
        Me.lblok.AutoSize = True
        Me.lblok.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblok.Location = New System.Drawing.Point(250, 294)
        Me.lblok.Name = "lblok"
        Me.lblok.Size = New System.Drawing.Size(266, 39)
        Me.lblok.TabIndex = 42
        Me.lblok.Text = "Artikel angelegt."
        Me.lblok.Visible = False
        '
        'lblokakt
        '
        Me.lblokakt.AutoSize = True
        Me.lblokakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblokakt.Location = New System.Drawing.Point(258, 294)
        Me.lblokakt.Name = "lblokakt"
        Me.lblokakt.Size = New System.Drawing.Size(302, 39)
        Me.lblokakt.TabIndex = 41
        Me.lblokakt.Text = "Artikel aktualisiert."
        Me.lblokakt.Visible = False
        '
        'LieferantennummerTextBox
        '
        Me.LieferantennummerTextBox.FormattingEnabled = True
        Me.LieferantennummerTextBox.Location = New System.Drawing.Point(124, 316)
        Me.LieferantennummerTextBox.Name = "LieferantennummerTextBox"
        Me.LieferantennummerTextBox.Size = New System.Drawing.Size(121, 21)
        Me.LieferantennummerTextBox.TabIndex = 40
        '
        'cbkeinwarenbestandabziehen
        '
        Me.cbkeinwarenbestandabziehen.AutoSize = True
        Me.cbkeinwarenbestandabziehen.Location = New System.Drawing.Point(21, 377)
        Me.cbkeinwarenbestandabziehen.Name = "cbkeinwarenbestandabziehen"
        Me.cbkeinwarenbestandabziehen.Size = New System.Drawing.Size(302, 17)
        Me.cbkeinwarenbestandabziehen.TabIndex = 39
        Me.cbkeinwarenbestandabziehen.Text = "Bei diesem Artikel nie etwas vom Warenbestand abziehen."
        Me.cbkeinwarenbestandabziehen.UseVisualStyleBackColor = True
        '
        'tbmeldebestand
        '
        Me.tbmeldebestand.Location = New System.Drawing.Point(282, 342)
        Me.tbmeldebestand.Name = "tbmeldebestand"
        Me.tbmeldebestand.Size = New System.Drawing.Size(66, 20)
        Me.tbmeldebestand.TabIndex = 17
        '
        'lblean
        '
        Me.lblean.AutoSize = True
        Me.lblean.Location = New System.Drawing.Point(269, 163)
        Me.lblean.Name = "lblean"
        Me.lblean.Size = New System.Drawing.Size(0, 13)
        Me.lblean.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(251, 163)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(12, 13)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "/"
        '
        'cbkat
        '
        Me.cbkat.FormattingEnabled = True
        Me.cbkat.Location = New System.Drawing.Point(124, 290)
        Me.cbkat.Name = "cbkat"
        Me.cbkat.Size = New System.Drawing.Size(121, 21)
        Me.cbkat.TabIndex = 14
        Me.cbkat.Text = " ohne Kategorie"
        '
        'tbean
        '
        Me.tbean.Location = New System.Drawing.Point(124, 159)
        Me.tbean.Name = "tbean"
        Me.tbean.Size = New System.Drawing.Size(121, 20)
        Me.tbean.TabIndex = 7
        '
        'cbeinheit
        '
        Me.cbeinheit.FormattingEnabled = True
        Me.cbeinheit.Location = New System.Drawing.Point(124, 183)
        Me.cbeinheit.Name = "cbeinheit"
        Me.cbeinheit.Size = New System.Drawing.Size(121, 21)
        Me.cbeinheit.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Location = New System.Drawing.Point(353, 183)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(42, 27)
        Me.Panel1.TabIndex = 26
        Me.Panel1.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(111, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Label16"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(111, 115)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Label15"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Einzelnetto genau:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Einzelnetto gerundet:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(194, 39)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Legen Sie den Artikel  mit einem " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nettopreis an oder erstellen Sie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nur Bruttorechnun" & _
    "gen!"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(82, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Label12"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(82, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Label11"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Brutto genau:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Brutto gerundet:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(203, 52)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Bei dem errechneten Nettobetrag können" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rundungsfehler auftreten. z.Bsp: Wenn " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sie den A" & _
    "rtikel 10mal verkaufen erhalten " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sie folgende Beträge:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Achtung Fehlerquelle!"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(193, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "_______________________________"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(303, 265)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(53, 17)
        Me.CheckBox2.TabIndex = 13
        Me.CheckBox2.Text = "brutto"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(254, 265)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "netto"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(413, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "(max. 2500 Zeichen)"
        '
        'WarenbestandTextBox
        '
        Me.WarenbestandTextBox.Location = New System.Drawing.Point(124, 342)
        Me.WarenbestandTextBox.Name = "WarenbestandTextBox"
        Me.WarenbestandTextBox.Size = New System.Drawing.Size(66, 20)
        Me.WarenbestandTextBox.TabIndex = 16
        '
        'EinkaufspreisTextBox
        '
        Me.EinkaufspreisTextBox.Location = New System.Drawing.Point(124, 237)
        Me.EinkaufspreisTextBox.Name = "EinkaufspreisTextBox"
        Me.EinkaufspreisTextBox.Size = New System.Drawing.Size(121, 20)
        Me.EinkaufspreisTextBox.TabIndex = 10
        '
        'PreisgruppeComboBox
        '
        Me.PreisgruppeComboBox.Location = New System.Drawing.Point(124, 262)
        Me.PreisgruppeComboBox.Name = "PreisgruppeComboBox"
        Me.PreisgruppeComboBox.Size = New System.Drawing.Size(121, 20)
        Me.PreisgruppeComboBox.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(251, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "(wird vom Programm vergeben)"
        '
        'BildLabel1
        '
        Me.BildLabel1.Location = New System.Drawing.Point(44, 398)
        Me.BildLabel1.Name = "BildLabel1"
        Me.BildLabel1.Size = New System.Drawing.Size(487, 22)
        Me.BildLabel1.TabIndex = 19
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(21, 362)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(370, 12)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Wenn der Warenbestand unter den Meldebestand fällt, können Sie benachrichtigt wer" & _
    "den)"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "JPG; JPEG; BMP; GIF; PNG; TIF; TIFF"
        Me.OpenFileDialog1.Filter = "Alle Bilddateien (*.jpg *.jpeg *.gif  *.png  *.bmp  *.tiff)|*.jpg; *.jpeg;*.gif;*." & _
    "png;*.bmp;*.tif;*.tiff"
        Me.OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyComputer)
        Me.OpenFileDialog1.Title = "Bild auswählen:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(407, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 52)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(60, 474)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(149, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "neuer Artikel "
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(236, 472)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(149, 25)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Artikel löschen"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(236, 503)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(149, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "alle Artikel löschen"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 527)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(429, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Sie können die Artikel sortieren, indem Sie auf die jeweiligen Spaltenüberschrift" & _
    "en klicken."
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button5.Location = New System.Drawing.Point(846, 517)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(156, 23)
        Me.Button5.TabIndex = 22
        Me.Button5.Text = "Artikelliste im extra Fenster"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label77.Location = New System.Drawing.Point(39, 14)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(200, 25)
        Me.Label77.TabIndex = 117
        Me.Label77.Text = "Artikelverwaltung"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.kategorie, Me.DataGridViewTextBoxColumn10, Me.ean})
        Me.DataGridView1.DataSource = Me.ArtikelBindingSource2
        Me.DataGridView1.Location = New System.Drawing.Point(46, 546)
        Me.DataGridView1.MinimumSize = New System.Drawing.Size(5, 5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.Size = New System.Drawing.Size(956, 179)
        Me.DataGridView1.TabIndex = 118
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 30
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
        Me.DataGridViewTextBoxColumn3.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Artikelnummer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Beschreibung"
        Me.DataGridViewTextBoxColumn4.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Beschreibung"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Steuergruppe"
        Me.DataGridViewTextBoxColumn5.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Steuer"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Preisgruppe"
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle69.Format = "C2"
        DataGridViewCellStyle69.NullValue = "0"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridViewTextBoxColumn6.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Netto"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Lieferantennummer"
        Me.DataGridViewTextBoxColumn7.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Lieferant"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Bild"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Bild"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "EKPreis"
        Me.DataGridViewTextBoxColumn9.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "EKPreis"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'kategorie
        '
        Me.kategorie.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.kategorie.DataPropertyName = "kategorie"
        Me.kategorie.FillWeight = 80.0!
        Me.kategorie.HeaderText = "Kategorie"
        Me.kategorie.Name = "kategorie"
        Me.kategorie.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Warenbestand"
        Me.DataGridViewTextBoxColumn10.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Warenbestand"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'ean
        '
        Me.ean.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ean.DataPropertyName = "ean"
        Me.ean.FillWeight = 60.0!
        Me.ean.HeaderText = "ean"
        Me.ean.Name = "ean"
        Me.ean.ReadOnly = True
        '
        'ArtikelBindingSource2
        '
        Me.ArtikelBindingSource2.DataMember = "artikel"
        Me.ArtikelBindingSource2.DataSource = Me.DbDataSet4
        '
        'DbDataSet4
        '
        Me.DbDataSet4.DataSetName = "dbDataSet4"
        Me.DbDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button6.Location = New System.Drawing.Point(846, 328)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(156, 23)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "Bild löschen"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button7.Location = New System.Drawing.Point(846, 357)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(156, 23)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Artikelnummern erneuern"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button8.Location = New System.Drawing.Point(846, 489)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(156, 23)
        Me.Button8.TabIndex = 119
        Me.Button8.Text = "Warengruppe bearbeiten"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(846, 462)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(156, 23)
        Me.Button9.TabIndex = 120
        Me.Button9.Text = "schneller Wareneingang"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleGreen
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Location = New System.Drawing.Point(625, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(369, 241)
        Me.Panel2.TabIndex = 121
        Me.Panel2.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(195, 139)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 20)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(181, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 20)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "="
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(178, 108)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(171, 26)
        Me.TextBox2.TabIndex = 20
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(178, 62)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(171, 26)
        Me.TextBox1.TabIndex = 19
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(21, 161)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(328, 58)
        Me.Button11.TabIndex = 18
        Me.Button11.Text = "speichern"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(17, 111)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(155, 20)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Anzahl neuer Artikel:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(17, 62)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(111, 20)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "EAN-Nummer:"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Red
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(10, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(36, 36)
        Me.Button10.TabIndex = 15
        Me.Button10.Text = "X"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(618, 524)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(121, 20)
        Me.TextBox3.TabIndex = 122
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button12.Location = New System.Drawing.Point(846, 430)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(156, 27)
        Me.Button12.TabIndex = 124
        Me.Button12.Text = "Meldebestand kontrollieren"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.folder_delete_256
        Me.PictureBox1.InitialImage = My.Resources.Resources.folder_delete_256
        Me.PictureBox1.Location = New System.Drawing.Point(625, 91)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 231)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Location = New System.Drawing.Point(618, 372)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(179, 139)
        Me.Panel3.TabIndex = 125
        Me.Panel3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(7, 62)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(169, 74)
        Me.TextBox4.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(21, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(21, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(128, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Erneuere Artikelnummern:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(618, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(127, 39)
        Me.Label31.TabIndex = 40
        Me.Label31.Text = "Brutto:"
        '
        'lblbruttowert
        '
        Me.lblbruttowert.AutoSize = True
        Me.lblbruttowert.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbruttowert.Location = New System.Drawing.Point(738, 48)
        Me.lblbruttowert.Name = "lblbruttowert"
        Me.lblbruttowert.Size = New System.Drawing.Size(88, 39)
        Me.lblbruttowert.TabIndex = 41
        Me.lblbruttowert.Text = "0,00"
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
        'ArtikelBindingSource1
        '
        Me.ArtikelBindingSource1.DataMember = "artikel"
        Me.ArtikelBindingSource1.DataSource = Me.DbDataSet
        '
        'ArtikelTableAdapter1
        '
        Me.ArtikelTableAdapter1.ClearBeforeFill = True
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(60, 501)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(149, 23)
        Me.Button13.TabIndex = 126
        Me.Button13.Text = "Artikel kopieren"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'platzhalter1
        '
        Me.platzhalter1.AutoSize = True
        Me.platzhalter1.Location = New System.Drawing.Point(18, 689)
        Me.platzhalter1.Name = "platzhalter1"
        Me.platzhalter1.Size = New System.Drawing.Size(0, 13)
        Me.platzhalter1.TabIndex = 127
        '
        'lblartikelanzahl
        '
        Me.lblartikelanzahl.AutoSize = True
        Me.lblartikelanzahl.Location = New System.Drawing.Point(255, 24)
        Me.lblartikelanzahl.Name = "lblartikelanzahl"
        Me.lblartikelanzahl.Size = New System.Drawing.Size(51, 13)
        Me.lblartikelanzahl.TabIndex = 128
        Me.lblartikelanzahl.Text = "(0 Artikel)"
        '
        'ucartikelverwaltung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.Controls.Add(Me.lblartikelanzahl)
        Me.Controls.Add(Me.platzhalter1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.lblbruttowert)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Label26)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.DoubleBuffered = True
        Me.MaximumSize = New System.Drawing.Size(2000, 1000)
        Me.Name = "ucartikelverwaltung"
        Me.Size = New System.Drawing.Size(1033, 733)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
