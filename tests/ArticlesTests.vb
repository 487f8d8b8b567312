Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports RalteTor

' Artikelverwaltung, Warengruppen, Meldebestand, Inventur, Datenexport, Listenfenster.
' Meldungen beantwortet ein Timer mit "Ja"; Eingabe- und Speicherdialoge füllt er mit den Werten aus "antworten".
<Collection("Datenbank")>
Public Class ArticlesTests
    Implements IDisposable
    ''' <summary>
    ''' Drives the article, inventory, export and list controls as a user would, after NeueDb, and
    ''' checks the outcome with SQL queries, grid cells and control texts. The constructor starts a
    ''' 100 ms timer whose Tick handler, Beantworten, records the text of every open message box in
    ''' meldungen and answers it with Yes, and fills and confirms any form whose title is a key in
    ''' antworten. A test therefore sets antworten before it triggers that dialog. Zeile selects a
    ''' grid row and calls the form's private click handler by reflection, and Dispose disposes the
    ''' timer and then calls FensterZu.
    ''' </summary>
    Private ReadOnly meldungen As New List(Of String)
    ''' <summary>
    ''' Maps a dialog title to the text typed into it before it is confirmed; xUnit builds a new
    ''' instance for each test, so this map and meldungen start empty every time.
    ''' </summary>
    Private ReadOnly antworten As New Dictionary(Of String, String)
    Private ReadOnly uhr As New Timer With {.Interval = 100}

    Public Sub New()
        NeueDb()
        ' Mono's file dialogs open on ~/Desktop and stop with a message where it is missing.
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Desktop"))
        ' A WinForms timer ticks through the UI thread's message loop, and a modal dialog runs its
        ' own loop, so Beantworten still fires while ShowDialog or a message box blocks the test
        ' code.
        AddHandler uhr.Tick, AddressOf Beantworten
        uhr.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        uhr.Dispose()
        FensterZu()
    End Sub

    Private Sub Beantworten(sender As Object, e As EventArgs)
        ' ToList copies OpenForms first, because closing a dialog inside the loop can remove it
        ' from the collection being enumerated.
        For Each fo In Application.OpenForms.Cast(Of Form)().ToList()
            ' Mono shows message boxes as a form of type MessageBoxForm and keeps the text in the
            ' private field msgbox_text, read by reflection; any non-None DialogResult ends a
            ' modal form, so OK-only boxes close as well.
            If fo.GetType().Name = "MessageBoxForm" Then
                meldungen.Add(CStr(fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)))
                fo.DialogResult = DialogResult.Yes
            ElseIf antworten.ContainsKey(fo.Text) Then
                Dim knopf = fo.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Contains("Save") OrElse b.Text = "OK")
                ' The value goes into the first TextBox directly on the form; if there is none,
                ' into the first editable (DropDown) ComboBox found anywhere in its control tree.
                Dim feld = CType(fo.Controls.OfType(Of TextBox)().FirstOrDefault(), Control)
                If feld Is Nothing Then feld = Alle(fo).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                feld.Text = antworten(fo.Text)
                ' Only a form of exactly type Form is closed with OK; any subclass is confirmed by
                ' clicking its button whose text contains Save, and First throws if it has none.
                If fo.GetType() Is GetType(Form) Then fo.DialogResult = DialogResult.OK Else Alle(fo).OfType(Of Button)().First(Function(b) b.Text.Contains("Save")).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Simulates a user click on row nr: CurrentCell is moved to column 1 of that row so the
    ''' handler sees it as current, then the named private handler is invoked with no sender. It
    ''' gets a DataGridViewCellMouseEventArgs (left button, one click) when its second parameter has
    ''' that type and a DataGridViewCellEventArgs otherwise; an unknown handler name leaves m
    ''' Nothing and throws. DoEvents lets work queued by the handler run before the test asserts.
    ''' </summary>
    Private Shared Sub Zeile(ByVal o As Object, ByVal grid As String, ByVal handler As String, ByVal nr As Integer)
        Dim g = CType(Teil(o, grid), DataGridView)
        g.CurrentCell = g.Rows(nr).Cells(1)
        Dim m = o.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim arg As Object = New DataGridViewCellEventArgs(1, nr)
        If m.GetParameters()(1).ParameterType Is GetType(DataGridViewCellMouseEventArgs) Then arg = New DataGridViewCellMouseEventArgs(1, nr, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        m.Invoke(o, {Nothing, arg})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Hammer (number 1, stock 3, reorder level 5, so below it) and Zange (number 2, stock 10,
    ''' level 2), both in group Werkzeug; their EANs are the ones scanned in the goods-in and
    ''' inventory tests.
    ''' </summary>
    Private Shared Sub ZweiArtikel()
        Wert("insert into artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie, meldebestand) values ('Hammer', 1, '19', '10', '4', '3', 4006381333931, 'Werkzeug', '5')")
        Wert("insert into artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie, meldebestand) values ('Zange', 2, '19', '7', '3', '10', 4006381333955, 'Werkzeug', '2')")
    End Sub

    <Fact>
    Public Sub ArtikelAnlegenAendernKopierenLoeschen()
        Dim uc = Zeige(New ucartikelverwaltung())
        Setze(uc, "ArtikelTextBox", "Hammer")
        Setze(uc, "SteuergruppeComboBox", "19")
        Setze(uc, "PreisgruppeComboBox", "10")
        Setze(uc, "cbkat", "Werkzeug")
        Setze(uc, "WarenbestandTextBox", "3")
        Setze(uc, "tbmeldebestand", "5")
        ' Button1 saves; the query finds the new article under number 1 with its group, price
        ' group and reorder level.
        Klick(uc, "Button1")
        Assert.Equal("Werkzeug", Wert("select kategorie from artikel where Artikelnummer = 1 and Preisgruppe = '10' and meldebestand = '5'"))
        ' Selecting row 0 loads Hammer into the fields, so the next save changes its price group
        ' rather than adding a second article.
        Zeile(uc, "DataGridView1", "DataGridView1_CellClick", 0)
        Setze(uc, "PreisgruppeComboBox", "12")
        Klick(uc, "Button1")
        Assert.Equal("12", Wert("select Preisgruppe from artikel where Artikel = 'Hammer'"))
        Zeile(uc, "DataGridView1", "DataGridView1_CellClick", 0)
        ' Button13 copies the loaded article; renamed and saved, the copy gets the next number, 2,
        ' and keeps price group 12.
        Klick(uc, "Button13")
        Setze(uc, "ArtikelTextBox", "Fäustel")
        Klick(uc, "Button1")
        Assert.Equal(2L, Wert("select Artikelnummer from artikel where Artikel = 'Fäustel' and Preisgruppe = '12'"))
        Zeile(uc, "DataGridView1", "DataGridView1_CellClick", 0)
        ' Button3 deletes the selected row, leaving one of the two articles, and its confirmation
        ' text is caught from the message box.
        Klick(uc, "Button3")
        Assert.Equal(1L, Wert("select count(*) from artikel"))
        Assert.Contains("Artikel wurde gelöscht.", meldungen)
    End Sub

    <Fact>
    Public Sub WareneingangPerEanErhoehtBestandUndLaesstMeldebestand()
        ZweiArtikel()
        Dim uc = Zeige(New ucartikelverwaltung())
        ' The reorder-level box is emptied before the goods-in, so the last assertion shows that
        ' an empty field leaves the stored level 5 untouched.
        Setze(uc, "tbmeldebestand", "")
        Klick(uc, "Button9")
        ' Goods-in by Hammer's EAN with quantity 4, booked by Button11, takes its stock from 3 to
        ' 7.
        Setze(uc, "TextBox1", "4006381333931")
        Setze(uc, "TextBox2", "4")
        Klick(uc, "Button11")
        Assert.Equal("7", Wert("select Warenbestand from artikel where Artikel = 'Hammer'"))
        Assert.Equal("5", Wert("select meldebestand from artikel where Artikel = 'Hammer'"))
    End Sub

    <Fact>
    Public Sub ArtikelnummernWerdenNeuVergeben()
        ZweiArtikel()
        ' Zange gets number 17 to leave a gap, plus a flag column whose value the renumbered row
        ' must still carry.
        Wert("update artikel set Artikelnummer = 17 where Artikel = 'Zange'")
        Wert("update artikel set keinwarenbestandabziehen = 'ja' where Artikel = 'Zange'")
        Dim uc = Zeige(New ucartikelverwaltung())
        ' Renumbering from 100 gives Hammer 100 and Zange 101, so the old order 1 before 17 is
        ' kept.
        antworten("Artikelnummern beginnen bei?") = "100"
        uc.GetType().GetMethod("Button7_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {Nothing, EventArgs.Empty})
        Assert.Equal(101L, Wert("select Artikelnummer from artikel where Artikel = 'Zange'"))
        Assert.Equal("Werkzeug", Wert("select kategorie from artikel where Artikelnummer = 100"))
        Assert.Contains("Artikelnummern erneuern wurde durchgeführt.", meldungen)
        Assert.Equal("ja", Wert("select keinwarenbestandabziehen from artikel where Artikelnummer = 101"))
    End Sub

    <Fact>
    Public Sub ArtikelnummernNeuVergebenBehaeltArtikelWennKopierenScheitert()
        ZweiArtikel()
        Dim uc = Zeige(New ucartikelverwaltung())
        antworten("Artikelnummern beginnen bei?") = "100"
        ' The new table is gone before the rows are copied into it, so the copy fails.
        AddHandler CType(Teil(uc, "TextBox4"), TextBox).TextChanged, Sub(s, e) If CType(s, TextBox).Text.EndsWith("Neue Daten hineinkopieren") Then Wert("drop table artikelneu")
        uc.GetType().GetMethod("Button7_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {Nothing, EventArgs.Empty})
        ' After the failed copy both original rows are still in artikel.
        Assert.Equal(2L, Wert("select count(*) from artikel"))
    End Sub

    <Fact>
    Public Sub MeldebestandListetArtikelUnterMindestbestandUndDruckt()
        ZweiArtikel()
        Dim ordner = Pdfordner()
        ' Files already in the PDF folder are noted so NeueDatei can find the one written by this
        ' test.
        Dim vorher = Directory.GetFiles(ordner)
        Dim f = CType(Standard("Meldebestand"), Form)
        f.Show()
        Klick(f, "Button1")
        Dim grid = CType(Teil(f, "DataGridView1"), DataGridView)
        ' Only Hammer (stock 3 under level 5) is listed; Zange has 10 against 2.
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal("Hammer", grid.Rows(0).Cells(1).Value)
        ' Button3 prints: the print form pw gets the heading, and a new PDF appears in the folder.
        Klick(f, "Button3")
        f.Close()
        Assert.Equal("Artikel mit weniger Bestand als Meldebestand" & vbNewLine, Teil(Standard("pw"), "ueberschrift"))
        Assert.NotNull(NeueDatei(ordner, vorher, "*.pdf"))
    End Sub

    <Fact>
    Public Sub WarengruppeUmbenennenUndKeinApostrophBeimAnlegen()
        ZweiArtikel()
        Wert("insert into kategorie (kategorie) values ('Werkzeug')")
        Dim f = CType(Standard("Kategorien"), Form)
        f.Show()
        Application.DoEvents()
        ' A name containing an apostrophe is refused with a message and is not inserted, as the
        ' final count of 1 shows.
        Setze(f, "tbkat", "Bob's")
        Klick(f, "Button2")
        Assert.Contains("Bitte kein  '  im Namen.", meldungen)
        Setze(f, "cbkatumb", "Werkzeug")
        Setze(f, "tbumb", "Handwerkzeug")
        ' Renaming changes the group row and both articles that used it.
        Klick(f, "Button3")
        f.Close()
        Assert.Equal(1L, Wert("select count(*) from kategorie"))
        Assert.Equal("Handwerkzeug", Wert("select kategorie from kategorie"))
        Assert.Equal(2L, Wert("select count(*) from artikel where kategorie = 'Handwerkzeug'"))
    End Sub

    <Fact>
    Public Sub WarengruppeNichtAngelegtWirdGemeldet()
        ' The trigger aborts every insert into kategorie with the text "Warengruppen gesperrt", so
        ' adding a group fails with that message.
        Sql("create trigger gesperrt before insert on kategorie begin select raise(abort, 'Warengruppen gesperrt'); end")
        ' The picture dialog is cancelled, so the group gets kat.png.
        AddHandler uhr.Tick, Sub()
                                 For Each fo In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Text = "Bild für die Kategorie wählen").ToList()
                                     fo.DialogResult = DialogResult.Cancel
                                 Next
                             End Sub
        Dim f = CType(Standard("Kategorien"), Form)
        f.Show()
        Application.DoEvents()
        Setze(f, "tbkat", "Schrauben")
        Klick(f, "Button2")
        f.Close()
        Assert.Contains(meldungen, Function(m) m.Contains("Warengruppen gesperrt"))
        ' After the failed insert, lblkat does not show the rejected name.
        Assert.NotEqual("Schrauben", Inhalt(f, "lblkat"))
    End Sub

    <Fact>
    Public Sub InventurZaehlenLoeschenExportierenVergleichenKopieren()
        ZweiArtikel()
        Dim uc = Zeige(New UserInventur())
        ' Counts are stored under the year chosen in cbjahr.
        CType(Teil(uc, "cbjahr"), ComboBox).SelectedItem = "2024"
        Setze(uc, "tbartikelnummer", "1")
        Setze(uc, "tbwarenbestand", "6")
        Klick(uc, "Button2")
        ' The second count finds Zange by EAN instead of number; each count also writes the
        ' counted stock into artikel, as the Zange check (9) shows.
        Setze(uc, "tbean", "4006381333955")
        Setze(uc, "tbwarenbestand", "9")
        Klick(uc, "Button2")
        Assert.Equal(2L, Wert("select count(*) from inventur where Jahr = '2024'"))
        Assert.Equal("9", Wert("select Warenbestand from artikel where Artikel = 'Zange'"))

        Dim xlsx = Path.Combine(Path.GetTempPath(), "inventur16.xlsx")
        File.Delete(xlsx)
        ' "Save As" is the save dialog's title; the timer types this path and clicks Save.
        antworten("Save As") = xlsx
        Klick(uc, "btnRun")
        ' Row 1 holds the headers; Zange, counted last, is in row 2 and Hammer in row 3, with its
        ' count 6 in column 9.
        Using wb As New ClosedXML.Excel.XLWorkbook(xlsx)
            Dim ws = wb.Worksheet(1)
            Assert.Equal("Zange", ws.Cell(2, 2).GetString())
            Assert.Equal("Hammer", ws.Cell(3, 2).GetString())
            Assert.Equal("6", ws.Cell(3, 9).GetString())
        End Using

        ' Säge is added without a count, so the comparison lists it as the only article missing
        ' from the inventory.
        Wert("insert into artikel (Artikel, Artikelnummer, Warenbestand, EKPreis, ean) values ('Säge', 3, '2', '8', 4006381333962)")
        Klick(uc, "Button5")
        Dim vergleich = CType(Teil(Standard("inventurvergleich"), "DataGridView1"), DataGridView)
        Assert.Equal({"Säge"}, vergleich.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())

        Dim f6 = CType(Standard("Form6"), Form)
        ' Form6 copies counts between years: Label3 holds the target year 2025, and ComboBox1
        ' selects the source 2024, whose two rows are copied.
        Setze(f6, "Label3", "2025")
        f6.Show()
        Setze(f6, "ComboBox1", "2024")
        Klick(f6, "Button1")
        Assert.Equal(2L, Wert("select count(*) from inventur where Jahr = '2025'"))

        ' Deleting the selected count leaves 3 of the 4 rows (two for 2024, two for 2025).
        Zeile(uc, "InventurDataGridView", "InventurDataGridView_CellClick", 0)
        Klick(uc, "Button3")
        Assert.Equal(3L, Wert("select count(*) from inventur"))
    End Sub

    <Fact>
    Public Sub InventurGeaendertSetztBestandDesGezaehltenArtikels()
        ZweiArtikel()
        Dim uc = Zeige(New UserInventur())
        CType(Teil(uc, "cbjahr"), ComboBox).SelectedItem = "2024"
        Setze(uc, "tbartikelnummer", "2")
        Setze(uc, "tbwarenbestand", "9")
        Klick(uc, "Button2")
        ' The count row of Zange has ID 1, Hammer's artikel ID.
        Zeile(uc, "InventurDataGridView", "InventurDataGridView_CellClick", 0)
        ' Saving the changed count of 12 updates Zange, the counted article, not Hammer, whose
        ' artikel ID equals the count row's ID; Hammer keeps 3.
        Setze(uc, "tbwarenbestand", "12")
        Klick(uc, "Button2")
        Assert.Equal("12", Wert("select Warenbestand from artikel where Artikel = 'Zange'"))
        Assert.Equal("3", Wert("select Warenbestand from artikel where Artikel = 'Hammer'"))
    End Sub

    <Fact>
    Public Sub InventurEingabeInAnderesSuchfeldBleibtStehen()
        ZweiArtikel()
        Dim uc = Zeige(New UserInventur())
        Setze(uc, "tbartikelnummer", "1")
        ' Typing into tbean after an article was found by number keeps the typed 4 instead of
        ' replacing it with the found article's EAN.
        Setze(uc, "tbean", "4")
        Assert.Equal("4", Inhalt(uc, "tbean"))
        Setze(uc, "tbean", "4006381333955")
        ' The reverse also holds: a number typed after an EAN stays, and lblartikel shows the
        ' article found by number 1.
        Setze(uc, "tbartikelnummer", "1")
        Assert.Equal("1", Inhalt(uc, "tbartikelnummer"))
        Assert.Equal("Hammer", Inhalt(uc, "lblartikel"))
    End Sub

    <Fact>
    Public Sub KundenUndArtikelAlsTextDateiExportiert()
        ZweiArtikel()
        Wert("insert into kunden (Firma, Nachname, Stadt, Kundennummer) values ('Holz Berg GmbH', 'Berg', 'Kassel', '1001')")
        Dim uc = Zeige(New UCexport())
        ' One file is written twice and read back after each pass; the line counts (2, then 3:
        ' header plus rows) show the second export replaces the file rather than appending to it.
        Dim datei = Path.Combine(Path.GetTempPath(), "export16.txt")
        For Each art In {"Kundendaten", "Artikeldaten"}
            Setze(uc, "ComboBox1", art)
            Setze(uc, "TextBox1", datei)
            Klick(uc, "Button1")
            Dim zeilen = File.ReadAllLines(datei)
            If art = "Kundendaten" Then
                Assert.Equal(2, zeilen.Length)
                Assert.StartsWith("""1"";""Holz Berg GmbH"";""Berg"";", zeilen(1))
            Else
                Assert.Equal(3, zeilen.Length)
                ' Zange's row in file order: every field quoted and separated by semicolons, with
                ' unset columns as empty quotes.
                Assert.Equal("""2"";""Zange"";""2"";"""";""19"";""7"";"""";"""";""3"";""10"";"""";""4006381333955"";""Werkzeug"";""2""", zeilen(2))
            End If
        Next
    End Sub

    <Fact>
    Public Sub ListenfensterUebernehmenZeileInsBearbeitungsfenster()
        ZweiArtikel()
        Wert("insert into kunden (Kundennummer, Firma, Nachname, Vorname, Strasse, Hausnummer, PLZ, Stadt, Land, Zusatz, Telefon, Fax, eMail, Internet, LAStrasse, LAHausnummer, LAPLZ, LAStadt, LALand, LAZusatz, Preisgruppe, Rabatt, Zahlungsbedingungen, Sonstiges, letzterAuftrag, angelegt, Bank, BLZ, Kontonummer, skonto) " &
             "values ('1001', 'Holz Berg GmbH', 'Berg', 'Anna', 'Waldweg', '3', '34117', 'Kassel', '', '', '', '', '', '', '', '', '', '', '', '', '1', '0', '', '', '2026-01-05 00:00:00', '2026-01-05 00:00:00', '', '', '', '3')")
        Dim f1 = CType(Standard("Form1"), Form)
        f1.Show()
        ' The embedded article control is made visible, and DoEvents lets it load before Button5
        ' opens the list window Form3.
        Dim artikel = CType(Teil(f1, "Ucartikelverwaltung2"), Control)
        artikel.Visible = True
        Application.DoEvents()
        Klick(artikel, "Button5")
        Dim f3 = CType(Standard("Form3"), Form)
        ' A mouse click on row 1 (Zange) copies that article into the article control's fields.
        Zeile(f3, "DataGridView1", "DataGridView1_CellMouseClick", 1)
        Assert.Equal("Zange", Inhalt(artikel, "ArtikelTextBox"))
        Assert.Equal("2", Inhalt(artikel, "tbmeldebestand"))
        f3.Close()

        Dim kunden = CType(Teil(f1, "Uckundenverwaltung1"), Control)
        kunden.Visible = True
        Application.DoEvents()
        Klick(kunden, "Button3")
        Dim f2 = CType(Standard("Form2"), Form)
        Dim g2 = CType(Teil(f2, "DataGridView2"), DataGridView)
        ' In the customer list, KeyUp with Keys.Down takes over the current row 0 into the
        ' customer control.
        g2.CurrentCell = g2.Rows(0).Cells(1)
        f2.GetType().GetMethod("DataGridView2_KeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f2, {Nothing, New KeyEventArgs(Keys.Down)})
        f2.Close()
        Assert.Equal("Holz Berg GmbH", Inhalt(kunden, "FirmaTextBox"))
        Assert.Equal("Berg", Inhalt(kunden, "NachnameTextBox"))
    End Sub

    <Fact>
    Public Sub BruttopreisWirdAlsNettoInsAuftragsfensterUebernommen()
        Dim auftrag = Teil(Standard("Form1"), "Ucauftragzwei")
        Setze(auftrag, "SteuergruppeComboBox", "19")
        Dim f = CType(Standard("bruttoeingeben"), Form)
        f.Show()
        ' Gross 119 at tax group 19 gives a net of 119 / 1.19 = 100 in the order control's price
        ' box.
        Setze(f, "TextBox1", "119")
        Klick(f, "Button1")
        Assert.Equal("100", Inhalt(auftrag, "PreisgruppeTextBox"))
    End Sub

    <Fact>
    Public Sub BruttopreisNichtLesbarUeberschreibtPreisNicht()
        Dim auftrag = Teil(Standard("Form1"), "Ucauftragzwei")
        Setze(auftrag, "SteuergruppeComboBox", "19")
        Setze(auftrag, "PreisgruppeTextBox", "50")
        Dim f = CType(Standard("bruttoeingeben"), Form)
        f.Show()
        ' "1,2,3" is not a number, so the price 50 stays.
        Setze(f, "TextBox1", "1,2,3")
        Klick(f, "Button1")
        Assert.Equal("50", Inhalt(auftrag, "PreisgruppeTextBox"))
        ' A non-numeric tax group also leaves 50; the Enter key in TextBox1 starts the same
        ' conversion through KeyPress.
        Setze(auftrag, "SteuergruppeComboBox", "neunzehn")
        Setze(f, "TextBox1", "119")
        f.GetType().GetMethod("TextBox1_KeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Nothing, New KeyPressEventArgs(ChrW(13))})
        Assert.Equal("50", Inhalt(auftrag, "PreisgruppeTextBox"))
        ' Each of the two failures showed exactly one message box.
        Assert.Equal(2, meldungen.Count)
        f.Close()
    End Sub
End Class
