Imports System.IO
Imports RalteTor

' Jobs as the user runs them: customer import, customer export, company switch.
' Meldungen beantwortet der Timer aus TestHilfe mit Ja bzw. OK.
<Collection("Datenbank")>
Public Class CustomerImportExportTests
    Implements IDisposable

    ''' <summary>
    ''' Runs customer import, customer export and company switching through their controls inside an
    ''' Antworten scope whose list collects message texts. Each test then checks the result in the
    ''' customer table, the export file, the logo bytes or the process's open file handles. Dispose
    ''' calls FensterZu after each test. Waehle sets a combo box's SelectedIndex and pumps messages,
    ''' so work triggered by the selection is done before the next step.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
    End Sub

    Private Shared Sub Waehle(ByVal o As Object, ByVal name As String, ByVal eintrag As Integer)
        CType(Teil(o, name), ComboBox).SelectedIndex = eintrag
        Application.DoEvents()
    End Sub

    ' Erst ein Import ohne zugeordnete Kundennummer (bricht ab), dann "vorhandene aktualisieren": 20001 gibt es, 20006 ist neu.
    <Fact>
    Public Sub KundenimportFuegtNeuenKundenNachVorhandenemHinzu()
        NeueDb("INSERT INTO kunden (Kundennummer, Firma, Nachname) VALUES (20001, 'Alt GmbH', 'Alt');")
        Dim csv = Path.Combine(Path.GetTempPath(), "kunden20b.csv")
        File.WriteAllText(csv, "Kdnr;Firma;Name" & vbCrLf & "20001;Bau & Co;Schulz" & vbCrLf & "20006;Neu AG;Neumann" & vbCrLf, Text.Encoding.Default)
        Dim liste As New List(Of String)
        Using t = Antworten(liste, True)
            Dim uc = Zeige(New uckundenimport())
            ' The combo indexes are CSV columns (0 Kdnr, 1 Firma, 2 Name); in the first pass
            ' ComboBox32 is left unset, which ends the import with the Kundennummer message.
            For Each aktualisieren In {False, True}
                uc.dateiwaehlen(csv)
                Waehle(uc, "ComboBox1", 1) : Waehle(uc, "ComboBox2", 0) : Waehle(uc, "ComboBox4", 0)
                If aktualisieren Then Waehle(uc, "ComboBox32", 0)
                Waehle(uc, "ComboBox3", 1) : Waehle(uc, "ComboBox5", 2)
                CType(Teil(uc, "RadioButton2"), RadioButton).Checked = aktualisieren
                Klick(uc, "Button1")
            Next
        End Using
        Assert.Contains("Bitte ordnen Sie dem Feld Kundennummer etwas zu.", liste)
        Assert.Equal("Bau & Co", Wert("select Firma from kunden where Kundennummer = 20001"))
        Assert.Equal("Neu AG", Wert("select Firma from kunden where Kundennummer = 20006"))
    End Sub

    <Fact>
    Public Sub KundenexportSchreibtLieferstadt()
        NeueDb("INSERT INTO kunden (Kundennummer, Firma, LAStrasse, LAPLZ, LAStadt) VALUES (20001, 'Bau & Co', 'Rheinweg 3', '53225', 'Bonn-Beuel');")
        Dim datei = Path.Combine(Path.GetTempPath(), "kunden20b.txt")
        Using t = Antworten(New List(Of String), True)
            Dim uc = Zeige(New UCexport())
            Setze(uc, "ComboBox1", "Kundendaten")
            Setze(uc, "TextBox1", datei)
            Klick(uc, "Button1")
        End Using
        Assert.Contains("""Rheinweg 3"";"""";""53225"";""Bonn-Beuel"";", File.ReadAllLines(datei)(1))
    End Sub

    ' Firma anlegen, zu ihr wechseln und zurück: das eigene Logo der ersten Firma ist wieder da.
    ' (Application.Restart wirft im Testprozess; das Auspacken ist dann schon geschehen.)
    <Fact>
    Public Sub FirmaZurueckgewechseltHatIhrLogoWieder()
        ' The company's short name also names its archive, Erstfirma20b.zip, which the second
        ' switch selects.
        NeueDb("UPDATE einstellungen SET kurzbezeichnung = 'Erstfirma20b' WHERE ID = '4';")
        Directory.CreateDirectory(Path.Combine(Programmordner, "sicherung"))
        Directory.CreateDirectory(Path.Combine(Programmordner, "firma"))
        File.Copy(Path.Combine(Programmordner, "db.sdf"), Path.Combine(Programmordner, "sicherung", "db.sdf"), True)
        File.Copy(Path.Combine(Quellordner(), "001_RalteTor/src/sicherung/logo.bmp"), Path.Combine(Programmordner, "sicherung", "logo.bmp"), True)
        Dim logo = Path.Combine(Programmordner, "logo.bmp")
        Dim blank = File.ReadAllBytes(Path.Combine(Programmordner, "sicherung", "logo.bmp"))
        ' A 40×20 bitmap with one red pixel gives the first company a logo that differs from the
        ' blank one; its bytes are kept for comparison.
        Using b As New Bitmap(40, 20)
            b.SetPixel(1, 1, Color.Red)
            b.Save(logo, Imaging.ImageFormat.Bmp)
        End Using
        Dim eigenes = File.ReadAllBytes(logo)
        Try
            Using t = Antworten(New List(Of String), True)
                Using f As New firmawechseln()
                    f.Show()
                    Setze(f, "TextBox1", "Zweitfirma20b")
                    Klick(f, "Button2")
                End Using
                For Each ziel In {"Zweitfirma20b.zip", "Erstfirma20b.zip"}
                    Using f As New firmawechseln()
                        f.Show()
                        CType(Teil(f, "ListBox1"), ListBox).SelectedItem = ziel
                        Klick(f, "Button1")
                    End Using
                    ' With the second company active the logo is not the red one; back at the
                    ' first it is byte-identical again.
                    Assert.Equal(ziel = "Erstfirma20b.zip", File.ReadAllBytes(logo).SequenceEqual(eigenes))
                Next
                ' Eine leere Vorlage hat keine Einstellungen: das Eintragen des Namens scheitert, und es entsteht kein Archiv.
                File.WriteAllBytes(Path.Combine(Programmordner, "sicherung", "db.sdf"), {})
                Using f As New firmawechseln()
                    f.Show()
                    Setze(f, "TextBox1", "Drittfirma33")
                    Klick(f, "Button2")
                End Using
                Assert.False(File.Exists(Path.Combine(Programmordner, "firma", "Drittfirma33.zip")))
            End Using
        Finally
            ' Runs even when an assertion failed: the blank logo goes back in place and all three
            ' archives are deleted.
            File.WriteAllBytes(logo, blank)
            File.Delete(Path.Combine(Programmordner, "firma", "Erstfirma20b.zip"))
            File.Delete(Path.Combine(Programmordner, "firma", "Zweitfirma20b.zip"))
            File.Delete(Path.Combine(Programmordner, "firma", "Drittfirma33.zip"))
        End Try
    End Sub

    ' "vorhandene aktualisieren" legt 20006 neu an: mit dem zugeordneten Skonto.
    <Fact>
    Public Sub KundenimportAktualisierenLegtNeuenKundenMitSkontoAn()
        NeueDb("INSERT INTO kunden (Kundennummer, Firma, Nachname, skonto) VALUES (20001, 'Alt GmbH', 'Alt', '2');")
        Dim csv = Path.Combine(Path.GetTempPath(), "kunden31.csv")
        File.WriteAllText(csv, "Kdnr;Firma;Name;Skonto" & vbCrLf & "20001;Bau & Co;Schulz;2" & vbCrLf & "20006;Neu AG;Neumann;3" & vbCrLf, Text.Encoding.Default)
        Using t = Antworten(New List(Of String), True)
            Dim uc = Zeige(New uckundenimport())
            uc.dateiwaehlen(csv)
            Waehle(uc, "ComboBox1", 1) : Waehle(uc, "ComboBox2", 0) : Waehle(uc, "ComboBox4", 0)
            Waehle(uc, "ComboBox32", 0) : Waehle(uc, "ComboBox3", 1) : Waehle(uc, "ComboBox5", 2) : Waehle(uc, "ComboBox33", 3)
            CType(Teil(uc, "RadioButton2"), RadioButton).Checked = True
            Klick(uc, "Button1")
        End Using
        ' The expected value lists Firma and skonto separated by |; the new row's 3 comes from CSV
        ' column 3, mapped by ComboBox33.
        Assert.Equal("Neu AG|3", Sql("select Firma, skonto from kunden where Kundennummer = 20006"))
    End Sub

    ' Ohne zugeordnete Kundennummer bricht "hinzufügen" ab und lässt die Datei nicht offen.
    <Fact>
    Public Sub KundenimportOhneKundennummerSchliesstDieDatei()
        NeueDb()
        Dim csv = Path.Combine(Path.GetTempPath(), "kunden31b.csv")
        File.WriteAllText(csv, "Kdnr;Firma;Name" & vbCrLf & "20006;Neu AG;Neumann" & vbCrLf, Text.Encoding.Default)
        Dim liste As New List(Of String)
        Using t = Antworten(liste, True)
            Dim uc = Zeige(New uckundenimport())
            uc.dateiwaehlen(csv)
            Waehle(uc, "ComboBox1", 1) : Waehle(uc, "ComboBox2", 0) : Waehle(uc, "ComboBox4", 0)
            Waehle(uc, "ComboBox3", 1) : Waehle(uc, "ComboBox5", 2)
            Klick(uc, "Button1")
        End Using
        Assert.Contains("Bitte ordnen Sie dem Feld Kundennummer etwas zu.", liste)
        ' On Linux each open descriptor of this process appears in /proc/<pid>/fd, and ls -l shows
        ' its target path, so the CSV path is listed only while the import still holds the file
        ' open.
        Using p = Process.Start(New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.DoesNotContain(csv, p.StandardOutput.ReadToEnd())
        End Using
    End Sub
End Class
