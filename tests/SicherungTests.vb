Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports RalteTor

' Backups, the copy of repair orders into the network database and the settings dialogs.
<Collection("Datenbank")>
Public Class SicherungTests
    <Fact>
    Public Sub ErsterSteuersatzLandetInSteuersatz1()
        NeueDb("")
        Dim liste As New List(Of String)
        Using t = Antworten(liste, True), f As New weitereeinstellungen()
            f.Show()
            Application.DoEvents()
            Dim zeile = CType(Teil(f, "Label3"), Label)
            Assert.Equal("Steuersatz 1:", zeile.Text)
            ' The field for rate 1 is found by layout rather than by name: it is the TextBox whose
            ' Top is closest to Label3's.
            Dim feld = Alle(f).OfType(Of TextBox)().OrderBy(Function(x) Math.Abs(x.Top - zeile.Top)).First()
            feld.Text = "16"
            Klick(f, "Button1")
        End Using
        ' Only steuersatz1 changes to 16. steuersatz2 keeps the 7 it has in the fresh database.
        Assert.Equal("16|7", Sql("select steuersatz1, steuersatz2 from einstellungen where ID = '4'"))
    End Sub

    <Fact>
    Public Sub BackupSeiteLaedtOhneGespeicherteZeit()
        ' autobackupzeit is NULL while autobackup is on. Loading must not fail, and the checkbox
        ' must still show that autobackup is on.
        NeueDb("UPDATE einstellungen SET autobackupzeit = NULL, autobackup = '1' WHERE ID = '4';")
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), f As New Form(), uc As New ucbackup()
            f.Controls.Add(uc)
            f.Show()
            Application.DoEvents()
            Assert.True(CType(Teil(uc, "CheckBox1"), CheckBox).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ZweitesAutomatischesBackupErsetztDieLetzteSicherung()
        NeueDb("UPDATE einstellungen SET autobackup = '1' WHERE ID = '4';")
        Dim ordner = Directory.CreateDirectory(Path.Combine(Programmordner, "sicherung")).FullName
        Dim letzte = Path.Combine(ordner, "raltetorlokal.zip")
        File.WriteAllText(letzte, "Sicherung von gestern")
        File.Copy(Path.Combine(Quellordner(), "001_RalteTor/src/sicherung/logo.bmp"), Path.Combine(Programmordner, "logo.bmp"), True)
        Dim liste As New List(Of String)
        Dim haupt As Form = Nothing
        Using t = Antworten(liste, True)
            Try
                haupt = Programmstart()
                ' Waits until the millisecond part is at most 700, so at least 300 ms remain
                ' before the second changes and the tick below runs in the same second as
                ' autobackupzeit. At 12:00:00.850 it sleeps until the next second starts.
                Do While Now.Millisecond > 700
                    Threading.Thread.Sleep(20)
                Loop
                CType(haupt, Form1).autobackupzeit = Now
                ' Timer1_Tick is private and is called by reflection exactly once. The plain-text
                ' raltetorlokal.zip written above must then be replaced by a real archive holding
                ' db.sdf.
                haupt.GetType().GetMethod("Timer1_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(haupt, {Nothing, EventArgs.Empty})
            Finally
                If haupt IsNot Nothing Then Programmende(haupt)
            End Try
        End Using
        Using z = Ionic.Zip.ZipFile.Read(letzte)
            Assert.Contains("db.sdf", z.EntryFileNames)
        End Using
    End Sub

    <Fact>
    Public Sub ReparaturauftragKommtMitSteuerInsNetzwerk()
        Dim db = "sicherungtest"
        Dim verbindung = "Server=127.0.0.1;Port=3307;Uid=rt;Pwd=rtpw;SslMode=None"
        ' Only the reparaturauftrag CREATE TABLE statement is taken from install.sql, matched up
        ' to its first semicolon. Each " datetime," column type is turned into " text,".
        Dim schema = System.Text.RegularExpressions.Regex.Match(File.ReadAllText(Path.Combine(Quellordner(), "001_RalteTor/src/sicherung/install.sql")), "CREATE TABLE `reparaturauftrag` \([^;]*;").Value.Replace(" datetime,", " text,")
        Using con As New MySqlConnection(verbindung)
            con.Open()
            Call New MySqlCommand("DROP DATABASE IF EXISTS " & db & "; CREATE DATABASE " & db & "; USE " & db & "; " & schema, con).ExecuteNonQuery()
        End Using
        ' gesamtsteuer "3,8" uses a decimal comma. The MySQL copy is expected to hold the same
        ' string.
        NeueDb("INSERT INTO reparaturauftrag (auftragsnummer, name, gesamtnetto, gesamtsteuer, gesamtbrutto) VALUES ('7', 'Muster', '20', '3,8', '23,8');")
        Dim p = CType(Standard("pw"), pw)
        ' The network connection settings live on the shared default pw instance. Finally sets
        ' sqlauswahl back to sqlce, and the database is dropped whether the asserts pass or not.
        p.sqlserver = "127.0.0.1" : p.sqluid = "rt" : p.sqlpasswort = "rtpw" : p.sqlport = "3307" : p.sqlprotocol = "socket" : p.sqlsslmode = "None" : p.sqltimeout = "10" : p.sqldb = db
        Dim liste As New List(Of String)
        Dim protokoll As String
        Try
            Using t = Antworten(liste), f As New Form10()
                f.Show()
                Application.DoEvents()
                ' The private KeyDown handler of Form10 is called with Ctrl+Delete, the key
                ' combination that starts the copy into the network database. Its log is captured
                ' before the form is disposed.
                f.GetType().GetMethod("Form10_KeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, New KeyEventArgs(Keys.Delete Or Keys.Control)})
                protokoll = CType(Teil(f, "TextBox1"), RichTextBox).Text
            End Using
            Using con As New MySqlConnection(verbindung & ";Database=" & db)
                con.Open()
                Assert.Equal("3,8", New MySqlCommand("select gesamtsteuer from reparaturauftrag where auftragsnummer = '7'", con).ExecuteScalar())
            End Using
            Assert.Contains("Reparaturauftrag Datensatz kopiert: 7", protokoll)
        Finally
            p.sqlauswahl = "sqlce"
            Using con As New MySqlConnection(verbindung)
                con.Open()
                Call New MySqlCommand("DROP DATABASE IF EXISTS " & db, con).ExecuteNonQuery()
            End Using
        End Try
    End Sub
End Class
