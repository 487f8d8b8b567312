Imports System.IO
Imports System.Threading
Imports System.Xml.Linq
Imports <xmlns:ram="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100">

''' <summary>
''' Tests in this collection run one after another, never alongside other test classes. They share
''' the static folder, the process-wide current directory and Application.OpenForms, which a
''' concurrent test would disturb.
''' </summary>
<CollectionDefinition("XRechnung", DisableParallelization:=True)>
Public Class XRechnungSammlung
End Class

''' <summary>
''' xunit makes a new instance for each test, so the constructor copies a fresh db.sdf into the
''' folder and Dispose deletes the folder again; no database state carries from one test to the
''' next.
''' </summary>
<Collection("XRechnung")>
Public Class XRechnungTests
    Implements IDisposable
    ' One folder for the class, made anew for each test: Mono's save dialog opens in the last folder used, which must exist.
    Private Shared ReadOnly ordner As String = Path.Combine(Path.GetTempPath(), "xr-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(ordner)
        ' The source is the bin folder four directory levels above the test output. No overwrite
        ' flag is given, so the copy needs the previous test's Dispose to have removed the folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "bin", "db.sdf"), Path.Combine(ordner, "db.sdf"))
        ' There is no WHERE clause, so every einstellungen row gets these values. The tests find
        ' them again in the XML: firma as the seller name, steuernummer and ustid as tax
        ' registrations, kontonummer as IBANID, and email as the seller's URIID.
        Sql("UPDATE einstellungen SET firma=@p0, strasse=@p1, stadt=@p2, plz=@p3, land=@p4, kontonummer=@p5, blz=@p6, telefon=@p7, steuernummer=@p8, ustid=@p9, email=@p10, bank=@p11",
            "Muster GmbH", "Hauptstr. 1", "Berlin", "10115", "Deutschland", "DE02120300000000202051", "BYLADEM1001", "030 123456", "30/123/45678", "DE123456789", "info@muster.example", "Musterbank")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(ordner, True)
    End Sub

    Private Sub Sql(text As String, ParamArray werte() As Object)
        Using con As New SqlServerCe.SqlCeConnection("Data Source=" & Path.Combine(ordner, "db.sdf"))
            con.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(text, con)
            For i = 0 To werte.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, werte(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Adds one invoice line. All rows with the same nr make one invoice, and artikel fills both
    ''' artikel and beschreibung. Quantities and prices are strings, and may use a decimal comma as
    ''' in "33,33". The invoice date is fixed at 2026-12-01.
    ''' </summary>
    Private Sub Position(nr As String, zahlungsbedingungen As String, artikel As String, anzahl As String, steuer As String, preis As String, rabatt As String, Optional land As String = "DE")
        Sql("INSERT INTO auftrag (rechnungsnummer, art, rechnungsdatum, firma, vorname, nachname, strasse, hausnummer, plz, ort, land, zahlungsbedingungen, artikel, beschreibung, anzahl, prosteuer, npreis, prorabatt) " &
            "VALUES (@p0, 'Rechnung', @p1, 'Kunde AG', 'Anna', 'Meier', 'Ringweg', '5', '80331', 'München', @p8, @p2, @p3, @p3, @p4, @p5, @p6, @p7)",
            nr, New Date(2026, 12, 1), zahlungsbedingungen, artikel, anzahl, steuer, preis, rabatt, land)
    End Sub

    ' Runs the generator on its own UI thread in the test folder; a timer answers its dialogs (Save: the test folder; message boxes: OK).
    Private Function Lauf(nr As String, ByRef fehler As Integer) As List(Of String)
        ' The list and error code are filled on the worker thread and read only after Join, so no
        ' locking is needed.
        Dim titel As New List(Of String), f As Integer, ausnahme As Exception = Nothing
        ' Message boxes and the save dialog need an STA thread with its own message loop. Join
        ' makes the call synchronous, and any exception from the generator is rethrown on the test
        ' thread.
        Dim t As New Thread(
            Sub()
                ' A Windows.Forms timer ticks on the thread that created it, so the handler runs
                ' only while the generator pumps messages, for example while a modal dialog is
                ' open.
                Dim alt = Environment.CurrentDirectory, timer As New Windows.Forms.Timer With {.Interval = 300}
                AddHandler timer.Tick,
                    Sub()
                        ' InvokeRequired filters out forms owned by other threads. Each tick
                        ' records the title of every open form again, so a dialog that stays open
                        ' across ticks is listed several times.
                        For Each fo In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.InvokeRequired).ToList()
                            titel.Add(fo.Text)
                            If fo.Text = "XRechnung speichern" Then
                                ' The dialog shows only the default name "XRechnung_<nr>.xml".
                                ' Prefixing the test folder makes the file land where the test
                                ' then loads it.
                                Dim box = Alle(fo).OfType(Of ComboBox)().First(Function(c) c.Text = "XRechnung_" & nr & ".xml")
                                box.Text = Path.Combine(ordner, box.Text)
                                CType(fo.AcceptButton, Button).PerformClick()
                            Else
                                fo.Close()
                            End If
                        Next
                    End Sub
                Try
                    Environment.CurrentDirectory = ordner
                    timer.Start()
                    XRechnung.XRechnungGenerator.Main(nr)
                    ' After Main returns, the generator's form exposes fehler. The tests expect 0
                    ' after a saved file and 1 after each error message.
                    f = Global.XRechnung.My.MyProject.Forms.Form1.fehler
                Catch ex As Exception
                    ausnahme = ex
                Finally
                    timer.Dispose()
                    Environment.CurrentDirectory = alt
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If ausnahme IsNot Nothing Then Throw ausnahme
        fehler = f
        Return titel
    End Function

    ''' <summary>
    ''' Walks the control tree depth first, yielding each control before its children.
    ''' </summary>
    Private Shared Function Alle(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Alle(x)))
    End Function

    <Fact>
    Public Sub RechnungMitZweiSteuersaetzenWirdAlsXRechnungGespeichert()
        Position("XR-1001", "14 Tage netto", "Beratung", "2", "19", "100", "0")
        Position("XR-1001", "14 Tage netto", "Fachbuch", "3", "7", "50", "10")
        Dim fehler As Integer
        ' Distinct collapses the repeated titles; the only window expected is the save dialog.
        Assert.Equal({"XRechnung speichern"}, Lauf("XR-1001", fehler).Distinct())
        Assert.Equal(0, fehler)

        Dim x = XDocument.Load(Path.Combine(ordner, "XRechnung_XR-1001.xml"))
        Dim verkaeufer = x...<ram:SellerTradeParty>.Single()
        Assert.Equal("Muster GmbH", verkaeufer.<ram:Name>.Value)
        Assert.Equal({"30/123/45678", "DE123456789"}, verkaeufer...<ram:SpecifiedTaxRegistration>.<ram:ID>.Select(Function(e) e.Value))
        Assert.Equal("DE02120300000000202051", x...<ram:IBANID>.Value)
        Assert.Equal("Kunde AG, Anna, Meier|Ringweg 5|DE", String.Join("|", x...<ram:BuyerTradeParty>.<ram:Name>.Value, x...<ram:BuyerTradeParty>...<ram:LineOne>.Value, x...<ram:BuyerTradeParty>...<ram:CountryID>.Value))
        ' Beratung is 2 × 100 = 200.00. Fachbuch is 3 × 50 = 150 less 10 % = 135.00.
        Assert.Equal({"Beratung 2.00 19.00 200.00", "Fachbuch 3.00 7.00 135.00"},
                     x...<ram:IncludedSupplyChainTradeLineItem>.Select(Function(p) String.Join(" ", p...<ram:Name>.Value, p...<ram:BilledQuantity>.Value, p...<ram:RateApplicablePercent>.Value, p...<ram:LineTotalAmount>.Value)))
        Dim summen = x...<ram:ApplicableHeaderTradeSettlement>.Single()
        ' Tax per rate: 19 % of 200 = 38.00 and 7 % of 135 = 9.45. Together with the line sum of
        ' 335.00 this gives the total 382.45.
        Assert.Equal({"19.00 200.00 38.00", "7.00 135.00 9.45"}, summen.<ram:ApplicableTradeTax>.Select(Function(s) String.Join(" ", s.<ram:RateApplicablePercent>.Value, s.<ram:BasisAmount>.Value, s.<ram:CalculatedAmount>.Value)))
        Assert.Equal("335.00 47.45 382.45 382.45", String.Join(" ", summen...<ram:SpecifiedTradeSettlementHeaderMonetarySummation>.Elements().Where(Function(e) {"LineTotalAmount", "TaxTotalAmount", "GrandTotalAmount", "DuePayableAmount"}.Contains(e.Name.LocalName)).Select(Function(e) e.Value)))
        Assert.Equal("14 Tage netto|20261231", summen.<ram:SpecifiedTradePaymentTerms>.<ram:Description>.Value & "|" & summen...<ram:DueDateDateTime>.Value)
    End Sub

    <Theory>
    <InlineData("XR-1002")>
    <InlineData("XR-9999")>
    Public Sub OhneZahlungsbedingungenOderUnbekannteNummerKeineDatei(nr As String)
        ' Only XR-1002 exists, and its payment terms are empty. XR-9999 has no rows at all, yet
        ' both cases must produce the same error title, fehler 1 and no XML file.
        Position("XR-1002", "", "Beratung", "1", "19", "100", "0")
        Dim fehler As Integer
        Assert.Equal({"Fehler beim Erstellen der XRechnung!"}, Lauf(nr, fehler).Distinct())
        Assert.Equal(1, fehler)
        Assert.Empty(Directory.GetFiles(ordner, "*.xml"))
    End Sub

    <Fact>
    Public Sub SummiertDieGerundetenSteuernJeSatz()
        Position("XR-2001", "14 Tage netto", "Beratung", "1", "19", "33,33", "0")
        Position("XR-2001", "14 Tage netto", "Fachbuch", "1", "7", "10,05", "0")
        Dim fehler As Integer
        Assert.Equal({"XRechnung speichern"}, Lauf("XR-2001", fehler).Distinct())
        Assert.Equal(0, fehler)
        Dim summen = XDocument.Load(Path.Combine(ordner, "XRechnung_XR-2001.xml"))...<ram:ApplicableHeaderTradeSettlement>.Single()
        ' 33.33 × 19 % = 6.3327, which rounds to 6.33. 10.05 × 7 % = 0.7035, which rounds to 0.70.
        Assert.Equal({"6.33", "0.70"}, summen.<ram:ApplicableTradeTax>.<ram:CalculatedAmount>.Select(Function(e) e.Value))
        ' The expected tax total is 6.33 + 0.70 = 7.03. Rounding the unrounded sum 7.0362 would
        ' give 7.04 instead, so this value tells the two ways of summing apart.
        Assert.Equal("43.38 7.03 50.41 50.41", String.Join(" ", summen...<ram:SpecifiedTradeSettlementHeaderMonetarySummation>.Elements().Where(Function(e) {"LineTotalAmount", "TaxTotalAmount", "GrandTotalAmount", "DuePayableAmount"}.Contains(e.Name.LocalName)).Select(Function(e) e.Value)))
    End Sub

    <Fact>
    Public Sub KaeuferadresseIstDieEMailDesKunden()
        Sql("INSERT INTO kunden (Kundennummer, Firma, eMail) VALUES (10001, 'Kunde AG', 'einkauf@kunde.example')")
        Position("XR-3001", "14 Tage netto", "Beratung", "1", "19", "100", "0")
        ' Position sets no kundennummer, so the link to the new customer is made afterwards.
        Sql("UPDATE auftrag SET kundennummer = '10001' WHERE rechnungsnummer = 'XR-3001'")
        Dim fehler As Integer
        Assert.Equal({"XRechnung speichern"}, Lauf("XR-3001", fehler).Distinct())
        Dim x = XDocument.Load(Path.Combine(ordner, "XRechnung_XR-3001.xml"))
        Assert.Equal("einkauf@kunde.example", x...<ram:BuyerTradeParty>...<ram:URIID>.Value)
        Assert.Equal("info@muster.example", x...<ram:SellerTradeParty>.<ram:URIUniversalCommunication>.<ram:URIID>.Value)
    End Sub

    <Fact>
    Public Sub UnbekanntesLandMeldetDenFehler()
        ' The buyer's country is "Japan" instead of the default "DE". The run must show only a box
        ' titled "Fehler" and write no file.
        Position("XR-2002", "14 Tage netto", "Beratung", "1", "19", "100", "0", "Japan")
        Dim fehler As Integer
        Assert.Equal({"Fehler"}, Lauf("XR-2002", fehler).Distinct())
        Assert.Equal(1, fehler)
        Assert.Empty(Directory.GetFiles(ordner, "*.xml"))
    End Sub
End Class
