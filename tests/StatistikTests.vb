Imports System.IO
Imports System.Xml.Linq
Imports RalteTor

' Finanzauswertung, Meldebestand und der Excel-Export der Warengruppenstatistik.
<Collection("Datenbank")>
Public Class StatistikTests
    Implements IDisposable
    ''' <summary>
    ''' Filled with message-box texts by the timer that Antworten returns; xUnit creates a new
    ''' instance for each test, so the list starts empty for every test.
    ''' </summary>
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly uhr As Timer

    Public Sub New()
        ' ADO.NET replaces |DataDirectory| in connection strings with this AppDomain value, so
        ' database paths resolve under Programmordner.
        AppDomain.CurrentDomain.SetData("DataDirectory", Programmordner)
        uhr = Antworten(meldungen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        uhr.Dispose()
        ' Closes every open form except Form1 and pw instances. ToList takes a snapshot first,
        ' because Close changes OpenForms during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not TypeOf x Is Form1 AndAlso Not TypeOf x Is pw).ToList()
            f.Close()
        Next
    End Sub

    Private Shared Function Auswertung() As Form
        Dim f = CType(Standard("Formauswertung"), Form)
        f.Show()
        ' Pumps pending messages so work triggered by showing the form is done before the tests
        ' read its label and chart.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub FinanzauswertungZaehltRechnungVomStarttag()
        ' Der Zeitraum beginnt beim Öffnen einen Monat vor jetzt; die Rechnung trägt 00:00 dieses Tages.
        Dim starttag = Now.AddMonths(-1).Date.ToString("yyyy-MM-dd HH:mm:ss")
        ' There are two invoices on different days. The total must be 40 + 60 = 100 and the Umsatz
        ' series must have two points, which only holds if the invoice at 00:00 of the start day
        ' is counted.
        Dim gestern = Now.AddDays(-1).ToString("yyyy-MM-dd HH:mm:ss")
        NeueDb("INSERT INTO auftragzwei (art, firma, gesamtnetto, rechnungsdatum) VALUES ('Rechnung', 'A', '40', '" & starttag & "'), ('Rechnung', 'B', '60', '" & gestern & "');")
        Dim f = Auswertung()
        Assert.Equal(CStr(100), CType(Teil(f, "lblgesamtumsatz"), Label).Text)
        Assert.Equal(2, CType(Teil(f, "Chart1"), DataVisualization.Charting.Chart).Series("Umsatz").Points.Count)
    End Sub

    <Fact>
    Public Sub FinanzauswertungZaehltRechnungOhneNettoNichtDoppelt()
        Dim gestern = Now.AddDays(-1).ToString("yyyy-MM-dd HH:mm:ss")
        ' The second invoice has a NULL gesamtnetto. The total must stay 100, so the NULL row may
        ' not add the first row's 100 a second time.
        NeueDb("INSERT INTO auftragzwei (art, firma, gesamtnetto, rechnungsdatum) VALUES ('Rechnung', 'A', '100', '" & gestern & "'), ('Rechnung', 'B', NULL, '" & gestern & "');")
        Dim f = Auswertung()
        Assert.Equal(CStr(100), CType(Teil(f, "lblgesamtumsatz"), Label).Text)
    End Sub

    <Fact>
    Public Sub MeldebestandZeigtLeereEanNichtVomVorigenArtikel()
        ' The second article has a NULL ean. Column 5 of its row must be empty rather than repeat
        ' the ean of the row above.
        NeueDb("INSERT INTO artikel (Artikel, Artikelnummer, Warenbestand, ean, meldebestand) VALUES ('Hammer', 1, '3', 4006381333931, '5'), ('Zange', 2, '1', NULL, '4');")
        Dim f = CType(Standard("Meldebestand"), Form)
        f.Show()
        Klick(f, "Button1")
        Dim grid = CType(Teil(f, "DataGridView1"), DataGridView)
        Assert.Equal(2, grid.Rows.Count)
        Assert.Equal("Zange", grid.Rows(1).Cells(1).Value)
        Assert.Equal("", grid.Rows(1).Cells(5).Value)
    End Sub

    <Fact>
    Public Sub WarengruppenExportMitKaufmannsUndIstLesbaresXml()
        NeueDb("")
        Dim datei = Path.Combine(Programmordner, "statistikrabatt.xls")
        Using f As New stawarengruppe()
            f.Show()
            ' The group name contains "&", which the export must escape for XDocument.Load to
            ' parse the file.
            CType(Teil(f, "DataGridView1"), DataGridView).Rows.Add("Haus & Garten", "10", "11,90", "5", "0", "3", "5")
            CType(Teil(f, "AnExcelSendenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        End Using
        ' Matches Data elements by local name, so their XML namespace does not matter. Value
        ' returns the unescaped text, so the assertion compares against the literal "&".
        Dim zellen = XDocument.Load(datei).Descendants().Where(Function(x) x.Name.LocalName = "Data").Select(Function(x) x.Value)
        Assert.Contains("Haus & Garten", zellen)
    End Sub
End Class
