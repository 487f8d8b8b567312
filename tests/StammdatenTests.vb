Imports System.Reflection
Imports RalteTor

' Artikel- und Kundenverwaltung, Inventur kopieren: Meldungen beantwortet ein Timer mit "Ja".
<Collection("Datenbank")>
Public Class StammdatenTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    ''' <summary>
    ''' xUnit creates a new instance for every test, so each test gets its own answering timer and
    ''' message list. Dispose frees the timer.
    ''' </summary>
    Private ReadOnly wache As Timer = Antworten(meldungen, True)

    Public Sub New()
        ' The constructor builds a fresh database before every test.
        NeueDb()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        wache.Dispose()
        FensterZu()
    End Sub

    <Fact>
    Public Sub WareneingangBuchtAufDenZuletztGewaehltenArtikel()
        ' Two articles with EAN codes: Hammer starts with a stock of 3, Zange with 10.
        Wert("insert into artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, Warenbestand, ean) values ('Hammer', 1, '19', '10', '3', 4006381333931)")
        Wert("insert into artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, Warenbestand, ean) values ('Zange', 2, '19', '7', '10', 4006381333955)")
        Dim uc = Zeige(New ucartikelverwaltung())
        Klick(uc, "Button9")
        ' The first EAN and quantity 4 are entered, then the second EAN replaces the first before
        ' booking. The 4 must go to Zange (10 + 4 = 14), and Hammer stays at 3.
        Setze(uc, "TextBox1", "4006381333931")
        Setze(uc, "TextBox2", "4")
        Setze(uc, "TextBox1", "4006381333955")
        Klick(uc, "Button11")
        Assert.Equal("14", Wert("select Warenbestand from artikel where Artikel = 'Zange'"))
        Assert.Equal("3", Wert("select Warenbestand from artikel where Artikel = 'Hammer'"))
    End Sub

    <Fact>
    Public Sub InventurKopieUebernimmtLeereSpaltenAlsLeer()
        ' Hammer has VK and EK prices; Zange has neither column set, so both are NULL.
        Wert("insert into inventur (Artikel, Artikelnummer, VKPreis, EKPreis, Warenbestand, Jahr) values ('Hammer', '1', '12,50', '4', '3', '2024')")
        Wert("insert into inventur (Artikel, Artikelnummer, Warenbestand, Jahr) values ('Zange', '2', '10', '2024')")
        Dim f6 = CType(Standard("Form6"), Form)
        ' Label3 holds the target year and is set before the form is shown; ComboBox1 then chooses
        ' 2024 as the source year.
        Setze(f6, "Label3", "2025")
        f6.Show()
        Setze(f6, "ComboBox1", "2024")
        Klick(f6, "Button1")
        Assert.Equal("12,50", Wert("select VKPreis from inventur where Jahr = '2025' and Artikel = 'Hammer'"))
        ' Empty source columns must arrive as DBNull, not as empty strings or zero.
        Assert.Equal(DBNull.Value, Wert("select VKPreis from inventur where Jahr = '2025' and Artikel = 'Zange'"))
        Assert.Equal(DBNull.Value, Wert("select EKPreis from inventur where Jahr = '2025' and Artikel = 'Zange'"))
    End Sub

    <Fact>
    Public Sub LoeschenTrifftDenAngezeigtenKunden()
        Wert("insert into kunden (Kundennummer, Firma, Nachname, PLZ) values ('1001', 'Holz Berg GmbH', 'Berg', '34117')")
        Wert("insert into kunden (Kundennummer, Firma, Nachname, PLZ) values ('1002', 'Maler Klein', 'Klein', '34119')")
        Dim uc = Zeige(New uckundenverwaltung())
        Dim grid = CType(Teil(uc, "DataGridView1"), DataGridView)
        grid.CurrentCell = grid.Rows(0).Cells(1)
        ' OnCellMouseClick is protected, so reflection raises a real CellMouseClick on row 0,
        ' column 1, which loads that customer into the form fields.
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
        Dim angezeigt = Inhalt(uc, "FirmaTextBox")
        Assert.NotEqual("", angezeigt)
        ' die Pfeiltaste bewegt nur die aktuelle Zeile, das Formular zeigt weiter den geladenen Kunden
        grid.CurrentCell = grid.Rows(1).Cells(1)
        Application.DoEvents()
        Klick(uc, "Button2")
        ' The displayed customer must be gone and exactly one row left. The delete used the loaded
        ' customer, not row 1 where CurrentCell moved.
        Assert.Equal(0L, Wert("select count(*) from kunden where Firma = '" & angezeigt & "'"))
        Assert.Equal(1L, Wert("select count(*) from kunden"))
    End Sub

    ' Kunden wie "neuen Kunden anlegen" sie speichert: ohne letzterAuftrag. Die Kundenliste (Form2) übernimmt sie ganz.
    <Fact>
    Public Sub KundenlisteUebernimmtKundenOhneLetztenAuftragGanz()
        ' The shared column list ends with an opening quote, so each row's value string starts
        ' with its first value and no quote.
        Dim spalten = "insert into kunden (Kundennummer, Firma, Nachname, Vorname, Strasse, Hausnummer, PLZ, Stadt, Land, Zusatz, Telefon, Fax, eMail, Internet, LAStrasse, LAHausnummer, LAPLZ, LAStadt, LALand, LAZusatz, Preisgruppe, Rabatt, Zahlungsbedingungen, Sonstiges, angelegt, Bank, BLZ, Kontonummer, skonto, vat) values ('"
        Wert(spalten & "1001', 'Holz Berg GmbH', 'Berg', '', '', '', '34117', '', '', '', '', '', '', '', '', '', '', '', '', '', '1', '0', '', '', '2026-01-05 00:00:00', 'Sparkasse', '', '', '3', 'DE111')")
        Wert(spalten & "1002', 'Maler Klein', 'Klein', '', '', '', '34119', '', '', '', '', '', '', '', '', '', '', '', '', '', '1', '0', '', '', '2026-02-01 00:00:00', 'Volksbank', '', '', '2', 'DE222')")
        ' The Form1 default instance is set to Nothing by reflection, so Standard builds a new one
        ' on this database.
        Forms.GetType().GetProperty("Form1").SetValue(Forms, Nothing)
        Dim f1 = CType(Standard("Form1"), Form)
        f1.Show()
        Dim kunden = CType(Teil(f1, "Uckundenverwaltung1"), Control)
        kunden.Visible = True
        Application.DoEvents()
        ' After Button3 the customer list is on Form2's default instance, which is fetched next.
        Klick(kunden, "Button3")
        Dim f2 = CType(Standard("Form2"), Form)
        Dim g2 = CType(Teil(f2, "DataGridView2"), DataGridView)
        ' Row 1 is selected through a Down key-up and row 0 through a cell click. Each path must
        ' copy that row's bank, skonto and VAT into the customer form of Form1.
        For Each z In {New With {.zeile = 1, .handler = "DataGridView2_KeyUp", .bank = "Volksbank", .skonto = "2", .vat = "DE222"}, New With {.zeile = 0, .handler = "DataGridView2_CellMouseClick", .bank = "Sparkasse", .skonto = "3", .vat = "DE111"}}
            g2.CurrentCell = g2.Rows(z.zeile).Cells(1)
            ' Only the KeyUp handler receives event args; CellMouseClick is called with Nothing
            ' for both arguments.
            f2.GetType().GetMethod(z.handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f2, {Nothing, If(z.zeile = 1, New KeyEventArgs(Keys.Down), Nothing)})
            Assert.Equal(z.bank, Inhalt(kunden, "BankTextBox"))
            Assert.Equal(z.skonto, Inhalt(kunden, "tbskonto"))
            Assert.Equal(z.vat, Inhalt(kunden, "tbvat"))
        Next
        f2.Close()
    End Sub

    <Fact>
    Public Sub NeuerKundeBehaeltZweitenNamenAnredeGeburtstagKreditrahmenUndBemerkung()
        Dim uc = Zeige(New uckundenverwaltung())
        Klick(uc, "Button1")
        Setze(uc, "NachnameTextBox", "Meier")
        Setze(uc, "PLZTextBox", "34117")
        Setze(uc, "tbname2", "Holzbau")
        Setze(uc, "tbanrede", "Herr")
        Setze(uc, "tbgeburtstag", "01.02.1970")
        Setze(uc, "tbkreditrahmen", "5000")
        Setze(uc, "tbbemerkung", "nur vormittags")
        Klick(uc, "btnkundenspeichern")
        ' The save must confirm with this exact message, which the timer collected.
        Assert.Contains("Kunde wurde angelegt.", meldungen)
        ' All five extra fields must land in their columns unchanged, with the birthday stored as
        ' the text typed.
        Assert.Equal("Holzbau|Herr|01.02.1970|5000|nur vormittags", Sql("select namezwei, anrede, geburtstag, kreditrahmen, bemerkung from kunden"))
    End Sub

    <Fact>
    Public Sub UeberschreibenTrifftDenAngezeigtenKunden()
        Wert("insert into kunden (Kundennummer, Firma, Nachname, PLZ, Telefon) values ('1001', 'Holz Berg GmbH', 'Berg', '34117', '111')")
        Wert("insert into kunden (Kundennummer, Firma, Nachname, PLZ, Telefon) values ('1002', 'Maler Klein', 'Klein', '34119', '222')")
        Dim uc = Zeige(New uckundenverwaltung())
        Dim grid = CType(Teil(uc, "DataGridView1"), DataGridView)
        grid.CurrentCell = grid.Rows(0).Cells(1)
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
        Dim angezeigt = Inhalt(uc, "KundennummerTextBox")
        ' die Pfeiltaste bewegt nur die aktuelle Zeile, das Formular zeigt weiter den geladenen Kunden
        grid.CurrentCell = grid.Rows(1).Cells(1)
        Application.DoEvents()
        Setze(uc, "TelefonTextBox", "999")
        Klick(uc, "btnkundenspeichern")
        ' Row 0 of the grid showed customer 1002. The update below has to hit 1002, not 1001 in
        ' row 1, where CurrentCell moved.
        Assert.Equal("1002", angezeigt)
        ' Sql joins columns with "|" and rows with a line feed, here ordered by Kundennummer.
        Assert.Equal("1001|111|Holz Berg GmbH" & vbLf & "1002|999|Maler Klein", Sql("select Kundennummer, Telefon, Firma from kunden order by Kundennummer"))
    End Sub

    <Fact>
    Public Sub UeberschreibenTrifftDenInDerKundenlisteGewaehltenKunden()
        Wert("insert into kunden (Kundennummer, Firma, Nachname, PLZ, Telefon) values ('1001', 'Holz Berg GmbH', 'Berg', '34117', '111')")
        Wert("insert into kunden (Kundennummer, Firma, Nachname, PLZ, Telefon) values ('1002', 'Maler Klein', 'Klein', '34119', '222')")
        Forms.GetType().GetProperty("Form1").SetValue(Forms, Nothing)
        Dim f1 = CType(Standard("Form1"), Form)
        f1.Show()
        Dim kunden = CType(Teil(f1, "Uckundenverwaltung1"), Control)
        kunden.Visible = True
        Application.DoEvents()
        Klick(kunden, "Button3")
        Dim f2 = CType(Standard("Form2"), Form)
        Dim g2 = CType(Teil(f2, "DataGridView2"), DataGridView)
        g2.CurrentCell = g2.Rows(0).Cells(1)
        ' Selecting row 0 in Form2 and closing it must leave 1001 in the customer form. Saving
        ' then changes only that customer's phone number.
        f2.GetType().GetMethod("DataGridView2_CellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f2, {Nothing, Nothing})
        f2.Close()
        Assert.Equal("1001", Inhalt(kunden, "KundennummerTextBox"))
        Setze(kunden, "TelefonTextBox", "999")
        Klick(kunden, "btnkundenspeichern")
        Assert.Equal("1001|999|Holz Berg GmbH" & vbLf & "1002|222|Maler Klein", Sql("select Kundennummer, Telefon, Firma from kunden order by Kundennummer"))
    End Sub
End Class
