Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports RalteTor

''' <summary>
''' Tests the invoice control ucauftrag end to end: each test builds the database with NeueDb and
''' seed SQL, hosts the control in a shown form, fills fields and clicks buttons on their tab, then
''' reads the tables back through a separate SqlCe connection to db.sdf. The shared Datenbank
''' collection keeps xUnit from running these tests in parallel with the other classes that use the
''' same database file.
''' </summary>
<Collection("Datenbank")>
Public Class AuftragTests
    ''' <summary>
    ''' A new connection per query sees what the control has committed; the adapter opens and closes
    ''' the connection itself.
    ''' </summary>
    Private Shared Function Abfrage(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using con As New SqlCeConnection("Data Source=" & Path.Combine(Programmordner, "db.sdf"))
            Using a As New SqlCeDataAdapter(sql, con)
                a.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' The tab is selected first because a button on a hidden tab page is not visible, and
    ''' PerformClick raises Click only for a button that can be selected.
    ''' </summary>
    Private Shared Sub Klick(ByVal uc As ucauftrag, ByVal reiter As Integer, ByVal knopf As String)
        CType(Teil(uc, "TabControl1"), TabControl).SelectedIndex = reiter
        Application.DoEvents()
        CType(Teil(uc, knopf), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub RechnungMitZweiZeilenWirdMitNaechsterNummerGespeichert()
        ' One article at price 10, tax 19 and stock 5, and 41 as the last invoice number.
        NeueDb("INSERT INTO artikel (Artikelnummer, Artikel, Preisgruppe, Steuergruppe, Warenbestand, einheit) VALUES (1001, 'Hemd', '10', '19', '5', 'Stk.');" &
               "INSERT INTO rgnr (rgnr) VALUES ('41');")
        Using f As New Form(), uc As New ucauftrag()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            CType(Teil(uc, "FirmaTextBox"), TextBox).Text = "Kunde GmbH"
            CType(Teil(uc, "NachnameTextBox"), TextBox).Text = "Muster"
            CType(Teil(uc, "TabControl1"), TabControl).SelectedIndex = 1
            ' Invoking the grid's CellClick handler on row 0 picks Hemd; Button1 then adds it with
            ' quantity 2.
            uc.GetType().GetMethod("ArtikelDataGridView_CellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {Nothing, New DataGridViewCellEventArgs(0, 0)})
            CType(Teil(uc, "TextBox1"), TextBox).Text = "2"
            Klick(uc, 1, "Button1")
            ' The unit Textzeile makes a text-only line that adds nothing to the total.
            CType(Teil(uc, "cbeinheit"), ComboBox).Text = "Textzeile"
            CType(Teil(uc, "ArtikelTextBox"), TextBox).Text = "Lieferung frei Haus"
            Klick(uc, 1, "Button1")
            ' 2 × 10 plus 19 % tax = 23.80, formatted in the current culture as the control shows
            ' it.
            Assert.Equal((23.8).ToString("#,###0.00"), CType(Teil(uc, "tbrgbetrag"), TextBox).Text)
            Klick(uc, 2, "Button5")
        End Using
        Dim zeilen = Abfrage("select * from auftrag where art = 'Rechnung' order by ID")
        Assert.Equal(2, zeilen.Rows.Count)
        ' The invoice gets 42, one above the stored 41, and stock drops from 5 to 5 − 2 = 3.
        Assert.Equal("42", zeilen.Rows(0)("rechnungsnummer"))
        Assert.Equal("Hemd", zeilen.Rows(0)("artikel"))
        Assert.Equal(3.8, CDbl(zeilen.Rows(0)("geldsteuer")))
        Assert.Equal("Lieferung frei Haus", zeilen.Rows(1)("artikel"))
        Dim kopf = Abfrage("select * from auftragzwei")
        Assert.Equal(1, kopf.Rows.Count)
        Assert.Equal("Kunde GmbH", kopf.Rows(0)("firma"))
        Assert.Equal(23.8, CDbl(kopf.Rows(0)("rechnungsbetrag")))
        Assert.Equal(3.0, CDbl(Abfrage("select Warenbestand from artikel").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub OhneZeilenWirdNichtsGespeichert()
        NeueDb("")
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), f As New Form(), uc As New ucauftrag()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            CType(Teil(uc, "FirmaTextBox"), TextBox).Text = "Kunde GmbH"
            ' Saving with no lines records exactly one message and writes neither a header row nor
            ' an invoice number.
            Klick(uc, 2, "Button5")
        End Using
        Assert.Single(liste)
        Assert.Equal(0, Abfrage("select * from auftragzwei").Rows.Count)
        Assert.Equal(0, Abfrage("select * from rgnr").Rows.Count)
    End Sub
    <Fact>
    Public Sub WeiterbearbeiteterAuftragWirdUnterSeinerNummerUeberschrieben()
        NeueDb("INSERT INTO auftrag (rechnungsnummer, art, artikel) VALUES ('7', 'Rechnung', 'alt');" &
               "INSERT INTO auftragzwei (rechnungsnummer, art) VALUES ('7', 'Rechnung');")
        Using f As New Form(), uc As New ucauftrag()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            ' Number 7 together with lbl29vis makes the save replace the stored line "alt" under 7
            ' instead of drawing a new number from rgnr.
            CType(Teil(uc, "rechnungsnummertb"), TextBox).Text = "7"
            uc.lbl29vis = True
            CType(Teil(uc, "ArtikelTextBox"), TextBox).Text = "neu"
            CType(Teil(uc, "PreisgruppeTextBox"), TextBox).Text = "5"
            CType(Teil(uc, "SteuergruppeComboBox"), ComboBox).Text = "7"
            Klick(uc, 1, "Button1")
            Klick(uc, 2, "Button5")
        End Using
        Dim zeilen = Abfrage("select * from auftrag")
        Assert.Equal(1, zeilen.Rows.Count)
        Assert.Equal("neu", zeilen.Rows(0)("artikel"))
        Assert.Equal("7", zeilen.Rows(0)("rechnungsnummer"))
        Assert.Equal(1, Abfrage("select * from auftragzwei").Rows.Count)
        Assert.Equal(0, Abfrage("select * from rgnr").Rows.Count)
    End Sub
End Class
