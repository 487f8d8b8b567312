Imports System.IO
Imports System.Reflection
Imports RalteTor

' Wiederkehrende Zahlungen: im Auftragseditor markieren, aus der Liste als neuen Beleg erstellen; Drucken aus Übersicht und Form7 ändert nichts.
' Belege laden, auswerten (Form7) und exportieren.
<Collection("Datenbank")>
Public Class RecurringTests
    Implements IDisposable
    ''' <summary>
    ''' Invoice 7 is recurring (wz '1', wztage '4') and is due next on 30 March, 28 days after its 2
    ''' March date. rgnr already holds 7, so the next invoice created is expected as 8.
    ''' </summary>
    Private Const Beleg As String =
        "INSERT INTO auftrag (rechnungsnummer, art, firma, artikel, npreis, anzahl, prosteuer, geldsteuer, bpreis, geldrabatt, rechnungsdatum) VALUES ('7', 'Rechnung', 'Kunde GmbH', 'Wartung', '100', '1', '19', '19', '119', '0', '2026-03-02 10:00:00');" &
        "INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsbetrag, rechnungsdatum, bezahlt, wz, wztage, wznexttermin) VALUES ('7', 'Rechnung', 'Kunde GmbH', '100', '19', '119', '2026-03-02 10:00:00', 0, '1', '4', '2026-03-30 10:00:00');" &
        "INSERT INTO rgnr (rgnr) VALUES ('7');"
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly wache As Timer = Antworten(meldungen, True)
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this keeps the culture in force
    ''' before de-DE is set. Dispose puts it back.
    ''' </summary>
    Private ReadOnly kultur As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private haupt As Form

    Public Sub New()
        ' de-DE gives comma decimals and dd.MM.yyyy dates, which expected texts such as 28,00 and
        ' 03.03.2026 rely on.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        wache.Start()
    End Sub

    ''' <summary>
    ''' Runs after each test. The recurring-payment list, Form7 and preview windows are closed
    ''' first, copied with ToList because closing changes OpenForms. Then the main form is ended if
    ''' Uebersicht set it, then FensterZu runs, and the culture is restored last.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "VpeVorschau" OrElse TypeOf x Is Form7 OrElse TypeOf x Is wiederkehrendezahlungen).ToList()
            f.Close()
        Next
        wache.Stop()
        If haupt IsNot Nothing Then Programmende(haupt)
        FensterZu()
        Threading.Thread.CurrentThread.CurrentCulture = kultur
    End Sub

    ' Form1 with the order overview shown, as its nav item opens it.
    Private Function Uebersicht() As ucuebersicht
        ' haupt is assigned only here, which is what lets Dispose end the program. A test that
        ' never calls Uebersicht leaves it Nothing.
        haupt = CType(Teil(Forms, "Form1"), Form)
        haupt.Show()
        Application.DoEvents()
        ' OnClick is looked up on the picture box's own type, which also finds the protected
        ' method it inherits.
        Teil(haupt, "PictureBox9").GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Teil(haupt, "PictureBox9"), {EventArgs.Empty})
        Application.DoEvents()
        Return Teil(haupt, "Ucuebersicht2")
    End Function

    Private Shared Sub Waehle(ByVal g As DataGridView, ByVal spalte As Integer, ByVal wert As String)
        ' Makes the first row whose column spalte reads wert the current one. First throws if no
        ' row matches, so a missing document fails the test at this point.
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(spalte).Value) = wert).Cells(spalte)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub RechnungMitWiederkehrenderZahlungErscheintFaelligInDerListe()
        NeueDb("")
        ' A fresh ucauftrag is filled field by field. Tab 1's Button1 adds the line, tab 2 gets
        ' the date and recurring settings, and Button5 saves.
        Dim uc = Zeige(New ucauftrag())
        Setze(uc, "FirmaTextBox", "Kunde GmbH")
        Setze(uc, "ArtikelTextBox", "Wartung")
        Setze(uc, "PreisgruppeTextBox", "100")
        Setze(uc, "SteuergruppeComboBox", "19")
        Teil(uc, "TabControl1").SelectedIndex = 1
        Klick(uc, "Button1")
        Teil(uc, "TabControl1").SelectedIndex = 2
        Teil(uc, "DateTimePicker1").Value = New Date(2026, 3, 2, 10, 0, 0)
        Teil(uc, "cbwiederkehrend").Checked = True
        Teil(uc, "cbwztage").Text = "4"
        Klick(uc, "Button5")
        ' With an empty database the invoice gets number 1. With 4 stored as wztage, the next date
        ' moves from 2 March to 30 March, 28 days later.
        Assert.Equal("1|1|4|2026-03-30 10:00:00", Sql("select rechnungsnummer, wz, wztage, wznexttermin from auftragzwei"))
        Dim liste = Zeige(New wiederkehrendezahlungen())
        ' Column 1 of the recurring-payment list carries the document number.
        Assert.Equal("1", CStr(Teil(liste, "DataGridView1").Rows(0).Cells(1).Value))
    End Sub

    <Fact>
    Public Sub ErstellenUndAusdruckenErstelltNeueRechnungUndDasOriginalBleibtWiederkehrend()
        NeueDb(Beleg)
        Dim ue = Uebersicht()
        Klick(ue, "Button5")
        ' Button5 on the overview opens the recurring-payment list, which is then fetched by
        ' Standard under its type name.
        Dim liste As wiederkehrendezahlungen = Standard("wiederkehrendezahlungen")
        Waehle(Teil(liste, "DataGridView1"), 1, "7")
        Teil(liste, "AuftragErstellenUndAusdruckenToolStripMenuItem").PerformClick()
        Application.DoEvents()
        ' Creating the invoice moves the original's next date another 28 days, from 30 March to 27
        ' April, and it stays recurring. The copy numbered 8 has no recurrence and is dated today.
        Assert.Equal("7|1|4|2026-04-27 10:00:00|2026-03-02" & vbLf & "8||||" & Now.ToString("yyyy-MM-dd"),
                     Sql("select rechnungsnummer, wz, wztage, wznexttermin, substr(rechnungsdatum, 1, 10) from auftragzwei order by rechnungsnummer"))
        Assert.Equal("7|Wartung" & vbLf & "8|Wartung", Sql("select rechnungsnummer, artikel from auftrag order by rechnungsnummer"))
    End Sub

    <Fact>
    Public Sub DruckenAusUebersichtUndForm7AendertDieDatenbankNicht()
        NeueDb(Beleg)
        ' Dumps all three tables, so any change made by printing, including a consumed invoice
        ' number, shows up as a difference.
        Const Alles As String = "select * from auftrag; select * from auftragzwei; select * from rgnr"
        Dim vorher = Sql(Alles)
        Dim ue = Uebersicht()
        Waehle(Teil(ue, "auftragzweiDataGridView"), 1, "7")
        Teil(ue, "DruckenToolStripMenuItem").PerformClick()
        Application.DoEvents()
        ' The preview window shows that the print path actually ran before the comparison.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) x.GetType().Name = "VpeVorschau")
        Assert.Equal(vorher, Sql(Alles))
        ' The overview is shown again after the preview, and ue is reused for the evaluation
        ' filter.
        Uebersicht()
        Teil(ue, "ComboBox1").Text = "Rechnung"
        Teil(ue, "DateTimePicker10").Value = New Date(2026, 3, 1)
        Teil(ue, "DateTimePicker2").Value = New Date(2026, 3, 31)
        Klick(ue, "Button1")
        Dim f7 As Form7 = Standard("Form7")
        ' Column 2 of Form7's grid holds the document number.
        Waehle(Teil(f7, "DGV"), 2, "7")
        Teil(f7, "DruckenToolStripMenuItem1").PerformClick()
        Application.DoEvents()
        Assert.Equal(vorher, Sql(Alles))
    End Sub

    ' With no document chosen the loader's message stops printing too.
    <Fact>
    Public Sub DruckenOhneAuswahlDrucktNichts()
        NeueDb(Beleg)
        Dim ue = Uebersicht()
        Teil(ue, "auftragzweiDataGridView").CurrentCell = Nothing
        Teil(ue, "DruckenToolStripMenuItem").PerformClick()
        Application.DoEvents()
        Teil(ue, "ComboBox1").Text = "Rechnung"
        Teil(ue, "DateTimePicker10").Value = New Date(2026, 3, 1)
        Teil(ue, "DateTimePicker2").Value = New Date(2026, 3, 31)
        Klick(ue, "Button1")
        Dim f7 As Form7 = Standard("Form7")
        Teil(f7, "DGV").CurrentCell = Nothing
        Teil(f7, "DruckenToolStripMenuItem1").PerformClick()
        Application.DoEvents()
        ' Exactly two messages are expected: one from the overview's print and one from Form7's,
        ' each with no current cell.
        Assert.Equal(2, meldungen.FindAll(Function(m) m.StartsWith("Bitte wählen Sie zuerst einen Auftrag aus")).Count)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(x) x.GetType().Name = "VpeVorschau")
    End Sub

    ''' <summary>
    ''' Shared filter for March 2026 invoices. Button1 fills Form7, which is fetched afterwards by
    ''' Standard.
    ''' </summary>
    Private Function Auswertung(ByVal ue As ucuebersicht) As Form7
        Teil(ue, "ComboBox1").Text = "Rechnung"
        Teil(ue, "DateTimePicker10").Value = New Date(2026, 3, 1)
        Teil(ue, "DateTimePicker2").Value = New Date(2026, 3, 31)
        Klick(ue, "Button1")
        Return Standard("Form7")
    End Function

    ''' <summary>
    ''' Looks controls up in the order editor inside Form1, so haupt must have been set by
    ''' Uebersicht first.
    ''' </summary>
    Private Function Editor(ByVal name As String) As Object
        Return Teil(Teil(haupt, "Ucauftragzwei"), name)
    End Function

    <Fact>
    Public Sub WiederkehrendeRechnungMitMengeUndRabattZiehtDenRabattEinmalAb()
        ' One line of 10 × 3 with a discount of 2; prorabatt 6,67 is 2 of 30 as a percentage. That
        ' gives net 28, tax 5,32 (19 % of 28) and gross 33,32.
        NeueDb("INSERT INTO auftrag (rechnungsnummer, art, firma, artikel, npreis, anzahl, prosteuer, geldsteuer, bpreis, prorabatt, geldrabatt, rechnungsdatum) VALUES ('7', 'Rechnung', 'Kunde GmbH', 'Wartung', '10', '3', '19', '5,32', '11,9', '6,67', '2', '2026-03-02 10:00:00');" &
               "INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsbetrag, rechnungsdatum, bezahlt, wz, wztage, wznexttermin) VALUES ('7', 'Rechnung', 'Kunde GmbH', '28', '5,32', '33,32', '2026-03-02 10:00:00', 0, '1', '4', '2026-03-30 10:00:00');" &
               "INSERT INTO rgnr (rgnr) VALUES ('7');")
        Dim ue = Uebersicht()
        Klick(ue, "Button5")
        Dim liste As wiederkehrendezahlungen = Standard("wiederkehrendezahlungen")
        Dim g As DataGridView = Teil(liste, "DataGridView1")
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "7").Cells(1)
        ' The menu item loads the recurring invoice into the editor that Editor reads from Form1.
        Teil(liste, "RechnungToolStripMenuItem").PerformClick()
        Application.DoEvents()
        ' 10 * 3 - 2 in der Zeile wie in der Summe
        Assert.Equal(28.0, CDbl(Editor("DataGridView2").Rows(0).Cells(8).Value))
        Assert.Equal("28,00", CStr(Editor("tbnetto").Text))
    End Sub

    <Fact>
    Public Sub ExportDerAuswertungSchreibtUnbezahlteRechnungOhneZahlungUndPassendeKoepfe()
        ' Invoice 5 is unpaid with bezahlt NULL. Invoice 6 is paid and has a matching
        ' auftragbezahlt row (rgnr '6', art 'Rechnung') carrying the date and method.
        NeueDb("INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES ('5', 'Rechnung', 'Offen AG', '50', '9,5', '2026-03-03 10:00:00', NULL);" &
               "INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES ('6', 'Rechnung', 'Bezahlt GmbH', '100', '19', '2026-03-04 10:00:00', 1);" &
               "INSERT INTO auftragbezahlt (bezahlt, bezahltmit, datum, rgnr, art) VALUES (1, 'Bar', '2026-03-05 00:00:00', '6', 'Rechnung');")
        Dim f7 = Auswertung(Uebersicht())
        Dim dgv As DataGridView = Teil(f7, "DGV")
        ' The later invoice date comes first, so 6 (4 March) precedes 5 (3 March). A NULL bezahlt
        ' shows as offen in column 15.
        Assert.Equal("6|5", String.Join("|", dgv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value))))
        Assert.Equal("offen", CStr(dgv.Rows(1).Cells(15).Value))
        Klick(f7, "Button4")
        ' Button4 writes a header line plus one line per grid row into Auftragsübersicht.txt in
        ' the program folder. The unpaid row must end with empty paid-on and paid-with fields, and
        ' the paid row with 05.03.2026 and Bar.
        Dim zeilen = File.ReadAllLines(Path.Combine(Programmordner, "Auftragsübersicht.txt"))
        Assert.Equal(3, zeilen.Length)
        Assert.EndsWith("""Brutto"";""Rechnungsdatum"";""bezahlt am"";""bezahlt mit""", zeilen(0))
        Assert.EndsWith(";""03.03.2026"";"""";""""", zeilen(2))
        Assert.EndsWith(";""04.03.2026"";""05.03.2026"";""Bar""", zeilen(1))
    End Sub

    <Fact>
    Public Sub AuswertungZaehltNurBelegeImZeitraum()
        ' Boundary data: midnight on 1 March and 18:00 on 31 March fall inside the 1 to 31 March
        ' range, while 1 April falls outside it.
        NeueDb("INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES ('1', 'Rechnung', 'Erster Tag', '10', '1,9', '2026-03-01 00:00:00', 0);" &
               "INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES ('2', 'Rechnung', 'Letzter Tag', '20', '3,8', '2026-03-31 18:00:00', 0);" &
               "INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES ('3', 'Rechnung', 'Danach', '400', '76', '2026-04-01 10:00:00', 0);")
        Dim f7 = Auswertung(Uebersicht())
        Assert.Equal("2|1", String.Join("|", CType(Teil(f7, "DGV"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value))))
        ' Label7 sums the net amounts of the included rows: 10 + 20 = 30,00. Counting invoice 3 as
        ' well would give 430,00.
        Assert.Equal("30,00", CStr(Teil(f7, "Label7").Text))
    End Sub

    <Fact>
    Public Sub BearbeitenUebernimmtKeineWerteDerVorigenZeile()
        ' Row 1 (Tisch) has a description and a discount of 2; row 2 (Stuhl) has both NULL. The
        ' net total is 198 = (100 − 2) + 50 × 2, and the tax 37,62 = 18,62 + 19.
        NeueDb("INSERT INTO auftrag (rechnungsnummer, art, firma, artikel, beschreibung, npreis, anzahl, prosteuer, geldsteuer, geldrabatt, rechnungsdatum) VALUES ('7', 'Rechnung', 'Kunde GmbH', 'Tisch', 'Eiche', '100', '1', '19', '18,62', '2', '2026-03-02 10:00:00');" &
               "INSERT INTO auftrag (rechnungsnummer, art, firma, artikel, beschreibung, npreis, anzahl, prosteuer, geldsteuer, geldrabatt, rechnungsdatum) VALUES ('7', 'Rechnung', 'Kunde GmbH', 'Stuhl', NULL, '50', '2', '19', '19', NULL, '2026-03-02 10:00:00');" &
               "INSERT INTO auftragzwei (rechnungsnummer, art, firma, gesamtnetto, gesamtsteuer, rechnungsdatum, bezahlt) VALUES ('7', 'Rechnung', 'Kunde GmbH', '198', '37,62', '2026-03-02 10:00:00', 0);")
        Dim ue = Uebersicht()
        Dim g As DataGridView = Teil(ue, "auftragzweiDataGridView")
        g.CurrentCell = g.Rows(0).Cells(1)
        Teil(ue, "ToolStripMenuItem1").PerformClick()
        Application.DoEvents()
        Dim zeilen As DataGridView = Editor("DataGridView2")
        Assert.Equal(2, zeilen.RowCount)
        ' Stuhl's description cell must be empty and its net 100 = 50 × 2 with no discount, so
        ' nothing from the Tisch line is carried over. The net total stays 198,00.
        Assert.Equal("Stuhl|", CStr(zeilen.Rows(1).Cells(2).Value) & "|" & CStr(zeilen.Rows(1).Cells(3).Value))
        Assert.Equal(100.0, CDbl(zeilen.Rows(1).Cells(8).Value))
        Assert.Equal("198,00", CStr(Editor("tbnetto").Text))
    End Sub
End Class
