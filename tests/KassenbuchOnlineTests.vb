Imports System.IO
Imports System.Data.SqlServerCe
Imports RalteTor

' Kassenbuch online (Übernahme vom Server, Liste): Meldungen beantwortet ein Timer und merkt sich ihren Text.
<Collection("Datenbank")>
Public Class KassenbuchOnlineTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly uhr As Windows.Forms.Timer

    Public Sub New()
        NeueDb()
        uhr = Antworten(meldungen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        uhr.Dispose()
        ' Closes every window the test left open except Form1 and pw, then calls FensterZu.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not TypeOf x Is Form1 AndAlso Not TypeOf x Is pw).ToList()
            f.Close()
        Next
        FensterZu()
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
        ' The server is shared, so KKB rows from earlier runs are deleted before new ones are
        ' written.
        Dim server As New MySqlLib3.MySqlLib("http://kassenbuch.example/db/query.php", True)
        Dim hash As String = clsHash.HashString("geheim", clsHash.HASH.SHA512).ToLower()
        server.Query("delete from daten where firma = 'KKB'")
        server.Query("delete from `user` where firma = 'KKB'")
        server.Query("insert into `user` (firma, user, passwort) values ('KKB', 'chef', '" & hash & "'), ('KKB', 'fahrer1', '" & hash & "')")
        ' {0} is inserted unquoted so the date can be given as NULL. {1} fills text and {2} fills
        ' einzahlung.
        Dim zeile = "insert into daten (firma, user, datum, text, fahrer, von, nach, km, einzahlung, wechselgeld, steuer, einnahme, entnahme) values ('KKB', 'fahrer1', {0}, '{1}', 'fahrer1', 'Berlin', 'Potsdam', 35, '{2}', '0', '19', '5', '0')"
        ' This row is readable, and its empty einzahlung is accepted.
        server.Query(String.Format(zeile, "'2026-03-02 10:00:00'", "Tour 1", ""))
        ' This row has a NULL date.
        server.Query(String.Format(zeile, "NULL", "Tour 2", "0"))
        ' This row has a non-numeric einzahlung.
        server.Query(String.Format(zeile, "'2026-03-04 10:00:00'", "Tour 3", "zwölf"))
        SqlCe(Path.Combine(Programmordner, "db.sdf"), "update einstellungen set kbouser = 'chef', kbopasswort = 'geheim', kbofirma = 'KKB' where ID = 4")
        Dim uc = Zeige(New uconline())
        Klick(uc, "Button1")
        CType(Teil(uc, "cbfahrer"), ComboBox).SelectedItem = "fahrer1"
        Klick(uc, "btnuserladen")
        Klick(uc, "Button2")
        ' Only Tour 1 is stored, with its date unchanged. Each of the two bad rows yields one
        ' message instead of a row with wrong values.
        Assert.Equal("Tour 1|2026-03-02 10:00:00", Sql("select text, datum from onlinekassenbuch"))
        Assert.Equal(2, meldungen.Where(Function(m) m.Contains("konnte nicht gelesen werden")).Count())
    End Sub

    <Fact>
    Public Sub KassenbuchlisteZeigtIdUndUebernimmtKeineWerteDerVorigenZeile()
        Dim db = Path.Combine(Programmordner, "db.sdf")
        ' Rows are inserted oldest first, so they get ids 1 and 2. The first row has a NULL
        ' ausgabe.
        SqlCe(db, "insert into onlinekassenbuch (benutzer, datum, text, einnahme, ausgabe) values ('chef', @p0, 'ohne Ausgabe', '5', NULL)", Now)
        SqlCe(db, "insert into onlinekassenbuch (benutzer, datum, text, einnahme, ausgabe) values ('chef', @p0, 'mit Ausgabe', '20', '10')", Now)
        Dim liste = Zeige(New kassenbuchonline())
        Klick(liste, "Button4")
        Dim zeilen = CType(Teil(liste, "DataGridView1"), DataGridView).Rows.Cast(Of DataGridViewRow)().ToList()
        ' Each string joins column 0, column 4 (column 1 for the total row at index 2) and column
        ' 12. Newest ids come first, and the "ohne Ausgabe" row shows an empty column 12 rather
        ' than the 10 of the row before. The total row reads "Gesamt:" with a sum of 10.
        Assert.Equal({"2 mit Ausgabe 10", "1 ohne Ausgabe ", " Gesamt: 10"}, zeilen.Select(Function(r) String.Join(" ", r.Cells(0).Value, r.Cells(If(r.Index = 2, 1, 4)).Value, r.Cells(12).Value)))
    End Sub
End Class
