Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports RalteTor

<Collection("Datenbank")>
Public Class AuftragTests
    Private Shared ReadOnly Programmordner As String = Path.GetDirectoryName(GetType(ucauftrag).Assembly.Location)

    Private Shared Sub NeueDb(ByVal zusatz As String)
        Dim src = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(src, "001_RalteTor/src/db.sql"))
            src = Path.GetDirectoryName(src.TrimEnd("/"c))
        Loop
        For Each datei In {"db.sdf", "db.sdf-wal", "db.sdf-shm"}
            File.Delete(Path.Combine(Programmordner, datei))
        Next
        Using p = Process.Start(New ProcessStartInfo("sqlite3", Path.Combine(Programmordner, "db.sdf")) With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
            p.StandardInput.Write(File.ReadAllText(Path.Combine(src, "001_RalteTor/src/db.sql")) & zusatz)
            p.StandardInput.Close()
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    Private Shared Function Teil(Of T)(ByVal o As Object, ByVal name As String) As T
        Return CType(o.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(o), T)
    End Function

    Private Shared Function Abfrage(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using con As New SqlCeConnection("Data Source=" & Path.Combine(Programmordner, "db.sdf"))
            Using a As New SqlCeDataAdapter(sql, con)
                a.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ' Closes the message boxes the editor shows and keeps their captions.
    Private Shared Function Meldungen(ByVal liste As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each fo In Application.OpenForms.Cast(Of Form).ToList()
                                   If fo.GetType().Name.Contains("MessageBox") Then
                                       liste.Add(fo.Text)
                                       fo.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Klick(ByVal uc As ucauftrag, ByVal reiter As Integer, ByVal knopf As String)
        Teil(Of TabControl)(uc, "TabControl1").SelectedIndex = reiter
        Application.DoEvents()
        Teil(Of Button)(uc, knopf).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub RechnungMitZweiZeilenWirdMitNaechsterNummerGespeichert()
        NeueDb("INSERT INTO artikel (Artikelnummer, Artikel, Preisgruppe, Steuergruppe, Warenbestand, einheit) VALUES (1001, 'Hemd', '10', '19', '5', 'Stk.');" &
               "INSERT INTO rgnr (rgnr) VALUES ('41');")
        Using f As New Form(), uc As New ucauftrag()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            Teil(Of TextBox)(uc, "FirmaTextBox").Text = "Kunde GmbH"
            Teil(Of TextBox)(uc, "NachnameTextBox").Text = "Muster"
            Teil(Of TabControl)(uc, "TabControl1").SelectedIndex = 1
            uc.GetType().GetMethod("ArtikelDataGridView_CellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {Nothing, New DataGridViewCellEventArgs(0, 0)})
            Teil(Of TextBox)(uc, "TextBox1").Text = "2"
            Klick(uc, 1, "Button1")
            Teil(Of ComboBox)(uc, "cbeinheit").Text = "Textzeile"
            Teil(Of TextBox)(uc, "ArtikelTextBox").Text = "Lieferung frei Haus"
            Klick(uc, 1, "Button1")
            Assert.Equal((23.8).ToString("#,###0.00"), Teil(Of TextBox)(uc, "tbrgbetrag").Text)
            Klick(uc, 2, "Button5")
        End Using
        Dim zeilen = Abfrage("select * from auftrag where art = 'Rechnung' order by ID")
        Assert.Equal(2, zeilen.Rows.Count)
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
            Teil(Of TextBox)(uc, "FirmaTextBox").Text = "Kunde GmbH"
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
            Teil(Of TextBox)(uc, "rechnungsnummertb").Text = "7"
            Teil(Of TextBox)(uc, "ArtikelTextBox").Text = "neu"
            Teil(Of TextBox)(uc, "PreisgruppeTextBox").Text = "5"
            Teil(Of ComboBox)(uc, "SteuergruppeComboBox").Text = "7"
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
