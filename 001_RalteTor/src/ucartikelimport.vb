Imports System.Data.Common
Imports System.IO

''' <summary>
''' Imports articles from a delimited text file into artikel. dateiwaehlen previews the first two
''' non-blank lines. felderfuellen offers the fields of the first line in one combo box per article
''' column. Button1_Click splits every line with zerlegen, maps the fields through spaltennummer,
''' and inserts or updates each row.
''' </summary>
Public Class ucartikelimport
    ''' <summary>
    ''' Set once in Load from verbindung(); every query of the import runs on it.
    ''' </summary>
    Public con As DbConnection
    ''' <summary>
    ''' Cancel flag: Button2 sets it to 1, and the import loop polls it on each row and resets it to
    ''' 0 when it stops.
    ''' </summary>
    Public abr As Integer = 0
    ''' <summary>
    ''' Article column names. Each one needs a child ComboBox named "cb" plus the lower-cased name,
    ''' so "EKPreis" maps to cbekpreis. The names also become the column names in the generated SQL.
    ''' </summary>
    Private ReadOnly spalten() As String = {"Artikel", "Artikelnummer", "Beschreibung", "Steuergruppe", "Preisgruppe", "EKPreis", "Warenbestand", "Lieferantennummer", "einheit", "ean", "kategorie", "meldebestand"}

    Private Function zuordnung(ByVal spalte As String) As ComboBox
        ' The Controls indexer searches only direct children by name and yields Nothing for an
        ' unknown name.
        Return Me.Controls("cb" & spalte.ToLower)
    End Function

    Private Sub ucartikelimport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = verbindung()
        ' "1" imports from the first line; "2" makes Button1_Click treat the first line as a
        ' header and skip it.
        ComboBox1.Text = "1"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        dateiwaehlen(OpenFileDialog1.FileName)
    End Sub

    Public Sub dateiwaehlen(ByVal datei As String)
        ' Blank and whitespace-only lines are dropped before anything else, so the count and every
        ' row index refer to non-blank lines only. The file is read in the system's default
        ' encoding.
        Dim zeilen() As String = File.ReadAllLines(datei, System.Text.Encoding.Default).Where(Function(z) z.Trim <> "").ToArray
        tbdateiname.Text = datei
        tbline1.Text = If(zeilen.Length > 0, zeilen(0), "")
        tbline2.Text = If(zeilen.Length > 1, zeilen(1), "")
        ' The count includes a header line if the file has one.
        lblanzahldatensätze.Text = zeilen.Length
        felderfuellen()
    End Sub

    Private Function trennzeichen() As String
        ' "Tab" stands for a tab character; any other text is used literally as the delimiter and
        ' may be longer than one character.
        Return If(ComboBox2.Text = "Tab", vbTab, ComboBox2.Text)
    End Function

    ' Zerlegt eine Zeile am Trennzeichen; Trennzeichen zwischen zwei Textbegrenzern gehören zum Feld.
    Public Function zerlegen(ByVal zeile As String) As String()
        ' Example with delimiter ";" and qualifier '"': a;"b;c";d gives a, b;c and d. The
        ' qualifier characters themselves are dropped.
        Dim felder As New List(Of String)
        Dim feld As New System.Text.StringBuilder
        Dim imtext As Boolean = False
        Dim trenn As String = trennzeichen()
        Dim i As Integer = 0
        Do While i < zeile.Length
            ' The qualifier is tested before the delimiter, so if both are the same text it only
            ' toggles quoting. A doubled qualifier toggles twice and adds nothing to the field.
            If ComboBox4.Text <> "" AndAlso String.CompareOrdinal(zeile, i, ComboBox4.Text, 0, ComboBox4.Text.Length) = 0 Then
                imtext = Not imtext
                i += ComboBox4.Text.Length
            ElseIf Not imtext AndAlso trenn <> "" AndAlso String.CompareOrdinal(zeile, i, trenn, 0, trenn.Length) = 0 Then
                felder.Add(feld.ToString)
                feld.Length = 0
                i += trenn.Length
            Else
                feld.Append(zeile(i))
                i += 1
            End If
        Loop
        ' The last field is added after the loop, so n delimiters give n+1 fields. An empty line
        ' gives one empty field, and a trailing delimiter gives a trailing empty field.
        felder.Add(feld.ToString)
        Return felder.ToArray
    End Function

    Private Sub felderfuellen() Handles ComboBox1.SelectedIndexChanged, ComboBox2.TextChanged, ComboBox4.TextChanged
        ' Without a delimiter the lists are left as they are.
        If trennzeichen() = "" Then Exit Sub
        ' Only the first non-blank line supplies the choices, even when it is a header. Each item
        ' carries its field index after "  #", for example "Preis  #4".
        Dim felder() As String = zerlegen(tbline1.Text)
        For Each s As String In spalten
            ' Refilling clears every assignment, so changing the delimiter, the qualifier or
            ' ComboBox1 discards earlier mappings.
            zuordnung(s).Items.Clear()
            zuordnung(s).Text = ""
            For n As Integer = 0 To felder.Length - 1
                zuordnung(s).Items.Add(felder(n) & "  #" & n)
            Next
        Next
        ProgressBar1.Value = 0
        Label31.Text = 0
    End Sub

    Private Function spaltennummer(ByVal spalte As String) As Integer
        Dim t As String = zuordnung(spalte).Text
        ' -1 means the column is not assigned.
        If t = "" Then Return -1
        ' The number after the last '#' is read, so field text that itself holds '#' still parses:
        ' "Nr #1  #0" gives 0. With no '#', LastIndexOf is -1 and the whole text is converted.
        Return CInt(t.Substring(t.LastIndexOf("#") + 1))
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This only sets the flag; the running import sees it at its next row, after DoEvents has
        ' let this click through.
        abr = 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If tbdateiname.Text = "" Or trennzeichen() = "" Then
            MsgBox("Bitte wählen Sie eine Datei und ein Trennzeichen aus.")
            Exit Sub
        End If
        ' Artikel is the only column that must be assigned.
        If spaltennummer("Artikel") < 0 Then
            MsgBox("Bitte ordnen Sie dem Feld Artikel etwas zu.")
            Exit Sub
        End If
        Dim warengruppe As String = ""
        ' With no kategorie column, one category is chosen for all rows. pw.warengruppeauswahl is
        ' preset to "ohne Kategorie". The loop pumps messages every 20 ms until pw.pause is False,
        ' then reads the choice back from pw.
        If spaltennummer("kategorie") < 0 Then
            pw.pause = True
            pw.warengruppeauswahl = "ohne Kategorie"
            warengruppeauswahl.dbfile = lokaleDatenbank()
            warengruppeauswahl.Show()
            Do While pw.pause
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            warengruppe = pw.warengruppeauswahl
        End If
        ' The file is read again at import time, with the same blank-line filter, so the row
        ' indices match the preview count.
        Dim zeilen() As String = File.ReadAllLines(tbdateiname.Text, System.Text.Encoding.Default).Where(Function(z) z.Trim <> "").ToArray
        Dim steuersatz As String = ""
        Dim nr As Long = 0
        Dim errcount As Integer = 0
        Try
            Dim t As DataTable = abfrage(con, "select steuersatz1 from einstellungen where ID = '4'")
            ' steuersatz1 is the fallback tax group for rows that have none.
            If t.Rows.Count > 0 Then steuersatz = feldwert(t.Rows(0)(0))
            t = abfrage(con, "select max(Artikelnummer) from artikel")
            ' nr starts at the highest stored Artikelnummer. An empty table or a non-numeric
            ' maximum leaves it at 0.
            If IsNumeric(feldwert(t.Rows(0)(0))) Then nr = CLng(t.Rows(0)(0))
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        importfehler.tberror.Text = ""
        importfehler.Show()
        ProgressBar1.Maximum = zeilen.Length
        Button2.Visible = True
        For i As Integer = 0 To zeilen.Length - 1
            ' DoEvents on each row keeps the form painting and lets a Button2 click set abr.
            Application.DoEvents()
            If abr = 1 Then
                abr = 0
                MsgBox("Import durch Benutzer abgebrochen.")
                Exit For
            End If
            Label31.Text = i + 1
            ProgressBar1.Value = i + 1
            ' In header mode row 0 still advances the progress bar but is not imported.
            If ComboBox1.Text = "2" And i = 0 Then Continue For
            Dim satz() As String = zerlegen(zeilen(i))
            Dim werte As New Dictionary(Of String, Object)
            Dim fehlt As String = ""
            For Each s As String In spalten
                Dim n As Integer = spaltennummer(s)
                ' An assigned index past this line's field count marks the row as incomplete; it
                ' is logged and skipped below. Unassigned columns (-1) are simply absent from
                ' werte.
                If n >= satz.Length Then fehlt &= " " & s
                If n >= 0 And n < satz.Length Then werte(s) = satz(n).Trim
            Next
            If fehlt <> "" Then
                errcount += 1
                importfehler.tberror.AppendText(i & " !!! Spalte fehlt (" & fehlt.Trim & "): " & zeilen(i) & vbCrLf)
                Continue For
            End If
            ' Numbering example: the highest stored number is 100, so a row without a number gets
            ' 101. A row with "250" raises nr to 250, and the next row without a number gets 251.
            ' Non-numeric numbers are kept and do not move nr.
            If Not werte.ContainsKey("Artikelnummer") OrElse werte("Artikelnummer") = "" Then
                nr += 1
                werte("Artikelnummer") = nr
            ElseIf IsNumeric(werte("Artikelnummer")) AndAlso CLng(werte("Artikelnummer")) > nr Then
                nr = CLng(werte("Artikelnummer"))
            End If
            ' The chosen category applies only when kategorie is unassigned; an assigned but empty
            ' cell stays empty.
            If Not werte.ContainsKey("kategorie") Then werte("kategorie") = warengruppe
            ' An empty tax group takes steuersatz1, and an empty stock becomes "0".
            If Not werte.ContainsKey("Steuergruppe") OrElse werte("Steuergruppe") = "" Then werte("Steuergruppe") = steuersatz
            If Not werte.ContainsKey("Warenbestand") OrElse werte("Warenbestand") = "" Then werte("Warenbestand") = "0"
            ' An empty EAN is passed as Nothing rather than as an empty string.
            If werte.ContainsKey("ean") AndAlso werte("ean") = "" Then werte("ean") = Nothing
            Try
                ' Keys and Values of the same Dictionary enumerate in matching order, so the n-th
                ' name pairs with @pn.
                Dim namen As List(Of String) = werte.Keys.ToList
                Dim liste As New List(Of Object)(werte.Values)
                ' RadioButton2 makes an existing Artikelnummer an update; otherwise every row is
                ' inserted.
                If RadioButton2.Checked AndAlso abfrage(con, "select ID from artikel where Artikelnummer = @p0", werte("Artikelnummer")).Rows.Count > 0 Then
                    liste.Add(werte("Artikelnummer"))
                    ' Example with keys Artikel and Artikelnummer: "UPDATE artikel SET Artikel =
                    ' @p0, Artikelnummer = @p1 where Artikelnummer = @p2", with the number
                    ' appended as the last value.
                    ausfuehren(con, "UPDATE artikel SET " & String.Join(", ", namen.Select(Function(s, n) s & " = @p" & n).ToArray) & " where Artikelnummer = @p" & namen.Count, liste.ToArray)
                    importfehler.tberror.AppendText(i & " Update erfolgreich: Artikelnr:" & werte("Artikelnummer") & "  Artikel:" & werte("Artikel") & vbCrLf)
                Else
                    ausfuehren(con, "insert into artikel (" & String.Join(",", namen.ToArray) & ") values (" & String.Join(",", namen.Select(Function(s, n) "@p" & n).ToArray) & ")", liste.ToArray)
                    importfehler.tberror.AppendText(i & " Hinzufügen erfolgreich: Artikelnr:" & werte("Artikelnummer") & "  Artikel:" & werte("Artikel") & vbCrLf)
                End If
            Catch ex As Exception
                ' A failed row is counted and logged with its index, and the import goes on with
                ' the next row.
                errcount += 1
                importfehler.tberror.AppendText(i & " !!! Hinzufügen fehlerhaft: " & zeilen(i) & " (" & ex.Message & ")" & vbCrLf)
            End Try
        Next
        ' The article grid in Form1 is reloaded, sorted by name; a failure here is ignored.
        Button2.Visible = False
        Try
            Dim ds As New DataSet
            ds.Tables.Add(abfrage(con, "select * from artikel order by Artikel ASC"))
            ds.Tables(0).TableName = "artikel"
            Form1.Ucartikelverwaltung2.DataGridView1.DataSource = ds
            Form1.Ucartikelverwaltung2.DataGridView1.DataMember = "artikel"
        Catch ex As Exception
        End Try
        MsgBox(" Artikel wurden importiert. Es traten dabei " & errcount & " Fehler auf.")
    End Sub

End Class
