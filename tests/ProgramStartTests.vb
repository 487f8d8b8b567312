Imports System.IO
Imports System.Reflection
Imports RalteTor

' The program started as RalteTor.exe starts, its screens clicked as a user clicks them.
<Collection("Datenbank")>
Public Class ProgramStartTests
    Implements IDisposable
    ' An invoice as the order editor saves it: 49,90 x 3 at 7 % with 10 % discount, 100 x 2 at 19 %.
    Private Const Rechnung As String =
        "INSERT INTO auftrag (rechnungsnummer, art, firma, nachname, artikel, npreis, anzahl, prosteuer, geldsteuer, bpreis, prorabatt, geldrabatt, rechnungsdatum) VALUES " &
        "('1', 'Rechnung', 'Buchhandel GmbH', 'Muster', 'Fachbuch', '49,9', '3', '7', '9,43', '144,16', '10', '14,97', '2026-03-02 10:00:00'), " &
        "('1', 'Rechnung', 'Buchhandel GmbH', 'Muster', 'Beratung', '100', '2', '19', '38', '238', '0', '0', '2026-03-02 10:00:00');" &
        "INSERT INTO auftragzwei (rechnungsnummer, art, firma, nachname, gesamtnetto, gesamtsteuer, rechnungsbetrag, rechnungsdatum, bezahlt) VALUES " &
        "('1', 'Rechnung', 'Buchhandel GmbH', 'Muster', '334,73', '47,43', '382,16', '2026-03-02 10:00:00', 0);"
    ''' <summary>
    ''' Filled through Antworten together with wache, which Start starts and Dispose stops.
    ''' </summary>
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly wache As Timer = Antworten(meldungen, True)
    Private haupt As Form

    ''' <summary>
    ''' Unlike POSTests, nothing is seeded by default; each test passes all of its SQL. The program
    ''' starts only after the timer is running.
    ''' </summary>
    Private Sub Start(ByVal zusatz As String)
        NeueDb(zusatz)
        wache.Start()
        haupt = Programmstart()
    End Sub

    ''' <summary>
    ''' xUnit disposes each test's class instance, so this runs after every test. Preview and Form7
    ''' windows left open are closed first. ToList copies them because closing a form removes it
    ''' from OpenForms while it is being enumerated. Programmende is skipped when Start never ran.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "VpeVorschau" OrElse TypeOf x Is Form7).ToList()
            f.Close()
        Next
        wache.Stop()
        If haupt IsNot Nothing Then Programmende(haupt)
    End Sub

    ''' <summary>
    ''' Takes Object so Teil's results can be passed without a cast. The method is looked up on
    ''' Control but invoked on the actual control.
    ''' </summary>
    Private Shared Sub Ereignis(ByVal c As Object, ByVal methode As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    Private Function Uebersicht() As ucuebersicht
        ' The overview control is fetched only after the click on PictureBox9.
        Ereignis(Teil(haupt, "PictureBox9"), "OnClick", EventArgs.Empty)
        Return Teil(haupt, "Ucuebersicht2")
    End Function

    ' The loaded invoice saved again through the order editor as a new document keeps its totals.
    Private Sub NeuGespeichertBehaeltDenRabatt()
        Dim uc = Teil(haupt, "Ucauftragzwei")
        ' The tab is selected and DoEvents lets it settle before Button5 saves the document.
        CType(Teil(uc, "TabControl1"), TabControl).SelectTab(2)
        Application.DoEvents()
        Teil(uc, "Button5").PerformClick()
        ' 382,16 follows from the seeded lines. 49,90 × 3 = 149,70, less 10 % (14,97) gives 134,73
        ' net, plus 9,43 tax gives 144,16. 100 × 2 = 200, plus 38 tax gives 238. 144,16 + 238 =
        ' 382,16. The newest row by rowid is the one just saved, compared to two decimals.
        Assert.Equal(382.16, CDbl(Sql("select rechnungsbetrag from auftragzwei order by rowid desc limit 1")), 2)
    End Sub

    <Fact>
    Public Sub UebersichtBearbeitenBehaeltDenRabattDerZeile()
        Start(Rechnung)
        Dim ue = Uebersicht()
        Dim g As DataGridView = Teil(ue, "auftragzweiDataGridView")
        ' The current cell chooses which document the menu item opens.
        g.CurrentCell = g.Rows(0).Cells(1)
        Teil(ue, "ToolStripMenuItem1").PerformClick()
        NeuGespeichertBehaeltDenRabatt()
    End Sub

    <Fact>
    Public Sub AuswertungWeiterbearbeitenBehaeltDenRabattDerZeile()
        Start(Rechnung)
        Dim ue = Uebersicht()
        ' Filters invoices dated 1 to 31 March 2026, which includes the seeded 2 March invoice.
        ' Button1 opens Form7 with the result.
        Teil(ue, "ComboBox1").Text = "Rechnung"
        Teil(ue, "DateTimePicker10").Value = New Date(2026, 3, 1)
        Teil(ue, "DateTimePicker2").Value = New Date(2026, 3, 31)
        Teil(ue, "Button1").PerformClick()
        Dim f7 = CType(Teil(Forms, "Form7"), Form7)
        Teil(f7, "DGV").CurrentCell = Teil(f7, "DGV").Rows(0).Cells(2)
        Teil(f7, "WeiterbearbeitenToolStripMenuItem").PerformClick()
        NeuGespeichertBehaeltDenRabatt()
    End Sub

    <Fact>
    Public Sub ExtrabreiteBonzeileWirdBreitGedruckt()
        ' Header row 1 has extrabreit '1'. The till and one article without an EAN are seeded, so
        ' the sale is made by picking from the lists.
        Start("INSERT INTO bondruck (id, text, fett, unterstrichen, links, extrabreit, pid) VALUES (1, 'Musterladen', '0', '0', '0', '1', '0');" &
              "INSERT INTO kategorie (kategorie) VALUES ('Backwaren');" &
              "INSERT INTO artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, kategorie) VALUES ('Brezel', 101, '7', '2', '1', '10', 'Backwaren');" &
              "INSERT INTO kasselokal (kassierer, bondrucker, kasseauf, pid, tabellenansicht, touch, ecauf) VALUES ('Admin', 'Bondrucker', '0', '1', 'False', 'False', 'False');")
        ' The same start sequence as POSTests.Kasse, written out by hand here.
        CType(Teil(haupt, "tsslbluser"), ToolStripItem).Text = "Admin"
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
        Ereignis(Teil(haupt, "PictureBox17"), "OnClick", EventArgs.Empty)
        Teil(Teil(haupt, "UcPOSEinstellungen1"), "btnkassenstart").PerformClick()
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
        Dim pos = Teil(haupt, "UcPOS1")
        CType(Teil(pos, "ListView1"), ListView).Items.Cast(Of ListViewItem)().First(Function(x) x.Text = "Backwaren").Selected = True
        Application.DoEvents()
        CType(Teil(pos, "ListView2"), ListView).Items.Cast(Of ListViewItem)().First(Function(x) x.Text = "Brezel").Selected = True
        Application.DoEvents()
        Teil(pos, "Button1").PerformClick()
        ' Snapshot of the receipt folder before Button2 and Button5, so the .bin file written by
        ' the payment is the only new one.
        Dim vorher = Directory.GetFiles(Bonordner)
        Teil(pos, "Button2").PerformClick()
        Teil(pos, "tbkundengeld").Text = "10"
        Teil(pos, "Button5").PerformClick()
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        ' GS ! 0x10: double width, normal height
        Assert.True(Enthaelt(bon, New Byte() {29, 33, 16}.Concat(Text.Encoding.GetEncoding(1252).GetBytes("Musterladen")).ToArray()))
    End Sub

    <Fact>
    Public Sub EinheitAnlegenUndLoeschenLaesstZahlungsbedingungenImAuftragseditor()
        ' PictureBox6 shows the order editor. Its payment-terms list must keep the seeded entry
        ' after a unit is added in Ucallg2 and again after that unit is deleted. The same ComboBox
        ' instance is checked each time.
        Start("INSERT INTO zahlungsbedingungen (Feld1) VALUES ('14 Tage netto');")
        Ereignis(Teil(haupt, "PictureBox6"), "OnClick", EventArgs.Empty)
        Dim bedingungen = CType(Teil(Teil(haupt, "Ucauftragzwei"), "ZahlungsbedingungenComboBox"), ComboBox)
        Assert.Contains("14 Tage netto", bedingungen.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        Ereignis(Teil(haupt, "PictureBox10"), "OnClick", EventArgs.Empty)
        Dim allg = Teil(haupt, "Ucallg2")
        Teil(allg, "TextBox3").Text = "Karton"
        Teil(allg, "Button8").PerformClick()
        Assert.Contains("14 Tage netto", bedingungen.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        Teil(allg, "ListBox1").SelectedItem = "Karton"
        Teil(allg, "Button9").PerformClick()
        ' The unit must be gone from the table before the list is checked the last time.
        Assert.Equal("0", Sql("select count(*) from einheit where einheit = 'Karton'"))
        Assert.Contains("14 Tage netto", bedingungen.Items.Cast(Of Object).Select(Function(o) o.ToString()))
    End Sub

    ' The article screen clears the editor's payment terms; the editor reads them again when it is shown.
    <Fact>
    Public Sub ArtikelbildschirmLaesstZahlungsbedingungenImAuftragseditor()
        Start("INSERT INTO zahlungsbedingungen (Feld1) VALUES ('14 Tage 2% Skonto (<Skontobetrag>)');")
        Ereignis(Teil(haupt, "PictureBox6"), "OnClick", EventArgs.Empty)
        Ereignis(Teil(haupt, "PictureBox2"), "OnClick", EventArgs.Empty)
        Ereignis(Teil(haupt, "PictureBox6"), "OnClick", EventArgs.Empty)
        Dim bedingungen = CType(Teil(Teil(haupt, "Ucauftragzwei"), "ZahlungsbedingungenComboBox"), ComboBox)
        ' Assert.Equal on the whole sequence demands exactly one entry, so reading the terms again
        ' when the editor is shown must not add a duplicate.
        Assert.Equal({"14 Tage 2% Skonto (<Skontobetrag>)"}, bedingungen.Items.Cast(Of Object).Select(Function(o) o.ToString()))
    End Sub
End Class
