Imports System.IO
Imports System.Reflection
Imports System.Text
Imports RalteTor

' Gebietsschema de_DE.UTF-8 (README, .ci/run), ganze Werte auf gedruckten Listen, Startseite nach "Benutzer wechseln".
<Collection("Datenbank")>
Public Class LocaleAndStartPageTests
    Implements IDisposable
    Private ReadOnly meldungen As New List(Of String)
    ''' <summary>
    ''' Created in the field initializer, which runs before NeueDb in the constructor.
    ''' </summary>
    Private ReadOnly wache As Timer = Antworten(meldungen, True)

    Public Sub New()
        NeueDb()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        wache.Dispose()
        FensterZu()
    End Sub

    <Fact>
    Public Sub UmlauteImKundenexportUndKundenimport()
        Wert("insert into kunden (Nachname, Stadt, Kundennummer) values ('Krämer', 'Münster', '1001')")
        Dim ex = Zeige(New UCexport())
        Dim datei = Path.Combine(Path.GetTempPath(), "export22.txt")
        Setze(ex, "ComboBox1", "Kundendaten")
        Setze(ex, "TextBox1", datei)
        Klick(ex, "Button1")
        ' Reading as UTF-8 checks that the umlauts survive export inside quoted,
        ' semicolon-terminated fields.
        Assert.Contains("""Krämer"";", File.ReadAllText(datei, Encoding.UTF8))
        Assert.Contains("""Münster"";", File.ReadAllText(datei, Encoding.UTF8))

        Dim csv = Path.Combine(Path.GetTempPath(), "kunden22.csv")
        ' Writes a header line plus one semicolon-separated record containing umlauts.
        File.WriteAllText(csv, "Kdnr;Name;Stadt" & vbCrLf & "20001;Müller;Köln" & vbCrLf)
        Dim im = Zeige(New uckundenimport())
        im.dateiwaehlen(csv)
        ' Each entry is "combo name:index". DoEvents after every selection lets the control handle
        ' the change before the next one.
        For Each feld In {"ComboBox1:1", "ComboBox2:0", "ComboBox4:0", "ComboBox32:0", "ComboBox5:1", "ComboBox10:2"}
            CType(Teil(im, feld.Split(":")(0)), ComboBox).SelectedIndex = CInt(feld.Split(":")(1))
            Application.DoEvents()
        Next
        Klick(im, "Button1")
        Assert.Equal("Müller|Köln", Sql("select Nachname, Stadt from kunden where Kundennummer = 20001"))
    End Sub

    <Fact>
    Public Sub MeldebestandslisteDrucktEanUndKoepfeGanz()
        ' Stock 3 is below meldebestand 5, so the article is listed, and its 13-digit EAN must
        ' print whole.
        Wert("insert into artikel (Artikel, Artikelnummer, Warenbestand, meldebestand, ean) values ('Hammer', 1, '3', '5', 4001234567890)")
        Dim ordner = Pdfordner()
        Dim vorher = Directory.GetFiles(ordner)
        Dim f = CType(Standard("Meldebestand"), Form)
        f.Show()
        Klick(f, "Button1")
        Klick(f, "Button3")
        f.Close()
        Dim pdf = NeueDatei(ordner, vorher, "*.pdf")
        ' pdftotext -raw writes to standard output ("-"), which is read through the redirect.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-raw """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' die Zeilen einer umbrochenen Zelle folgen aufeinander; Zeilenwechsel und Trennstrich (bei pdftotext \x01) fallen weg
            Dim seite = RegularExpressions.Regex.Replace(p.StandardOutput.ReadToEnd(), "[\x00-\x1f]", "")
            ' Each value must appear unbroken after the joins, proving no cell split it.
            For Each ganz In {"4001234567890", "Artikelnummer", "Warenbestand"}
                Assert.Contains(ganz, seite)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BenutzerwechselZeigtDieStartseite()
        Wert("insert into users (users, gruppe, passwort) values ('kasse1', 'Kasse', 'geheim')")
        Dim haupt = Programmstart()
        ' PictureBox has no PerformClick, so the protected OnClick is invoked through reflection.
        Dim klickNav = Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Teil(haupt, "PictureBox20"), {EventArgs.Empty})
        Dim verwaltung = CType(Teil(haupt, "Benutzerverwaltung1"), Control)
        ' As the starting Admin, the navigation click opens the user management.
        klickNav()
        Assert.True(verwaltung.Visible)
        CType(Teil(haupt, "BenutzerWechselnToolStripMenuItem"), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
        Dim an = Standard("anmeldung")
        Setze(an, "cbbenutzer", "kasse1")
        Setze(an, "tbpasswort", "geheim")
        Klick(an, "Button1")
        Assert.False(verwaltung.Visible)
        ' After switching to kasse1 of group Kasse, the start page shows and the user management
        ' is hidden.
        Assert.True(CType(Teil(haupt, "Start2"), Control).Visible)
        klickNav()
        Assert.False(verwaltung.Visible)
        ' The refusal message is recorded by the answering timer.
        Assert.Contains("Die Benutzerverwaltung ist nur für "" Admin "" zugänglich. ", meldungen)
        Programmende(haupt)
    End Sub
End Class
