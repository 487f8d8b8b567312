Imports System.IO
Imports System.Reflection
Imports CultureInfo = System.Globalization.CultureInfo
Imports System.Data.SqlServerCe
Imports System.Windows.Forms.Calendar
Imports MySql.Data.MySqlClient
Imports RalteTor

' Kunden, Kundenimport, Terminkalender, Reparaturaufträge. Modale Meldungen und Dialoge bestätigt ein Timer (OK/Yes).
' SMS- und eMail-Gateway: stubs/servers/start.sh (Nachrichten in $STUB_RUN/sms), MySQL auf 127.0.0.1:3307, Drucker PDF (cups-pdf).
<Collection("Datenbank")>
Public Class TerminkalenderKundenReparaturTests
    Implements IDisposable
    ''' <summary>
    ''' Folder for the gateway stub's request files; STUB_RUN overrides the base folder.
    ''' </summary>
    Private Shared ReadOnly Nachrichten As String = Path.Combine(If(Environment.GetEnvironmentVariable("STUB_RUN"), "/tmp/raltetor-stubs"), "sms")
    Private ReadOnly meldungen As New List(Of String)
    ''' <summary>
    ''' This class polls dialogs itself every 100 ms instead of using Antworten, clicking OK or Yes.
    ''' </summary>
    Private ReadOnly uhr As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Saved so Dispose can restore the culture that other test classes expect.
    ''' </summary>
    Private ReadOnly kultur As CultureInfo = CultureInfo.DefaultThreadCurrentCulture

    Public Sub New()
        NeueDb()
        NeueDb("", Nothing, "plz")
        ' wie auf einem deutschen PC: auch Hintergrund-Threads (SMS-/eMail-Erinnerung) lesen Datumsangaben deutsch
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("de-DE")
        ' DefaultThreadCurrentCulture only affects threads created later, so the already running
        ' test thread is switched explicitly.
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.DefaultThreadCurrentCulture
        AddHandler uhr.Tick,
            Sub()
                ' Only modal forms are handled. ToList snapshots OpenForms because clicking OK
                ' closes forms while looping.
                For Each fo In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                    ' The message box form keeps its text in the private msgbox_text field, which
                    ' is read by reflection.
                    If fo.GetType().Name = "MessageBoxForm" Then meldungen.Add(CStr(fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)))
                    ' A dialog without an OK or Yes button is left open.
                    Dim ok = Alle(fo).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK" OrElse b.Text = "Yes")
                    If ok IsNot Nothing Then ok.PerformClick()
                Next
            End Sub
        uhr.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        uhr.Dispose()
        FensterZu()
        CultureInfo.DefaultThreadCurrentCulture = kultur
    End Sub

    ''' <summary>
    ''' This class-level Setze is found before any imported helper of the same name. It pumps
    ''' messages so TextChanged handlers run before the next step.
    ''' </summary>
    Private Shared Sub Setze(ByVal o As Object, ByVal name As String, ByVal wert As String)
        CType(Teil(o, name), Control).Text = wert
        Application.DoEvents()
    End Sub

    Private Shared Sub Waehle(ByVal o As Object, ByVal name As String, ByVal eintrag As Integer)
        ' Setting SelectedIndex raises SelectedIndexChanged, and DoEvents lets its handlers
        ' finish.
        CType(Teil(o, name), ComboBox).SelectedIndex = eintrag
        Application.DoEvents()
    End Sub

    ' löst ein Ereignis eines Steuerelements so aus, wie es das Steuerelement selbst tut (über die verbundenen Handler)
    Private Shared Sub Ereignis(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        ' Reads the private delegate field named <event>Event that backs the event and invokes
        ' every attached handler with the control as sender. If no handler is attached, the field
        ' is Nothing.
        Dim d = CType(c.GetType().GetField(name & "Event", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(c), [Delegate])
        d.DynamicInvoke(c, e)
        Application.DoEvents()
    End Sub

    ' wartet auf die nächste Nachricht im Gateway-Ordner und gibt ihren Inhalt zurück
    Private Shared Function Nachricht(ByVal vorher As String()) As String
        ' Up to 150 polls of 100 ms each, about 15 seconds. An empty result makes the caller's
        ' Contains checks fail.
        For i = 1 To 150
            ' Only files absent from the snapshot count, so vorher must be taken before the send
            ' is triggered.
            Dim neu = Directory.GetFiles(Nachrichten, "*.txt").Except(vorher).FirstOrDefault()
            If neu IsNot Nothing Then Return File.ReadAllText(neu)
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    <Fact>
    Public Sub KundeAnlegenAendernFindenLoeschen()
        Dim uc = Zeige(New uckundenverwaltung())
        Klick(uc, "Button1")
        ' The first customer in an empty table gets number 10000.
        Assert.Equal("10000", Inhalt(uc, "KundennummerTextBox"))
        Setze(uc, "FirmaTextBox", "Tischlerei Holz")
        Setze(uc, "NachnameTextBox", "Meier")
        Setze(uc, "PLZTextBox", "10115")
        ' Entering the postal code fills the city through the screen's lookup.
        Assert.Equal("Berlin", Inhalt(uc, "StadtTextBox"))
        Klick(uc, "Button4")
        Klick(uc, "btnkundenspeichern")
        Assert.Equal("10115", Wert("select LAPLZ from kunden where Kundennummer = 10000"))

        Dim neu = Zeige(New uckundenverwaltung())
        Dim grid = CType(Teil(neu, "DataGridView1"), DataGridView)
        Assert.Equal("(1 Kunden)", Inhalt(neu, "lblanzahlkunden"))
        grid.CurrentCell = grid.Rows(0).Cells(1)
        ' Invokes the protected OnCellMouseClick for column 1, row 0 at point (5,5) with the left
        ' button, so the grid raises CellMouseClick. CurrentCell is set first so selection and
        ' click agree.
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
        Assert.Equal("Tischlerei Holz", Inhalt(neu, "FirmaTextBox"))
        Setze(neu, "VornameTextBox", "Hans")
        Klick(neu, "btnkundenspeichern")
        Assert.Equal("Hans", Wert("select Vorname from kunden"))
        grid.CurrentCell = grid.Rows(0).Cells(1)
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
        Klick(neu, "Button2")
        ' Assert.Equal compares boxed values here, so the count must come back as a Long to equal
        ' 0L.
        Assert.Equal(0L, Wert("select count(*) from kunden"))
    End Sub

    <Fact>
    Public Sub KundenimportImMySqlModusMitFehlzeileUndAbbruch()
        Dim db = "kunden15"
        Dim verbindung = "Server=127.0.0.1;Port=3307;Uid=rt;Pwd=rtpw;SslMode=None"
        ' Takes the CREATE TABLE `kunden` statement from install.sql up to its first ";", so the
        ' definition itself may contain no semicolon.
        Dim schema = System.Text.RegularExpressions.Regex.Match(File.ReadAllText(Path.Combine(Quellordner(), "001_RalteTor/src/sicherung/install.sql")), "CREATE TABLE `kunden` \([^;]*;").Value
        Using con As New MySqlConnection(verbindung)
            con.Open()
            ' Recreates the database on each run so earlier imports cannot affect the counts.
            Call New MySqlCommand("DROP DATABASE IF EXISTS " & db & "; CREATE DATABASE " & db & "; USE " & db & "; " & schema, con).ExecuteNonQuery()
        End Using
        ' Switches the program to MySQL mode; the connection values below are set on the instance
        ' returned by Standard("pw").
        Wert("update einstellungen set sqlauswahl = 'mysql' where ID = '4'")
        Dim p = CType(Standard("pw"), pw)
        p.sqlserver = "127.0.0.1" : p.sqluid = "rt" : p.sqlpasswort = "rtpw" : p.sqlport = "3307" : p.sqlprotocol = "socket" : p.sqlsslmode = "None" : p.sqltimeout = "10" : p.sqldb = db
        Dim csv = Path.Combine(Path.GetTempPath(), "kunden15.csv")
        ' Header plus four rows. K17 is not a numeric customer number and is meant to fail, and
        ' the second field of the first row is quoted because it contains "&".
        File.WriteAllText(csv, "Kdnr;Firma;Name" & vbCrLf & "20001;""Bau & Co"";Schulz" & vbCrLf & "20002;Maler GmbH;Krause" & vbCrLf & "K17;Kaputt AG;Fehler" & vbCrLf & "20003;Elektro Nord;Fischer" & vbCrLf, System.Text.Encoding.Default)
        Try
            Dim uc = Zeige(New uckundenimport())
            uc.dateiwaehlen(csv)
            ' The count includes the header line: 1 header + 4 data rows = 5.
            Assert.Equal("5", Inhalt(uc, "lblanzahldatensätze"))
            Waehle(uc, "ComboBox1", 1)
            Waehle(uc, "ComboBox2", 0)
            Waehle(uc, "ComboBox4", 0)
            ' Each mapping combo selects the entry at its position in the array: 0, 1 and 2.
            For Each z In {"ComboBox32", "ComboBox3", "ComboBox5"}.Select(Function(n, i) New With {n, i})
                Waehle(uc, z.n, z.i)
            Next
            ' With abr set, the first run must stop and report the cancellation; the second click
            ' runs the import.
            uc.abr = 1
            Klick(uc, "Button1")
            Assert.Contains("Import durch Benutzer abgebrochen.", meldungen)
            Klick(uc, "Button1")
            Dim log = Inhalt(Standard("importfehler"), "tberror")
            Assert.Contains("!!! Hinzufügen fehlerhaft: Kundennr:K17", log)
            ' "aktualisieren": nach der gescheiterten Zeile K17 wird 20003 noch geschrieben.
            CType(Teil(uc, "RadioButton2"), RadioButton).Checked = True
            Klick(uc, "Button1")
            Assert.Contains("Update erfolgreich: Kundennr:20003", Inhalt(Standard("importfehler"), "tberror"))
            Using con As New MySqlConnection(verbindung & ";Database=" & db)
                con.Open()
                ' MySQL returns COUNT(*) as a 64-bit value, hence 3L. That is three rows (20001,
                ' 20002 and 20003), with K17 left out.
                Assert.Equal(3L, New MySqlCommand("select count(*) from kunden", con).ExecuteScalar())
                Assert.Equal("Bau & Co", New MySqlCommand("select Firma from kunden where Kundennummer = 20001", con).ExecuteScalar())
            End Using
        Finally
            ' Runs even when an assertion fails: drops the test database and switches back to SQL
            ' CE for the following tests.
            Using con As New MySqlConnection(verbindung)
                con.Open()
                Call New MySqlCommand("DROP DATABASE IF EXISTS " & db, con).ExecuteNonQuery()
            End Using
            p.sqlauswahl = "sqlce"
        End Try
    End Sub

    <Fact>
    Public Sub TerminAnlegenVerschiebenErinnernUndLoeschen()
        Dim uc = Zeige(New uckalender())
        Dim cal = CType(Teil(uc, "Calendar1"), Calendar)
        Dim beginn = Date.Today.AddHours(10)
        Dim item As New CalendarItem(cal) With {.StartDate = beginn, .EndDate = beginn.AddHours(1), .Subject = "Kundentermin Meier"}
        cal.Items.Add(item)
        ' Adding to Items does not raise ItemCreated, so the event is raised explicitly to let the
        ' control's handler store the appointment.
        Ereignis(cal, "ItemCreated", New CalendarItemCancelEventArgs(item))
        Assert.Equal(uc.GetTimestamp(beginn), Wert("select terminstart from kalender"))
        ' Whatever format GetTimestamp produces, the stored start must be exactly 10 characters.
        Assert.Equal(10, uc.GetTimestamp(beginn).Length)
        Ereignis(cal, "ItemSelected", New CalendarItemEventArgs(item))
        item.StartDate = beginn.AddDays(1) : item.EndDate = beginn.AddDays(1).AddHours(1)
        ' After moving the item by one day, ItemDatesChanged must update the same row rather than
        ' add one.
        Ereignis(cal, "ItemDatesChanged", New CalendarItemEventArgs(item))
        Assert.Equal(uc.GetTimestamp(beginn.AddDays(1)), Wert("select terminstart from kalender"))

        Dim neu = Zeige(New uckalender())
        Dim cal2 = CType(Teil(neu, "Calendar1"), Calendar)
        Dim gezeigt = cal2.Items.Single(Function(i) i.Subject = "Kundentermin Meier")
        Assert.Equal(beginn.AddDays(1), gezeigt.StartDate)
        Ereignis(cal2, "ItemSelected", New CalendarItemEventArgs(gezeigt))
        ' Passes the minutes left until the start plus 5; a start 1500 minutes away gives 1505.
        ' The Timer1 tick that follows is expected to open the Erinnerung form.
        neu.pcerinnern(CInt((gezeigt.StartDate - Now).TotalMinutes) + 5)
        ' Invokes the protected Timer.OnTick so the Tick handlers run at once instead of after the
        ' interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Teil(neu, "Timer1"), {EventArgs.Empty})
        Dim erinnerung = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = "Erinnerung")
        fenster.Add(erinnerung)
        Assert.Equal("Kundentermin Meier", Inhalt(erinnerung, "TextBox1"))
        ' Default Date.ToString follows the de-DE culture set in the constructor.
        Assert.Equal(beginn.AddDays(1).ToString(), Inhalt(erinnerung, "Label4"))
        ' After the reminder is shown, the pc column must read "false".
        Assert.Equal("false", Wert("select pc from kalender"))

        cal2.Items.Remove(gezeigt)
        ' Removing from Items does not raise ItemDeleted, so it is raised to delete the database
        ' row.
        Ereignis(cal2, "ItemDeleted", New CalendarItemEventArgs(gezeigt))
        Assert.Equal(0L, Wert("select count(*) from kalender"))
    End Sub

    <Fact>
    Public Sub SmsUndEmailErinnerungErreichenDasGateway()
        Wert("update einstellungen set smsbenutzer = 'demo', smspasswort = 'geheim', smsnummer = '01701234567', emailbenutzer = 'chef@musterfirma.example' where ID = '4'")
        Dim uc = Zeige(New uckalender())
        Dim cal = CType(Teil(uc, "Calendar1"), Calendar)
        Dim beginn = Date.Today.AddDays(2).AddHours(9)
        Dim item As New CalendarItem(cal) With {.StartDate = beginn, .EndDate = beginn.AddHours(1), .Subject = "Zahnarzt"}
        cal.Items.Add(item)
        Ereignis(cal, "ItemCreated", New CalendarItemCancelEventArgs(item))
        Ereignis(cal, "ItemSelected", New CalendarItemEventArgs(item))
        ' Snapshot before sending, so Nachricht returns only the SMS request.
        Dim vorher = Directory.GetFiles(Nachrichten)
        uc.smserinnern(30)
        Dim sms = Nachricht(vorher)
        Assert.Contains("POST www.sms-standard.de/auftragsmstimeeintragen.php", sms)
        Assert.Contains("dest=01701234567", sms)
        ' Start at 09:00 with a 30-minute lead gives 08:30, sent as hour 8 and minute 30 on
        ' separate lines.
        Assert.Contains("zeith=8" & vbLf & "zeitmin=30", sms)
        Assert.Contains("body=Zahnarzt", sms)
        ' Waits up to 5 seconds for the background send to store smsid, so the SMS file is already
        ' in the next snapshot.
        For i = 1 To 50
            If Not IsDBNull(Wert("select smsid from kalender")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        vorher = Directory.GetFiles(Nachrichten)
        uc.emailerinnern(60)
        Dim mail = Nachricht(vorher)
        Assert.Contains("POST www.termin-service.example/auftragemailtimeeintragen.php", mail)
        Assert.Contains("email=chef@musterfirma.example", mail)
        Assert.Contains("body=Zahnarzt", mail)
        For i = 1 To 50
            If Not IsDBNull(Wert("select emailid from kalender")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The stored emailid must equal the base name of the single new gateway file.
        Assert.Equal(Path.GetFileNameWithoutExtension(Directory.GetFiles(Nachrichten).Except(vorher).Single()), Wert("select emailid from kalender"))
    End Sub

    <Fact>
    Public Sub KalenderDruckenGibtPdf()
        Dim ordner = Pdfordner()
        ' Snapshot of the PDF output folder taken before printing, so the new PDF can be told
        ' apart.
        Dim vorher = Directory.GetFiles(ordner)
        Dim uc = Zeige(New uckalender())
        Klick(uc, "Button1")
        Assert.NotNull(NeueDatei(ordner, vorher, "*.pdf"))
    End Sub

    <Fact>
    Public Sub ReparaturauftragSpeichernWiederOeffnenUndKundeBenachrichtigen()
        Wert("update einstellungen set smsbenutzer = 'demo', smspasswort = 'geheim' where ID = '4'")
        Dim f1 = CType(Standard("Form1"), Form)
        f1.Show()
        Application.DoEvents()
        Dim rep = CType(Teil(f1, "Ucreparatur1"), Control)
        rep.Visible = True
        Application.DoEvents()
        ' The receiver field is filled with the current user, which relies on Form1 showing Admin.
        Assert.Equal("Admin", Inhalt(rep, "tbangenommen"))
        Setze(rep, "tbname", "Krause")
        Setze(rep, "tbvorname", "Bernd")
        Setze(rep, "tbstrasse", "Gartenweg")
        Setze(rep, "tbhausnr", "17b")
        Setze(rep, "tbplz", "20095")
        Setze(rep, "tbmobil", "01701112233")
        Setze(rep, "tbgeraet", "Notebook X200")
        ' A net price of 50 at 19% gives tax 9.5 and gross 59.5. The 10 and 5 that follow are the
        ' discounts checked below.
        CType(Teil(rep, "dgvauftrag"), DataGridView).Rows.Add(1, "A1", "Akku", "", "50", "1", "19", "9.5", "50", "59.5", "10", "5", "", "Stk")
        Klick(rep, "Button3")
        Assert.Equal("17b", Wert("select hausnummer from reparaturauftrag"))
        ' Both selected columns come back as "10|5", one value per column.
        Assert.Equal("10|5", Sql("select prabatt, rabatt from reparaturauftrag"))
        ' Windows opened by saving, except Form1, are collected in fenster with the other test
        ' windows.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f1 AndAlso x.Visible AndAlso Not fenster.Contains(x)).ToList()
            fenster.Add(f)
        Next

        Dim liste = CType(Teil(f1, "Ucreparaturauftraege1"), Control)
        liste.Visible = True
        Klick(liste, "Button1")
        Dim grid = CType(Teil(liste, "DataGridView1"), DataGridView)
        grid.CurrentCell = grid.Rows(0).Cells(0)
        ' Cleared so the next check proves the house number was reloaded from the saved order.
        Setze(rep, "tbhausnr", "")
        CType(Teil(liste, "ReparaturauftragWeiterbearbeitenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
        Assert.Equal("17b", Inhalt(rep, "tbhausnr"))

        Dim vorher = Directory.GetFiles(Nachrichten)
        CType(Teil(liste, "KundeBenachrichtigenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        Dim s = Standard("sms")
        ' The notification form must be prefilled with the mobile number stored with the order.
        Assert.Equal("01701112233", Inhalt(s, "tbnummer"))
        Klick(s, "Button1")
        Dim text = Nachricht(vorher)
        Assert.Contains("dest=01701112233", text)
        ' The text names the order number shown in grid cell 0 and the device.
        Assert.Contains("body=Hallo, Ihr Reparaturauftrag Nr. " & grid.Rows(0).Cells(0).Value.ToString() & " zu Ihrem Gerät Notebook X200 ist fertig", text)
    End Sub

    ' Markiert ein Objekt im Kalender (oder hebt die Markierung auf) wie ein Klick mit Strg.
    Private Shared Sub Markiere(ByVal item As CalendarItem, Optional ByVal markiert As Boolean = True)
        ' The Selected setter is non-public and is set via reflection. ItemSelected is raised only
        ' when marking, so unmarking just clears the flag.
        GetType(CalendarItem).GetProperty("Selected", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(item, markiert)
        If markiert Then Ereignis(item.Calendar, "ItemSelected", New CalendarItemEventArgs(item))
    End Sub

    Private Shared Function NeuerTermin(ByVal cal As Calendar, ByVal beginn As Date, ByVal text As String) As CalendarItem
        ' Same steps as in the first appointment test: add, then raise ItemCreated so the row is
        ' stored.
        Dim item As New CalendarItem(cal) With {.StartDate = beginn, .EndDate = beginn.AddHours(1), .Subject = text}
        cal.Items.Add(item)
        Ereignis(cal, "ItemCreated", New CalendarItemCancelEventArgs(item))
        Return item
    End Function

    ' Eine horizontale Schraffur ist nach dem Neuladen noch da, eine entfernte nicht.
    <Fact>
    Public Sub HorizontaleSchraffurBleibtNachDemNeuladen()
        Dim uc = Zeige(New uckalender())
        Dim cal = CType(Teil(uc, "Calendar1"), Calendar)
        Dim beginn = Date.Today.AddHours(10)
        Dim schraffiert = NeuerTermin(cal, beginn, "Lieferung")
        Dim ohne = NeuerTermin(cal, beginn.AddHours(2), "Abholung")
        Markiere(schraffiert)
        CType(Teil(uc, "HorizontalToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        ' Unmarked first, so the second Horizontal click affects only the other appointment.
        Markiere(schraffiert, False)
        Markiere(ohne)
        CType(Teil(uc, "HorizontalToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        ' Nichts removes the hatch from the marked appointment, which must then reload with an
        ' empty pattern color.
        CType(Teil(uc, "NichtsToolStripMenuItem"), ToolStripMenuItem).PerformClick()

        ' A new calendar control loads the appointments from the database again.
        Dim cal2 = CType(Teil(Zeige(New uckalender()), "Calendar1"), Calendar)
        Dim geladen = cal2.Items.Single(Function(i) i.Subject = "Lieferung")
        Assert.Equal(Drawing.Drawing2D.HatchStyle.Horizontal, geladen.Pattern)
        Assert.Equal(Color.Red, geladen.PatternColor)
        Assert.Equal(Color.Empty, cal2.Items.Single(Function(i) i.Subject = "Abholung").PatternColor)
    End Sub

    ' Farbe und Schraffur gelten nach dem Neuladen für alle markierten Termine, nicht nur für den zuletzt gewählten.
    <Fact>
    Public Sub FarbeUndSchraffurFuerMehrereMarkierteTermine()
        Dim uc = Zeige(New uckalender())
        Dim cal = CType(Teil(uc, "Calendar1"), Calendar)
        Dim beginn = Date.Today.AddHours(9)
        Dim erster = NeuerTermin(cal, beginn, "Aufmass Schulz")
        Dim zweiter = NeuerTermin(cal, beginn.AddHours(3), "Montage Schulz")
        Markiere(erster)
        Markiere(zweiter)
        ' Both appointments are marked, so color and hatch must be stored for each, not only for
        ' the last one marked.
        CType(Teil(uc, "RotToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        CType(Teil(uc, "VerticalToolStripMenuItem"), ToolStripMenuItem).PerformClick()

        Dim cal2 = CType(Teil(Zeige(New uckalender()), "Calendar1"), Calendar)
        For Each betreff In {"Aufmass Schulz", "Montage Schulz"}
            Dim geladen = cal2.Items.Single(Function(i) i.Subject = betreff)
            ' ToArgb compares only the channel values; a color rebuilt from stored values is not
            ' equal to the named Color.Red.
            Assert.Equal(Color.Red.ToArgb(), geladen.BackColor.ToArgb())
            Assert.Equal(Drawing.Drawing2D.HatchStyle.Vertical, geladen.Pattern)
        Next
    End Sub

End Class
