Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports RalteTor

' Finanzzentrale: Artikelstatistik, Finanzauswertung, Eingangsrechnungen, Barentnahme, Kassenbuch online.
' Meldungen (MsgBox) beantwortet ein Timer und merkt sich ihren Text.
<Collection("Datenbank")>
Public Class FinanceTests
    Implements IDisposable
    ''' <summary>
    ''' Collects the text of each message the timer answers. Tests assert it empty where no dialog
    ''' may appear.
    ''' </summary>
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly uhr As Timer
    ''' <summary>
    ''' Captured once per test instance, so every row a test writes with it shares one timestamp.
    ''' </summary>
    Private ReadOnly heute As String = Now.ToString("yyyy-MM-dd HH:mm:ss")

    Public Sub New()
        NeueDb()
        ' Points |DataDirectory| at the program folder. Typed adapters and forms then use the same
        ' db.sdf that Sql and Abfrage open directly.
        AppDomain.CurrentDomain.SetData("DataDirectory", Programmordner)
        uhr = Antworten(meldungen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposes the answering timer, then closes every window the test left open except Form1
        ' and pw.
        uhr.Dispose()
        ' Form1 stays: closing it asks "beenden?" and ends the program.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not TypeOf x Is Form1 AndAlso Not TypeOf x Is pw).ToList()
            f.Close()
        Next
    End Sub

    Private Shared Sub Sql(ByVal text As String, ByVal ParamArray werte() As Object)
        Using con As New SqlCeConnection("Data Source=" & Path.Combine(Programmordner, "db.sdf")), cmd As New SqlCeCommand(text, con)
            For i = 0 To werte.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, werte(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Fill opens and closes the connection itself. The returned table stays detached from the
    ''' database.
    ''' </summary>
    Private Shared Function Abfrage(ByVal text As String) As DataTable
        Dim dt As New DataTable
        Using con As New SqlCeConnection("Data Source=" & Path.Combine(Programmordner, "db.sdf")), a As New SqlCeDataAdapter(text, con)
            a.Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Function Offen(ByVal typ As String) As Form
        ' Single throws unless exactly one open form has that type name. A test must not leave two
        ' windows of the same kind open.
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = typ)
    End Function

    Private Shared Function Zeilen(ByVal f As Form) As List(Of Object())
        ' Turns each grid row into an array of its cell values in column order. Tests compare
        ' these arrays with whole expected arrays.
        Return CType(f.Controls("DataGridView1"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()).ToList()
    End Function

    ' Eine Kassenzeile wie ucPOS.7.vb sie schreibt (Zahlen als Text in der aktuellen Kultur).
    Private Shared Sub Verkauf(ByVal datum As String, ByVal nr As String, ByVal artikel As String, ByVal anzahl As Double, ByVal netto As Double, ByVal brutto As Double, ByVal ek As Double, ByVal rabatt As Double, Optional ByVal terminal As String = "1")
        ' Only the varying columns are parameters. kunde is always empty and the other columns are
        ' fixed, so the customer statistic sees a single customer.
        Sql("insert into statistik (datum, artikelnummer, artikel, anzahl, nettogesamt, bruttogesamt, ekgesamt, rabattgeld, art, kunde, zahlart, terminal, verkaeufer, kategorie, lieferant) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 'POS', '', 'BAR', @p8, 'Admin', 'Kleidung', 'Stoff AG')",
            datum, nr, artikel, CStr(anzahl), CStr(netto), CStr(brutto), CStr(ek), CStr(rabatt), terminal)
    End Sub

    ''' <summary>
    ''' Writes three sales dated today and one dated 2020. The tests expect the 2020 sale to fall
    ''' outside the period the statistic control starts with.
    ''' </summary>
    Private Sub Kassenverkaeufe()
        Verkauf(heute, "1001", "Hemd", 2, 20, 23.8, 8, 0)
        Verkauf(heute, "1002", "Hose", 1, 20, 23.8, 9, 2.38, "2")
        Verkauf(heute, "1001", "Hemd", 1, 10, 11.9, 4, 0)
        Verkauf("2020-01-10 10:00:00", "1003", "Alt", 5, 5, 5.95, 2.5, 0)
    End Sub

    <Fact>
    Public Sub MeistverkaufteArtikelSummierenDenZeitraumJeArtikel()
        Kassenverkaeufe()
        Klick(Zeige(New ucartikelstatistik()), "btnrenner")
        Dim z = Zeilen(Offen("starenner"))
        Assert.Equal(2, z.Count)
        ' Hemd sums its two rows. Net is 20+10=30, gross 23.8+11.9=35.7, purchase 8+4=12 and
        ' quantity 2+1=3. The 18 is net minus purchase, 30-12.
        Assert.Equal({"Hemd", "1001", 30.0, 35.7, 12.0, 3.0, 18.0}, z(0))
        ' Hose has a single row, and its margin is 20-9=11.
        Assert.Equal({"Hose", "1002", 20.0, 23.8, 9.0, 1.0, 11.0}, z(1))
        Assert.Empty(meldungen)
    End Sub

    <Fact>
    Public Sub KundenstatistikFuehrtDenRabattVorDerAnzahl()
        Kassenverkaeufe()
        Klick(Zeige(New ucartikelstatistik()), "btnkunde")
        ' All sales share the empty customer, giving one row. Net is 20+20+10=50, gross 59.5,
        ' purchase 8+9+4=21, discount 2.38 from the Hose sale, quantity 2+1+1=4 and margin
        ' 50-21=29. The discount column comes before the quantity.
        Assert.Equal({"", 50.0, 59.5, 21.0, 2.38, 4.0, 29.0}, Zeilen(Offen("stakunde")).Single())
    End Sub

    <Fact>
    Public Sub ArbeitsplatzstatistikZeigtNurDenGewaehltenArbeitsplatz()
        Kassenverkaeufe()
        Dim uc = Zeige(New ucartikelstatistik())
        ' Only the Hose sale was written with terminal "2"; the others use the default "1".
        CType(Teil(uc, "cbterminal"), ComboBox).SelectedItem = "2"
        Klick(uc, "btnterminal")
        Assert.Equal("Hose", Zeilen(Offen("staterminal")).Single()(0))
    End Sub

    <Fact>
    Public Sub ZeitraumOhneVerkaeufeGibtLeereTabellen()
        Kassenverkaeufe()
        Dim uc = Zeige(New ucartikelstatistik())
        ' January 2021 contains none of the four sales.
        CType(Teil(uc, "DateTimePicker1"), DateTimePicker).Value = New Date(2021, 1, 1)
        CType(Teil(uc, "DateTimePicker2"), DateTimePicker).Value = New Date(2021, 1, 31)
        Klick(uc, "btnrenner")
        Klick(uc, "btnwarengruppe")
        ' Both statistic windows must open with no rows and without a message.
        Assert.Empty(Zeilen(Offen("starenner")))
        Assert.Empty(Zeilen(Offen("stawarengruppe")))
        Assert.Empty(meldungen)
    End Sub

    <Fact>
    Public Sub FinanzauswertungZeigtDenRechnungsumsatzImZeitraum()
        ' Only the two invoices dated yesterday count. The offer has another art and the 2020
        ' invoice lies outside the period, so the total is 100 + 50.5 = 150.5.
        Sql("insert into auftragzwei (art, firma, nachname, gesamtnetto, rechnungsdatum) values ('Rechnung', 'Kunde GmbH', 'Muster', @p0, @p1), ('Rechnung', 'Andere AG', 'Meier', @p2, @p1), ('Angebot', 'X', 'Y', '999', @p1), ('Rechnung', 'Alt', 'Z', '500', '2020-01-01 00:00:00')",
            CStr(100), Now.AddDays(-1).ToString("yyyy-MM-dd HH:mm:ss"), CStr(50.5))
        Klick(Zeige(New ucauswertung()), "btnauswertung")
        Dim f = Offen("Formauswertung")
        ' CStr renders the expected sum in the current culture, matching the label text.
        Assert.Equal(CStr(150.5), CType(Teil(f, "lblgesamtumsatz"), Label).Text)
        ' The chart must hold two points, matching the two invoices that count.
        Assert.Equal(2, CType(Teil(f, "Chart1"), DataVisualization.Charting.Chart).Series("Umsatz").Points.Count)
    End Sub

    <Fact>
    Public Sub EingangsrechnungBarMindertDenKassenbestand()
        ' Writes an opening cash balance of 500 that the cash-paid invoice is deducted from.
        Sql("insert into kassenbuch (datum, kassenbonnummer, kassierer, zahlart, kassenbestand, pid) values (@p0, '1', 'Admin', 'Bar', @p1, '1')", heute, CStr(500))
        Dim f = Zeige(New eingangsrechnungen())
        CType(Teil(f, "TextBox1"), TextBox).Text = "ER-4711"
        CType(Teil(f, "TextBox2"), TextBox).Text = CStr(119)
        CType(Teil(f, "TextBox3"), TextBox).Text = CStr(100)
        CType(Teil(f, "cbezahltper"), ComboBox).Text = "Bar"
        Klick(f, "Button1")
        Dim r = Abfrage("select * from kassenbuch where kassenbonnummer = 'Eingangsrechnung'").Rows.Cast(Of DataRow).Single()
        ' Outflows are stored as negative values. Gross is 119, net 100 and tax 119-100=19,
        ' leaving a new balance of 500-119=381.
        Assert.Equal({"AUSGABE: ER-4711", CStr(-119), CStr(-100), CStr(-19), CStr(381)}, {r("artikel"), r("preis"), r("gesamtnetto"), r("gesamtsteuer1"), r("kassenbestand")})
        Assert.Empty(meldungen)
    End Sub

    <Fact>
    Public Sub BarentnahmeWirdImKassenbuchGebucht()
        Sql("insert into kassenbuch (datum, kassenbonnummer, kassierer, zahlart, kassenbestand, pid, kasseaufdate) values (@p0, '1', 'Admin', 'Bar', @p1, '1', @p0)", heute, CStr(500))
        Dim f = Zeige(New geldausbarkasse())
        CType(Teil(f, "NumericUpDown1"), NumericUpDown).Value = 40
        CType(Teil(f, "TextBox1"), TextBox).Text = "Porto"
        Klick(f, "Button1")
        Dim r = Abfrage("select * from kassenbuch where kassenbonnummer = 'Barentnahme'").Rows.Cast(Of DataRow).Single()
        ' The withdrawal is booked as -40 under the current cashier, leaving 500-40=460.
        Assert.Equal({"Barentnahme: Porto", CStr(-40), CStr(460), "Admin"}, {r("artikel"), r("preis"), r("kassenbestand"), r("kassierer")})
        ' The same -40 must also be recorded in the kassenbestand table.
        Assert.Equal(CStr(-40), Abfrage("select kassenentnahme from kassenbestand").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub OnlineKassenbuchUebernimmtDieOffenenEintraegeDesServers()
        ' The server database is shared, so the T13 rows of earlier runs are deleted before the
        ' test writes its own users and one trip.
        Dim server As New MySqlLib3.MySqlLib("http://kassenbuch.example/db/query.php", True)
        ' The server rows hold the lowercase clsHash SHA512 result of the same password that
        ' einstellungen receives in plain text below.
        Dim hash As String = clsHash.HashString("geheim", clsHash.HASH.SHA512).ToLower()
        server.Query("delete from daten where firma = 'T13'")
        server.Query("delete from `user` where firma = 'T13'")
        server.Query("insert into `user` (firma, user, passwort) values ('T13', 'chef', '" & hash & "'), ('T13', 'fahrer1', '" & hash & "')")
        server.Query("insert into daten (firma, user, datum, text, fahrer, von, nach, km, einzahlung, wechselgeld, steuer, einnahme, entnahme) values ('T13', 'fahrer1', '" & heute & "', 'Tour 1', 'fahrer1', 'Berlin', 'Potsdam', 35, '" & CStr(0) & "', '" & CStr(20) & "', '19', '" & CStr(50.5) & "', '" & CStr(0) & "')")
        ' Points the online cash book settings in row ID 4 at the test company, user and password.
        Sql("update einstellungen set kbouser = 'chef', kbopasswort = 'geheim', kbofirma = 'T13' where ID = 4")
        Dim uc = Zeige(New uconline())
        Klick(uc, "Button1")
        Dim fahrer = CType(Teil(uc, "cbfahrer"), ComboBox)
        ' Button1 loads the company's users, and both inserted users must appear in this order.
        Assert.Equal({"chef", "fahrer1"}, fahrer.Items.Cast(Of String)())
        fahrer.SelectedItem = "fahrer1"
        Klick(uc, "btnuserladen")
        Klick(uc, "Button2")
        Dim r = Abfrage("select * from onlinekassenbuch").Rows.Cast(Of DataRow).Single()
        ' The local einnahme holds the amount as n2 text in the current culture, while km keeps
        ' the server's "35".
        Assert.Equal({"fahrer1", "Tour 1", "35", (50.5).ToString("n2")}, {r("benutzer"), r("text"), r("km"), r("einnahme")})
        ' After the import, the server row must be flagged abgerechnet = "ja".
        Assert.Equal("ja", server.Query("select abgerechnet from daten where firma = 'T13'").Row.Single().Columns("abgerechnet"))
        Dim liste = Zeige(New kassenbuchonline())
        Klick(liste, "Button4")
        Assert.Equal(50.5, CType(Teil(liste, "DataGridView1"), DataGridView).Rows(1).Cells(11).Value)
    End Sub
End Class
