Imports System.IO
Imports System.Reflection
Imports RalteTor

' Bildschirme Lieferanten, Benutzerverwaltung/Anmeldung, Boneinstellungen, Stammdaten, Artikelimport.
' Meldungen (MsgBox) beantwortet ein Timer mit "Ja" und merkt sich ihren Text.
<Collection("Datenbank")>
Public Class SuppliersUsersImportTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly uhr As Timer

    Public Sub New()
        ' Each test instance starts from a newly created database, so row counts and generated
        ' numbers such as lieferantennummer "1" are predictable.
        NeueDb()
        uhr = Antworten(meldungen)
        AddHandler Application.ThreadException, AddressOf Ausnahme
    End Sub

    ' Ohne Handler beendet Mono bei einer Ausnahme in der Nachrichtenschleife (anderer Bildschirme von Form1) das Programm samt Testfenstern.
    Private Sub Ausnahme(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        ' Writes the exception to the console instead of letting it end the process, so a failure
        ' inside a screen's handler surfaces through the test's own assertions.
        Console.WriteLine(e.Exception)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Detaches the handler before the next instance attaches its own; otherwise handlers from
        ' earlier tests would pile up on the shared Application event.
        RemoveHandler Application.ThreadException, AddressOf Ausnahme
        uhr.Dispose()
        FensterZu()
    End Sub

    ''' <summary>
    ''' Calls the control's non-public DataGridView1_CellClick directly with a Nothing sender and
    ''' column 0 of row zeile, so the handler must work from the event args alone.
    ''' </summary>
    Private Shared Sub Zeilenklick(ByVal uc As Object, ByVal zeile As Integer)
        uc.GetType().GetMethod("DataGridView1_CellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {Nothing, New DataGridViewCellEventArgs(0, zeile)})
    End Sub

    ' Standardinstanz aus My.Forms des Programms (Form1, importfehler, ...)
    <Fact>
    Public Sub LieferantWirdGespeichertUndNachNeustartGezeigt()
        Dim uc = Zeige(New uclieferanten())
        Setze(uc, "tbfirma", "Holzhandel Berg GmbH")
        Setze(uc, "tbort", "Kassel")
        Klick(uc, "btnspeichern")
        ' A second, newly built control proves the supplier was read back from the database rather
        ' than kept in the first control's memory.
        Dim neu = Zeige(New uclieferanten())
        Dim grid = CType(Teil(neu, "DataGridView1"), DataGridView)
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal("Holzhandel Berg GmbH", grid.Rows(0).Cells("firma").Value)
        ' The number is assigned on save; "1" is expected because the table was empty before.
        Assert.Equal("1", grid.Rows(0).Cells("lieferantennummer").Value)
    End Sub

    <Fact>
    Public Sub LieferantAendernUndLoeschen()
        NeueDb("insert into lieferanten (firma, ort, lieferantennummer) values ('Stahl AG', 'Bonn', '7');")
        Dim uc = Zeige(New uclieferanten())
        ' Selecting row 0 must copy the stored values into the edit fields, which the Bonn check
        ' confirms before editing.
        Zeilenklick(uc, 0)
        Assert.Equal("Bonn", CType(Teil(uc, "tbort"), TextBox).Text)
        Setze(uc, "tbort", "Köln")
        Klick(uc, "btnspeichern")
        Assert.Equal("Köln", Sql("select ort from lieferanten where firma = 'Stahl AG'"))
        ' A count of 1 after saving shows that saving a selected supplier updates it instead of
        ' inserting a copy.
        Assert.Equal("1", Sql("select count(*) from lieferanten"))
        Klick(uc, "btnloeschen")
        Assert.Equal("0", Sql("select count(*) from lieferanten"))
    End Sub

    <Fact>
    Public Sub BenutzerAnlegenAnmeldenUndRechtEntziehen()
        Dim bv = Zeige(New benutzerverwaltung())
        Klick(bv, "btnneu")
        Setze(bv, "tbusers", "kasse1")
        Setze(bv, "tbpasswort", "geheim")
        CType(Teil(bv, "cbimportexport"), CheckBox).Checked = True
        Klick(bv, "btnspeichern")
        ' Saving writes the user to both users (the rights flag as "1") and kassierer (the
        ' password).
        Assert.Equal("1", Sql("select importexport from users where users = 'kasse1'"))
        Assert.Equal("geheim", Sql("select kassiererpasswort from kassierer where kassierername = 'kasse1'"))

        Dim f1 = CType(Standard("Form1"), Form)
        f1.Show()
        Application.DoEvents()
        ' lbluser sits inside the Start2 control of Form1, so the lookup goes through two levels.
        Dim lbluser = CType(Teil(Teil(f1, "Start2"), "lbluser"), Label)
        Dim an = CType(Standard("anmeldung"), Form)
        an.Show()
        Application.DoEvents()
        Setze(an, "cbbenutzer", "kasse1")
        Setze(an, "tbpasswort", "falsch")
        Klick(an, "Button1")
        ' After a wrong password the shown user stays Admin and the error text must have been
        ' captured from the message box.
        Assert.Equal("Admin", lbluser.Text)
        Assert.Contains("Benutzername oder Passwort ist falsch.", meldungen)
        Setze(an, "tbpasswort", "geheim")
        Klick(an, "Button1")
        Assert.Equal("kasse1", lbluser.Text)
        Assert.Equal("kasse1", CType(Teil(f1, "tsslbluser"), ToolStripItem).Text)

        Dim nav = CType(Teil(f1, "PictureBox3"), PictureBox)
        ' PictureBox has no PerformClick, so the protected Control.OnClick is invoked via
        ' reflection to raise Click as a real click would.
        Dim klickNav = Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(nav, {EventArgs.Empty})
        klickNav()
        Assert.True(CType(Teil(f1, "Ucartikelimport2"), Control).Visible)
        ' Selects the second grid row and clears its import/export right before saving again.
        Zeilenklick(bv, 1)
        CType(Teil(bv, "cbimportexport"), CheckBox).Checked = False
        Klick(bv, "btnspeichern")
        ' Hidden first, so the later Visible = False check shows that the navigation click refused
        ' to open it.
        CType(Teil(f1, "Ucartikelimport2"), Control).Visible = False
        ' Cleared so the following Contains check only sees messages raised by the second click.
        meldungen.Clear()
        klickNav()
        Assert.False(CType(Teil(f1, "Ucartikelimport2"), Control).Visible)
        Assert.Contains("Sie haben für diesen Programmpunkt keine Berechtigung.", meldungen)
        ' Form1 is a default instance reused by later tests, so the shown user is put back to
        ' Admin.
        lbluser.Text = "Admin"
        CType(Teil(f1, "tsslbluser"), ToolStripItem).Text = "Admin"
    End Sub

    <Fact>
    Public Sub BonzeileErscheintAufDemNaechstenBon()
        Dim be = Zeige(New boneinstellungen())
        CType(Teil(be, "DataGridView1"), DataGridView).Rows(0).Cells(1).Value = "Baeckerei Kruse"
        Klick(be, "Button1")
        ' Cell 1 of row 0 is saved as the text of bondruck row 1.
        Assert.Equal("Baeckerei Kruse", Sql("select text from bondruck where id = 1"))
        Sql("INSERT INTO kasselokalspeicher (kassierer, kasseauf, kasseaufdate, kassezu, kassezudate, pid) VALUES ('Admin', '1', '2026-12-01 08:00:00', '1', '2026-12-01 18:00:00', '1')")
        ' Snapshot of the receipt folder so NeueDatei can find the file written by the print.
        Dim vorher = Directory.GetFiles(Bonordner)
        Dim uc = Zeige(New ucPOSEinstellungen())
        Setze(uc, "ComboBox1", "Bondrucker")
        Klick(uc, "Button7")
        ' The receipt is read as raw bytes and decoded with code page 1252 before searching for
        ' the header text.
        Dim bon = Text.Encoding.GetEncoding(1252).GetString(File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin")))
        Assert.Contains("Baeckerei Kruse", bon)
    End Sub

    <Fact>
    Public Sub StammdatenWerdenGespeichert()
        Dim uc = Zeige(New uceinstellungen())
        Setze(uc, "tbfirma", "Muster & Söhne KG")
        Setze(uc, "tbustid", "DE123456789")
        CType(Teil(uc, "cbsichtbarpos"), CheckBox).Checked = False
        Klick(uc, "btnspeichern")
        ' Master data lives in the einstellungen row with ID '4'. The unchecked box is stored as
        ' the string "False".
        Assert.Equal("Muster & Söhne KG", Sql("select firma from einstellungen where ID = '4'"))
        Assert.Equal("False", Sql("select sichtbarpos from einstellungen where ID = '4'"))
        ' Reloading in a new control checks that the saved values are read back into the fields.
        Dim neu = Zeige(New uceinstellungen())
        Assert.Equal("DE123456789", CType(Teil(neu, "tbustid"), TextBox).Text)
        Assert.False(CType(Teil(neu, "cbsichtbarpos"), CheckBox).Checked)
    End Sub

    <Fact>
    Public Sub ArtikelAusCsvImportiertFehlzeileImFehlerprotokoll()
        Dim csv = Path.Combine(Path.GetTempPath(), "artikel12.csv")
        ' Header plus four rows. The first article name is quoted because it contains the ";"
        ' separator, and the last row has only two fields, so it must fail.
        File.WriteAllText(csv, "Artikel;Nummer;Preis;Gruppe" & vbCrLf & """Schraube; verzinkt"";5001;0,10;Kleinteile" & vbCrLf & "Mutter;5002;0,05;Kleinteile" & vbCrLf & "Duebel;5003;0,08;Kleinteile" & vbCrLf & "Kaputt;5004" & vbCrLf, Text.Encoding.Default)
        Dim uc = Zeige(New ucartikelimport())
        uc.dateiwaehlen(csv)
        Setze(uc, "ComboBox1", "2")
        ' The separator is ";" and, on the next line, the quote character is a double quote,
        ' matching how the file above is written.
        Setze(uc, "ComboBox2", ";")
        Setze(uc, "ComboBox4", """")
        ' Each mapping combo gets the item at its own position in the array, so the four targets
        ' take items 0 to 3 in turn.
        For Each z In {"cbartikel", "cbartikelnummer", "cbpreisgruppe", "cbkategorie"}.Select(Function(n, i) New With {n, i})
            Dim cb = CType(Teil(uc, z.n), ComboBox)
            cb.Text = cb.Items(z.i)
        Next
        Klick(uc, "Button1")
        ' Three of the four rows are stored. The quoted name keeps its inner ";", and with no tax
        ' column in the file the article still gets Steuergruppe 19.
        Assert.Equal("3", Sql("select count(*) from artikel"))
        Assert.Equal("Schraube; verzinkt", Sql("select Artikel from artikel where Artikelnummer = 5001"))
        Assert.Equal("19", Sql("select Steuergruppe from artikel where Artikelnummer = 5003"))
        ' The short row is reported in the importfehler form's error box.
        Assert.Contains("Spalte fehlt", CType(Teil(Standard("importfehler"), "tberror"), TextBox).Text)
    End Sub

End Class
