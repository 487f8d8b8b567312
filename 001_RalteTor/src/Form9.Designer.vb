Partial Class Form9
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pbproduktbild = New System.Windows.Forms.PictureBox()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.lblempfaengermobil = New System.Windows.Forms.Label()
        Me.lblempfaengertelefon = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.pblinie4 = New System.Windows.Forms.PictureBox()
        Me.pblinie3 = New System.Windows.Forms.PictureBox()
        Me.pblinie2 = New System.Windows.Forms.PictureBox()
        Me.pblinie1 = New System.Windows.Forms.PictureBox()
        Me.lblbrutto = New System.Windows.Forms.Label()
        Me.pbgesamtbrutto = New System.Windows.Forms.PictureBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cblogo = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numlogoliobx = New System.Windows.Forms.NumericUpDown()
        Me.numlogolioby = New System.Windows.Forms.NumericUpDown()
        Me.numlogoreoby = New System.Windows.Forms.NumericUpDown()
        Me.numlogoreobx = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbabsenderleiste = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Numabsleistey = New System.Windows.Forms.NumericUpDown()
        Me.Numabsleistex = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Numabsgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Numfirmagroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Numfirmay = New System.Windows.Forms.NumericUpDown()
        Me.Numfirmax = New System.Windows.Forms.NumericUpDown()
        Me.Numnamegroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Numnamey = New System.Windows.Forms.NumericUpDown()
        Me.Numnamex = New System.Windows.Forms.NumericUpDown()
        Me.Numstadtgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Numstadty = New System.Windows.Forms.NumericUpDown()
        Me.Numstadtx = New System.Windows.Forms.NumericUpDown()
        Me.Numstrgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Numstry = New System.Windows.Forms.NumericUpDown()
        Me.Numstrx = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Numlandgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Numlandy = New System.Windows.Forms.NumericUpDown()
        Me.Numlandx = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Numabslandgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Numabslandy = New System.Windows.Forms.NumericUpDown()
        Me.Numabslandx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsstadtgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Numeabsstadty = New System.Windows.Forms.NumericUpDown()
        Me.Numeabsstadtx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsstrgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Numabsstry = New System.Windows.Forms.NumericUpDown()
        Me.Numabsstrx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsnamegroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Numabsnamey = New System.Windows.Forms.NumericUpDown()
        Me.Numabsnamex = New System.Windows.Forms.NumericUpDown()
        Me.Numabsfirmagroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Numabsfirmay = New System.Windows.Forms.NumericUpDown()
        Me.Numabsfirmax = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Numabsbankgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Numabsbanky = New System.Windows.Forms.NumericUpDown()
        Me.Numabsbankx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsinternetgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Numabsinternety = New System.Windows.Forms.NumericUpDown()
        Me.Numabsinternetx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsemailgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Numabsemaily = New System.Windows.Forms.NumericUpDown()
        Me.Numabsemailx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsfaxgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Numabsfaxy = New System.Windows.Forms.NumericUpDown()
        Me.Numabsfaxx = New System.Windows.Forms.NumericUpDown()
        Me.Numabstelgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Numabstely = New System.Windows.Forms.NumericUpDown()
        Me.Numabstelx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Numabskundenrgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Numabskundenry = New System.Windows.Forms.NumericUpDown()
        Me.Numabskundenrx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsbicgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Numabsbicy = New System.Windows.Forms.NumericUpDown()
        Me.Numabsbicx = New System.Windows.Forms.NumericUpDown()
        Me.Numabsibangroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Numabsibany = New System.Windows.Forms.NumericUpDown()
        Me.Numabsibanx = New System.Windows.Forms.NumericUpDown()
        Me.Numabskontogroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Numabskontoy = New System.Windows.Forms.NumericUpDown()
        Me.Numabskontox = New System.Windows.Forms.NumericUpDown()
        Me.Numabsblzgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Numabsblzy = New System.Windows.Forms.NumericUpDown()
        Me.Numabsblzx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Numabsdatumgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Numabsdatumy = New System.Windows.Forms.NumericUpDown()
        Me.Numabsdatumx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Numabsrgnrgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Numabsrgnry = New System.Windows.Forms.NumericUpDown()
        Me.Numabsrgnrx = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Numabsustidgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Numabsustidy = New System.Windows.Forms.NumericUpDown()
        Me.Numabsustidx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Numabsstnrgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Numabsstnry = New System.Windows.Forms.NumericUpDown()
        Me.Numabsstnrx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.Numabstext4groesse = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Numabstext4y = New System.Windows.Forms.NumericUpDown()
        Me.Numabstext4x = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Numabstext3groesse = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Numabstext3y = New System.Windows.Forms.NumericUpDown()
        Me.Numabstext3x = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Numabstext2groesse = New System.Windows.Forms.NumericUpDown()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Numabstext2y = New System.Windows.Forms.NumericUpDown()
        Me.Numabstext2x = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Numabstext1groesse = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Numabstext1y = New System.Windows.Forms.NumericUpDown()
        Me.Numabstext1x = New System.Windows.Forms.NumericUpDown()
        Me.abstb1 = New System.Windows.Forms.TextBox()
        Me.abstb2 = New System.Windows.Forms.TextBox()
        Me.abstb3 = New System.Windows.Forms.TextBox()
        Me.abstb4 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.numabslieferbedgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Numabslieferbedy = New System.Windows.Forms.NumericUpDown()
        Me.Numabslieferbedx = New System.Windows.Forms.NumericUpDown()
        Me.cbartikeldaten = New System.Windows.Forms.CheckBox()
        Me.artikeldatengroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Numrgdaten = New System.Windows.Forms.NumericUpDown()
        Me.Doc = New IDEALSoftware.VpeStandard.VpeControl()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Numabskundennummergroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Numabskundennummery = New System.Windows.Forms.NumericUpDown()
        Me.Numabskundennummerx = New System.Windows.Forms.NumericUpDown()
        Me.cbgesamtbetrag = New System.Windows.Forms.CheckBox()
        Me.cbgesamtsteuer = New System.Windows.Forms.CheckBox()
        Me.cbgesamtnetto = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbunterstreichen = New System.Windows.Forms.CheckBox()
        Me.cbfett = New System.Windows.Forms.CheckBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Numgroessezusammenrechnung = New System.Windows.Forms.NumericUpDown()
        Me.cbeinzelsteuer = New System.Windows.Forms.CheckBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.numvatgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.numvaty = New System.Windows.Forms.NumericUpDown()
        Me.numvatx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.numprojektgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.numprojekty = New System.Windows.Forms.NumericUpDown()
        Me.numprojektx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.extratextfeldgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.extratextfeldy = New System.Windows.Forms.NumericUpDown()
        Me.extratextfeldx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Numfalzx = New System.Windows.Forms.NumericUpDown()
        Me.Numfalz1y = New System.Windows.Forms.NumericUpDown()
        Me.Numfalz2y = New System.Windows.Forms.NumericUpDown()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.abstrennzeichen = New System.Windows.Forms.TextBox()
        Me.cbpos = New System.Windows.Forms.CheckBox()
        Me.cbmenge = New System.Windows.Forms.CheckBox()
        Me.numposx = New System.Windows.Forms.NumericUpDown()
        Me.nummengex = New System.Windows.Forms.NumericUpDown()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.posgroesse = New System.Windows.Forms.NumericUpDown()
        Me.mengegroesse = New System.Windows.Forms.NumericUpDown()
        Me.einzelsteuergroesse = New System.Windows.Forms.NumericUpDown()
        Me.numeinzelsteuerx = New System.Windows.Forms.NumericUpDown()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.cbpreis = New System.Windows.Forms.CheckBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.preisgroesse = New System.Windows.Forms.NumericUpDown()
        Me.numpreisx = New System.Windows.Forms.NumericUpDown()
        Me.cbrabatt = New System.Windows.Forms.CheckBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.rabattgroesse = New System.Windows.Forms.NumericUpDown()
        Me.numrabattx = New System.Windows.Forms.NumericUpDown()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.gesamtpreisprozeilegroesse = New System.Windows.Forms.NumericUpDown()
        Me.numgesamtpreisprozeilex = New System.Windows.Forms.NumericUpDown()
        Me.cbgesamtpreisprozeile = New System.Windows.Forms.CheckBox()
        Me.numrgdatenrand = New System.Windows.Forms.NumericUpDown()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.cbArtikeldatenbeschreibung = New System.Windows.Forms.CheckBox()
        Me.numzeilenabstandx = New System.Windows.Forms.NumericUpDown()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.numanzahlartikelx = New System.Windows.Forms.NumericUpDown()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.artikelbeschreibunggroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.numartikelbeschreibungrandy = New System.Windows.Forms.NumericUpDown()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.cbunterelinie = New System.Windows.Forms.CheckBox()
        Me.cbkompletterrahmen = New System.Windows.Forms.CheckBox()
        Me.numuntereliniex = New System.Windows.Forms.NumericUpDown()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.cbeinheit = New System.Windows.Forms.CheckBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.numeinheitgroesse = New System.Windows.Forms.NumericUpDown()
        Me.numeinheitx = New System.Windows.Forms.NumericUpDown()
        Me.tbeinheittext = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.cbformularauswahl = New System.Windows.Forms.ComboBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbkopie = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnVorlageeinlesen = New System.Windows.Forms.Button()
        Me.btnVorlagespeichern = New System.Windows.Forms.Button()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.numextralinievonoben1 = New System.Windows.Forms.NumericUpDown()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.cbextralinie1 = New System.Windows.Forms.CheckBox()
        Me.numextraliniedicke1 = New System.Windows.Forms.NumericUpDown()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.numextraliniedicke2 = New System.Windows.Forms.NumericUpDown()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.numextralinievonoben2 = New System.Windows.Forms.NumericUpDown()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.cbextralinie2 = New System.Windows.Forms.CheckBox()
        Me.numextraliniedicke3 = New System.Windows.Forms.NumericUpDown()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.numextralinievonoben3 = New System.Windows.Forms.NumericUpDown()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.cbextralinie3 = New System.Windows.Forms.CheckBox()
        Me.numextraliniedicke4 = New System.Windows.Forms.NumericUpDown()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.numextralinievonoben4 = New System.Windows.Forms.NumericUpDown()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.cbextralinie4 = New System.Windows.Forms.CheckBox()
        Me.numgesamtbruttounterstreichendicke = New System.Windows.Forms.NumericUpDown()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.cbgesamtbruttounterstrichen = New System.Windows.Forms.CheckBox()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.kategoriegroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.kategoriex = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.artnrgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.artnrx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.cbdynamic = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.mitarbeitergroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.nummitarbeitery = New System.Windows.Forms.NumericUpDown()
        Me.nummitarbeiterx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.numempfaengermobilgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.numempfaengermobily = New System.Windows.Forms.NumericUpDown()
        Me.numempfaengermobilx = New System.Windows.Forms.NumericUpDown()
        Me.numempfaengertelefongroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.numempfaengertelefony = New System.Windows.Forms.NumericUpDown()
        Me.numempfaengertelefonx = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.Numlochy = New System.Windows.Forms.NumericUpDown()
        Me.Numlochx = New System.Windows.Forms.NumericUpDown()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.cbloch = New System.Windows.Forms.CheckBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.einzelpreisgroesse = New System.Windows.Forms.NumericUpDown()
        Me.numeinzelpreisx = New System.Windows.Forms.NumericUpDown()
        Me.cbeinzelpreis = New System.Windows.Forms.CheckBox()
        Me.numgesamtbetragvonlinks = New System.Windows.Forms.NumericUpDown()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.numproduktbildx = New System.Windows.Forms.NumericUpDown()
        Me.cbproduktbild = New System.Windows.Forms.CheckBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.produktbildgroesse = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox_Empfaenger_VAT = New System.Windows.Forms.CheckBox()
        Me.numempfaengervatgroesse = New System.Windows.Forms.NumericUpDown()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.numempfaengervaty = New System.Windows.Forms.NumericUpDown()
        Me.numempfaengervatx = New System.Windows.Forms.NumericUpDown()
        Me.Label_empfaenger_vat = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.pbproduktbild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pblinie4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pblinie3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pblinie2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pblinie1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbgesamtbrutto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numlogoliobx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numlogolioby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numlogoreoby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numlogoreobx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsleistey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsleistex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numfirmagroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numfirmay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numfirmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numnamegroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numnamey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numnamex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numstadtgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numstadty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numstadtx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numstrgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numstry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numstrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numlandgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numlandy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numlandx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabslandgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabslandy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabslandx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstadtgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeabsstadty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeabsstadtx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstrgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsnamegroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsnamey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsnamex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsfirmagroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsfirmay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsfirmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsbankgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsbanky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsbankx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsinternetgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsinternety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsinternetx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsemailgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsemaily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsemailx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsfaxgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsfaxy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsfaxx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstelgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstely, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstelx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskundenrgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskundenry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskundenrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsbicgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsbicy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsbicx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsibangroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsibany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsibanx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskontogroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskontoy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskontox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsblzgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsblzy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsblzx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsdatumgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsdatumy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsdatumx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsrgnrgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsrgnry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsrgnrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsustidgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsustidy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsustidx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstnrgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstnry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabsstnrx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext4groesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext4y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext4x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext3groesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext3y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext3x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext2groesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext1groesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabstext1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numabslieferbedgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabslieferbedy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabslieferbedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artikeldatengroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numrgdaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskundennummergroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskundennummery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numabskundennummerx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Numgroessezusammenrechnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numvatgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numvaty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numvatx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numprojektgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numprojekty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numprojektx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.extratextfeldgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.extratextfeldy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.extratextfeldx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numfalzx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numfalz1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numfalz2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numposx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nummengex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.posgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mengegroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.einzelsteuergroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numeinzelsteuerx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preisgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numpreisx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rabattgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numrabattx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gesamtpreisprozeilegroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numgesamtpreisprozeilex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numrgdatenrand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numzeilenabstandx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numanzahlartikelx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artikelbeschreibunggroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numartikelbeschreibungrandy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numuntereliniex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numeinheitgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numeinheitx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numextralinievonoben1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextraliniedicke1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextraliniedicke2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextralinievonoben2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextraliniedicke3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextralinievonoben3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextraliniedicke4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numextralinievonoben4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numgesamtbruttounterstreichendicke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.kategoriegroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kategoriex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artnrgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artnrx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.mitarbeitergroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nummitarbeitery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nummitarbeiterx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengermobilgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengermobily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengermobilx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengertelefongroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengertelefony, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengertelefonx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numlochy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numlochx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.einzelpreisgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numeinzelpreisx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numgesamtbetragvonlinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numproduktbildx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.produktbildgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengervatgroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengervaty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numempfaengervatx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Label_empfaenger_vat)
        Me.Panel1.Controls.Add(Me.pbproduktbild)
        Me.Panel1.Controls.Add(Me.Label193)
        Me.Panel1.Controls.Add(Me.Label191)
        Me.Panel1.Controls.Add(Me.lblempfaengermobil)
        Me.Panel1.Controls.Add(Me.lblempfaengertelefon)
        Me.Panel1.Controls.Add(Me.Label182)
        Me.Panel1.Controls.Add(Me.Label181)
        Me.Panel1.Controls.Add(Me.Label180)
        Me.Panel1.Controls.Add(Me.pblinie4)
        Me.Panel1.Controls.Add(Me.pblinie3)
        Me.Panel1.Controls.Add(Me.pblinie2)
        Me.Panel1.Controls.Add(Me.pblinie1)
        Me.Panel1.Controls.Add(Me.lblbrutto)
        Me.Panel1.Controls.Add(Me.pbgesamtbrutto)
        Me.Panel1.Controls.Add(Me.Label161)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label150)
        Me.Panel1.Controls.Add(Me.Label148)
        Me.Panel1.Controls.Add(Me.Label146)
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Panel1.Controls.Add(Me.Label139)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.Label136)
        Me.Panel1.Controls.Add(Me.Label135)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label128)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.Label110)
        Me.Panel1.Controls.Add(Me.Label109)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Controls.Add(Me.Label86)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label152)
        Me.Panel1.Controls.Add(Me.Label159)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Location = New System.Drawing.Point(445, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 594)
        Me.Panel1.TabIndex = 0
        'pbproduktbild
        Me.pbproduktbild.Image = My.Resources.Resources.karton
        Me.pbproduktbild.Location = New System.Drawing.Point(253, 324)
        Me.pbproduktbild.Name = "pbproduktbild"
        Me.pbproduktbild.Size = New System.Drawing.Size(56, 55)
        Me.pbproduktbild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbproduktbild.TabIndex = 96
        Me.pbproduktbild.TabStop = False
        Me.pbproduktbild.Visible = False
        'Label193
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(204, 302)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(40, 26)
        Me.Label193.TabIndex = 95
        Me.Label193.Text = "E-Preis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100,00"
        Me.Label193.Visible = False
        'Label191
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(73, 411)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(13, 13)
        Me.Label191.TabIndex = 94
        Me.Label191.Text = ">"
        Me.Label191.Visible = False
        'lblempfaengermobil
        Me.lblempfaengermobil.AutoSize = True
        Me.lblempfaengermobil.Location = New System.Drawing.Point(50, 104)
        Me.lblempfaengermobil.Name = "lblempfaengermobil"
        Me.lblempfaengermobil.Size = New System.Drawing.Size(82, 13)
        Me.lblempfaengermobil.TabIndex = 93
        Me.lblempfaengermobil.Text = "Empfängermobil"
        'lblempfaengertelefon
        Me.lblempfaengertelefon.AutoSize = True
        Me.lblempfaengertelefon.Location = New System.Drawing.Point(47, 89)
        Me.lblempfaengertelefon.Name = "lblempfaengertelefon"
        Me.lblempfaengertelefon.Size = New System.Drawing.Size(90, 13)
        Me.lblempfaengertelefon.TabIndex = 92
        Me.lblempfaengertelefon.Text = "Empfängertelefon"
        'Label182
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(286, 50)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(56, 13)
        Me.Label182.TabIndex = 91
        Me.Label182.Text = "Mitarbeiter"
        'Label181
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(38, 341)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(37, 26)
        Me.Label181.TabIndex = 90
        Me.Label181.Text = "Art-Nr." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 1234"
        Me.Label181.Visible = False
        'Label180
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(4, 302)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(52, 26)
        Me.Label180.TabIndex = 89
        Me.Label180.Text = "Kategorie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Hemd"
        Me.Label180.Visible = False
        'pblinie4
        Me.pblinie4.Image = My.Resources.Resources.spunkt2
        Me.pblinie4.Location = New System.Drawing.Point(37, 296)
        Me.pblinie4.Name = "pblinie4"
        Me.pblinie4.Size = New System.Drawing.Size(347, 3)
        Me.pblinie4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pblinie4.TabIndex = 88
        Me.pblinie4.TabStop = False
        Me.pblinie4.Visible = False
        'pblinie3
        Me.pblinie3.Image = My.Resources.Resources.spunkt2
        Me.pblinie3.Location = New System.Drawing.Point(36, 183)
        Me.pblinie3.Name = "pblinie3"
        Me.pblinie3.Size = New System.Drawing.Size(347, 3)
        Me.pblinie3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pblinie3.TabIndex = 87
        Me.pblinie3.TabStop = False
        Me.pblinie3.Visible = False
        'pblinie2
        Me.pblinie2.Image = My.Resources.Resources.spunkt2
        Me.pblinie2.Location = New System.Drawing.Point(32, 482)
        Me.pblinie2.Name = "pblinie2"
        Me.pblinie2.Size = New System.Drawing.Size(347, 3)
        Me.pblinie2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pblinie2.TabIndex = 86
        Me.pblinie2.TabStop = False
        Me.pblinie2.Visible = False
        'pblinie1
        Me.pblinie1.Image = My.Resources.Resources.spunkt2
        Me.pblinie1.Location = New System.Drawing.Point(40, 301)
        Me.pblinie1.Name = "pblinie1"
        Me.pblinie1.Size = New System.Drawing.Size(347, 3)
        Me.pblinie1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pblinie1.TabIndex = 85
        Me.pblinie1.TabStop = False
        Me.pblinie1.Visible = False
        'lblbrutto
        Me.lblbrutto.AutoSize = True
        Me.lblbrutto.Location = New System.Drawing.Point(264, 498)
        Me.lblbrutto.Name = "lblbrutto"
        Me.lblbrutto.Size = New System.Drawing.Size(118, 13)
        Me.lblbrutto.TabIndex = 84
        Me.lblbrutto.Text = "Gesamtbrutto:    10,00€"
        'pbgesamtbrutto
        Me.pbgesamtbrutto.Image = My.Resources.Resources.spunkt2
        Me.pbgesamtbrutto.Location = New System.Drawing.Point(274, 514)
        Me.pbgesamtbrutto.Name = "pbgesamtbrutto"
        Me.pbgesamtbrutto.Size = New System.Drawing.Size(107, 3)
        Me.pbgesamtbrutto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbgesamtbrutto.TabIndex = 83
        Me.pbgesamtbrutto.TabStop = False
        Me.pbgesamtbrutto.Visible = False
        Me.pbgesamtbrutto.WaitOnLoad = True
        'Label161
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(93, 304)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(50, 26)
        Me.Label161.TabIndex = 81
        Me.Label161.Text = "Einheit   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stück     "
        Me.Label161.Visible = False
        'PictureBox4
        Me.PictureBox4.Image = My.Resources.Resources.rahmen_
        Me.PictureBox4.Location = New System.Drawing.Point(32, 198)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(355, 10)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 79
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        'PictureBox3
        Me.PictureBox3.Image = My.Resources.Resources.rahmen
        Me.PictureBox3.Location = New System.Drawing.Point(380, 198)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(11, 341)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 78
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        'PictureBox2
        Me.PictureBox2.Image = My.Resources.Resources.rahmen
        Me.PictureBox2.Location = New System.Drawing.Point(29, 199)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 341)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 77
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        'Label150
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(344, 303)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(70, 39)
        Me.Label150.TabIndex = 74
        Me.Label150.Text = "Gesamtpreis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "............11,90" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.000.000,00"
        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(238, 302)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(39, 26)
        Me.Label148.TabIndex = 73
        Me.Label148.Text = "Rabatt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0%"
        Me.Label148.Visible = False
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(312, 301)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(70, 39)
        Me.Label146.TabIndex = 72
        Me.Label146.Text = "............Preis" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "............10,00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.000.000,00"
        Me.Label146.Visible = False
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(276, 302)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(34, 39)
        Me.Label142.TabIndex = 71
        Me.Label142.Text = "MwSt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19,00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19,00"
        Me.Label142.Visible = False
        'Label139
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(69, 303)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(43, 26)
        Me.Label139.TabIndex = 70
        Me.Label139.Text = "Menge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          1"
        Me.Label139.Visible = False
        'Label138
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(38, 302)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(25, 26)
        Me.Label138.TabIndex = 69
        Me.Label138.Text = "Pos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  1"
        Me.Label138.Visible = False
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(20, 385)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(13, 13)
        Me.Label136.TabIndex = 68
        Me.Label136.Text = "--"
        Me.Label136.Visible = False
        'Label135
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(20, 220)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(13, 13)
        Me.Label135.TabIndex = 67
        Me.Label135.Text = "--"
        Me.Label135.Visible = False
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(285, 272)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(98, 13)
        Me.Label131.TabIndex = 66
        Me.Label131.Text = "spontaner Extratext"
        Me.Label131.Visible = False
        'Label128
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(37, 289)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(145, 13)
        Me.Label128.TabIndex = 65
        Me.Label128.Text = "Ihre Projekt/Auftragsnummer:"
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(285, 259)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(64, 13)
        Me.Label125.TabIndex = 64
        Me.Label125.Text = "Steuer/VAT"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(285, 246)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(81, 13)
        Me.Label120.TabIndex = 63
        Me.Label120.Text = "Kundennummer"
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(172, 509)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(95, 13)
        Me.Label117.TabIndex = 62
        Me.Label117.Text = "Lieferbedingungen"
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(124, 306)
        Me.Label115.MaximumSize = New System.Drawing.Size(130, 26)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(130, 26)
        Me.Label115.TabIndex = 61
        Me.Label115.Text = "Text    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hemd, blau * * * * * * * * * * * * * * * * * * * * * * * * * * * * "
        Me.Label115.Visible = False
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(285, 233)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(34, 13)
        Me.Label111.TabIndex = 60
        Me.Label111.Text = "Text4"
        'Label110
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(37, 496)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(34, 13)
        Me.Label110.TabIndex = 59
        Me.Label110.Text = "Text3"
        'Label109
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(293, 538)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(34, 13)
        Me.Label109.TabIndex = 58
        Me.Label109.Text = "Text2"
        'Label108
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(210, 538)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 13)
        Me.Label108.TabIndex = 57
        Me.Label108.Text = "Text1"
        'Label107
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(285, 220)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(57, 13)
        Me.Label107.TabIndex = 56
        Me.Label107.Text = "UST-ID-Nr"
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(285, 207)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(75, 13)
        Me.Label106.TabIndex = 55
        Me.Label106.Text = "Steuernummer"
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(37, 234)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(143, 13)
        Me.Label93.TabIndex = 54
        Me.Label93.Text = "Rechnung Nr.:  ABC-123456"
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(285, 195)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(38, 13)
        Me.Label92.TabIndex = 53
        Me.Label92.Text = "Datum"
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(37, 564)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(157, 13)
        Me.Label91.TabIndex = 52
        Me.Label91.Text = "Kontoinhaber: Max Mustermann"
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(37, 509)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(113, 13)
        Me.Label90.TabIndex = 51
        Me.Label90.Text = "Zahlungsbedingungen"
        Me.Label90.Visible = False
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(285, 182)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(56, 13)
        Me.Label89.TabIndex = 50
        Me.Label89.Text = "Seitenzahl"
        Me.Label89.Visible = False
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(37, 551)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(32, 13)
        Me.Label88.TabIndex = 49
        Me.Label88.Text = "IBAN"
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(37, 538)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(33, 13)
        Me.Label87.TabIndex = 48
        Me.Label87.Text = "B.I.C."
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
