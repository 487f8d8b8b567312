Imports System.IO
Imports System.Reflection
Imports RalteTor

<Collection("Datenbank")>
Public Class SettingsDatabaseTests
    <Fact>
    Public Sub Form10BringtAlteDatenbankAufDenStand()
        ' The extra SQL puts the database into an older shape: no projektnummer column, no falz1
        ' layout rows, no kassenlade table and no lokaleid value. The asserts below expect
        ' datenbankupdate to bring each of them back.
        NeueDb("ALTER TABLE auftrag DROP COLUMN projektnummer; DELETE FROM formular WHERE name = 'falz1'; DELETE FROM formularmahnung WHERE name = 'falz1';" &
               "DROP TABLE kassenlade; UPDATE einstellungen SET lokaleid = NULL;")
        Using f As New Form10()
            f.Show()
            Application.DoEvents()
            ' datenbankupdate runs only after Show and DoEvents have let the form load. It writes
            ' its log into the RichTextBox named TextBox1.
            f.datenbankupdate()
            Assert.Contains("Tabelle auftrag - projektnummer - anlegen: erfolgreich", CType(Teil(f, "TextBox1"), RichTextBox).Text)
        End Using
        ' count(column) counts only non-NULL values, so "0" shows the recreated projektnummer
        ' column exists and is empty; without the column the query would fail instead.
        Assert.Equal("0", Sql("select count(projektnummer) from auftrag"))
        Assert.Equal("105", Sql("select liy from formular where name = 'falz1'"))
        Assert.Equal("1", Sql("select count(*) from formularmahnung where name = 'falz1'"))
        Assert.Equal("0", Sql("select count(terminalid) from kassenlade"))
        ' lokaleid was set to NULL above, so the update has to assign a number of at least 1.
        Assert.True(CInt(Sql("select lokaleid from einstellungen where ID = '4'")) >= 1)
    End Sub

    <Fact>
    Public Sub Form10AendertAktuelleDatenbankNicht()
        NeueDb("")
        Using f As New Form10()
            f.Show()
            Application.DoEvents()
            f.datenbankupdate()
            ' On a current database the trimmed log holds nothing but the closing line, so any
            ' step that writes a change makes this fail.
            Assert.Equal("Datenbankupdate beendet.", CType(Teil(f, "TextBox1"), RichTextBox).Text.Trim())
        End Using
    End Sub

    <Fact>
    Public Sub Form9SpeichertGeaendertesLayout()
        NeueDb("")
        ' The backend choice is kept on the shared default pw instance, so it is set to the local
        ' database before Form9 runs.
        CType(Teil(Forms, "pw"), pw).sqlauswahl = "sqlce"
        Using f As New Form9()
            f.Show()
            Application.DoEvents()
            ' Only numlogoliobx is changed; it is read back below as lix of formular row 1.
            CType(Teil(f, "numlogoliobx"), NumericUpDown).Value = 33
            CType(Teil(f, "Button1"), Button).PerformClick()
            Application.DoEvents()
        End Using
        Assert.Equal("33", Sql("select lix from formular where id = 1"))
        ' formularangebot row 1 still holds 140, so the save touched only the formular table.
        Assert.Equal("140", Sql("select lix from formularangebot where id = 1"))
    End Sub

    <Fact>
    Public Sub Form9KopiertLayoutInAndereArt()
        ' Row 1 of formular gets lix 77 so that the value copied into the Mahnung layout can be
        ' told apart from what formularmahnung held before.
        NeueDb("UPDATE formular SET lix = '77' WHERE id = 1;")
        CType(Teil(Forms, "pw"), pw).sqlauswahl = "sqlce"
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), f As New Form9()
            f.Show()
            Application.DoEvents()
            CType(Teil(f, "cbkopie"), ComboBox).Text = "Mahnung"
            CType(Teil(f, "Button4"), Button).PerformClick()
            Application.DoEvents()
        End Using
        ' Not a single message may have appeared during the copy.
        Assert.Empty(liste)
        Assert.Equal("77", Sql("select lix from formularmahnung where id = 1"))
        ' Equal row counts show that every formular row was copied, not only row 1.
        Assert.Equal(Sql("select count(*) from formular"), Sql("select count(*) from formularmahnung"))
    End Sub

    <Fact>
    Public Sub FirmaAnlegenLegtArchivMitVorlageAn()
        NeueDb("")
        ' The sicherung folder is seeded with db.sdf and logo.bmp as the template for the new
        ' company. An old Zweitfirma.zip is deleted first (File.Delete does not throw if it is
        ' missing), so the list entry and the archive can only come from this run.
        Directory.CreateDirectory(Path.Combine(Programmordner, "sicherung"))
        Directory.CreateDirectory(Path.Combine(Programmordner, "firma"))
        File.Copy(Path.Combine(Programmordner, "db.sdf"), Path.Combine(Programmordner, "sicherung", "db.sdf"), True)
        File.Copy(Path.Combine(Quellordner(), "001_RalteTor/src/sicherung/logo.bmp"), Path.Combine(Programmordner, "sicherung", "logo.bmp"), True)
        File.Delete(Path.Combine(Programmordner, "firma", "Zweitfirma.zip"))
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), f As New firmawechseln()
            f.Show()
            Application.DoEvents()
            CType(Teil(f, "TextBox1"), TextBox).Text = "Zweitfirma"
            CType(Teil(f, "Button2"), Button).PerformClick()
            Assert.Contains("Zweitfirma.zip", CType(Teil(f, "ListBox1"), ListBox).Items.Cast(Of String))
        End Using
        Assert.Empty(liste)
        Using z = Ionic.Zip.ZipFile.Read(Path.Combine(Programmordner, "firma", "Zweitfirma.zip"))
            Assert.Contains("db.sdf", z.EntryFileNames)
        End Using
    End Sub

    <Fact>
    Public Sub ZahlungsbedingungErscheintImAuftragseditor()
        NeueDb("")
        CType(Teil(Forms, "pw"), pw).sqlauswahl = "sqlce"
        ' Form1's default instance is fetched up front. The new payment term must appear in its
        ' Ucauftragzwei combo box, so saving in ucallg has to refresh the order editor as well.
        Dim haupt = Teil(Forms, "Form1")
        Dim liste As New List(Of String)
        ' ucallg is hosted in a plain Form and shown, so that it loads as it would inside the
        ' program.
        Using t = Meldungen(liste), f As New Form(), uc As New ucallg()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            CType(Teil(uc, "TextBox1"), TextBox).Text = "14 Tage netto"
            CType(Teil(uc, "Button1"), Button).PerformClick()
        End Using
        Assert.Equal("14 Tage netto", Sql("select Feld1 from zahlungsbedingungen"))
        Assert.Contains("14 Tage netto", CType(Teil(Teil(haupt, "Ucauftragzwei"), "ZahlungsbedingungenComboBox"), ComboBox).Items.Cast(Of Object).Select(Function(o) o.ToString()))
    End Sub

    <Fact>
    Public Sub OnlineSicherungKommtEntschluesseltZurueck()
        ' The setup SQL switches on the online backup settings and stores the password "geheim",
        ' which the download has to decrypt with.
        NeueDb("UPDATE einstellungen SET c = 'True', d = 'sicherung', e = 'sicherung', passwortschl = 'geheim' WHERE ID = '4';")
        Dim ordner = Directory.CreateDirectory(Path.Combine(Programmordner, "sicherung")).FullName & "/"
        File.Delete(ordner & "onlinesicherunglokal.zip")
        ' Now.Ticks makes the content unique for each run, so a stale file cannot pass the final
        ' byte comparison.
        Dim inhalt = Text.Encoding.UTF8.GetBytes("Sicherung " & Now.Ticks)
        File.WriteAllBytes(ordner & "test17.zip", inhalt)
        ' The plaintext is encrypted with the same password and the Rijndael algorithm, then
        ' uploaded as raltetorlokal.zip; the third UploadFile argument overwrites any earlier
        ' upload.
        Call New clsCryptography().Encode(ordner & "test17.zip", ordner & "test17.zip.sylerix", "geheim", clsCryptography.ALGO.RIJNDAEL, 4096)
        Using sftp As New Renci.SshNet.SftpClient("securestore.datenhafen.example", 2222, "sicherung", "sicherung"), datei = File.OpenRead(ordner & "test17.zip.sylerix")
            sftp.Connect()
            sftp.UploadFile(datei, "raltetorlokal.zip", True)
        End Using
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), f As New Form(), uc As New ucbackup()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            ' Button6_Click is private, so it is invoked by reflection with a null sender. It must
            ' download, decrypt and write onlinesicherunglokal.zip, which was deleted beforehand.
            uc.GetType().GetMethod("Button6_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {Nothing, EventArgs.Empty})
        End Using
        Assert.Equal(inhalt, File.ReadAllBytes(ordner & "onlinesicherunglokal.zip"))
    End Sub

    <Fact>
    Public Sub WiederkehrendenAuftragStoppen()
        ' The setup adds one recurring invoice row with a 30-day interval, which the context menu
        ' below is to stop.
        NeueDb("INSERT INTO auftragzwei (rechnungsnummer, art, firma, wz, wztage, wzerledigt, wznexttermin) VALUES ('5', 'Rechnung', 'Kunde', '1', '30', '0', '2020-01-01 00:00:00');")
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), f As New wiederkehrendezahlungen()
            f.Show()
            Application.DoEvents()
            Dim dgv = CType(Teil(f, "DataGridView1"), DataGridView)
            dgv.CurrentCell = dgv.Rows(0).Cells(0)
            CType(Teil(f, "ZahlungNichtMehrWiederholenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Application.DoEvents()
        End Using
        ' wz and wztage must both come back NULL or empty, so the two columns join to just the
        ' separator "|".
        Assert.Equal("|", Sql("select wz, wztage from auftragzwei"))
    End Sub

    <Fact>
    Public Sub MySqlDatenbankWirdEingerichtet()
        NeueDb("")
        ' The raltetor database is dropped first, so the installation has to create it from
        ' scratch. This needs a MySQL server on port 3307 for user rt.
        Using con As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3307;Uid=rt;Pwd=rtpw;SslMode=None")
            con.Open()
            Call New MySql.Data.MySqlClient.MySqlCommand("DROP DATABASE IF EXISTS raltetor", con).ExecuteNonQuery()
        End Using
        Directory.CreateDirectory(Path.Combine(Programmordner, "sicherung"))
        ' Every .sql script from the source sicherung folder is copied next to the program for the
        ' installation run.
        For Each skript In Directory.GetFiles(Path.Combine(Quellordner(), "001_RalteTor/src/sicherung"), "*.sql")
            File.Copy(skript, Path.Combine(Programmordner, "sicherung", Path.GetFileName(skript)), True)
        Next
        Dim ne = CType(Teil(Forms, "netzwerkeinstellungen"), Form)
        ne.Show()
        Application.DoEvents()
        ' cbnetz selects network mode. Each "name=value" pair then sets the Text of one dialog
        ' control, including the SSL combo box.
        CType(Teil(ne, "cbnetz"), RadioButton).Checked = True
        For Each feld In {"tbserveradresse=127.0.0.1", "tbuser=rt", "tbpasswort=rtpw", "tbport=3307", "tbdb=raltetor", "cbssl=None"}
            CType(Teil(ne, feld.Split("="c)(0)), Control).Text = feld.Split("="c)(1)
        Next
        Dim liste As New List(Of String)
        Using t = Meldungen(liste)
            CType(Teil(ne, "Button1"), Button).PerformClick()
            Application.DoEvents()
            Dim inst = CType(Teil(Forms, "sqlinstallation"), Form)
            ' Button1 on the network dialog brings up the sqlinstallation default form. Its
            ' Button2 runs the install, and then both dialogs are closed.
            CType(Teil(inst, "Button2"), Button).PerformClick()
            inst.Close()
        End Using
        ne.Close()
        ' sqlauswahl goes back to sqlce so that Sql and later tests read the local file. The local
        ' einstellungen still has to record "mysql" as the chosen backend.
        CType(Teil(Forms, "pw"), pw).sqlauswahl = "sqlce"
        Assert.Equal("mysql", Sql("select sqlauswahl from einstellungen"))
        Using con As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3307;Uid=rt;Pwd=rtpw;SslMode=None;Database=raltetor")
            con.Open()
            ' The version row and the produktbild layout row show that the install scripts created
            ' both tables and data in the new database.
            Assert.Equal(3028, CInt(New MySql.Data.MySqlClient.MySqlCommand("select version from version", con).ExecuteScalar()))
            Assert.Equal(1L, CLng(New MySql.Data.MySqlClient.MySqlCommand("select count(*) from formular where name = 'produktbild'", con).ExecuteScalar()))
        End Using
    End Sub
End Class
