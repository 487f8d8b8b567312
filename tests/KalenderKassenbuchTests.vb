Imports System.IO
Imports System.Threading
Imports System.Data.SqlServerCe
Imports RalteTor
Imports <xmlns:ram="urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100">

' Kassenbuch online (Übernahme vom Server, Liste) und XRechnung: Meldungen beantwortet ein Timer und merkt sich ihren Text.
<Collection("Datenbank")>
Public Class KalenderKassenbuchTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly uhr As Windows.Forms.Timer
    Private ReadOnly ordner As String = Path.Combine(Path.GetTempPath(), "kkb-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        NeueDb()
        Directory.CreateDirectory(ordner)
        uhr = Antworten(meldungen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        uhr.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not TypeOf x Is Form1 AndAlso Not TypeOf x Is pw).ToList()
            f.Close()
        Next
        FensterZu()
        Directory.Delete(ordner, True)
    End Sub

    Private Shared Sub SqlCe(ByVal datei As String, ByVal text As String, ByVal ParamArray werte() As Object)
        Using con As New SqlCeConnection("Data Source=" & datei), cmd As New SqlCeCommand(text, con)
            For i = 0 To werte.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, werte(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub UebernahmeLaesstUnlesbareServerzeilenAusStattFalscheWerteZuSpeichern()
        Dim server As New MySqlLib3.MySqlLib("http://kassenbuch.example/db/query.php", True)
        Dim hash As String = clsHash.HashString("geheim", clsHash.HASH.SHA512).ToLower()
        server.Query("delete from daten where firma = 'KKB'")
        server.Query("delete from `user` where firma = 'KKB'")
        server.Query("insert into `user` (firma, user, passwort) values ('KKB', 'chef', '" & hash & "'), ('KKB', 'fahrer1', '" & hash & "')")
        Dim zeile = "insert into daten (firma, user, datum, text, fahrer, von, nach, km, einzahlung, wechselgeld, steuer, einnahme, entnahme) values ('KKB', 'fahrer1', {0}, '{1}', 'fahrer1', 'Berlin', 'Potsdam', 35, '{2}', '0', '19', '5', '0')"
        server.Query(String.Format(zeile, "'2026-03-02 10:00:00'", "Tour 1", ""))
        server.Query(String.Format(zeile, "NULL", "Tour 2", "0"))
        server.Query(String.Format(zeile, "'2026-03-04 10:00:00'", "Tour 3", "zwölf"))
        SqlCe(Path.Combine(Programmordner, "db.sdf"), "update einstellungen set kbouser = 'chef', kbopasswort = 'geheim', kbofirma = 'KKB' where ID = 4")
        Dim uc = Zeige(New uconline())
        Klick(uc, "Button1")
        CType(Teil(uc, "cbfahrer"), ComboBox).SelectedItem = "fahrer1"
        Klick(uc, "btnuserladen")
        Klick(uc, "Button2")
        Assert.Equal("Tour 1|2026-03-02 10:00:00", Sql("select text, datum from onlinekassenbuch"))
        Assert.Equal(2, meldungen.Where(Function(m) m.Contains("konnte nicht gelesen werden")).Count())
    End Sub

    <Fact>
    Public Sub KassenbuchlisteZeigtIdUndUebernimmtKeineWerteDerVorigenZeile()
        Dim db = Path.Combine(Programmordner, "db.sdf")
        SqlCe(db, "insert into onlinekassenbuch (benutzer, datum, text, einnahme, ausgabe) values ('chef', @p0, 'ohne Ausgabe', '5', NULL)", Now)
        SqlCe(db, "insert into onlinekassenbuch (benutzer, datum, text, einnahme, ausgabe) values ('chef', @p0, 'mit Ausgabe', '20', '10')", Now)
        Dim liste = Zeige(New kassenbuchonline())
        Klick(liste, "Button4")
        Dim zeilen = CType(Teil(liste, "DataGridView1"), DataGridView).Rows.Cast(Of DataGridViewRow)().ToList()
        Assert.Equal({"2 mit Ausgabe 10", "1 ohne Ausgabe ", " Gesamt: 10"}, zeilen.Select(Function(r) String.Join(" ", r.Cells(0).Value, r.Cells(If(r.Index = 2, 1, 4)).Value, r.Cells(12).Value)))
    End Sub

    ' Runs the generator on its own UI thread in the test folder; the timer answers its dialogs (Save: the test folder; message boxes: OK).
    Private Function Lauf(ByVal nr As String, ByVal land As String, ByRef fehler As Integer) As List(Of String)
        NeueDb("", ordner)
        SqlCe(Path.Combine(ordner, "db.sdf"), "UPDATE einstellungen SET firma='Muster GmbH', strasse='Hauptstr. 1', stadt='Berlin', plz='10115', land='Deutschland', kontonummer='DE02120300000000202051', blz='BYLADEM1001', telefon='030 123456', steuernummer='30/123/45678', ustid='DE123456789', email='info@muster.example', bank='Musterbank'")
        For Each p In {({"Beratung", "19", "33,33"}), ({"Fachbuch", "7", "10,05"})}
            SqlCe(Path.Combine(ordner, "db.sdf"), "INSERT INTO auftrag (rechnungsnummer, art, rechnungsdatum, firma, vorname, nachname, strasse, hausnummer, plz, ort, land, zahlungsbedingungen, artikel, beschreibung, anzahl, prosteuer, npreis, prorabatt) " &
                "VALUES (@p0, 'Rechnung', @p1, 'Kunde AG', 'Anna', 'Meier', 'Ringweg', '5', '80331', 'München', @p2, '14 Tage netto', @p3, @p3, '1', @p4, @p5, '0')", nr, New Date(2026, 12, 1), land, p(0), p(1), p(2))
        Next
        Dim titel As New List(Of String), f As Integer, ausnahme As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Dim alt = Environment.CurrentDirectory, timer As New Windows.Forms.Timer With {.Interval = 300}
                AddHandler timer.Tick,
                    Sub()
                        For Each fo In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.InvokeRequired).ToList()
                            titel.Add(fo.Text)
                            If fo.Text = "XRechnung speichern" Then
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

    <Fact>
    Public Sub XRechnungSummiertDieGerundetenSteuernJeSatz()
        Dim fehler As Integer
        Assert.Equal({"XRechnung speichern"}, Lauf("XR-2001", "DE", fehler).Distinct())
        Assert.Equal(0, fehler)
        Dim summen = XDocument.Load(Path.Combine(ordner, "XRechnung_XR-2001.xml"))...<ram:ApplicableHeaderTradeSettlement>.Single()
        Assert.Equal({"6.33", "0.70"}, summen.<ram:ApplicableTradeTax>.<ram:CalculatedAmount>.Select(Function(e) e.Value))
        Assert.Equal("43.38 7.03 50.41 50.41", String.Join(" ", summen...<ram:SpecifiedTradeSettlementHeaderMonetarySummation>.Elements().Where(Function(e) {"LineTotalAmount", "TaxTotalAmount", "GrandTotalAmount", "DuePayableAmount"}.Contains(e.Name.LocalName)).Select(Function(e) e.Value)))
    End Sub

    <Fact>
    Public Sub XRechnungMitUnbekanntemLandMeldetDenFehler()
        Dim fehler As Integer
        Assert.Equal({"Fehler"}, Lauf("XR-2002", "Japan", fehler).Distinct())
        Assert.Equal(1, fehler)
        Assert.Empty(Directory.GetFiles(ordner, "*.xml"))
    End Sub
End Class
