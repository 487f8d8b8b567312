Partial Class uckundenverwaltung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim FirmaLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim LandLabel As System.Windows.Forms.Label
        Dim ZusatzLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EMailLabel As System.Windows.Forms.Label
        Dim InternetLabel As System.Windows.Forms.Label
        Dim LAStrasseLabel As System.Windows.Forms.Label
        Dim LAHausnummerLabel As System.Windows.Forms.Label
        Dim LAPLZLabel As System.Windows.Forms.Label
        Dim LAStadtLabel As System.Windows.Forms.Label
        Dim LALandLabel As System.Windows.Forms.Label
        Dim LAZusatzLabel As System.Windows.Forms.Label
        Dim PreisgruppeLabel As System.Windows.Forms.Label
        Dim RabattLabel As System.Windows.Forms.Label
        Dim ZahlungsbedingungenLabel As System.Windows.Forms.Label
        Dim SonstigesLabel As System.Windows.Forms.Label
        Dim LetzterAuftragLabel As System.Windows.Forms.Label
        Dim AngelegtLabel As System.Windows.Forms.Label
        Dim BankLabel As System.Windows.Forms.Label
        Dim BLZLabel As System.Windows.Forms.Label
        Dim KontonummerLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StadtTextBox = New System.Windows.Forms.ComboBox()
        Me.tbanrede = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tbnation = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbgeburtstag = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbbaustelle = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbansprechpartner = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbbemerkung = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbfax2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbkreditrahmen = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbemail2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbhandy2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbhandy = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbtelefon2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbname3 = New System.Windows.Forms.TextBox()
        Me.tbname2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbvat = New System.Windows.Forms.TextBox()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New RalteTor.dbDataSet()
        Me.tbskonto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KundennummerTextBox = New System.Windows.Forms.TextBox()
        Me.KontonummerTextBox = New System.Windows.Forms.TextBox()
        Me.BLZTextBox = New System.Windows.Forms.TextBox()
        Me.BankTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnkundenspeichern = New System.Windows.Forms.Button()
        Me.ZahlungsbedingungenComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PreisgruppeComboBox = New System.Windows.Forms.ComboBox()
        Me.LAStrasseTextBox = New System.Windows.Forms.TextBox()
        Me.LAHausnummerTextBox = New System.Windows.Forms.TextBox()
        Me.LAPLZTextBox = New System.Windows.Forms.TextBox()
        Me.InternetTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaTextBox = New System.Windows.Forms.TextBox()
        Me.LAStadtTextBox = New System.Windows.Forms.TextBox()
        Me.LALandTextBox = New System.Windows.Forms.TextBox()
        Me.EMailTextBox = New System.Windows.Forms.TextBox()
        Me.NachnameTextBox = New System.Windows.Forms.TextBox()
        Me.LAZusatzTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.VornameTextBox = New System.Windows.Forms.TextBox()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.SonstigesTextBox = New System.Windows.Forms.TextBox()
        Me.LetzterAuftragDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ZusatzTextBox = New System.Windows.Forms.TextBox()
        Me.HausnummerTextBox = New System.Windows.Forms.TextBox()
        Me.AngelegtDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LandTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.SkontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.KundenTableAdapter = New RalteTor.dbDataSetTableAdapters.kundenTableAdapter()
        Me.TableAdapterManager = New RalteTor.dbDataSetTableAdapters.TableAdapterManager()
        Me.AuftragTableAdapter = New RalteTor.dbDataSetTableAdapters.auftragTableAdapter()
        Me.AngelegtDateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.tbanredewq = New System.Windows.Forms.TextBox()
        Me.btnkdnrneu = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.globalekundensuche = New System.Windows.Forms.TextBox()
        Me.lblanzahlkunden = New System.Windows.Forms.Label()
        IDLabel = New System.Windows.Forms.Label()
        FirmaLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        LandLabel = New System.Windows.Forms.Label()
        ZusatzLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EMailLabel = New System.Windows.Forms.Label()
        InternetLabel = New System.Windows.Forms.Label()
        LAStrasseLabel = New System.Windows.Forms.Label()
        LAHausnummerLabel = New System.Windows.Forms.Label()
        LAPLZLabel = New System.Windows.Forms.Label()
        LAStadtLabel = New System.Windows.Forms.Label()
        LALandLabel = New System.Windows.Forms.Label()
        LAZusatzLabel = New System.Windows.Forms.Label()
        PreisgruppeLabel = New System.Windows.Forms.Label()
        RabattLabel = New System.Windows.Forms.Label()
        ZahlungsbedingungenLabel = New System.Windows.Forms.Label()
        SonstigesLabel = New System.Windows.Forms.Label()
        LetzterAuftragLabel = New System.Windows.Forms.Label()
        AngelegtLabel = New System.Windows.Forms.Label()
        BankLabel = New System.Windows.Forms.Label()
        BLZLabel = New System.Windows.Forms.Label()
        KontonummerLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(34, 51)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(85, 13)
        IDLabel.TabIndex = 57
        IDLabel.Text = "Kundennummer:"
        '
        'FirmaLabel
        '
        FirmaLabel.AutoSize = True
        FirmaLabel.Location = New System.Drawing.Point(34, 72)
        FirmaLabel.Name = "FirmaLabel"
        FirmaLabel.Size = New System.Drawing.Size(37, 13)
        FirmaLabel.TabIndex = 59
        FirmaLabel.Text = "Firma:"
        '
        'NachnameLabel
        '
        NachnameLabel.AutoSize = True
        NachnameLabel.Location = New System.Drawing.Point(34, 185)
        NachnameLabel.Name = "NachnameLabel"
        NachnameLabel.Size = New System.Drawing.Size(61, 13)
        NachnameLabel.TabIndex = 61
        NachnameLabel.Text = "Nachname:"
        '
        'VornameLabel
        '
        VornameLabel.AutoSize = True
        VornameLabel.Location = New System.Drawing.Point(34, 211)
        VornameLabel.Name = "VornameLabel"
        VornameLabel.Size = New System.Drawing.Size(53, 13)
        VornameLabel.TabIndex = 63
        VornameLabel.Text = "Vorname:"
        '
        'StrasseLabel
        '
        StrasseLabel.AutoSize = True
        StrasseLabel.Location = New System.Drawing.Point(34, 237)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(85, 13)
        StrasseLabel.TabIndex = 65
        StrasseLabel.Text = "Strasse/Hausnr:"
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.Location = New System.Drawing.Point(34, 263)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(58, 13)
        PLZLabel.TabIndex = 69
        PLZLabel.Text = "PLZ/Stadt:"
        '
        'LandLabel
        '
        LandLabel.AutoSize = True
        LandLabel.Location = New System.Drawing.Point(33, 289)
        LandLabel.Name = "LandLabel"
        LandLabel.Size = New System.Drawing.Size(34, 13)
        LandLabel.TabIndex = 73
        LandLabel.Text = "Land:"
        '
        'ZusatzLabel
        '
        ZusatzLabel.AutoSize = True
        ZusatzLabel.Location = New System.Drawing.Point(33, 315)
        ZusatzLabel.Name = "ZusatzLabel"
        ZusatzLabel.Size = New System.Drawing.Size(43, 13)
        ZusatzLabel.TabIndex = 75
        ZusatzLabel.Text = "Zusatz:"
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.Location = New System.Drawing.Point(34, 337)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(47, 13)
        TelefonLabel.TabIndex = 77
        TelefonLabel.Text = "Telefon:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(337, 51)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(29, 13)
        FaxLabel.TabIndex = 79
        FaxLabel.Text = "Fax:"
        '
        'EMailLabel
        '
        EMailLabel.AutoSize = True
        EMailLabel.Location = New System.Drawing.Point(337, 104)
        EMailLabel.Name = "EMailLabel"
        EMailLabel.Size = New System.Drawing.Size(35, 13)
        EMailLabel.TabIndex = 81
        EMailLabel.Text = "eMail:"
        '
        'InternetLabel
        '
        InternetLabel.AutoSize = True
        InternetLabel.Location = New System.Drawing.Point(35, 440)
        InternetLabel.Name = "InternetLabel"
        InternetLabel.Size = New System.Drawing.Size(51, 13)
        InternetLabel.TabIndex = 83
        InternetLabel.Text = "Internet:"
        '
        'LAStrasseLabel
        '
        LAStrasseLabel.AutoSize = True
        LAStrasseLabel.Location = New System.Drawing.Point(617, 56)
        LAStrasseLabel.Name = "LAStrasseLabel"
        LAStrasseLabel.Size = New System.Drawing.Size(59, 13)
        LAStrasseLabel.TabIndex = 85
        LAStrasseLabel.Text = "LAStrasse:"
        '
        'LAHausnummerLabel
        '
        LAHausnummerLabel.AutoSize = True
        LAHausnummerLabel.Location = New System.Drawing.Point(617, 82)
        LAHausnummerLabel.Name = "LAHausnummerLabel"
        LAHausnummerLabel.Size = New System.Drawing.Size(85, 13)
        LAHausnummerLabel.TabIndex = 87
        LAHausnummerLabel.Text = "LAHausnummer:"
        '
        'LAPLZLabel
        '
        LAPLZLabel.AutoSize = True
        LAPLZLabel.Location = New System.Drawing.Point(617, 108)
        LAPLZLabel.Name = "LAPLZLabel"
        LAPLZLabel.Size = New System.Drawing.Size(40, 13)
        LAPLZLabel.TabIndex = 89
        LAPLZLabel.Text = "LAPLZ:"
        '
        'LAStadtLabel
        '
        LAStadtLabel.AutoSize = True
        LAStadtLabel.Location = New System.Drawing.Point(617, 134)
        LAStadtLabel.Name = "LAStadtLabel"
        LAStadtLabel.Size = New System.Drawing.Size(49, 13)
        LAStadtLabel.TabIndex = 91
        LAStadtLabel.Text = "LAStadt:"
        '
        'LALandLabel
        '
        LALandLabel.AutoSize = True
        LALandLabel.Location = New System.Drawing.Point(617, 160)
        LALandLabel.Name = "LALandLabel"
        LALandLabel.Size = New System.Drawing.Size(46, 13)
        LALandLabel.TabIndex = 93
        LALandLabel.Text = "LALand:"
        '
        'LAZusatzLabel
        '
        LAZusatzLabel.AutoSize = True
        LAZusatzLabel.Location = New System.Drawing.Point(617, 186)
        LAZusatzLabel.Name = "LAZusatzLabel"
        LAZusatzLabel.Size = New System.Drawing.Size(55, 13)
        LAZusatzLabel.TabIndex = 95
        LAZusatzLabel.Text = "LAZusatz:"
        '
        'PreisgruppeLabel
        '
        PreisgruppeLabel.AutoSize = True
        PreisgruppeLabel.Location = New System.Drawing.Point(617, 212)
        PreisgruppeLabel.Name = "PreisgruppeLabel"
        PreisgruppeLabel.Size = New System.Drawing.Size(68, 13)
        PreisgruppeLabel.TabIndex = 97
        PreisgruppeLabel.Text = "Preisgruppe:"
        '
        'RabattLabel
        '
        RabattLabel.AutoSize = True
        RabattLabel.Location = New System.Drawing.Point(617, 238)
        RabattLabel.Name = "RabattLabel"
        RabattLabel.Size = New System.Drawing.Size(69, 13)
        RabattLabel.TabIndex = 99
        RabattLabel.Text = "Rabatt in %:"
        '
        'ZahlungsbedingungenLabel
        '
        ZahlungsbedingungenLabel.AutoSize = True
        ZahlungsbedingungenLabel.Location = New System.Drawing.Point(617, 264)
        ZahlungsbedingungenLabel.Name = "ZahlungsbedingungenLabel"
        ZahlungsbedingungenLabel.Size = New System.Drawing.Size(116, 13)
        ZahlungsbedingungenLabel.TabIndex = 101
        ZahlungsbedingungenLabel.Text = "Zahlungsbedingungen:"
        '
        'SonstigesLabel
        '
        SonstigesLabel.AutoSize = True
        SonstigesLabel.Location = New System.Drawing.Point(337, 288)
        SonstigesLabel.Name = "SonstigesLabel"
        SonstigesLabel.Size = New System.Drawing.Size(57, 13)
        SonstigesLabel.TabIndex = 103
        SonstigesLabel.Text = "Sonstiges:"
        '
        'LetzterAuftragLabel
        '
        LetzterAuftragLabel.AutoSize = True
        LetzterAuftragLabel.Location = New System.Drawing.Point(617, 289)
        LetzterAuftragLabel.Name = "LetzterAuftragLabel"
        LetzterAuftragLabel.Size = New System.Drawing.Size(82, 13)
        LetzterAuftragLabel.TabIndex = 105
        LetzterAuftragLabel.Text = "letzter Auftrag:"
        '
        'AngelegtLabel
        '
        AngelegtLabel.AutoSize = True
        AngelegtLabel.Location = New System.Drawing.Point(617, 316)
        AngelegtLabel.Name = "AngelegtLabel"
        AngelegtLabel.Size = New System.Drawing.Size(53, 13)
        AngelegtLabel.TabIndex = 107
        AngelegtLabel.Text = "angelegt:"
        '
        'BankLabel
        '
        BankLabel.AutoSize = True
        BankLabel.Location = New System.Drawing.Point(617, 343)
        BankLabel.Name = "BankLabel"
        BankLabel.Size = New System.Drawing.Size(34, 13)
        BankLabel.TabIndex = 113
        BankLabel.Text = "Bank:"
        '
        'BLZLabel
        '
        BLZLabel.AutoSize = True
        BLZLabel.Location = New System.Drawing.Point(617, 370)
        BLZLabel.Name = "BLZLabel"
        BLZLabel.Size = New System.Drawing.Size(40, 13)
        BLZLabel.TabIndex = 114
        BLZLabel.Text = "B.I.C.:"
        '
        'KontonummerLabel
        '
        KontonummerLabel.AutoSize = True
        KontonummerLabel.Location = New System.Drawing.Point(617, 395)
        KontonummerLabel.Name = "KontonummerLabel"
        KontonummerLabel.Size = New System.Drawing.Size(35, 13)
        KontonummerLabel.TabIndex = 115
        KontonummerLabel.Text = "IBAN:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(337, 313)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(69, 13)
        Label3.TabIndex = 119
        Label3.Text = "Skonto in %:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(337, 341)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(85, 13)
        Label4.TabIndex = 121
        Label4.Text = "Steuer/VAT-Nr.:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StadtTextBox)
        Me.GroupBox1.Controls.Add(Me.tbanrede)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.tbnation)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.tbgeburtstag)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.tbbaustelle)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.tbansprechpartner)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.tbbemerkung)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.tbfax2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.tbkreditrahmen)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.tbemail2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.tbhandy2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.tbhandy)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tbtelefon2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.tbname3)
        Me.GroupBox1.Controls.Add(Me.tbname2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Me.tbvat)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Me.tbskonto)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.KundennummerTextBox)
        Me.GroupBox1.Controls.Add(KontonummerLabel)
        Me.GroupBox1.Controls.Add(Me.KontonummerTextBox)
        Me.GroupBox1.Controls.Add(BLZLabel)
        Me.GroupBox1.Controls.Add(Me.BLZTextBox)
        Me.GroupBox1.Controls.Add(BankLabel)
        Me.GroupBox1.Controls.Add(Me.BankTextBox)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.btnkundenspeichern)
        Me.GroupBox1.Controls.Add(Me.ZahlungsbedingungenComboBox)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PreisgruppeComboBox)
        Me.GroupBox1.Controls.Add(LAStrasseLabel)
        Me.GroupBox1.Controls.Add(Me.LAStrasseTextBox)
        Me.GroupBox1.Controls.Add(IDLabel)
        Me.GroupBox1.Controls.Add(LAHausnummerLabel)
        Me.GroupBox1.Controls.Add(Me.LAHausnummerTextBox)
        Me.GroupBox1.Controls.Add(LAPLZLabel)
        Me.GroupBox1.Controls.Add(FirmaLabel)
        Me.GroupBox1.Controls.Add(Me.LAPLZTextBox)
        Me.GroupBox1.Controls.Add(Me.InternetTextBox)
        Me.GroupBox1.Controls.Add(LAStadtLabel)
        Me.GroupBox1.Controls.Add(Me.FirmaTextBox)
        Me.GroupBox1.Controls.Add(Me.LAStadtTextBox)
        Me.GroupBox1.Controls.Add(InternetLabel)
        Me.GroupBox1.Controls.Add(LALandLabel)
        Me.GroupBox1.Controls.Add(NachnameLabel)
        Me.GroupBox1.Controls.Add(Me.LALandTextBox)
        Me.GroupBox1.Controls.Add(Me.EMailTextBox)
        Me.GroupBox1.Controls.Add(LAZusatzLabel)
        Me.GroupBox1.Controls.Add(Me.NachnameTextBox)
        Me.GroupBox1.Controls.Add(Me.LAZusatzTextBox)
        Me.GroupBox1.Controls.Add(EMailLabel)
        Me.GroupBox1.Controls.Add(PreisgruppeLabel)
        Me.GroupBox1.Controls.Add(VornameLabel)
        Me.GroupBox1.Controls.Add(Me.FaxTextBox)
        Me.GroupBox1.Controls.Add(RabattLabel)
        Me.GroupBox1.Controls.Add(Me.VornameTextBox)
        Me.GroupBox1.Controls.Add(Me.RabattTextBox)
        Me.GroupBox1.Controls.Add(FaxLabel)
        Me.GroupBox1.Controls.Add(ZahlungsbedingungenLabel)
        Me.GroupBox1.Controls.Add(StrasseLabel)
        Me.GroupBox1.Controls.Add(Me.TelefonTextBox)
        Me.GroupBox1.Controls.Add(SonstigesLabel)
        Me.GroupBox1.Controls.Add(Me.StrasseTextBox)
        Me.GroupBox1.Controls.Add(Me.SonstigesTextBox)
        Me.GroupBox1.Controls.Add(TelefonLabel)
        Me.GroupBox1.Controls.Add(LetzterAuftragLabel)
        Me.GroupBox1.Controls.Add(Me.LetzterAuftragDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.ZusatzTextBox)
        Me.GroupBox1.Controls.Add(AngelegtLabel)
        Me.GroupBox1.Controls.Add(Me.HausnummerTextBox)
        Me.GroupBox1.Controls.Add(Me.AngelegtDateTimePicker)
        Me.GroupBox1.Controls.Add(ZusatzLabel)
        Me.GroupBox1.Controls.Add(PLZLabel)
        Me.GroupBox1.Controls.Add(Me.LandTextBox)
        Me.GroupBox1.Controls.Add(Me.PLZTextBox)
        Me.GroupBox1.Controls.Add(LandLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(39, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(954, 467)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kundendaten:"
        '
        'StadtTextBox
        '
        Me.StadtTextBox.FormattingEnabled = True
        Me.StadtTextBox.Location = New System.Drawing.Point(174, 256)
        Me.StadtTextBox.Name = "StadtTextBox"
        Me.StadtTextBox.Size = New System.Drawing.Size(131, 21)
        Me.StadtTextBox.TabIndex = 11
        '
        'tbanrede
        '
        Me.tbanrede.FormattingEnabled = True
        Me.tbanrede.Items.AddRange(New Object() {"Frau", "Herr", "Dr.", "Prof.", "Prof. Dr."})
        Me.tbanrede.Location = New System.Drawing.Point(124, 154)
        Me.tbanrede.Name = "tbanrede"
        Me.tbanrede.Size = New System.Drawing.Size(180, 21)
        Me.tbanrede.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(35, 156)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 148
        Me.Label18.Text = "Anrede:"
        '
        'tbnation
        '
        Me.tbnation.Location = New System.Drawing.Point(427, 177)
        Me.tbnation.Name = "tbnation"
        Me.tbnation.Size = New System.Drawing.Size(181, 21)
        Me.tbnation.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(337, 180)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 13)
        Me.Label17.TabIndex = 146
        Me.Label17.Text = "Nationalität:"
        '
        'tbgeburtstag
        '
        Me.tbgeburtstag.Location = New System.Drawing.Point(427, 151)
        Me.tbgeburtstag.Name = "tbgeburtstag"
        Me.tbgeburtstag.Size = New System.Drawing.Size(181, 21)
        Me.tbgeburtstag.TabIndex = 23
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(337, 154)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 144
        Me.Label16.Text = "Geburtstag:"
        '
        'tbbaustelle
        '
        Me.tbbaustelle.Location = New System.Drawing.Point(427, 231)
        Me.tbbaustelle.Name = "tbbaustelle"
        Me.tbbaustelle.Size = New System.Drawing.Size(181, 21)
        Me.tbbaustelle.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(337, 234)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 142
        Me.Label15.Text = "Baustelle:"
        '
        'tbansprechpartner
        '
        Me.tbansprechpartner.Location = New System.Drawing.Point(427, 258)
        Me.tbansprechpartner.Name = "tbansprechpartner"
        Me.tbansprechpartner.Size = New System.Drawing.Size(181, 21)
        Me.tbansprechpartner.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(337, 261)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 13)
        Me.Label14.TabIndex = 140
        Me.Label14.Text = "Ansprechpartner:"
        '
        'tbbemerkung
        '
        Me.tbbemerkung.Location = New System.Drawing.Point(427, 365)
        Me.tbbemerkung.Multiline = True
        Me.tbbemerkung.Name = "tbbemerkung"
        Me.tbbemerkung.Size = New System.Drawing.Size(181, 93)
        Me.tbbemerkung.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(337, 368)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 138
        Me.Label13.Text = "Bemerkungen:"
        '
        'tbfax2
        '
        Me.tbfax2.Location = New System.Drawing.Point(427, 74)
        Me.tbfax2.Name = "tbfax2"
        Me.tbfax2.Size = New System.Drawing.Size(181, 21)
        Me.tbfax2.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(337, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 136
        Me.Label12.Text = "Fax 2:"
        '
        'tbkreditrahmen
        '
        Me.tbkreditrahmen.Location = New System.Drawing.Point(427, 204)
        Me.tbkreditrahmen.Name = "tbkreditrahmen"
        Me.tbkreditrahmen.Size = New System.Drawing.Size(181, 21)
        Me.tbkreditrahmen.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(337, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 134
        Me.Label11.Text = "Kreditrahmen:"
        '
        'tbemail2
        '
        Me.tbemail2.Location = New System.Drawing.Point(427, 126)
        Me.tbemail2.Name = "tbemail2"
        Me.tbemail2.Size = New System.Drawing.Size(181, 21)
        Me.tbemail2.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(337, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 132
        Me.Label10.Text = "eMail 2:"
        '
        'tbhandy2
        '
        Me.tbhandy2.Location = New System.Drawing.Point(124, 412)
        Me.tbhandy2.Name = "tbhandy2"
        Me.tbhandy2.Size = New System.Drawing.Size(181, 21)
        Me.tbhandy2.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(34, 415)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "Mobil 2:"
        '
        'tbhandy
        '
        Me.tbhandy.Location = New System.Drawing.Point(124, 386)
        Me.tbhandy.Name = "tbhandy"
        Me.tbhandy.Size = New System.Drawing.Size(181, 21)
        Me.tbhandy.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(34, 389)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "Mobil:"
        '
        'tbtelefon2
        '
        Me.tbtelefon2.Location = New System.Drawing.Point(124, 359)
        Me.tbtelefon2.Name = "tbtelefon2"
        Me.tbtelefon2.Size = New System.Drawing.Size(181, 21)
        Me.tbtelefon2.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 362)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 126
        Me.Label7.Text = "Telefon 2:"
        '
        'tbname3
        '
        Me.tbname3.Location = New System.Drawing.Point(124, 130)
        Me.tbname3.Name = "tbname3"
        Me.tbname3.Size = New System.Drawing.Size(180, 21)
        Me.tbname3.TabIndex = 4
        '
        'tbname2
        '
        Me.tbname2.Location = New System.Drawing.Point(124, 106)
        Me.tbname2.Name = "tbname2"
        Me.tbname2.Size = New System.Drawing.Size(180, 21)
        Me.tbname2.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "Name 3:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Name 2:"
        '
        'tbvat
        '
        Me.tbvat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Rabatt", True))
        Me.tbvat.Location = New System.Drawing.Point(427, 338)
        Me.tbvat.MaxLength = 1000
        Me.tbvat.Name = "tbvat"
        Me.tbvat.Size = New System.Drawing.Size(181, 21)
        Me.tbvat.TabIndex = 30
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
        'tbskonto
        '
        Me.tbskonto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "skonto", True))
        Me.tbskonto.Location = New System.Drawing.Point(427, 310)
        Me.tbskonto.MaxLength = 2
        Me.tbskonto.Name = "tbskonto"
        Me.tbskonto.Size = New System.Drawing.Size(69, 21)
        Me.tbskonto.TabIndex = 29
        Me.tbskonto.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(121, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 13)
        Me.Label2.TabIndex = 118
        Me.Label2.Text = "Kunden neu anlegen:"
        Me.Label2.Visible = False
        '
        'KundennummerTextBox
        '
        Me.KundennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Kundennummer", True))
        Me.KundennummerTextBox.Location = New System.Drawing.Point(124, 48)
        Me.KundennummerTextBox.Name = "KundennummerTextBox"
        Me.KundennummerTextBox.Size = New System.Drawing.Size(181, 21)
        Me.KundennummerTextBox.TabIndex = 1
        '
        'KontonummerTextBox
        '
        Me.KontonummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Kontonummer", True))
        Me.KontonummerTextBox.Location = New System.Drawing.Point(739, 390)
        Me.KontonummerTextBox.Name = "KontonummerTextBox"
        Me.KontonummerTextBox.Size = New System.Drawing.Size(209, 21)
        Me.KontonummerTextBox.TabIndex = 43
        '
        'BLZTextBox
        '
        Me.BLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "BLZ", True))
        Me.BLZTextBox.Location = New System.Drawing.Point(739, 364)
        Me.BLZTextBox.Name = "BLZTextBox"
        Me.BLZTextBox.Size = New System.Drawing.Size(209, 21)
        Me.BLZTextBox.TabIndex = 42
        '
        'BankTextBox
        '
        Me.BankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Bank", True))
        Me.BankTextBox.Location = New System.Drawing.Point(739, 338)
        Me.BankTextBox.Name = "BankTextBox"
        Me.BankTextBox.Size = New System.Drawing.Size(209, 21)
        Me.BankTextBox.TabIndex = 41
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(739, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(209, 23)
        Me.Button4.TabIndex = 113
        Me.Button4.Text = "Rechnungsanschrift zur Lieferanschrift kopieren"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btnkundenspeichern
        '
        Me.btnkundenspeichern.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnkundenspeichern.Location = New System.Drawing.Point(830, 435)
        Me.btnkundenspeichern.Name = "btnkundenspeichern"
        Me.btnkundenspeichern.Size = New System.Drawing.Size(118, 23)
        Me.btnkundenspeichern.TabIndex = 44
        Me.btnkundenspeichern.Text = " speichern"
        Me.btnkundenspeichern.UseVisualStyleBackColor = False
        '
        'ZahlungsbedingungenComboBox
        '
        Me.ZahlungsbedingungenComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Zahlungsbedingungen", True))
        Me.ZahlungsbedingungenComboBox.FormattingEnabled = True
        Me.ZahlungsbedingungenComboBox.Location = New System.Drawing.Point(739, 260)
        Me.ZahlungsbedingungenComboBox.Name = "ZahlungsbedingungenComboBox"
        Me.ZahlungsbedingungenComboBox.Size = New System.Drawing.Size(209, 21)
        Me.ZahlungsbedingungenComboBox.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(617, 415)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "(LA = Lieferanschrift)"
        '
        'PreisgruppeComboBox
        '
        Me.PreisgruppeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Preisgruppe", True))
        Me.PreisgruppeComboBox.FormattingEnabled = True
        Me.PreisgruppeComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.PreisgruppeComboBox.Location = New System.Drawing.Point(739, 209)
        Me.PreisgruppeComboBox.MaxLength = 1
        Me.PreisgruppeComboBox.Name = "PreisgruppeComboBox"
        Me.PreisgruppeComboBox.Size = New System.Drawing.Size(69, 21)
        Me.PreisgruppeComboBox.TabIndex = 38
        Me.PreisgruppeComboBox.Text = "1"
        '
        'LAStrasseTextBox
        '
        Me.LAStrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LAStrasse", True))
        Me.LAStrasseTextBox.Location = New System.Drawing.Point(739, 53)
        Me.LAStrasseTextBox.Name = "LAStrasseTextBox"
        Me.LAStrasseTextBox.Size = New System.Drawing.Size(209, 21)
        Me.LAStrasseTextBox.TabIndex = 32
        '
        'LAHausnummerTextBox
        '
        Me.LAHausnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LAHausnummer", True))
        Me.LAHausnummerTextBox.Location = New System.Drawing.Point(739, 79)
        Me.LAHausnummerTextBox.Name = "LAHausnummerTextBox"
        Me.LAHausnummerTextBox.Size = New System.Drawing.Size(69, 21)
        Me.LAHausnummerTextBox.TabIndex = 33
        '
        'LAPLZTextBox
        '
        Me.LAPLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LAPLZ", True))
        Me.LAPLZTextBox.Location = New System.Drawing.Point(739, 105)
        Me.LAPLZTextBox.Name = "LAPLZTextBox"
        Me.LAPLZTextBox.Size = New System.Drawing.Size(69, 21)
        Me.LAPLZTextBox.TabIndex = 34
        '
        'InternetTextBox
        '
        Me.InternetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Internet", True))
        Me.InternetTextBox.Location = New System.Drawing.Point(123, 437)
        Me.InternetTextBox.Name = "InternetTextBox"
        Me.InternetTextBox.Size = New System.Drawing.Size(181, 21)
        Me.InternetTextBox.TabIndex = 18
        '
        'FirmaTextBox
        '
        Me.FirmaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Firma", True))
        Me.FirmaTextBox.Location = New System.Drawing.Point(124, 70)
        Me.FirmaTextBox.Multiline = True
        Me.FirmaTextBox.Name = "FirmaTextBox"
        Me.FirmaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FirmaTextBox.Size = New System.Drawing.Size(181, 34)
        Me.FirmaTextBox.TabIndex = 2
        '
        'LAStadtTextBox
        '
        Me.LAStadtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LAStadt", True))
        Me.LAStadtTextBox.Location = New System.Drawing.Point(739, 131)
        Me.LAStadtTextBox.Name = "LAStadtTextBox"
        Me.LAStadtTextBox.Size = New System.Drawing.Size(209, 21)
        Me.LAStadtTextBox.TabIndex = 35
        '
        'LALandTextBox
        '
        Me.LALandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LALand", True))
        Me.LALandTextBox.Location = New System.Drawing.Point(739, 157)
        Me.LALandTextBox.Name = "LALandTextBox"
        Me.LALandTextBox.Size = New System.Drawing.Size(209, 21)
        Me.LALandTextBox.TabIndex = 36
        '
        'EMailTextBox
        '
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "eMail", True))
        Me.EMailTextBox.Location = New System.Drawing.Point(427, 101)
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.Size = New System.Drawing.Size(181, 21)
        Me.EMailTextBox.TabIndex = 21
        '
        'NachnameTextBox
        '
        Me.NachnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Nachname", True))
        Me.NachnameTextBox.Location = New System.Drawing.Point(124, 178)
        Me.NachnameTextBox.Name = "NachnameTextBox"
        Me.NachnameTextBox.Size = New System.Drawing.Size(181, 21)
        Me.NachnameTextBox.TabIndex = 6
        '
        'LAZusatzTextBox
        '
        Me.LAZusatzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LAZusatz", True))
        Me.LAZusatzTextBox.Location = New System.Drawing.Point(739, 183)
        Me.LAZusatzTextBox.Name = "LAZusatzTextBox"
        Me.LAZusatzTextBox.Size = New System.Drawing.Size(209, 21)
        Me.LAZusatzTextBox.TabIndex = 37
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(427, 48)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(181, 21)
        Me.FaxTextBox.TabIndex = 19
        '
        'VornameTextBox
        '
        Me.VornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Vorname", True))
        Me.VornameTextBox.Location = New System.Drawing.Point(124, 204)
        Me.VornameTextBox.Name = "VornameTextBox"
        Me.VornameTextBox.Size = New System.Drawing.Size(181, 21)
        Me.VornameTextBox.TabIndex = 7
        '
        'RabattTextBox
        '
        Me.RabattTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Rabatt", True))
        Me.RabattTextBox.Location = New System.Drawing.Point(739, 235)
        Me.RabattTextBox.MaxLength = 2
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.Size = New System.Drawing.Size(69, 21)
        Me.RabattTextBox.TabIndex = 39
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(123, 334)
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(181, 21)
        Me.TelefonTextBox.TabIndex = 14
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(124, 230)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(138, 21)
        Me.StrasseTextBox.TabIndex = 8
        '
        'SonstigesTextBox
        '
        Me.SonstigesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Sonstiges", True))
        Me.SonstigesTextBox.Location = New System.Drawing.Point(427, 285)
        Me.SonstigesTextBox.Name = "SonstigesTextBox"
        Me.SonstigesTextBox.Size = New System.Drawing.Size(181, 21)
        Me.SonstigesTextBox.TabIndex = 28
        '
        'LetzterAuftragDateTimePicker
        '
        Me.LetzterAuftragDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KundenBindingSource, "letzterAuftrag", True))
        Me.LetzterAuftragDateTimePicker.Location = New System.Drawing.Point(739, 285)
        Me.LetzterAuftragDateTimePicker.Name = "LetzterAuftragDateTimePicker"
        Me.LetzterAuftragDateTimePicker.Size = New System.Drawing.Size(209, 21)
        Me.LetzterAuftragDateTimePicker.TabIndex = 100
        '
        'ZusatzTextBox
        '
        Me.ZusatzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Zusatz", True))
        Me.ZusatzTextBox.Location = New System.Drawing.Point(123, 308)
        Me.ZusatzTextBox.Name = "ZusatzTextBox"
        Me.ZusatzTextBox.Size = New System.Drawing.Size(181, 21)
        Me.ZusatzTextBox.TabIndex = 13
        '
        'HausnummerTextBox
        '
        Me.HausnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Hausnummer", True))
        Me.HausnummerTextBox.Location = New System.Drawing.Point(268, 230)
        Me.HausnummerTextBox.Name = "HausnummerTextBox"
        Me.HausnummerTextBox.Size = New System.Drawing.Size(36, 21)
        Me.HausnummerTextBox.TabIndex = 9
        '
        'AngelegtDateTimePicker
        '
        Me.AngelegtDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KundenBindingSource, "angelegt", True))
        Me.AngelegtDateTimePicker.Location = New System.Drawing.Point(739, 310)
        Me.AngelegtDateTimePicker.Name = "AngelegtDateTimePicker"
        Me.AngelegtDateTimePicker.Size = New System.Drawing.Size(209, 21)
        Me.AngelegtDateTimePicker.TabIndex = 101
        '
        'LandTextBox
        '
        Me.LandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Land", True))
        Me.LandTextBox.Location = New System.Drawing.Point(123, 282)
        Me.LandTextBox.Name = "LandTextBox"
        Me.LandTextBox.Size = New System.Drawing.Size(181, 21)
        Me.LandTextBox.TabIndex = 12
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(124, 256)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(44, 21)
        Me.PLZTextBox.TabIndex = 10
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.KundennummerDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.HausnummerDataGridViewTextBoxColumn, Me.PLZDataGridViewTextBoxColumn, Me.StadtDataGridViewTextBoxColumn, Me.LandDataGridViewTextBoxColumn, Me.ZusatzDataGridViewTextBoxColumn, Me.TelefonDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EMailDataGridViewTextBoxColumn, Me.InternetDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.LAHausnummerDataGridViewTextBoxColumn, Me.LAPLZDataGridViewTextBoxColumn, Me.LAStadtDataGridViewTextBoxColumn, Me.LALandDataGridViewTextBoxColumn, Me.LAZusatzDataGridViewTextBoxColumn, Me.PreisgruppeDataGridViewTextBoxColumn, Me.RabattDataGridViewTextBoxColumn, Me.ZahlungsbedingungenDataGridViewTextBoxColumn, Me.SonstigesDataGridViewTextBoxColumn, Me.LetzterAuftragDataGridViewTextBoxColumn, Me.AngelegtDataGridViewTextBoxColumn, Me.BankDataGridViewTextBoxColumn, Me.BLZDataGridViewTextBoxColumn, Me.KontonummerDataGridViewTextBoxColumn, Me.SkontoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.KundenBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 542)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1009, 164)
        Me.DataGridView1.TabIndex = 99
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Width = 50
        '
        'KundennummerDataGridViewTextBoxColumn
        '
        Me.KundennummerDataGridViewTextBoxColumn.DataPropertyName = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.HeaderText = "Kundennummer"
        Me.KundennummerDataGridViewTextBoxColumn.Name = "KundennummerDataGridViewTextBoxColumn"
        Me.KundennummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KundennummerDataGridViewTextBoxColumn.Width = 90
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
        Me.PLZDataGridViewTextBoxColumn.Width = 50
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LAStrasse"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LAStrasse"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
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
        'SkontoDataGridViewTextBoxColumn
        '
        Me.SkontoDataGridViewTextBoxColumn.DataPropertyName = "skonto"
        Me.SkontoDataGridViewTextBoxColumn.HeaderText = "skonto"
        Me.SkontoDataGridViewTextBoxColumn.Name = "SkontoDataGridViewTextBoxColumn"
        Me.SkontoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Location = New System.Drawing.Point(39, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 23)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "neuen Kunden anlegen"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button2.Location = New System.Drawing.Point(207, 513)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 23)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Kunde löschen"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button3.Location = New System.Drawing.Point(826, 514)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(161, 23)
        Me.Button3.TabIndex = 48
        Me.Button3.Text = "Kundenliste im extra Fenster"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button5.Location = New System.Drawing.Point(343, 513)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(118, 23)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "alle Kunden löschen"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label77.Location = New System.Drawing.Point(39, 9)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(210, 25)
        Me.Label77.TabIndex = 118
        Me.Label77.Text = "Kundenverwaltung"
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.kundenTableAdapter = Me.KundenTableAdapter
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
        'AuftragTableAdapter
        '
        Me.AuftragTableAdapter.ClearBeforeFill = True
        '
        'AngelegtDateTimePicker2
        '
        Me.AngelegtDateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KundenBindingSource, "angelegt", True))
        Me.AngelegtDateTimePicker2.Enabled = False
        Me.AngelegtDateTimePicker2.Location = New System.Drawing.Point(268, 17)
        Me.AngelegtDateTimePicker2.Name = "AngelegtDateTimePicker2"
        Me.AngelegtDateTimePicker2.Size = New System.Drawing.Size(306, 20)
        Me.AngelegtDateTimePicker2.TabIndex = 28
        '
        'tbanredewq
        '
        Me.tbanredewq.Location = New System.Drawing.Point(124, 151)
        Me.tbanredewq.Name = "tbanredewq"
        Me.tbanredewq.Size = New System.Drawing.Size(54, 20)
        Me.tbanredewq.TabIndex = 5
        '
        'btnkdnrneu
        '
        Me.btnkdnrneu.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnkdnrneu.Location = New System.Drawing.Point(778, 12)
        Me.btnkdnrneu.Name = "btnkdnrneu"
        Me.btnkdnrneu.Size = New System.Drawing.Size(209, 23)
        Me.btnkdnrneu.TabIndex = 119
        Me.btnkdnrneu.Text = "Kundennummern erneuern"
        Me.btnkdnrneu.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button6.Location = New System.Drawing.Point(650, 514)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(170, 23)
        Me.Button6.TabIndex = 120
        Me.Button6.Text = "Kundenaufträge im extra Fenster"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(464, 34)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 12)
        Me.Label19.TabIndex = 123
        Me.Label19.Text = "(über alle Felder)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(428, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 13)
        Me.Label36.TabIndex = 122
        Me.Label36.Text = "Filter:"
        '
        'globalekundensuche
        '
        Me.globalekundensuche.Location = New System.Drawing.Point(466, 14)
        Me.globalekundensuche.Name = "globalekundensuche"
        Me.globalekundensuche.Size = New System.Drawing.Size(181, 20)
        Me.globalekundensuche.TabIndex = 121
        '
        'lblanzahlkunden
        '
        Me.lblanzahlkunden.AutoSize = True
        Me.lblanzahlkunden.Location = New System.Drawing.Point(269, 19)
        Me.lblanzahlkunden.Name = "lblanzahlkunden"
        Me.lblanzahlkunden.Size = New System.Drawing.Size(59, 13)
        Me.lblanzahlkunden.TabIndex = 124
        Me.lblanzahlkunden.Text = "(0 Kunden)"
        '
        'uckundenverwaltung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.Controls.Add(Me.lblanzahlkunden)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.globalekundensuche)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.btnkdnrneu)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Name = "uckundenverwaltung"
        Me.Size = New System.Drawing.Size(1024, 710)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
