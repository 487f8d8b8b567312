<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wörterbuch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Wörterbuch))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbrechnung = New System.Windows.Forms.TextBox()
        Me.tbangebot = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbauftragsbestaetigung = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tblieferschein = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbtelefon = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbfax = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbemail = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbinternet = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbbank = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbbic = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbiban = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbkontoinhaber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbmahnung = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbkostenvoranschlag = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbbestellung = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tbgutschrift = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tbsteuernummer = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tbmenge = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tbpos = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbnr = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tbprojekt = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tbrabatt = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tbgesamtbetrag = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tbzzgl = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tbgesamtnetto = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tbgesamt = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tbpreis = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tbmwst = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.tbtext = New System.Windows.Forms.TextBox()
        Me.tbvat = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tbkdnr = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tbseite = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.tbustidnr = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.tbdatum = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.tbkategorie = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.tbartnr = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.tbmitarbeiter = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tbeinzelpreis = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(796, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Original:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(160, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Ihre Ersetzung:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Rechnung"
        '
        'tbrechnung
        '
        Me.tbrechnung.Location = New System.Drawing.Point(163, 118)
        Me.tbrechnung.Name = "tbrechnung"
        Me.tbrechnung.Size = New System.Drawing.Size(193, 20)
        Me.tbrechnung.TabIndex = 4
        '
        'tbangebot
        '
        Me.tbangebot.Location = New System.Drawing.Point(163, 144)
        Me.tbangebot.Name = "tbangebot"
        Me.tbangebot.Size = New System.Drawing.Size(193, 20)
        Me.tbangebot.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Angebot"
        '
        'tbauftragsbestaetigung
        '
        Me.tbauftragsbestaetigung.Location = New System.Drawing.Point(163, 170)
        Me.tbauftragsbestaetigung.Name = "tbauftragsbestaetigung"
        Me.tbauftragsbestaetigung.Size = New System.Drawing.Size(193, 20)
        Me.tbauftragsbestaetigung.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Auftragsbestätigung"
        '
        'tblieferschein
        '
        Me.tblieferschein.Location = New System.Drawing.Point(163, 196)
        Me.tblieferschein.Name = "tblieferschein"
        Me.tblieferschein.Size = New System.Drawing.Size(193, 20)
        Me.tblieferschein.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Lieferschein"
        '
        'tbtelefon
        '
        Me.tbtelefon.Location = New System.Drawing.Point(163, 352)
        Me.tbtelefon.Name = "tbtelefon"
        Me.tbtelefon.Size = New System.Drawing.Size(193, 20)
        Me.tbtelefon.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 355)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Telefon:"
        '
        'tbfax
        '
        Me.tbfax.Location = New System.Drawing.Point(163, 378)
        Me.tbfax.Name = "tbfax"
        Me.tbfax.Size = New System.Drawing.Size(193, 20)
        Me.tbfax.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 381)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Fax:"
        '
        'tbemail
        '
        Me.tbemail.Location = New System.Drawing.Point(163, 404)
        Me.tbemail.Name = "tbemail"
        Me.tbemail.Size = New System.Drawing.Size(193, 20)
        Me.tbemail.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 407)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "eMail:"
        '
        'tbinternet
        '
        Me.tbinternet.Location = New System.Drawing.Point(163, 430)
        Me.tbinternet.Name = "tbinternet"
        Me.tbinternet.Size = New System.Drawing.Size(193, 20)
        Me.tbinternet.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 433)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Internet:"
        '
        'tbbank
        '
        Me.tbbank.Location = New System.Drawing.Point(163, 456)
        Me.tbbank.Name = "tbbank"
        Me.tbbank.Size = New System.Drawing.Size(193, 20)
        Me.tbbank.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(23, 459)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Bank:"
        '
        'tbbic
        '
        Me.tbbic.Location = New System.Drawing.Point(163, 482)
        Me.tbbic.Name = "tbbic"
        Me.tbbic.Size = New System.Drawing.Size(193, 20)
        Me.tbbic.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(23, 485)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "B.I.C.:"
        '
        'tbiban
        '
        Me.tbiban.Location = New System.Drawing.Point(163, 508)
        Me.tbiban.Name = "tbiban"
        Me.tbiban.Size = New System.Drawing.Size(193, 20)
        Me.tbiban.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(23, 511)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "IBAN:"
        '
        'tbkontoinhaber
        '
        Me.tbkontoinhaber.Location = New System.Drawing.Point(163, 534)
        Me.tbkontoinhaber.Name = "tbkontoinhaber"
        Me.tbkontoinhaber.Size = New System.Drawing.Size(193, 20)
        Me.tbkontoinhaber.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(23, 537)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Kontoinhaber:"
        '
        'tbmahnung
        '
        Me.tbmahnung.Location = New System.Drawing.Point(163, 300)
        Me.tbmahnung.Name = "tbmahnung"
        Me.tbmahnung.Size = New System.Drawing.Size(193, 20)
        Me.tbmahnung.TabIndex = 34
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 303)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Mahnung"
        '
        'tbkostenvoranschlag
        '
        Me.tbkostenvoranschlag.Location = New System.Drawing.Point(163, 274)
        Me.tbkostenvoranschlag.Name = "tbkostenvoranschlag"
        Me.tbkostenvoranschlag.Size = New System.Drawing.Size(193, 20)
        Me.tbkostenvoranschlag.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Kostenvoranschlag"
        '
        'tbbestellung
        '
        Me.tbbestellung.Location = New System.Drawing.Point(163, 248)
        Me.tbbestellung.Name = "tbbestellung"
        Me.tbbestellung.Size = New System.Drawing.Size(193, 20)
        Me.tbbestellung.TabIndex = 30
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 251)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 13)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Bestellung"
        '
        'tbgutschrift
        '
        Me.tbgutschrift.Location = New System.Drawing.Point(163, 222)
        Me.tbgutschrift.Name = "tbgutschrift"
        Me.tbgutschrift.Size = New System.Drawing.Size(193, 20)
        Me.tbgutschrift.TabIndex = 28
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 225)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Gutschrift"
        '
        'tbsteuernummer
        '
        Me.tbsteuernummer.Location = New System.Drawing.Point(163, 560)
        Me.tbsteuernummer.Name = "tbsteuernummer"
        Me.tbsteuernummer.Size = New System.Drawing.Size(193, 20)
        Me.tbsteuernummer.TabIndex = 36
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(23, 563)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Steuernummer:"
        '
        'tbmenge
        '
        Me.tbmenge.Location = New System.Drawing.Point(617, 277)
        Me.tbmenge.Name = "tbmenge"
        Me.tbmenge.Size = New System.Drawing.Size(193, 20)
        Me.tbmenge.TabIndex = 68
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(477, 280)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 67
        Me.Label22.Text = "Menge"
        '
        'tbpos
        '
        Me.tbpos.Location = New System.Drawing.Point(617, 251)
        Me.tbpos.Name = "tbpos"
        Me.tbpos.Size = New System.Drawing.Size(193, 20)
        Me.tbpos.TabIndex = 66
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(477, 254)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 65
        Me.Label23.Text = "POS"
        '
        'tbnr
        '
        Me.tbnr.Location = New System.Drawing.Point(163, 326)
        Me.tbnr.Name = "tbnr"
        Me.tbnr.Size = New System.Drawing.Size(193, 20)
        Me.tbnr.TabIndex = 64
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(23, 329)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 13)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "Nr."
        '
        'tbprojekt
        '
        Me.tbprojekt.Location = New System.Drawing.Point(617, 222)
        Me.tbprojekt.Name = "tbprojekt"
        Me.tbprojekt.Size = New System.Drawing.Size(193, 20)
        Me.tbprojekt.TabIndex = 62
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(477, 225)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(127, 13)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Projekt-/Auftragsnummer:"
        '
        'tbrabatt
        '
        Me.tbrabatt.Location = New System.Drawing.Point(617, 485)
        Me.tbrabatt.Name = "tbrabatt"
        Me.tbrabatt.Size = New System.Drawing.Size(193, 20)
        Me.tbrabatt.TabIndex = 60
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(477, 488)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "Rabatt"
        '
        'tbgesamtbetrag
        '
        Me.tbgesamtbetrag.Location = New System.Drawing.Point(617, 459)
        Me.tbgesamtbetrag.Name = "tbgesamtbetrag"
        Me.tbgesamtbetrag.Size = New System.Drawing.Size(193, 20)
        Me.tbgesamtbetrag.TabIndex = 58
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(477, 462)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Gesamtbetrag:"
        '
        'tbzzgl
        '
        Me.tbzzgl.Location = New System.Drawing.Point(617, 433)
        Me.tbzzgl.Name = "tbzzgl"
        Me.tbzzgl.Size = New System.Drawing.Size(193, 20)
        Me.tbzzgl.TabIndex = 56
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(477, 436)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "zzgl."
        '
        'tbgesamtnetto
        '
        Me.tbgesamtnetto.Location = New System.Drawing.Point(617, 407)
        Me.tbgesamtnetto.Name = "tbgesamtnetto"
        Me.tbgesamtnetto.Size = New System.Drawing.Size(193, 20)
        Me.tbgesamtnetto.TabIndex = 54
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(477, 410)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 13)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "gesamt Netto:"
        '
        'tbgesamt
        '
        Me.tbgesamt.Location = New System.Drawing.Point(617, 381)
        Me.tbgesamt.Name = "tbgesamt"
        Me.tbgesamt.Size = New System.Drawing.Size(193, 20)
        Me.tbgesamt.TabIndex = 52
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(477, 384)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 13)
        Me.Label30.TabIndex = 51
        Me.Label30.Text = "Gesamt"
        '
        'tbpreis
        '
        Me.tbpreis.Location = New System.Drawing.Point(617, 355)
        Me.tbpreis.Name = "tbpreis"
        Me.tbpreis.Size = New System.Drawing.Size(193, 20)
        Me.tbpreis.TabIndex = 50
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(477, 358)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 13)
        Me.Label31.TabIndex = 49
        Me.Label31.Text = "Preis"
        '
        'tbmwst
        '
        Me.tbmwst.Location = New System.Drawing.Point(617, 329)
        Me.tbmwst.Name = "tbmwst"
        Me.tbmwst.Size = New System.Drawing.Size(193, 20)
        Me.tbmwst.TabIndex = 48
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(477, 332)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 13)
        Me.Label32.TabIndex = 47
        Me.Label32.Text = "%MwSt"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(477, 306)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 13)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "Text"
        '
        'tbtext
        '
        Me.tbtext.Location = New System.Drawing.Point(617, 303)
        Me.tbtext.Name = "tbtext"
        Me.tbtext.Size = New System.Drawing.Size(193, 20)
        Me.tbtext.TabIndex = 46
        '
        'tbvat
        '
        Me.tbvat.Location = New System.Drawing.Point(617, 196)
        Me.tbvat.Name = "tbvat"
        Me.tbvat.Size = New System.Drawing.Size(193, 20)
        Me.tbvat.TabIndex = 44
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(477, 199)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 13)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = "SteuerNr./VAT:"
        '
        'tbkdnr
        '
        Me.tbkdnr.Location = New System.Drawing.Point(617, 170)
        Me.tbkdnr.Name = "tbkdnr"
        Me.tbkdnr.Size = New System.Drawing.Size(193, 20)
        Me.tbkdnr.TabIndex = 42
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(477, 173)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 13)
        Me.Label35.TabIndex = 41
        Me.Label35.Text = "Kd-Nr.:"
        '
        'tbseite
        '
        Me.tbseite.Location = New System.Drawing.Point(617, 144)
        Me.tbseite.Name = "tbseite"
        Me.tbseite.Size = New System.Drawing.Size(193, 20)
        Me.tbseite.TabIndex = 40
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(477, 147)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "Seite:"
        '
        'tbustidnr
        '
        Me.tbustidnr.Location = New System.Drawing.Point(617, 118)
        Me.tbustidnr.Name = "tbustidnr"
        Me.tbustidnr.Size = New System.Drawing.Size(193, 20)
        Me.tbustidnr.TabIndex = 38
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(477, 121)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 13)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = "UST-ID-Nr.:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(614, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 13)
        Me.Label21.TabIndex = 70
        Me.Label21.Text = "Ihre Ersetzung:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(477, 81)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 13)
        Me.Label38.TabIndex = 69
        Me.Label38.Text = "Original:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(710, 610)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 71
        Me.Button1.Text = "speichern"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 641)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(855, 16)
        Me.Label39.TabIndex = 72
        Me.Label39.Text = "Hinweis: In der Testdruckvorschau werden die originalen Begriffe verwendet. Ihre " & _
    "geänderten Wörter stehen dann auf allen ""richtigen"" Aufträgen."
        '
        'tbdatum
        '
        Me.tbdatum.Location = New System.Drawing.Point(617, 508)
        Me.tbdatum.Name = "tbdatum"
        Me.tbdatum.Size = New System.Drawing.Size(193, 20)
        Me.tbdatum.TabIndex = 74
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(477, 511)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 13)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "Datum:"
        '
        'tbkategorie
        '
        Me.tbkategorie.Location = New System.Drawing.Point(617, 532)
        Me.tbkategorie.Name = "tbkategorie"
        Me.tbkategorie.Size = New System.Drawing.Size(193, 20)
        Me.tbkategorie.TabIndex = 76
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(477, 535)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(55, 13)
        Me.Label41.TabIndex = 75
        Me.Label41.Text = "Kategorie:"
        '
        'tbartnr
        '
        Me.tbartnr.Location = New System.Drawing.Point(617, 556)
        Me.tbartnr.Name = "tbartnr"
        Me.tbartnr.Size = New System.Drawing.Size(193, 20)
        Me.tbartnr.TabIndex = 78
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(477, 559)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 13)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = "Art-Nr.:"
        '
        'tbmitarbeiter
        '
        Me.tbmitarbeiter.Location = New System.Drawing.Point(617, 582)
        Me.tbmitarbeiter.Name = "tbmitarbeiter"
        Me.tbmitarbeiter.Size = New System.Drawing.Size(193, 20)
        Me.tbmitarbeiter.TabIndex = 80
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(477, 585)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(62, 13)
        Me.Label43.TabIndex = 79
        Me.Label43.Text = "Mitarbeiter.:"
        '
        'tbeinzelpreis
        '
        Me.tbeinzelpreis.Location = New System.Drawing.Point(163, 585)
        Me.tbeinzelpreis.Name = "tbeinzelpreis"
        Me.tbeinzelpreis.Size = New System.Drawing.Size(193, 20)
        Me.tbeinzelpreis.TabIndex = 82
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(23, 588)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 13)
        Me.Label44.TabIndex = 81
        Me.Label44.Text = "Einzelpreis:"
        '
        'Wörterbuch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(893, 674)
        Me.Controls.Add(Me.tbeinzelpreis)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.tbmitarbeiter)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.tbartnr)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.tbkategorie)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.tbdatum)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.tbmenge)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.tbpos)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.tbnr)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.tbprojekt)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.tbrabatt)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.tbgesamtbetrag)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.tbzzgl)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.tbgesamtnetto)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.tbgesamt)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.tbpreis)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.tbmwst)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.tbtext)
        Me.Controls.Add(Me.tbvat)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.tbkdnr)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.tbseite)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.tbustidnr)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.tbsteuernummer)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tbmahnung)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.tbkostenvoranschlag)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.tbbestellung)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tbgutschrift)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.tbkontoinhaber)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tbiban)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.tbbic)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbbank)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.tbinternet)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbemail)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbfax)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tbtelefon)
        Me.Controls.Add(Me.tblieferschein)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tbauftragsbestaetigung)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbangebot)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbrechnung)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Wörterbuch"
        Me.Text = "SYLERIX-Auftrag Wörterbuch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbrechnung As System.Windows.Forms.TextBox
    Friend WithEvents tbangebot As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbauftragsbestaetigung As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tblieferschein As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbtelefon As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbfax As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbemail As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbinternet As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbbank As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbbic As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbiban As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbkontoinhaber As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbmahnung As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbkostenvoranschlag As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbbestellung As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbgutschrift As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tbsteuernummer As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbmenge As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tbpos As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tbnr As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbprojekt As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tbrabatt As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbgesamtbetrag As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tbzzgl As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents tbgesamtnetto As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tbgesamt As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tbpreis As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tbmwst As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tbtext As System.Windows.Forms.TextBox
    Friend WithEvents tbvat As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents tbkdnr As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents tbseite As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tbustidnr As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tbdatum As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents tbkategorie As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents tbartnr As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents tbmitarbeiter As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents tbeinzelpreis As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
End Class
