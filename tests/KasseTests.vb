Imports System.IO
Imports System.Reflection
Imports RalteTor

' Die Kasse wie ein Kassierer sie bedient: Bondrucker ist die CUPS-Rohdruckwarteschlange (siehe .ci/run).
<Collection("Datenbank")>
Public Class KasseTests
    Implements IDisposable
    Private Const Waren As String = "DELETE FROM bondruck; INSERT INTO bondruck (id, text, fett, unterstrichen, links, extrabreit, pid) VALUES (1, 'Musterladen', '0', '0', '0', '0', '0'), (13, '', '1', '0', '0', '0', '0');" &
        "INSERT INTO kategorie (kategorie) VALUES ('Getränke');" &
        "INSERT INTO artikel (Artikel, Artikelnummer, Steuergruppe, Preisgruppe, EKPreis, Warenbestand, ean, kategorie) VALUES ('Apfelsaft', 100, '19', '10', '5', '5', 4006381333931, 'Getränke'), ('Zeitung', 102, '0', '3', '2', '10', 4000000000006, 'Getränke');" &
        "INSERT INTO kasselokal (kassierer, bondrucker, kasseauf, pid, tabellenansicht, touch, ecauf) VALUES ('Admin', 'Bondrucker', '0', '1', 'False', 'False', 'False');"
    Private ReadOnly meldungen As New List(Of String)
    Private ReadOnly wache As Timer = Antworten(meldungen, True)
    Private haupt As Form, pos As ucPOS, einst As ucPOSEinstellungen

    Private Function K(ByVal name As String) As Object
        Return Teil(pos, name)
    End Function

    Private Shared Sub Ereignis(ByVal c As Control, ByVal methode As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ' Startet das Programm, oeffnet die Kasse und startet sie in den POS-Einstellungen.
    Private Sub Kasse(ByVal zusatz As String)
        NeueDb(Waren & zusatz)
        wache.Start()
        haupt = Programmstart()
        CType(Teil(haupt, "tsslbluser"), ToolStripItem).Text = "Admin"
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
        pos = Teil(haupt, "UcPOS1")
        Ereignis(Teil(haupt, "PictureBox17"), "OnClick", EventArgs.Empty)
        einst = Teil(haupt, "UcPOSEinstellungen1")
        Teil(einst, "btnkassenstart").PerformClick()
        Ereignis(Teil(haupt, "PictureBox16"), "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        wache.Stop()
        If haupt IsNot Nothing Then Programmende(haupt)
    End Sub

    Private Sub Scanne(ByVal ean As String)
        K("tbartnr").Text = ean
        Ereignis(CType(K("tbartnr"), Control), "OnKeyDown", New KeyEventArgs(Keys.Enter))
        K("Button1").PerformClick()
    End Sub

    Private Shared Function Cp(ByVal s As String) As Byte()
        Return Text.Encoding.GetEncoding(1252).GetBytes(s)
    End Function

    <Fact>
    Public Sub NurMinusAlsGegebenesGeldDrucktDenBonMitDemBetrag()
        Kasse("")
        Scanne("4006381333931")
        K("Button2").PerformClick()
        Dim vorher = Directory.GetFiles(Bonordner)
        K("tbkundengeld").Text = "-"
        K("Button5").PerformClick()
        Dim datei = NeueDatei(Bonordner, vorher, "*.bin")
        Assert.NotNull(datei)
        Dim bon = File.ReadAllBytes(datei)
        Assert.True(Enthaelt(bon, Cp("Geld gegeben: 11,90")))
        Assert.True(K("Button5").Enabled)
    End Sub

    <Fact>
    Public Sub NullProzentZeileStehtAufDemBonNebenAnderenSaetzen()
        Kasse("UPDATE einstellungen SET steuersatz3 = '16';")
        Scanne("4006381333931")
        Scanne("4000000000006")
        K("Button2").PerformClick()
        Dim vorher = Directory.GetFiles(Bonordner)
        K("tbkundengeld").Text = "20"
        K("Button5").PerformClick()
        Dim bon = File.ReadAllBytes(NeueDatei(Bonordner, vorher, "*.bin"))
        Assert.True(Enthaelt(bon, Cp("19%    ")))
        Assert.True(Enthaelt(bon, Cp("0%    3,00")))
    End Sub

    <Fact>
    Public Sub BonZurRechnungUebernimmtEanUndGibtHandpostenKeineFremdenWerte()
        Kasse("")
        Scanne("4006381333931")
        K("Button9").PerformClick()
        K("TextBox1").Text = "Pfand"
        K("TextBox2").Text = "1"
        K("TextBox3").Text = "0,25"
        K("ComboBox1").Text = "19"
        K("Button11").PerformClick()
        Assert.Equal(2, K("DataGridView1").Rows.Count)
        K("Button12").PerformClick()
        Dim zeilen = CType(Teil(Teil(haupt, "Ucauftragzwei"), "DataGridView2"), DataGridView).Rows
        Dim ean = zeilen(0).Cells(14).Value, preis = zeilen(1).Cells(4).Value, kategorie = zeilen(1).Cells(15).Value
        Assert.Equal("4006381333931", ean)
        Assert.Equal(0.0, CDbl(preis))
        Assert.Equal("ohne Kategorie", kategorie)
    End Sub

    <Fact>
    Public Sub KassenabschlussSchliesstNurDieseKasse()
        Kasse("INSERT INTO kasselokal (kassierer, bondrucker, kasseauf, pid, tabellenansicht, touch, ecauf) VALUES ('Admin', 'Bondrucker', '1', '2', 'False', 'False', 'False');")
        Ereignis(Teil(haupt, "PictureBox17"), "OnClick", EventArgs.Empty)
        Teil(einst, "btnkassenstart").PerformClick()
        Assert.Equal("Starte Kasse", Teil(einst, "btnkassenstart").Text)
        Assert.Equal("0", Sql("select kasseauf from kasselokal where pid = '1'"))
        Assert.Equal("1", Sql("select kasseauf from kasselokal where pid = '2'"))
    End Sub
End Class
