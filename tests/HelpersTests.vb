Imports System.IO
Imports System.Reflection
Imports RalteTor

' Bondrucker: CUPS-Rohdruckwarteschlange "Bondrucker" (stubs/Bondrucker/bonspeicher) mit Ablage /var/spool/bondrucker;
' Mail: xdg-email an stubs/Mail/mailablage; Drucken: cups-pdf als Standarddrucker (siehe .ci/run).
<Collection("Datenbank")>
Public Class HelpersTests
    Private Const Bonordner As String = "/var/spool/bondrucker"

    Private Shared Function NeueDatei(ByVal ordner As String, ByVal vorher As String(), ByVal muster As String) As String
        For i = 1 To 300
            Dim neu = Directory.GetFiles(ordner, muster).Except(vorher).FirstOrDefault()
            If neu IsNot Nothing AndAlso New FileInfo(neu).Length > 0 Then
                Threading.Thread.Sleep(500)
                Return neu
            End If
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub TagesabschlussGehtAlsRohdruckAnDenBondrucker()
        NeueDb("INSERT INTO kasselokalspeicher (kassierer, kasseauf, kasseaufdate, kassezu, kassezudate, pid) VALUES ('Admin', '1', '2026-12-01 08:00:00', '1', '2026-12-01 18:00:00', '1');")
        Dim vorher = Directory.GetFiles(Bonordner)
        Using f As New Form(), uc As New ucPOSEinstellungen()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            CType(Teil(uc, "ComboBox1"), ComboBox).Text = "Bondrucker"
            CType(Teil(uc, "Button7"), Button).PerformClick()
        End Using
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        Assert.True(Enthaelt(bon, Text.Encoding.GetEncoding(1252).GetBytes("Z-Bon/Tagesabschluss")))
        Assert.True(Enthaelt(bon, {27, 97, 1}))
        Assert.True(Enthaelt(bon, {29, 86}))
        Assert.True(Enthaelt(bon, {27, 112, 0}))
    End Sub

    <Fact>
    Public Sub WarengruppenstatistikPerMailMitCsvAnhang()
        NeueDb("UPDATE einstellungen SET kboemailsteuerberater = 'steuer@kanzlei.example' WHERE ID = '4';")
        Dim ablage = Path.Combine(Path.GetTempPath(), "mailablage" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("MAILABLAGE", ablage)
        Using f As New stawarengruppe()
            f.Show()
            CType(Teil(f, "DataGridView1"), DataGridView).Rows.Add("Getränke", "10", "11,90", "5", "0", "3", "5")
            CType(Teil(f, "PerEmailVersendenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        End Using
        Dim nachricht = Directory.GetDirectories(ablage).Single()
        Assert.Contains("To: steuer@kanzlei.example", File.ReadAllText(Path.Combine(nachricht, "nachricht.txt")))
        Assert.Contains("""Getränke"";""10""", File.ReadAllText(Path.Combine(nachricht, "statistikrabatt.txt")))
    End Sub

    <Fact>
    Public Sub WarengruppenstatistikWirdGedruckt()
        NeueDb("")
        Dim pdfOrdner = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(pdfOrdner)
        Dim vorher = Directory.GetFiles(pdfOrdner)
        Using f As New stawarengruppe()
            f.Show()
            Dim tabelle = CType(Teil(f, "DataGridView1"), DataGridView)
            For i = 1 To 80
                tabelle.Rows.Add("Gruppe " & i, "10", "11,90", "5", "0", "3", "5")
            Next
            CType(Teil(f, "DruckenToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        End Using
        Assert.NotNull(NeueDatei(pdfOrdner, vorher, "*.pdf"))
    End Sub

    <Fact>
    Public Sub OnlinesicherungVerschluesseltUndZurueck()
        Dim ordner = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sicherung" & Guid.NewGuid().ToString("N"))).FullName
        Dim zip = Path.Combine(ordner, "raltetorlokal.zip")
        Dim inhalt = Enumerable.Range(0, 10000).Select(Function(i) CByte(i Mod 251)).ToArray()
        File.WriteAllBytes(zip, inhalt)
        Dim crypt As New clsCryptography
        crypt.Encode(zip, zip & ".sylerix", "schluessel", clsCryptography.ALGO.RIJNDAEL, 4096)
        Assert.False(Enthaelt(File.ReadAllBytes(zip & ".sylerix").Take(200).ToArray(), inhalt.Take(16).ToArray()))
        crypt.Decode(zip & ".sylerix", Path.Combine(ordner, "onlinesicherunglokal.zip"), "schluessel", clsCryptography.ALGO.RIJNDAEL, 4096)
        Assert.Equal(inhalt, File.ReadAllBytes(Path.Combine(ordner, "onlinesicherunglokal.zip")))
        Assert.ThrowsAny(Of Security.Cryptography.CryptographicException)(Sub() crypt.Decode(zip & ".sylerix", Path.Combine(ordner, "falsch.zip"), "anders", clsCryptography.ALGO.RIJNDAEL, 4096))
    End Sub

    <Fact>
    Public Sub ProgrammStartetUeberPwMitForm1()
        NeueDb("")
        Dim forms = GetType(pw).Assembly.GetType("RalteTor.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim startform = CType(Teil(forms, "pw"), pw)
        startform.Show()
        Dim haupt = CType(Teil(forms, "Form1"), Form)
        For i = 1 To 300
            If haupt.Visible Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        Assert.True(haupt.Visible)
        Assert.False(startform.Visible)
        Assert.Equal("sqlce", startform.sqlauswahl)
        Assert.Contains("Musterfirma", haupt.Text)
        CObj(Teil(haupt, "Start2")).beenden = "definitiv"
        haupt.Close()
        Application.DoEvents()
        Assert.True(startform.IsDisposed)
    End Sub
End Class
