Imports System.IO
Imports System.Reflection
Imports RalteTor

' Bondrucker: CUPS-Rohdruckwarteschlange "Bondrucker" (stubs/Bondrucker/bonspeicher) mit Ablage /var/spool/bondrucker (siehe .ci/run).
<Collection("Datenbank")>
Public Class POSTests
    Private Const Bonordner As String = "/var/spool/bondrucker"
    Private Const Waren As String = "DELETE FROM bondruck; INSERT INTO bondruck (id, text, fett, unterstrichen, links, extrabreit, pid) VALUES (1, 'Musterladen', '0', '0', '0', '0', '0'), (2, 'Hauptstr. 1', '0', '0', '0', '0', '0'), (13, '', '1', '0', '0', '0', '0');" &
        "INSERT INTO kategorie (kategorie) VALUES ('Getränke');" &
        "INSERT INTO artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie) VALUES ('Apfelsaft', 100, '19', '10', '5', '5', 4006381333931, 'Getränke'), ('Brezel', 101, '7', '2', '1', '10', NULL, 'Getränke');" &
        "INSERT INTO kasselokal (kassierer, bondrucker, kasseauf, pid, tabellenansicht, touch, ecauf) VALUES ('Admin', 'Bondrucker', '0', '1', 'False', 'False', 'False');"
    Private Shared ReadOnly Programmordner As String = Path.GetDirectoryName(GetType(pw).Assembly.Location)
    Private ReadOnly meldungen As New List(Of String)
    Private WithEvents wache As New Timer With {.Interval = 100}
    Private haupt As Form, pos As ucPOS, einst As ucPOSEinstellungen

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

    Private Shared Function Sql(ByVal abfrage As String) As String
        Using p = Process.Start(New ProcessStartInfo("sqlite3", "-separator | """ & Path.Combine(Programmordner, "db.sdf") & """ """ & abfrage & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim aus = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return aus.Trim()
        End Using
    End Function

    Private Shared Function Teil(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(o)
    End Function

    Private Shared Sub Ereignis(ByVal c As Control, ByVal methode As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ' Beantwortet Meldungen (MsgBox) mit Ja/OK und merkt sich ihren Text.
    Private Sub wache_Tick(sender As Object, e As EventArgs) Handles wache.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            meldungen.Add(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
            f.DialogResult = If(f.GetType().GetField("msgbox_buttons", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f) = MessageBoxButtons.YesNo, DialogResult.Yes, DialogResult.OK)
        Next
    End Sub

    ' Startet das Programm wie pw es tut, oeffnet die Kasse und startet sie in den POS-Einstellungen.
    Private Sub Kasse(ByVal zusatz As String, Optional ByVal benutzer As String = "Admin")
        NeueDb(Waren & zusatz)
        wache.Start()
        Dim forms = GetType(pw).Assembly.GetType("RalteTor.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        CType(Teil(forms, "pw"), Form).Show()
        haupt = CType(Teil(forms, "Form1"), Form)
        For i = 1 To 300
            If haupt.Visible Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        CType(Teil(haupt, "tsslbluser"), ToolStripItem).Text = benutzer
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
        pos = Teil(haupt, "UcPOS1")
        Ereignis(Teil(haupt, "PictureBox17"), "OnClick", EventArgs.Empty)
        einst = Teil(haupt, "UcPOSEinstellungen1")
        If benutzer = "Admin" Then einst.btnkassenstart.PerformClick()
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
    End Sub

    Private Sub Ende()
        wache.Stop()
        CObj(Teil(haupt, "Start2")).beenden = "definitiv"
        haupt.Close()
        Application.DoEvents()
    End Sub

    Private Sub ZweiArtikel()
        pos.tbartnr.Text = "4006381333931"
        Ereignis(pos.tbartnr, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        pos.cbrabatt.Text = "10"
        pos.Button1.PerformClick()
        pos.ListView1.Items.Cast(Of ListViewItem)().First(Function(x) x.Text = "Getränke").Selected = True
        Application.DoEvents()
        pos.ListView2.Items.Cast(Of ListViewItem)().First(Function(x) x.Text = "Brezel").Selected = True
        Application.DoEvents()
        pos.tbanzahl.Text = "2"
        pos.Button1.PerformClick()
    End Sub

    Private Shared Function NeuerBon(ByVal vorher As String()) As Byte()
        For i = 1 To 300
            Dim neu = Directory.GetFiles(Bonordner, "*.bin").Except(vorher).FirstOrDefault()
            If neu IsNot Nothing AndAlso New FileInfo(neu).Length > 0 Then
                Threading.Thread.Sleep(300)
                Return File.ReadAllBytes(neu)
            End If
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    Private Shared Function Enthaelt(ByVal bytes As Byte(), ByVal teil As Object) As Boolean
        Dim t As Byte() = If(TypeOf teil Is String, Text.Encoding.GetEncoding(1252).GetBytes(CStr(teil)), teil)
        Return Enumerable.Range(0, bytes.Length - t.Length + 1).Any(Function(i) bytes.Skip(i).Take(t.Length).SequenceEqual(t))
    End Function

    <Fact>
    Public Sub BarverkaufMitRabattBuchtUndDrucktDenBon()
        Kasse("")
        Assert.Equal("Kassenabschluß", einst.btnkassenstart.Text)
        Assert.Equal("1", pos.lblkassierer.Text)
        ZweiArtikel()
        Assert.Equal(2, pos.DataGridView1.Rows.Count)
        Dim vorher = Directory.GetFiles(Bonordner)
        pos.Button2.PerformClick()
        Assert.True(pos.Panel2.Visible)
        pos.tbkundengeld.Text = "50"
        pos.Button5.PerformClick()
        Ende()
        Dim bon = NeuerBon(vorher)
        For Each teil In {"Musterladen", "Hauptstr. 1", "Apfelsaft", "Brezel", "12,85", "37,15", "4006381333931"}
            Assert.True(Enthaelt(bon, teil), teil)
        Next
        Assert.True(Enthaelt(bon, New Byte() {29, 118, 48}))
        Assert.True(Enthaelt(bon, New Byte() {27, 112, 0}))
        Assert.Equal("Bar|Apfelsaft|1" & vbLf & "Bar|Brezel|1", Sql("select zahlart, artikel, kassierernr from kassenbuch order by id"))
        Assert.Equal("2", Sql("select count(*) from statistik"))
        Assert.Equal("4|9", Sql("select group_concat(Warenbestand, '|') from artikel"))
    End Sub

    <Fact>
    Public Sub KartenzahlungBuchtEC()
        Kasse("")
        ZweiArtikel()
        pos.Button2.PerformClick()
        pos.Button7.PerformClick()
        Ende()
        Assert.Equal("EC|EC", Sql("select group_concat(zahlart, '|') from kassenbuch"))
    End Sub

    <Fact>
    Public Sub OhneKassiererWirdDerVerkaufAbgelehnt()
        Kasse("", "Gast")
        Assert.Equal("", pos.lblkassierer.Text)
        pos.Button5.PerformClick()
        Ende()
        Assert.Contains("Bitte einen Kassierer und einen Bondrucker angeben.", meldungen)
        Assert.Equal("0", Sql("select count(*) from kassenbuch"))
    End Sub

    <Fact>
    Public Sub NachZweihundertBuchungenBleibtDieZahlungGesperrt()
        Kasse("INSERT INTO kassenbuch (id, kassenbonnummer) VALUES (200, 'alt');")
        ZweiArtikel()
        pos.Button2.PerformClick()
        Dim gesperrt = Not pos.Panel2.Visible
        Ende()
        Assert.True(gesperrt)
        Assert.Contains(meldungen, Function(m) m.Contains("Sie haben jetzt 200 Kassenbuchungen erstellt"))
    End Sub

    <Fact>
    Public Sub BonWirdZurRechnung()
        Kasse("")
        ZweiArtikel()
        pos.Button12.PerformClick()
        Dim auftrag = Teil(haupt, "Ucauftragzwei")
        Dim art = auftrag.ComboBox1.Text, zeilen = CType(auftrag.DataGridView2, DataGridView).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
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
        Ereignis(pos.PictureBox2, "OnClick", EventArgs.Empty)
        Ende()
        Dim bon = NeuerBon(vorher)
        Assert.True(Enthaelt(bon, "Kassenöffnung"))
        Assert.True(Enthaelt(bon, New Byte() {27, 112, 0}))
        Assert.Equal("1", Sql("select count(*) from kassenbuch where kassenbonnummer = 'Kassenöffnung'"))
    End Sub

    <Fact>
    Public Sub BareinlageErhoehtDenKassenbestand()
        Kasse("INSERT INTO kassenbuch (kassenbonnummer, kassierer, zahlart, kassenbestand, pid) VALUES ('5', 'Admin', 'Bar', '100', '1');")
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
End Class
