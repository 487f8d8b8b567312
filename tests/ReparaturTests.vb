Imports System.IO
Imports System.Reflection
Imports RalteTor

' Der Reparaturbildschirm und die Liste der Reparaturaufträge, gestartet wie RalteTor.exe startet; Meldungen bestätigt ein Timer.
<Collection("Datenbank")>
Public Class ReparaturTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly wache As Timer = Antworten(meldungen, True)
    Private haupt As Form

    Private Function Start(Optional ByVal zusatz As String = "") As Control
        NeueDb(zusatz)
        wache.Start()
        haupt = Programmstart()
        Dim rep = CType(Teil(haupt, "Ucreparatur1"), Control)
        rep.Visible = True
        Application.DoEvents()
        Return rep
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "VpeVorschau").ToList()
            f.Close()
        Next
        wache.Stop()
        If haupt IsNot Nothing Then Programmende(haupt)
    End Sub

    ' Blendet die Artikelliste ein und übernimmt eine Zeile in die Materialliste.
    Private Shared Sub Zeile(ByVal rep As Control, ByVal artikel As String, ByVal preis As String, ByVal steuer As String)
        Klick(rep, "Button2")
        Setze(rep, "ArtikelTextBox", artikel)
        Setze(rep, "PreisgruppeTextBox", preis)
        Setze(rep, "tbanzahl", "1")
        Setze(rep, "SteuergruppeComboBox", steuer)
        Klick(rep, "Button4")
    End Sub

    ' Ein Steuersatz, der keine Zahl ist, fügt keine Zeile hinzu und lässt die Summen unverändert.
    <Fact>
    Public Sub FalscherSteuersatzErhoehtDieSummenNicht()
        Dim rep = Start()
        CType(Teil(rep, "CheckBox2"), CheckBox).Checked = False
        Zeile(rep, "Akku", "10", "x")
        Assert.Contains(meldungen, Function(m) m.StartsWith("Es ist ein Fehler aufgetreten."))
        Assert.Equal(0, CType(Teil(rep, "dgvauftrag"), DataGridView).Rows.Count)
        Assert.Equal("0", Inhalt(rep, "tbnetto"))
        Assert.Equal("0", Inhalt(rep, "tbrgbetrag"))
    End Sub

    ' Ein Artikel ohne Nummer im Katalog hindert nicht daran, dem neuen Artikel die nächste freie Nummer zu geben.
    <Fact>
    Public Sub NeuerArtikelBekommtDieNaechsteNummerAuchNebenArtikelOhneNummer()
        Dim rep = Start("INSERT INTO artikel (Artikel, Artikelnummer) VALUES ('Altteil', NULL), ('Kabel', 5);")
        CType(Teil(rep, "CheckBox2"), CheckBox).Checked = True
        Zeile(rep, "Netzteil", "20", "19")
        Assert.Equal("6", Sql("select Artikelnummer from artikel order by ID desc limit 1"))
    End Sub

    ' Bricht das Speichern mit Bondruck ab, weil der Bondrucker nicht gelesen werden kann, steht im Kundenfeld
    ' die Kundennummer des Auftrags (nicht die Auftragsnummer), so dass erneutes Speichern beim selben Kunden bleibt.
    <Fact>
    Public Sub NachAbgebrochenemBondruckStehtDieKundennummerImKundenfeld()
        Dim rep = Start()
        Setze(rep, "tbname", "Krause")
        Setze(rep, "tbgeraet", "Notebook X200")
        CType(Teil(rep, "cbrepbon"), CheckBox).Checked = True
        Wert("drop table kasselokal")
        Klick(rep, "Button3")
        Assert.Contains(meldungen, Function(m) m.StartsWith("Es wurde kein Bondrucker festgelegt."))
        Dim kunde = Sql("select kundennummer from reparaturauftrag")
        Assert.Equal("10000", kunde)
        Assert.Equal(kunde, Inhalt(rep, "tbkdnr"))
    End Sub

    ' Ein Auftrag aus einem Reparaturauftrag übernimmt die Bilder der Teilezeilen.
    <Fact>
    Public Sub AuftragAusReparaturauftragUebernimmtDasArtikelbild()
        Start("INSERT INTO reparaturauftrag (auftragsnummer, kundennummer, name, geraet) VALUES ('1000', '10000', 'Krause', 'Notebook X200');" &
              "INSERT INTO reparatur (auftragsnummer, artikel, preis, anzahl, steuer, prabatt, rabatt, artikelbild, einheit) VALUES ('1000', 'Display', '50', '1', '19', '0', '0', 'display.png', 'Stk');")
        Dim liste = CType(Teil(haupt, "Ucreparaturauftraege1"), Control)
        liste.Visible = True
        Application.DoEvents()
        Klick(liste, "Button1")
        Dim grid = CType(Teil(liste, "DataGridView1"), DataGridView)
        grid.CurrentCell = grid.Rows(0).Cells(0)
        CType(Teil(liste, "AuftragErzeugenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
        Dim zeilen = CType(Teil(Teil(haupt, "Ucauftragzwei"), "DataGridView2"), DataGridView)
        Assert.Equal("display.png", CStr(zeilen.Rows(0).Cells(12).Value))
    End Sub
End Class
