<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucauftrag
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblauftragspraefix = New System.Windows.Forms.Label()
        Me.rechnungsnummertb = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblaenderungauftragsart = New System.Windows.Forms.Label()
        Me.Doc = New IDEALSoftware.VpeStandard.VpeControl()
        Me.auftragsartaenderung = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbanrede = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FirmaTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VornameTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NachnameTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.HausnummerTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.StadtTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KundennummerTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbtelefon2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbmobil = New System.Windows.Forms.TextBox()
        Me.cbausland = New System.Windows.Forms.CheckBox()
        Me.vattextbox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ArtikelDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ArtikelnummerTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbean = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ArtikelTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbeinheit = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cbwarengruppe = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PreisgruppeTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SteuergruppeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BeschreibungTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblbruttopreis = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Position = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Artikelnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Artikel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Einzelpreis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anzahl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MwSt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Steuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nettogesamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brutto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prorabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bild = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Einheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kategorie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.gesamtpreislabel = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ZahlungsbedingungenComboBox = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cbskonto = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cbLieferart = New System.Windows.Forms.ComboBox()
        Me.cbprojekt = New System.Windows.Forms.CheckBox()
        Me.tbprojekt = New System.Windows.Forms.TextBox()
        Me.cbauftragszusammenfassung = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.leeresextratextfeld = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.cbwiederkehrend = New System.Windows.Forms.CheckBox()
        Me.cbwztage = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.sg1 = New System.Windows.Forms.NumericUpDown()
        Me.tbzusatztext = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.sg2 = New System.Windows.Forms.NumericUpDown()
        Me.tbschlusstext = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tbnetto = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.tbsteuer = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tbrgbetrag = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sg2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Auftragsart:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Angebot", "Auftragsbestätigung", "Rechnung", "Lieferschein", "Gutschrift", "Bestellung", "Kostenvoranschlag", "Mahnung"})
        Me.ComboBox1.Location = New System.Drawing.Point(90, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "Rechnung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Nr.:"
        '
        'lblauftragspraefix
        '
        Me.lblauftragspraefix.AutoSize = True
        Me.lblauftragspraefix.Location = New System.Drawing.Point(295, 10)
        Me.lblauftragspraefix.Name = "lblauftragspraefix"
        '
        'rechnungsnummertb
        '
        Me.rechnungsnummertb.Location = New System.Drawing.Point(330, 6)
        Me.rechnungsnummertb.Name = "rechnungsnummertb"
        Me.rechnungsnummertb.ReadOnly = True
        Me.rechnungsnummertb.Size = New System.Drawing.Size(100, 20)
        Me.rechnungsnummertb.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(445, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Datum:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(495, 6)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(135, 20)
        Me.DateTimePicker1.TabIndex = 2
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(640, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 25)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Neuer Auftrag"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(760, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Nummer und Datum des Originals bleiben erhalten."
        Me.Label29.Visible = False
        '
        'lblaenderungauftragsart
        '
        Me.lblaenderungauftragsart.AutoSize = True
        Me.lblaenderungauftragsart.ForeColor = System.Drawing.Color.Red
        Me.lblaenderungauftragsart.Location = New System.Drawing.Point(90, 31)
        Me.lblaenderungauftragsart.Name = "lblaenderungauftragsart"
        Me.lblaenderungauftragsart.Text = "Die Auftragsart kann jetzt geändert werden."
        Me.lblaenderungauftragsart.Visible = False
        '
        'Doc
        '
        Me.Doc.ExternalWindow = True
        Me.Doc.Location = New System.Drawing.Point(960, 4)
        Me.Doc.Name = "Doc"
        Me.Doc.Size = New System.Drawing.Size(40, 20)
        Me.Doc.TabStop = False
        Me.Doc.Text = "SYLERIX-Auftrag Druckvorschau"
        '
        'auftragsartaenderung
        '
        Me.auftragsartaenderung.Interval = 8000
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(5, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1007, 652)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.cbanrede)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.FirmaTextBox)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.VornameTextBox)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.NachnameTextBox)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.StrasseTextBox)
        Me.TabPage1.Controls.Add(Me.HausnummerTextBox)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.PLZTextBox)
        Me.TabPage1.Controls.Add(Me.StadtTextBox)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.KundennummerTextBox)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.tbtelefon2)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.tbmobil)
        Me.TabPage1.Controls.Add(Me.cbausland)
        Me.TabPage1.Controls.Add(Me.vattextbox)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(999, 626)
        Me.TabPage1.Text = "1. Kunde"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Anrede:"
        '
        'cbanrede
        '
        Me.cbanrede.Items.AddRange(New Object() {"Herr", "Frau", "Firma", "Familie"})
        Me.cbanrede.Location = New System.Drawing.Point(110, 10)
        Me.cbanrede.Name = "cbanrede"
        Me.cbanrede.Size = New System.Drawing.Size(200, 21)
        Me.cbanrede.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Firma:"
        '
        'FirmaTextBox
        '
        Me.FirmaTextBox.Location = New System.Drawing.Point(110, 37)
        Me.FirmaTextBox.Name = "FirmaTextBox"
        Me.FirmaTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FirmaTextBox.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Vorname:"
        '
        'VornameTextBox
        '
        Me.VornameTextBox.Location = New System.Drawing.Point(110, 64)
        Me.VornameTextBox.Name = "VornameTextBox"
        Me.VornameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VornameTextBox.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Nachname:"
        '
        'NachnameTextBox
        '
        Me.NachnameTextBox.Location = New System.Drawing.Point(110, 91)
        Me.NachnameTextBox.Name = "NachnameTextBox"
        Me.NachnameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NachnameTextBox.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Straße / Nr.:"
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.Location = New System.Drawing.Point(110, 118)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.StrasseTextBox.TabIndex = 4
        '
        'HausnummerTextBox
        '
        Me.HausnummerTextBox.Location = New System.Drawing.Point(265, 118)
        Me.HausnummerTextBox.Name = "HausnummerTextBox"
        Me.HausnummerTextBox.Size = New System.Drawing.Size(45, 20)
        Me.HausnummerTextBox.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "PLZ / Ort:"
        '
        'PLZTextBox
        '
        Me.PLZTextBox.Location = New System.Drawing.Point(110, 145)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(60, 20)
        Me.PLZTextBox.TabIndex = 6
        '
        'StadtTextBox
        '
        Me.StadtTextBox.Location = New System.Drawing.Point(175, 145)
        Me.StadtTextBox.Name = "StadtTextBox"
        Me.StadtTextBox.Size = New System.Drawing.Size(135, 20)
        Me.StadtTextBox.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Kundennummer:"
        '
        'KundennummerTextBox
        '
        Me.KundennummerTextBox.Location = New System.Drawing.Point(110, 172)
        Me.KundennummerTextBox.Name = "KundennummerTextBox"
        Me.KundennummerTextBox.Size = New System.Drawing.Size(200, 20)
        Me.KundennummerTextBox.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Telefon:"
        '
        'tbtelefon2
        '
        Me.tbtelefon2.Location = New System.Drawing.Point(110, 199)
        Me.tbtelefon2.Name = "tbtelefon2"
        Me.tbtelefon2.Size = New System.Drawing.Size(200, 20)
        Me.tbtelefon2.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 229)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Mobil:"
        '
        'tbmobil
        '
        Me.tbmobil.Location = New System.Drawing.Point(110, 226)
        Me.tbmobil.Name = "tbmobil"
        Me.tbmobil.Size = New System.Drawing.Size(200, 20)
        Me.tbmobil.TabIndex = 10
        '
        'cbausland
        '
        Me.cbausland.AutoSize = True
        Me.cbausland.Location = New System.Drawing.Point(10, 255)
        Me.cbausland.Name = "cbausland"
        Me.cbausland.TabIndex = 11
        Me.cbausland.Text = "Ausland, VAT:"
        Me.cbausland.UseVisualStyleBackColor = True
        '
        'vattextbox
        '
        Me.vattextbox.Location = New System.Drawing.Point(110, 253)
        Me.vattextbox.Name = "vattextbox"
        Me.vattextbox.Size = New System.Drawing.Size(200, 20)
        Me.vattextbox.TabIndex = 12
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.Location = New System.Drawing.Point(330, 10)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 4
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(660, 605)
        Me.DataGridView1.TabIndex = 13
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ArtikelDataGridView)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.ArtikelnummerTextBox)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.tbean)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.ArtikelTextBox)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.cbeinheit)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.cbwarengruppe)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.PreisgruppeTextBox)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.SteuergruppeComboBox)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.RabattTextBox)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.BeschreibungTextBox)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.lblbruttopreis)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.gesamtpreislabel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(999, 626)
        Me.TabPage2.Text = "2. Artikel"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ArtikelDataGridView
        '
        Me.ArtikelDataGridView.AllowUserToAddRows = False
        Me.ArtikelDataGridView.AllowUserToDeleteRows = False
        Me.ArtikelDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArtikelDataGridView.Location = New System.Drawing.Point(5, 5)
        Me.ArtikelDataGridView.Name = "ArtikelDataGridView"
        Me.ArtikelDataGridView.ReadOnly = True
        Me.ArtikelDataGridView.RowHeadersWidth = 4
        Me.ArtikelDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArtikelDataGridView.Size = New System.Drawing.Size(988, 220)
        Me.ArtikelDataGridView.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 232)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Art.-Nr.:"
        '
        'ArtikelnummerTextBox
        '
        Me.ArtikelnummerTextBox.Location = New System.Drawing.Point(5, 248)
        Me.ArtikelnummerTextBox.Name = "ArtikelnummerTextBox"
        Me.ArtikelnummerTextBox.Size = New System.Drawing.Size(90, 20)
        Me.ArtikelnummerTextBox.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(100, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "EAN:"
        '
        'tbean
        '
        Me.tbean.Location = New System.Drawing.Point(100, 248)
        Me.tbean.Name = "tbean"
        Me.tbean.Size = New System.Drawing.Size(100, 20)
        Me.tbean.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(205, 232)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Artikel / Text:"
        '
        'ArtikelTextBox
        '
        Me.ArtikelTextBox.Location = New System.Drawing.Point(205, 248)
        Me.ArtikelTextBox.Name = "ArtikelTextBox"
        Me.ArtikelTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ArtikelTextBox.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(410, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Einheit:"
        '
        'cbeinheit
        '
        Me.cbeinheit.Location = New System.Drawing.Point(410, 247)
        Me.cbeinheit.Name = "cbeinheit"
        Me.cbeinheit.Size = New System.Drawing.Size(80, 21)
        Me.cbeinheit.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(495, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Warengruppe:"
        '
        'cbwarengruppe
        '
        Me.cbwarengruppe.Location = New System.Drawing.Point(495, 247)
        Me.cbwarengruppe.Name = "cbwarengruppe"
        Me.cbwarengruppe.Size = New System.Drawing.Size(110, 21)
        Me.cbwarengruppe.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(610, 232)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Menge:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(610, 248)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 20)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(665, 232)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Preis netto:"
        '
        'PreisgruppeTextBox
        '
        Me.PreisgruppeTextBox.Location = New System.Drawing.Point(665, 248)
        Me.PreisgruppeTextBox.Name = "PreisgruppeTextBox"
        Me.PreisgruppeTextBox.Size = New System.Drawing.Size(70, 20)
        Me.PreisgruppeTextBox.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(738, 246)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Brutto"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(792, 232)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "MwSt %:"
        '
        'SteuergruppeComboBox
        '
        Me.SteuergruppeComboBox.Location = New System.Drawing.Point(792, 247)
        Me.SteuergruppeComboBox.Name = "SteuergruppeComboBox"
        Me.SteuergruppeComboBox.Size = New System.Drawing.Size(55, 21)
        Me.SteuergruppeComboBox.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(852, 232)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Rabatt %:"
        '
        'RabattTextBox
        '
        Me.RabattTextBox.Location = New System.Drawing.Point(852, 248)
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.Size = New System.Drawing.Size(45, 20)
        Me.RabattTextBox.TabIndex = 10
        Me.RabattTextBox.Text = "0,00"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(902, 246)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "hinzufügen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 278)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Beschreibung:"
        '
        'BeschreibungTextBox
        '
        Me.BeschreibungTextBox.Location = New System.Drawing.Point(90, 274)
        Me.BeschreibungTextBox.Multiline = True
        Me.BeschreibungTextBox.Name = "BeschreibungTextBox"
        Me.BeschreibungTextBox.Size = New System.Drawing.Size(500, 40)
        Me.BeschreibungTextBox.TabIndex = 12
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(600, 278)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Preis brutto:"
        '
        'lblbruttopreis
        '
        Me.lblbruttopreis.AutoSize = True
        Me.lblbruttopreis.Location = New System.Drawing.Point(680, 278)
        Me.lblbruttopreis.Name = "lblbruttopreis"
        Me.lblbruttopreis.Text = "0,00"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(902, 275)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Zeile löschen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Position, Me.Artikelnummer, Me.Artikel, Me.Beschreibung, Me.Einzelpreis, Me.Anzahl, Me.MwSt, Me.Steuer, Me.Nettogesamt, Me.Brutto, Me.prorabatt, Me.rabatt, Me.Bild, Me.Einheit, Me.EAN, Me.Kategorie})
        Me.DataGridView2.Location = New System.Drawing.Point(5, 320)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersWidth = 4
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(988, 270)
        Me.DataGridView2.TabIndex = 14
        '
        'Position
        '
        Me.Position.HeaderText = "Pos"
        Me.Position.Name = "Position"
        Me.Position.Width = 35
        '
        'Artikelnummer
        '
        Me.Artikelnummer.HeaderText = "Art.-Nr."
        Me.Artikelnummer.Name = "Artikelnummer"
        Me.Artikelnummer.Width = 70
        '
        'Artikel
        '
        Me.Artikel.HeaderText = "Artikel"
        Me.Artikel.Name = "Artikel"
        Me.Artikel.Width = 150
        '
        'Beschreibung
        '
        Me.Beschreibung.HeaderText = "Beschreibung"
        Me.Beschreibung.Name = "Beschreibung"
        Me.Beschreibung.Width = 170
        '
        'Einzelpreis
        '
        Me.Einzelpreis.HeaderText = "E-Preis"
        Me.Einzelpreis.Name = "Einzelpreis"
        Me.Einzelpreis.Width = 65
        '
        'Anzahl
        '
        Me.Anzahl.HeaderText = "Menge"
        Me.Anzahl.Name = "Anzahl"
        Me.Anzahl.Width = 50
        '
        'MwSt
        '
        Me.MwSt.HeaderText = "MwSt %"
        Me.MwSt.Name = "MwSt"
        Me.MwSt.Width = 50
        '
        'Steuer
        '
        Me.Steuer.HeaderText = "Steuer"
        Me.Steuer.Name = "Steuer"
        Me.Steuer.Width = 60
        '
        'Nettogesamt
        '
        Me.Nettogesamt.HeaderText = "ges.Netto"
        Me.Nettogesamt.Name = "Nettogesamt"
        Me.Nettogesamt.Width = 70
        '
        'Brutto
        '
        Me.Brutto.HeaderText = "Brutto"
        Me.Brutto.Name = "Brutto"
        Me.Brutto.Width = 70
        '
        'prorabatt
        '
        Me.prorabatt.HeaderText = "Rabatt %"
        Me.prorabatt.Name = "prorabatt"
        Me.prorabatt.Width = 50
        '
        'rabatt
        '
        Me.rabatt.HeaderText = "Rabatt"
        Me.rabatt.Name = "rabatt"
        Me.rabatt.Width = 55
        '
        'Bild
        '
        Me.Bild.HeaderText = "Bild"
        Me.Bild.Name = "Bild"
        Me.Bild.Width = 40
        '
        'Einheit
        '
        Me.Einheit.HeaderText = "Einheit"
        Me.Einheit.Name = "Einheit"
        Me.Einheit.Width = 50
        '
        'EAN
        '
        Me.EAN.HeaderText = "EAN"
        Me.EAN.Name = "EAN"
        Me.EAN.Width = 80
        '
        'Kategorie
        '
        Me.Kategorie.HeaderText = "Kategorie"
        Me.Kategorie.Name = "Kategorie"
        Me.Kategorie.Width = 80
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(760, 600)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Summe netto:"
        '
        'gesamtpreislabel
        '
        Me.gesamtpreislabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gesamtpreislabel.AutoSize = True
        Me.gesamtpreislabel.Location = New System.Drawing.Point(860, 600)
        Me.gesamtpreislabel.Name = "gesamtpreislabel"
        Me.gesamtpreislabel.Text = "0,00"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.ZahlungsbedingungenComboBox)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.cbskonto)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.cbLieferart)
        Me.TabPage3.Controls.Add(Me.cbprojekt)
        Me.TabPage3.Controls.Add(Me.tbprojekt)
        Me.TabPage3.Controls.Add(Me.cbauftragszusammenfassung)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.leeresextratextfeld)
        Me.TabPage3.Controls.Add(Me.CheckBox4)
        Me.TabPage3.Controls.Add(Me.cbwiederkehrend)
        Me.TabPage3.Controls.Add(Me.cbwztage)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.sg1)
        Me.TabPage3.Controls.Add(Me.tbzusatztext)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.sg2)
        Me.TabPage3.Controls.Add(Me.tbschlusstext)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.tbnetto)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.tbsteuer)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.tbrgbetrag)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(999, 626)
        Me.TabPage3.Text = "3. Abschluss"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Zahlungsbedingungen:"
        '
        'ZahlungsbedingungenComboBox
        '
        Me.ZahlungsbedingungenComboBox.Location = New System.Drawing.Point(160, 10)
        Me.ZahlungsbedingungenComboBox.Name = "ZahlungsbedingungenComboBox"
        Me.ZahlungsbedingungenComboBox.Size = New System.Drawing.Size(250, 21)
        Me.ZahlungsbedingungenComboBox.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Skonto:"
        '
        'cbskonto
        '
        Me.cbskonto.Location = New System.Drawing.Point(160, 40)
        Me.cbskonto.Name = "cbskonto"
        Me.cbskonto.Size = New System.Drawing.Size(250, 21)
        Me.cbskonto.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 73)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Lieferart:"
        '
        'cbLieferart
        '
        Me.cbLieferart.Location = New System.Drawing.Point(160, 70)
        Me.cbLieferart.Name = "cbLieferart"
        Me.cbLieferart.Size = New System.Drawing.Size(250, 21)
        Me.cbLieferart.TabIndex = 2
        '
        'cbprojekt
        '
        Me.cbprojekt.AutoSize = True
        Me.cbprojekt.Location = New System.Drawing.Point(10, 102)
        Me.cbprojekt.Name = "cbprojekt"
        Me.cbprojekt.TabIndex = 3
        Me.cbprojekt.Text = "Projekt-/Auftragsnr.:"
        Me.cbprojekt.UseVisualStyleBackColor = True
        '
        'tbprojekt
        '
        Me.tbprojekt.Location = New System.Drawing.Point(160, 100)
        Me.tbprojekt.Name = "tbprojekt"
        Me.tbprojekt.Size = New System.Drawing.Size(250, 20)
        Me.tbprojekt.TabIndex = 4
        '
        'cbauftragszusammenfassung
        '
        Me.cbauftragszusammenfassung.AutoSize = True
        Me.cbauftragszusammenfassung.Location = New System.Drawing.Point(10, 132)
        Me.cbauftragszusammenfassung.Name = "cbauftragszusammenfassung"
        Me.cbauftragszusammenfassung.TabIndex = 5
        Me.cbauftragszusammenfassung.Text = "Auftragszusammenfassung"
        Me.cbauftragszusammenfassung.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 163)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Extratext:"
        '
        'leeresextratextfeld
        '
        Me.leeresextratextfeld.Location = New System.Drawing.Point(160, 160)
        Me.leeresextratextfeld.Name = "leeresextratextfeld"
        Me.leeresextratextfeld.Size = New System.Drawing.Size(250, 20)
        Me.leeresextratextfeld.TabIndex = 6
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(10, 192)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 7
        Me.CheckBox4.Text = "per E-Mail"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'cbwiederkehrend
        '
        Me.cbwiederkehrend.AutoSize = True
        Me.cbwiederkehrend.Location = New System.Drawing.Point(10, 222)
        Me.cbwiederkehrend.Name = "cbwiederkehrend"
        Me.cbwiederkehrend.TabIndex = 16
        Me.cbwiederkehrend.Text = "wiederkehrende Zahlung"
        Me.cbwiederkehrend.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 253)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Intervall in Wochen:"
        '
        'cbwztage
        '
        Me.cbwztage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwztage.Items.AddRange(New Object() {"1", "2", "4", "8", "13", "26", "52"})
        Me.cbwztage.Location = New System.Drawing.Point(160, 250)
        Me.cbwztage.Name = "cbwztage"
        Me.cbwztage.Size = New System.Drawing.Size(60, 21)
        Me.cbwztage.TabIndex = 17
        Me.cbwztage.SelectedIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(440, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Zusatztext (vor den Positionen), Schriftgröße:"
        '
        'sg1
        '
        Me.sg1.Location = New System.Drawing.Point(880, 10)
        Me.sg1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.sg1.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.sg1.Name = "sg1"
        Me.sg1.Size = New System.Drawing.Size(50, 20)
        Me.sg1.TabIndex = 8
        Me.sg1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'tbzusatztext
        '
        Me.tbzusatztext.Location = New System.Drawing.Point(440, 35)
        Me.tbzusatztext.Multiline = True
        Me.tbzusatztext.Name = "tbzusatztext"
        Me.tbzusatztext.Size = New System.Drawing.Size(500, 115)
        Me.tbzusatztext.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(440, 163)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Schlusstext, Schriftgröße:"
        '
        'sg2
        '
        Me.sg2.Location = New System.Drawing.Point(880, 160)
        Me.sg2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.sg2.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.sg2.Name = "sg2"
        Me.sg2.Size = New System.Drawing.Size(50, 20)
        Me.sg2.TabIndex = 10
        Me.sg2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'tbschlusstext
        '
        Me.tbschlusstext.Location = New System.Drawing.Point(440, 185)
        Me.tbschlusstext.Multiline = True
        Me.tbschlusstext.Name = "tbschlusstext"
        Me.tbschlusstext.Size = New System.Drawing.Size(500, 115)
        Me.tbschlusstext.TabIndex = 11
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(440, 333)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Summe netto:"
        '
        'tbnetto
        '
        Me.tbnetto.Location = New System.Drawing.Point(560, 330)
        Me.tbnetto.Name = "tbnetto"
        Me.tbnetto.ReadOnly = True
        Me.tbnetto.Size = New System.Drawing.Size(120, 20)
        Me.tbnetto.TabIndex = 12
        Me.tbnetto.Text = "0,00"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(440, 363)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "zzgl. MwSt:"
        '
        'tbsteuer
        '
        Me.tbsteuer.Location = New System.Drawing.Point(560, 360)
        Me.tbsteuer.Name = "tbsteuer"
        Me.tbsteuer.ReadOnly = True
        Me.tbsteuer.Size = New System.Drawing.Size(120, 20)
        Me.tbsteuer.TabIndex = 13
        Me.tbsteuer.Text = "0,00"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(440, 393)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Gesamtbetrag:"
        '
        'tbrgbetrag
        '
        Me.tbrgbetrag.Location = New System.Drawing.Point(560, 390)
        Me.tbrgbetrag.Name = "tbrgbetrag"
        Me.tbrgbetrag.ReadOnly = True
        Me.tbrgbetrag.Size = New System.Drawing.Size(120, 20)
        Me.tbrgbetrag.TabIndex = 14
        Me.tbrgbetrag.Text = "0,00"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(560, 430)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 40)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Speichern und Drucken"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ucauftrag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblauftragspraefix)
        Me.Controls.Add(Me.rechnungsnummertb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.lblaenderungauftragsart)
        Me.Controls.Add(Me.Doc)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucauftrag"
        Me.Size = New System.Drawing.Size(1017, 707)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sg2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblauftragspraefix As System.Windows.Forms.Label
    Friend WithEvents rechnungsnummertb As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblaenderungauftragsart As System.Windows.Forms.Label
    Friend WithEvents Doc As IDEALSoftware.VpeStandard.VpeControl
    Friend WithEvents auftragsartaenderung As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbanrede As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FirmaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NachnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HausnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StadtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KundennummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbtelefon2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbmobil As System.Windows.Forms.TextBox
    Friend WithEvents cbausland As System.Windows.Forms.CheckBox
    Friend WithEvents vattextbox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ArtikelDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ArtikelnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbean As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ArtikelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cbeinheit As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cbwarengruppe As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PreisgruppeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SteuergruppeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents RabattTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BeschreibungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblbruttopreis As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Position As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Artikelnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Artikel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Einzelpreis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anzahl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MwSt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Steuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nettogesamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brutto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prorabatt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rabatt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bild As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Einheit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kategorie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents gesamtpreislabel As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ZahlungsbedingungenComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cbskonto As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cbLieferart As System.Windows.Forms.ComboBox
    Friend WithEvents cbprojekt As System.Windows.Forms.CheckBox
    Friend WithEvents tbprojekt As System.Windows.Forms.TextBox
    Friend WithEvents cbauftragszusammenfassung As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents leeresextratextfeld As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbwiederkehrend As System.Windows.Forms.CheckBox
    Friend WithEvents cbwztage As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents sg1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbzusatztext As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents sg2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbschlusstext As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents tbnetto As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tbsteuer As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents tbrgbetrag As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class
