Imports System.IO
Imports System.Reflection
Imports RalteTor

' Bondrucker: CUPS-Rohdruckwarteschlange "Bondrucker" (stubs/Bondrucker/bonspeicher) mit Ablage /var/spool/bondrucker;
' Mail: xdg-email an stubs/Mail/mailablage; Drucken: cups-pdf als Standarddrucker (siehe .ci/run).
<Collection("Datenbank")>
Public Class HelpersTests
    <Fact>
    Public Sub TagesabschlussGehtAlsRohdruckAnDenBondrucker()
        ' Seeds one opened and closed cash session so the daily closing has data to print.
        NeueDb("INSERT INTO kasselokalspeicher (kassierer, kasseauf, kasseaufdate, kassezu, kassezudate, pid) VALUES ('Admin', '1', '2026-12-01 08:00:00', '1', '2026-12-01 18:00:00', '1');")
        ' Snapshots the receipt folder first so NeueDatei can pick out the file added by the
        ' click.
        Dim vorher = Directory.GetFiles(Bonordner)
        ' The user control is hosted in a shown form, and DoEvents lets it load before the printer
        ' is chosen and the closing is clicked.
        Using f As New Form(), uc As New ucPOSEinstellungen()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            CType(Teil(uc, "ComboBox1"), ComboBox).Text = "Bondrucker"
            CType(Teil(uc, "Button7"), Button).PerformClick()
        End Using
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        ' The receipt holds raw bytes, so the heading is searched in its code page 1252 form. The
        ' three fixed control sequences are checked next.
        Assert.True(Enthaelt(bon, Text.Encoding.GetEncoding(1252).GetBytes("Z-Bon/Tagesabschluss")))
        Assert.True(Enthaelt(bon, {27, 97, 1}))
        Assert.True(Enthaelt(bon, {29, 86}))
        Assert.True(Enthaelt(bon, {27, 112, 0}))
    End Sub

    <Fact>
    Public Sub WarengruppenstatistikPerMailMitCsvAnhang()
        NeueDb("UPDATE einstellungen SET kboemailsteuerberater = 'steuer@kanzlei.example' WHERE ID = '4';")
        ' Uses a unique folder per run so that Single below sees only this test's message.
        Dim ablage = Path.Combine(Path.GetTempPath(), "mailablage" & Guid.NewGuid().ToString("N"))
        ' xdg-email without a desktop environment opens mailto: through xdg-open with the x-scheme-handler/mailto default of mimeapps.list.
        Dim xdg = Directory.CreateDirectory(Path.Combine(ablage & "xdg", "applications")).Parent.FullName
        File.WriteAllText(Path.Combine(xdg, "mimeapps.list"), "[Default Applications]" & vbLf & "x-scheme-handler/mailto=mailablage.desktop" & vbLf)
        ' The stub's .desktop file is copied with Exec rewritten to the stub's full path, so
        ' xdg-open can launch it from anywhere.
        File.WriteAllText(Path.Combine(xdg, "applications", "mailablage.desktop"), File.ReadAllText(Path.Combine(Quellordner(), "stubs/Mail/mailablage.desktop")).Replace("Exec=mailablage", "Exec=" & Path.Combine(Quellordner(), "stubs/Mail/mailablage")))
        ' Tells the stub which folder to write into. The test later expects exactly one message
        ' folder there.
        Environment.SetEnvironmentVariable("MAILABLAGE", ablage)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", xdg)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", xdg)
        Try
            Using f As New stawarengruppe()
                f.Show()
                CType(Teil(f, "DataGridView1"), DataGridView).Rows.Add("Getränke", "10", "11,90", "5", "0", "3", "5")
                CType(Teil(f, "PerEmailVersendenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            End Using
        Finally
            ' Resetting in Finally gives later tests the default XDG lookup even if the click
            ' throws.
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Nothing)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", Nothing)
        End Try
        Dim nachricht = Directory.GetDirectories(ablage).Single()
        Assert.Contains("To: steuer@kanzlei.example", File.ReadAllText(Path.Combine(nachricht, "nachricht.txt")))
        ' The attachment must hold the grid row as quoted, semicolon-separated fields.
        Assert.Contains("""Getränke"";""10""", File.ReadAllText(Path.Combine(nachricht, "statistikrabatt.txt")))
    End Sub

    <Fact>
    Public Sub WarengruppenstatistikWirdGedruckt()
        NeueDb("")
        Dim ordner = Pdfordner()
        Dim vorher = Directory.GetFiles(ordner)
        Using f As New stawarengruppe()
            f.Show()
            Dim tabelle = CType(Teil(f, "DataGridView1"), DataGridView)
            ' Eighty rows give the print path a long list to lay out.
            For i = 1 To 80
                tabelle.Rows.Add("Gruppe " & i, "10", "11,90", "5", "0", "3", "5")
            Next
            CType(Teil(f, "DruckenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        End Using
        ' Only a PDF that was absent from the earlier snapshot counts as this print.
        Assert.NotNull(NeueDatei(ordner, vorher, "*.pdf"))
    End Sub

    <Fact>
    Public Sub OnlinesicherungVerschluesseltUndZurueck()
        Dim ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sicherung" & Guid.NewGuid().ToString("N"))).FullName
        Dim zip = Path.Combine(ordner, "raltetorlokal.zip")
        ' Builds 10000 bytes cycling through 0 to 250, a plaintext with a recognisable repeating
        ' pattern.
        Dim inhalt = Enumerable.Range(0, 10000).Select(Function(i) CByte(i Mod 251)).ToArray()
        File.WriteAllBytes(zip, inhalt)
        Dim crypt As New clsCryptography
        crypt.Encode(zip, zip & ".sylerix", "schluessel", clsCryptography.ALGO.RIJNDAEL, 4096)
        ' The first 16 plaintext bytes must not appear in the first 200 encrypted bytes.
        Assert.False(Enthaelt(File.ReadAllBytes(zip & ".sylerix").Take(200).ToArray(), inhalt.Take(16).ToArray()))
        crypt.Decode(zip & ".sylerix", Path.Combine(ordner, "onlinesicherunglokal.zip"), "schluessel", clsCryptography.ALGO.RIJNDAEL, 4096)
        Assert.Equal(inhalt, File.ReadAllBytes(Path.Combine(ordner, "onlinesicherunglokal.zip")))
        ' Decoding with a different key must fail with a CryptographicException or a derived type.
        Assert.ThrowsAny(Of Security.Cryptography.CryptographicException)(Sub() crypt.Decode(zip & ".sylerix", Path.Combine(ordner, "falsch.zip"), "anders", clsCryptography.ALGO.RIJNDAEL, 4096))
    End Sub

    <Fact>
    Public Sub ProgrammStartetUeberPwMitForm1()
        NeueDb("")
        Dim haupt = Programmstart()
        ' pw is the start form. After startup it stays hidden behind the visible main form and
        ' holds the SQL CE database choice.
        Dim startform = CType(Standard("pw"), pw)
        Assert.True(haupt.Visible)
        Assert.False(startform.Visible)
        Assert.Equal("sqlce", startform.sqlauswahl)
        Assert.Contains("Musterfirma", haupt.Text)
        Programmende(haupt)
        ' Ending through the main form must dispose the hidden start form as well.
        Assert.True(startform.IsDisposed)
    End Sub
End Class
