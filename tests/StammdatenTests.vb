Imports System.Reflection
Imports RalteTor

' Artikel- und Kundenverwaltung, Inventur kopieren: Meldungen beantwortet ein Timer mit "Ja".
<Collection("Datenbank")>
Public Class StammdatenTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly wache As Timer = Antworten(meldungen, True)

    Public Sub New()
        NeueDb()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        wache.Dispose()
        FensterZu()
    End Sub

    <Fact>
    Public Sub WareneingangBuchtAufDenZuletztGewaehltenArtikel()
        Wert("insert into artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, Warenbestand, ean) values ('Hammer', 1, '19', '10', '3', 4006381333931)")
        Wert("insert into artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, Warenbestand, ean) values ('Zange', 2, '19', '7', '10', 4006381333955)")
        Dim uc = Zeige(New ucartikelverwaltung())
        Klick(uc, "Button9")
        Setze(uc, "TextBox1", "4006381333931")
        Setze(uc, "TextBox2", "4")
        Setze(uc, "TextBox1", "4006381333955")
        Klick(uc, "Button11")
        Assert.Equal("14", Wert("select Warenbestand from artikel where Artikel = 'Zange'"))
        Assert.Equal("3", Wert("select Warenbestand from artikel where Artikel = 'Hammer'"))
    End Sub

    <Fact>
    Public Sub InventurKopieUebernimmtLeereSpaltenAlsLeer()
        Wert("insert into inventur (Artikel, Artikelnummer, VKPreis, EKPreis, Warenbestand, Jahr) values ('Hammer', '1', '12,50', '4', '3', '2024')")
        Wert("insert into inventur (Artikel, Artikelnummer, Warenbestand, Jahr) values ('Zange', '2', '10', '2024')")
        Dim f6 = CType(Standard("Form6"), Form)
        Setze(f6, "Label3", "2025")
        f6.Show()
        Setze(f6, "ComboBox1", "2024")
        Klick(f6, "Button1")
        Assert.Equal("12,50", Wert("select VKPreis from inventur where Jahr = '2025' and Artikel = 'Hammer'"))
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
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
        Dim angezeigt = Inhalt(uc, "FirmaTextBox")
        Assert.NotEqual("", angezeigt)
        ' die Pfeiltaste bewegt nur die aktuelle Zeile, das Formular zeigt weiter den geladenen Kunden
        grid.CurrentCell = grid.Rows(1).Cells(1)
        Application.DoEvents()
        Klick(uc, "Button2")
        Assert.Equal(0L, Wert("select count(*) from kunden where Firma = '" & angezeigt & "'"))
        Assert.Equal(1L, Wert("select count(*) from kunden"))
    End Sub
End Class
