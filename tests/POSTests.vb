Imports System.IO
Imports System.Reflection
Imports RalteTor

' Bondrucker: CUPS-Rohdruckwarteschlange "Bondrucker" (stubs/Bondrucker/bonspeicher) mit Ablage /var/spool/bondrucker (siehe .ci/run).
<Collection("Datenbank")>
Public Class POSTests
    ''' <summary>
    ''' Seed for every POS test. bondruck is emptied first, so only rows 1, 2 and 13 print. It then
    ''' adds one category with two articles and one till row for pid 1 that starts closed ('0').
    ''' Apfelsaft (price group 10, tax 19, stock 5) is the only article with an EAN, so only it can
    ''' be scanned. Brezel (price group 2, tax 7, stock 10) must be picked from the lists. Kasse
    ''' appends each test's own SQL after this text.
    ''' </summary>
    Private Const Waren As String = "DELETE FROM bondruck; INSERT INTO bondruck (id, text, fett, unterstrichen, links, extrabreit, pid) VALUES (1, 'Musterladen', '0', '0', '0', '0', '0'), (2, 'Hauptstr. 1', '0', '0', '0', '0', '0'), (13, '', '1', '0', '0', '0', '0');" &
        "INSERT INTO kategorie (kategorie) VALUES ('Getränke');" &
        "INSERT INTO artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie) VALUES ('Apfelsaft', 100, '19', '10', '5', '5', 4006381333931, 'Getränke'), ('Brezel', 101, '7', '2', '1', '10', NULL, 'Getränke');" &
        "INSERT INTO kasselokal (kassierer, bondrucker, kasseauf, pid, tabellenansicht, touch, ecauf) VALUES ('Admin', 'Bondrucker', '0', '1', 'False', 'False', 'False');"
    ''' <summary>
    ''' Collects message texts. Tests assert on it after actions that put up a message, such as the
    ''' missing-cashier text or the 200-bookings text.
    ''' </summary>
    Private ReadOnly meldungen As New List(Of String)
    ''' <summary>
    ''' Created by Antworten together with meldungen. Kasse starts it before Programmstart and Ende
    ''' stops it before Programmende, so it runs for the whole time the program is up.
    ''' </summary>
    Private ReadOnly wache As Timer = Antworten(meldungen, True)
    ''' <summary>
    ''' All three are set by Kasse, so every test must call Kasse before K or einst are used; until
    ''' then they are Nothing.
    ''' </summary>
    Private haupt As Form, pos As ucPOS, einst As ucPOSEinstellungen

    ''' <summary>
    ''' Returns Object, so callers reach Text, Rows, Visible or PerformClick through late binding on
    ''' whatever control Teil finds inside the sale screen.
    ''' </summary>
    Private Function K(ByVal name As String) As Object
        Return Teil(pos, name)
    End Function

    ''' <summary>
    ''' OnClick and OnKeyDown are protected on Control, so they are invoked through reflection to
    ''' raise the event as user input would. The lookup is on Control, but the invoke still runs the
    ''' control's own override. DoEvents then lets the handlers' queued window messages finish
    ''' before the next step reads the UI.
    ''' </summary>
    Private Shared Sub Ereignis(ByVal c As Control, ByVal methode As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ' Startet das Programm wie pw es tut, oeffnet die Kasse und startet sie in den POS-Einstellungen.
    Private Sub Kasse(ByVal zusatz As String, Optional ByVal benutzer As String = "Admin")
        ' The seed is Waren followed by the test's extra SQL, so the extra statements can update
        ' or add to the seeded rows.
        NeueDb(Waren & zusatz)
        wache.Start()
        haupt = Programmstart()
        ' The logged-in user is set through the status label's text. With 'Admin' the cashier
        ' label reads 1 after the start; with 'Gast' it stays empty, as the tests assert.
        CType(Teil(haupt, "tsslbluser"), ToolStripItem).Text = benutzer
        ' The clicks alternate between navigation pictures, and each screen reference is taken
        ' right after the click on its picture.
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
        pos = Teil(haupt, "UcPOS1")
        Ereignis(Teil(haupt, "PictureBox17"), "OnClick", EventArgs.Empty)
        einst = Teil(haupt, "UcPOSEinstellungen1")
        ' Only Admin presses the start button. For other users the till stays as the seed or extra
        ' SQL left it, for example kasseauf '1' in the missing-cashier test.
        If benutzer = "Admin" Then Teil(einst, "btnkassenstart").PerformClick()
        ' Returns to the sale screen, so each test begins selling with the till already in the
        ' state set above.
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Every test in this class calls this after its last UI step and before it reads the receipt
    ''' file or the database. Any control value to be asserted afterwards is therefore read into a
    ''' local first.
    ''' </summary>
    Private Sub Ende()
        wache.Stop()
        Programmende(haupt)
    End Sub

    ''' <summary>
    ''' Puts two lines into the sale: Apfelsaft by its EAN with 10 % discount, and Brezel twice
    ''' through the category and article lists. The discount is typed after the scan and before
    ''' Button1, so it goes with the Apfelsaft line. DoEvents after each selection lets the list
    ''' handlers run before the next list is searched. First throws if the category or the article
    ''' is not listed.
    ''' </summary>
    Private Sub ZweiArtikel()
        K("tbartnr").Text = "4006381333931"
        Ereignis(CType(K("tbartnr"), Control), "OnKeyDown", New KeyEventArgs(Keys.Enter))
        K("cbrabatt").Text = "10"
        K("Button1").PerformClick()
        CType(K("ListView1"), ListView).Items.Cast(Of ListViewItem)().First(Function(x) x.Text = "Getränke").Selected = True
        Application.DoEvents()
        CType(K("ListView2"), ListView).Items.Cast(Of ListViewItem)().First(Function(x) x.Text = "Brezel").Selected = True
        Application.DoEvents()
        K("tbanzahl").Text = "2"
        K("Button1").PerformClick()
    End Sub

    ''' <summary>
    ''' The first half of ZweiArtikel without a discount. Enter in the article-number box looks the
    ''' EAN up before Button1 adds the line.
    ''' </summary>
    Private Sub Scanne(ByVal ean As String)
        K("tbartnr").Text = ean
        Ereignis(CType(K("tbartnr"), Control), "OnKeyDown", New KeyEventArgs(Keys.Enter))
        K("Button1").PerformClick()
    End Sub

    ''' <summary>
    ''' Receipt text is searched as code page 1252 bytes, which also covers umlauts such as the one
    ''' in Kassenöffnung.
    ''' </summary>
    Private Shared Function Cp(ByVal s As String) As Byte()
        Return Text.Encoding.GetEncoding(1252).GetBytes(s)
    End Function

    <Fact>
    Public Sub BarverkaufMitRabattBuchtUndDrucktDenBon()
        Kasse("")
        Assert.Equal("Kassenabschluß", Teil(einst, "btnkassenstart").Text)
        Assert.Equal("1", K("lblkassierer").Text)
        ZweiArtikel()
        Assert.Equal(2, K("DataGridView1").Rows.Count)
        ' Snapshot of the receipt folder before paying. NeueDatei later picks the .bin file that
        ' appeared since, so the snapshot must be taken before the click that prints.
        Dim vorher = Directory.GetFiles(Bonordner)
        K("Button2").PerformClick()
        Assert.True(K("Panel2").Visible)
        K("tbkundengeld").Text = "50"
        K("Button5").PerformClick()
        Ende()
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        ' The expected amounts fit the seed. Apfelsaft is 10 × 1,19 = 11,90, less 10 % = 10,71.
        ' Brezel is 2 × 2,14 = 4,28. The total is 14,99, and 50 given less 14,99 leaves 35,01.
        For Each stueck In {"Musterladen", "Hauptstr. 1", "Apfelsaft", "Brezel", "14,99", "35,01", "4006381333931"}
            Assert.True(Enthaelt(bon, Cp(stueck)), stueck)
        Next
        Assert.True(Enthaelt(bon, New Byte() {29, 118, 48}))
        Assert.True(Enthaelt(bon, New Byte() {27, 112, 0}))
        ' There is one cash-book row per article, both for cashier number 1. Stock drops from 5 to
        ' 4 and from 10 to 8 because Brezel was sold twice.
        Assert.Equal("Bar|Apfelsaft|1" & vbLf & "Bar|Brezel|1", Sql("select zahlart, artikel, kassierernr from kassenbuch order by id"))
        Assert.Equal("2", Sql("select count(*) from statistik"))
        Assert.Equal("4|8", Sql("select group_concat(Warenbestand, '|') from artikel"))
    End Sub

    <Fact>
    Public Sub KartenzahlungBuchtEC()
        Kasse("")
        ZweiArtikel()
        K("Button2").PerformClick()
        K("Button7").PerformClick()
        Ende()
        Assert.Equal("EC|EC", Sql("select group_concat(zahlart, '|') from kassenbuch"))
    End Sub

    <Fact>
    Public Sub OhneKassiererWirdDerVerkaufAbgelehnt()
        ' The till is opened by SQL because Kasse only presses the start button for Admin. 'Gast'
        ' has no cashier, so the payment click must be refused and nothing booked.
        Kasse("UPDATE kasselokal SET kasseauf = '1';", "Gast")
        Assert.Equal("", K("lblkassierer").Text)
        ZweiArtikel()
        K("Button2").PerformClick()
        K("Button5").PerformClick()
        Ende()
        Assert.Contains("Bitte einen Kassierer und einen Bondrucker angeben.", meldungen)
        Assert.Equal("0", Sql("select count(*) from kassenbuch"))
    End Sub

    <Fact>
    Public Sub NachZweihundertBuchungenBleibtDieZahlungGesperrt()
        ' A single seeded cash-book row with id 200 is enough to trigger the lock and its message.
        Kasse("INSERT INTO kassenbuch (id, kassenbonnummer) VALUES (200, 'alt');")
        ZweiArtikel()
        K("Button2").PerformClick()
        ' Captured before Ende, like the other control values these tests assert after shutting
        ' down.
        Dim gesperrt = Not K("Panel2").Visible
        Ende()
        Assert.True(gesperrt)
        Assert.Contains(meldungen, Function(m) m.Contains("Sie haben jetzt 200 Kassenbuchungen erstellt"))
    End Sub

    <Fact>
    Public Sub BonWirdZurRechnung()
        Kasse("")
        ZweiArtikel()
        ' Button12 hands the sale to the order editor. The editor must be visible, typed as
        ' Rechnung and hold both sale lines; the grid's new-row placeholder is not counted.
        K("Button12").PerformClick()
        Dim auftrag = Teil(haupt, "Ucauftragzwei")
        Dim art = Teil(auftrag, "ComboBox1").Text, zeilen = CType(Teil(auftrag, "DataGridView2"), DataGridView).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
        Dim sichtbar = auftrag.Visible
        Ende()
        Assert.True(sichtbar)
        Assert.Equal("Rechnung", art)
        Assert.Equal(2, zeilen)
    End Sub

    <Fact>
    Public Sub KassenladeOhneVerkaufGehtAufUndWirdGebucht()
        Kasse("")
        Dim vorher = Directory.GetFiles(Bonordner)
        ' PictureBox2 on the sale screen works without any sale. The receipt must still carry
        ' Kassenöffnung and the same byte sequence checked after the cash sale, and one cash-book
        ' row is written with Kassenöffnung as its receipt number.
        Ereignis(CType(K("PictureBox2"), Control), "OnClick", EventArgs.Empty)
        Ende()
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        Assert.True(Enthaelt(bon, Cp("Kassenöffnung")))
        Assert.True(Enthaelt(bon, New Byte() {27, 112, 0}))
        Assert.Equal("1", Sql("select count(*) from kassenbuch where kassenbonnummer = 'Kassenöffnung'"))
    End Sub

    <Fact>
    Public Sub KasseImEigenenFenster()
        Kasse("")
        Ereignis(Teil(haupt, "PictureBox18"), "OnClick", EventArgs.Empty)
        ' Single fails unless exactly one form of type kassa is open. Its own UcPOS1 must list the
        ' seeded category too.
        Dim fenster = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = "kassa")
        Dim gruppen = CType(Teil(Teil(fenster, "UcPOS1"), "ListView1"), ListView).Items.Cast(Of ListViewItem)().Select(Function(x) x.Text).ToList()
        ' This extra window is closed before Ende shuts the program down.
        fenster.Close()
        Ende()
        Assert.Contains("Getränke", gruppen)
    End Sub

    <Fact>
    Public Sub BareinlageErhoehtDenKassenbestand()
        ' One cash-book row with balance 100 gives the deposit a previous balance. Adding 40
        ' yields 140 in the new row with id 2, and the cash-stock table records 40 in and 0 out.
        Kasse("INSERT INTO kassenbuch (kassenbonnummer, kassierer, zahlart, kassenbestand, pid) VALUES ('5', 'Admin', 'Bar', '100', '1');")
        ' The deposit form is created directly. Show and DoEvents let it load before its controls
        ' are set.
        Dim einlage As New geldinbarkasse()
        einlage.Show()
        Application.DoEvents()
        CType(Teil(einlage, "NumericUpDown1"), NumericUpDown).Value = 40
        CType(Teil(einlage, "TextBox1"), TextBox).Text = "Wechselgeld"
        CType(Teil(einlage, "Button1"), Button).PerformClick()
        Ende()
        Assert.Equal("Bareinlage|Bareinlage: Wechselgeld|140", Sql("select kassenbonnummer, artikel, kassenbestand from kassenbuch where id = 2"))
        Assert.Equal("40|0", Sql("select kassenzunahme, kassenentnahme from kassenbestand"))
    End Sub

    <Fact>
    Public Sub NurMinusAlsGegebenesGeldDrucktDenBonMitDemBetrag()
        Kasse("")
        Scanne("4006381333931")
        K("Button2").PerformClick()
        Dim vorher = Directory.GetFiles(Bonordner)
        ' A lone minus as the money given still prints a receipt with the sale amount: 11,90,
        ' which is Apfelsaft at 10 × 1,19. Button5 also stays enabled afterwards.
        K("tbkundengeld").Text = "-"
        K("Button5").PerformClick()
        Dim nochOffen = K("Button5").Enabled
        Ende()
        Dim datei = NeueDatei(Bonordner, vorher, "*.bin")
        Assert.NotNull(datei)
        Dim bon = File.ReadAllBytes(datei)
        Assert.True(Enthaelt(bon, Cp("Geld gegeben: 11,90")))
        Assert.True(nochOffen)
    End Sub

    <Fact>
    Public Sub NullProzentZeileStehtAufDemBonNebenAnderenSaetzen()
        ' Adds Zeitung with tax group 0 and price group 3 next to Apfelsaft at 19, and sets a
        ' third rate of 16. The receipt must carry a 19 % line and a 0 % line with 3,00.
        Kasse("UPDATE einstellungen SET steuersatz3 = '16'; INSERT INTO artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie) VALUES ('Zeitung', 102, '0', '3', '2', '10', 4000000000006, 'Getränke');")
        Scanne("4006381333931")
        Scanne("4000000000006")
        K("Button2").PerformClick()
        Dim vorher = Directory.GetFiles(Bonordner)
        K("tbkundengeld").Text = "20"
        K("Button5").PerformClick()
        Ende()
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        Assert.True(Enthaelt(bon, Cp("19%    ")))
        Assert.True(Enthaelt(bon, Cp("0%    3,00")))
    End Sub

    <Fact>
    Public Sub NullProzentZeileStehtAufDemEcBonNebenAnderenSaetzen()
        ' Same data as the cash test, but paid by card through Button7, so the 0 % line must
        ' appear on that receipt path as well.
        Kasse("UPDATE einstellungen SET steuersatz3 = '16'; INSERT INTO artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie) VALUES ('Zeitung', 102, '0', '3', '2', '10', 4000000000006, 'Getränke');")
        Scanne("4006381333931")
        Scanne("4000000000006")
        K("Button2").PerformClick()
        Dim vorher = Directory.GetFiles(Bonordner)
        K("Button7").PerformClick()
        Ende()
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        Assert.True(Enthaelt(bon, Cp("19%    ")))
        Assert.True(Enthaelt(bon, Cp("0%    3,00")))
    End Sub

    <Fact>
    Public Sub BonZurRechnungUebernimmtEanUndGibtHandpostenKeineFremdenWerte()
        Kasse("")
        Scanne("4006381333931")
        ' Button9, TextBox1 to TextBox3, ComboBox1 and Button11 add a free item, Pfand 1 × 0,25 at
        ' 19, as the second sale line.
        K("Button9").PerformClick()
        K("TextBox1").Text = "Pfand"
        K("TextBox2").Text = "1"
        K("TextBox3").Text = "0,25"
        K("ComboBox1").Text = "19"
        K("Button11").PerformClick()
        Assert.Equal(2, K("DataGridView1").Rows.Count)
        K("Button12").PerformClick()
        Dim zeilen = CType(Teil(Teil(haupt, "Ucauftragzwei"), "DataGridView2"), DataGridView).Rows
        ' In the editor grid, cell 14 of the scanned line must hold its EAN. For the free item,
        ' cell 4 must be 0 and cell 15 'ohne Kategorie', so no value from the scanned line is
        ' carried over.
        Dim ean = zeilen(0).Cells(14).Value, preis = zeilen(1).Cells(4).Value, kategorie = zeilen(1).Cells(15).Value
        Ende()
        Assert.Equal("4006381333931", ean)
        Assert.Equal(0.0, CDbl(preis))
        Assert.Equal("ohne Kategorie", kategorie)
    End Sub

    <Fact>
    Public Sub KassenabschlussSchliesstNurDieseKasse()
        ' Adds a second till row for pid 2 that is already open. Closing from pid 1's settings
        ' must set only pid 1's kasseauf to '0'.
        Kasse("INSERT INTO kasselokal (kassierer, bondrucker, kasseauf, pid, tabellenansicht, touch, ecauf) VALUES ('Admin', 'Bondrucker', '1', '2', 'False', 'False', 'False');")
        Ereignis(Teil(haupt, "PictureBox17"), "OnClick", EventArgs.Empty)
        ' Kasse already started the till for Admin, so this click closes it and turns the button
        ' text back to Starte Kasse.
        Teil(einst, "btnkassenstart").PerformClick()
        Dim knopf = Teil(einst, "btnkassenstart").Text
        Ende()
        Assert.Equal("Starte Kasse", knopf)
        Assert.Equal("0", Sql("select kasseauf from kasselokal where pid = '1'"))
        Assert.Equal("1", Sql("select kasseauf from kasselokal where pid = '2'"))
    End Sub
End Class
