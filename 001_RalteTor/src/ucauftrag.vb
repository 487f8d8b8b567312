Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Imports IDEALSoftware.VpeStandard

Partial Public Class ucauftrag
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shared command bound to con by verbinden. zeile, ausfuehren, liste, naechstenummer and
    ''' drucken all reuse it and clear its parameters before and after.
    ''' </summary>
    Public cmd As DbCommand
    ''' <summary>
    ''' Replaced on every verbinden call; the helpers open and close it around each statement.
    ''' </summary>
    Public con As DbConnection
    Public reader As DbDataReader
    ''' <summary>
    ''' This command and the adapter below are used only by tabelle to fill grids.
    ''' </summary>
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    ''' <summary>
    ''' Folder of the executable with a trailing backslash; breiten reads the .ini width files from
    ''' here.
    ''' </summary>
    Public sAppPath As String
    Public dbfile As String
    ''' <summary>
    ''' Country of the customer last clicked; on save an empty value falls back to the country in
    ''' einstellungen.
    ''' </summary>
    Private land As String = ""
    ''' <summary>
    ''' Bild value of the article last clicked; it is carried into the next added position and then
    ''' cleared.
    ''' </summary>
    Private artikelbild As String = ""
    Private _lbl29vis As Boolean
    ''' <summary>
    ''' Layout rows of the current print, keyed by name and by "#" plus id; rebuilt by each drucken.
    ''' </summary>
    Private lay As Dictionary(Of String, Dictionary(Of String, String))
    ''' <summary>
    ''' Entries of woerterbuch ID 1; through wort they replace the default printed labels.
    ''' </summary>
    Private wb As Dictionary(Of String, String)

    ''' <summary>
    ''' Also shows or hides Label29, which Button5_Click reads to choose between saving back under
    ''' the same number and drawing a new one.
    ''' </summary>
    Public Property lbl29vis As Boolean
        Get
            Return _lbl29vis
        End Get
        Set(ByVal value As Boolean)
            _lbl29vis = value
            Label29.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Appends a timestamped line to debug.txt beside the executable. Write failures are swallowed,
    ''' and the return value is always "".
    ''' </summary>
    Public Function log(ByVal text As String) As String
        Try
            Dim datei As String = IO.Path.Combine(IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location), "debug.txt")
            IO.File.AppendAllText(datei, Now & ":: " & text & vbCrLf)
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Rebuilds con, cmd, the select command and the adapter from pw's current settings: MySQL when
    ''' sqlauswahl is "mysql", else the local db.sdf. It runs on Load, on showing with empty payment
    ''' terms, and before saving or printing.
    ''' </summary>
    Private Sub verbinden()
        sAppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        If pw.sqlauswahl = "mysql" Then
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand("", con)
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
        Else
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand("", con)
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
        End If
    End Sub

    ''' <summary>
    ''' Nothing becomes DBNull.Value, so callers can pass Nothing for an empty column.
    ''' </summary>
    Private Sub para(ByVal befehl As DbCommand, ByVal name As String, ByVal wert As Object)
        Dim p As DbParameter = befehl.CreateParameter()
        p.ParameterName = name
        p.Value = If(wert Is Nothing, DBNull.Value, wert)
        befehl.Parameters.Add(p)
    End Sub

    ' Reads all rows of a query; for each column the last non-NULL value stays.
    Private Function zeile(ByVal sql As String, ByVal ParamArray werte() As Object) As Dictionary(Of String, String)
        ' Case-insensitive keys let callers ask for "Warenbestand" or "warenbestand". With two
        ' rows where the second holds NULL in a column, the first row's value stays.
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Try
            ' Arguments become @p0, @p1 and so on, in the order given.
            cmd.Parameters.Clear()
            cmd.CommandText = sql
            For i As Integer = 0 To werte.Length - 1
                para(cmd, "@p" & i, werte(i))
            Next
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                For i As Integer = 0 To reader.FieldCount - 1
                    If Not IsDBNull(reader(i)) Then d(reader.GetName(i)) = CStr(reader(i))
                Next
            End While
            reader.Close()
        Catch ex As Exception
            If pw.debug = True Then log("ucauftrag:: " & sql & " " & ex.Message)
        End Try
        ' The connection is closed after success and failure alike.
        con.Close()
        cmd.Parameters.Clear()
        Return d
    End Function

    ''' <summary>
    ''' Returns the number of affected rows, or 0 after a failure, which is reported in a message
    ''' box.
    ''' </summary>
    Private Function ausfuehren(ByVal sql As String, ByVal ParamArray werte() As Object) As Integer
        Dim n As Integer = 0
        Try
            cmd.Parameters.Clear()
            cmd.CommandText = sql
            For i As Integer = 0 To werte.Length - 1
                para(cmd, "@p" & i, werte(i))
            Next
            con.Open()
            n = cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        con.Close()
        cmd.Parameters.Clear()
        Return n
    End Function

    Private Sub einfuegen(ByVal tabelle As String, ByVal werte As Dictionary(Of String, Object))
        Dim namen As New List(Of String)(werte.Keys)
        Dim liste As New List(Of Object)
        Dim platz As New List(Of String)
        For i As Integer = 0 To namen.Count - 1
            liste.Add(werte(namen(i)))
            platz.Add("@p" & i)
        Next
        ausfuehren("insert into " & tabelle & " (" & String.Join(",", namen.ToArray) & ") values (" & String.Join(",", platz.ToArray) & ")", liste.ToArray)
    End Sub

    ''' <summary>
    ''' A missing key or a Nothing dictionary gives "", so callers test for "" rather than for
    ''' presence.
    ''' </summary>
    Private Function feld(ByVal d As Dictionary(Of String, String), ByVal name As String) As String
        If d IsNot Nothing AndAlso d.ContainsKey(name) Then Return d(name)
        Return ""
    End Function

    ''' <summary>
    ''' Empty or non-numeric text counts as 0.
    ''' </summary>
    Private Function zahl(ByVal v As Object) As Double
        Try
            Return CDbl(v)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Nothing and DBNull both become "".
    ''' </summary>
    Private Function txt(ByVal v As Object) As String
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        Return CStr(v)
    End Function

    ''' <summary>
    ''' Reads through the bound DataRowView, so it finds a column by name whatever the display
    ''' order. An unbound row or an unknown column gives "".
    ''' </summary>
    Private Function wert(ByVal r As DataGridViewRow, ByVal spalte As String) As String
        Try
            Dim drv As DataRowView = TryCast(r.DataBoundItem, DataRowView)
            If drv IsNot Nothing AndAlso drv.Row.Table.Columns.Contains(spalte) Then Return txt(drv(spalte))
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Appends the non-NULL values of the first column without clearing the list first; callers
    ''' only call it when the list is empty.
    ''' </summary>
    Private Sub liste(ByVal cb As ComboBox, ByVal sql As String)
        Try
            cmd.Parameters.Clear()
            cmd.CommandText = sql
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader(0)) Then cb.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            If pw.debug = True Then log("ucauftrag:: " & sql & " " & ex.Message)
        End Try
        con.Close()
    End Sub

    ''' <summary>
    ''' Fills a fresh DataSet from "select * from " plus the table name and binds the grid to it,
    ''' then applies the saved widths. Errors are logged only in debug mode.
    ''' </summary>
    Private Sub tabelle(ByVal dgv As DataGridView, ByVal name As String, ByVal ini As String)
        Try
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from " & name
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim ds As New DataSet
            myOleDbDataAdapter.Fill(ds, name)
            dgv.DataSource = ds
            dgv.DataMember = name
        Catch ex As Exception
            If pw.debug = True Then log("ucauftrag:: " & name & " " & ex.Message)
        End Try
        con.Close()
        breiten(dgv, ini)
    End Sub

    ''' <summary>
    ''' The file holds one width per line in column order. The first read or conversion error ends
    ''' the loop, and the remaining columns keep their widths.
    ''' </summary>
    Private Sub breiten(ByVal dgv As DataGridView, ByVal ini As String)
        Try
            Dim _fileReader As New System.IO.StreamReader(sAppPath & ini, True)
            For i = 0 To dgv.ColumnCount - 1
                dgv.Columns(i).Width = _fileReader.ReadLine()
            Next
            _fileReader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every list is filled only while it is empty and every grid only while unbound, so loading
    ''' again adds no duplicates.
    ''' </summary>
    Private Sub ucauftrag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        verbinden()
        Dim einst = zeile("select * from einstellungen where ID = '4'")
        If SteuergruppeComboBox.Items.Count = 0 Then
            ' The tax choices are the non-empty rates steuersatz1 to steuersatz3 plus "0". The
            ' first one becomes the default when the box is empty.
            For Each s In {"steuersatz1", "steuersatz2", "steuersatz3"}
                If feld(einst, s) <> "" Then SteuergruppeComboBox.Items.Add(feld(einst, s))
            Next
            SteuergruppeComboBox.Items.Add("0")
        End If
        If SteuergruppeComboBox.Text = "" AndAlso SteuergruppeComboBox.Items.Count > 0 Then SteuergruppeComboBox.Text = SteuergruppeComboBox.Items(0)
        If lblauftragspraefix.Text = "" Then lblauftragspraefix.Text = feld(einst, "auftragspraefix")
        If cbeinheit.Items.Count = 0 Then
            liste(cbeinheit, "select einheit from einheit")
            ' "Textzeile" marks a pure text line: Button1_Click leaves its amounts at 0, and
            ' drucken prints no price columns or tax for it.
            cbeinheit.Items.Add("Textzeile")
        End If
        If ZahlungsbedingungenComboBox.Items.Count = 0 Then liste(ZahlungsbedingungenComboBox, "select Feld1 from zahlungsbedingungen")
        If cbLieferart.Items.Count = 0 Then liste(cbLieferart, "select Feld1 from lieferart")
        If cbwarengruppe.Items.Count = 0 Then liste(cbwarengruppe, "select kategorie from kategorie")
        If DataGridView1.DataSource Is Nothing Then tabelle(DataGridView1, "kunden", "uc6-1.ini")
        If ArtikelDataGridView.DataSource Is Nothing Then tabelle(ArtikelDataGridView, "artikel", "uc6-2.ini")
        breiten(DataGridView2, "uc6-3.ini")
    End Sub

    ' Other screens (article screen, start-up update) clear the payment terms; they are read again when the editor is shown.
    Private Sub ucauftrag_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible AndAlso ZahlungsbedingungenComboBox.Items.Count = 0 Then
            verbinden()
            liste(ZahlungsbedingungenComboBox, "select Feld1 from zahlungsbedingungen")
        End If
    End Sub

    ''' <summary>
    ''' Header clicks (row -1) are ignored. Payment terms, skonto and discount are overwritten only
    ''' when the customer has a value. A VAT id checks cbausland, which makes the country print.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        KundennummerTextBox.Text = wert(r, "Kundennummer")
        cbanrede.Text = wert(r, "anrede")
        FirmaTextBox.Text = wert(r, "Firma")
        VornameTextBox.Text = wert(r, "Vorname")
        NachnameTextBox.Text = wert(r, "Nachname")
        StrasseTextBox.Text = wert(r, "Strasse")
        HausnummerTextBox.Text = wert(r, "Hausnummer")
        PLZTextBox.Text = wert(r, "PLZ")
        StadtTextBox.Text = wert(r, "Stadt")
        tbtelefon2.Text = wert(r, "Telefon")
        tbmobil.Text = wert(r, "handy")
        vattextbox.Text = wert(r, "vat")
        cbausland.Checked = vattextbox.Text <> ""
        land = wert(r, "Land")
        If wert(r, "Zahlungsbedingungen") <> "" Then ZahlungsbedingungenComboBox.Text = wert(r, "Zahlungsbedingungen")
        If wert(r, "skonto") <> "" Then cbskonto.Text = wert(r, "skonto")
        If wert(r, "Rabatt") <> "" Then RabattTextBox.Text = wert(r, "Rabatt")
    End Sub

    ''' <summary>
    ''' Copies the clicked article into the input fields; an empty or zero quantity becomes 1.
    ''' </summary>
    Private Sub ArtikelDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ArtikelDataGridView.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r As DataGridViewRow = ArtikelDataGridView.Rows(e.RowIndex)
        ArtikelnummerTextBox.Text = wert(r, "Artikelnummer")
        ArtikelTextBox.Text = wert(r, "Artikel")
        BeschreibungTextBox.Text = wert(r, "Beschreibung")
        PreisgruppeTextBox.Text = wert(r, "Preisgruppe")
        SteuergruppeComboBox.Text = wert(r, "Steuergruppe")
        cbeinheit.Text = wert(r, "einheit")
        tbean.Text = wert(r, "ean")
        cbwarengruppe.Text = wert(r, "kategorie")
        artikelbild = wert(r, "Bild")
        If zahl(TextBox1.Text) = 0 Then TextBox1.Text = "1"
    End Sub

    ' Row layout of DataGridView2 (as the loaders fill it): 0 pos, 1 artikelnummer, 2 artikel, 3 beschreibung,
    ' 4 net unit price, 5 quantity, 6 tax %, 7 tax, 8 net, 9 gross, 10 discount %, 11 discount, 12 bild, 13 einheit, 14 ean, 15 kategorie.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A position needs a name or a description.
        If ArtikelTextBox.Text = "" And BeschreibungTextBox.Text = "" Then
            MsgBox("Bitte einen Artikelname eintragen.")
            Exit Sub
        End If
        Dim preis, anzahl, steuer, prorab As Double
        ' For a text line, price, quantity, tax and discount stay 0, so every amount below is 0.
        If cbeinheit.Text <> "Textzeile" Then
            Try
                preis = CDbl(PreisgruppeTextBox.Text)
                anzahl = CDbl(TextBox1.Text)
                steuer = CDbl(SteuergruppeComboBox.Text)
                ' The discount is optional and non-numeric text counts as 0, whereas price,
                ' quantity and tax rate must parse.
                prorab = zahl(RabattTextBox.Text)
            Catch ex As Exception
                MsgBox("Bitte Preis, Menge und Steuersatz als Zahl eintragen.")
                Exit Sub
            End Try
            If anzahl = 0 Then anzahl = 1
        End If
        ' Worked example: price 10, quantity 3, discount 10 %, tax 19 % give a discount of 3.00,
        ' net 27.00, tax 5.13 and gross 32.13. Tax is taken on the net after discount, and each
        ' amount is rounded to 2 places.
        Dim geldrabatt As Double = Math.Round(preis * anzahl * prorab / 100, 2)
        Dim netto As Double = Math.Round(preis * anzahl, 2) - geldrabatt
        Dim geldsteuer As Double = Math.Round(netto * steuer / 100, 2)
        ' Column 0 gets the row count before the add, so positions are numbered from 0; drucken
        ' prints Index + 1.
        DataGridView2.Rows.Add(DataGridView2.Rows.Count, ArtikelnummerTextBox.Text, ArtikelTextBox.Text, BeschreibungTextBox.Text, preis, anzahl, steuer, geldsteuer, netto, netto + geldsteuer, prorab, geldrabatt, artikelbild, cbeinheit.Text, tbean.Text, cbwarengruppe.Text)
        summen()
        ArtikelnummerTextBox.Text = ""
        tbean.Text = ""
        ArtikelTextBox.Text = ""
        BeschreibungTextBox.Text = ""
        PreisgruppeTextBox.Text = ""
        TextBox1.Text = "1"
        artikelbild = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        ' After a removal the rows are renumbered, so column 0 stays 0 to n-1.
        DataGridView2.Rows.Remove(DataGridView2.CurrentRow)
        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            DataGridView2.Rows(i).Cells(0).Value = i
        Next
        summen()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        bruttoeingeben.Show()
    End Sub

    ''' <summary>
    ''' Totals come from cell 8 (net) and cell 7 (tax); the gross total is their sum, not the sum of
    ''' cell 9.
    ''' </summary>
    Private Sub summen()
        Dim netto, steuer As Double
        For Each r As DataGridViewRow In DataGridView2.Rows
            netto += zahl(r.Cells(8).Value)
            steuer += zahl(r.Cells(7).Value)
        Next
        ' The format gives two decimals with group separators of the current culture, for example
        ' 1234.5 as 1,234.50.
        gesamtpreislabel.Text = netto.ToString("#,###0.00")
        tbnetto.Text = netto.ToString("#,###0.00")
        tbsteuer.Text = steuer.ToString("#,###0.00")
        tbrgbetrag.Text = (netto + steuer).ToString("#,###0.00")
    End Sub

    Private Sub Preis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreisgruppeTextBox.TextChanged, SteuergruppeComboBox.TextChanged
        ' Gross unit price preview: 10 at 19 gives 11.90. Empty or non-numeric input counts as 0.
        lblbruttopreis.Text = (zahl(PreisgruppeTextBox.Text) * (1 + zahl(SteuergruppeComboBox.Text) / 100)).ToString("#,###0.00")
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        ' A committed choice here, like the timer tick below, hides lblaenderungauftragsart and
        ' stops auftragsartaenderung.
        auftragsartaenderung.Stop()
        lblaenderungauftragsart.Visible = False
    End Sub

    Private Sub auftragsartaenderung_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles auftragsartaenderung.Tick
        auftragsartaenderung.Stop()
        lblaenderungauftragsart.Visible = False
    End Sub

    ''' <summary>
    ''' Resets every input; it also runs after each save and each print. The grid is unbound before
    ''' Rows.Clear, because rows of a bound grid cannot be cleared that way.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        For Each t As Control In New Control() {cbanrede, FirmaTextBox, VornameTextBox, NachnameTextBox, StrasseTextBox, HausnummerTextBox, PLZTextBox, StadtTextBox, KundennummerTextBox, tbtelefon2, tbmobil, vattextbox, rechnungsnummertb, ZahlungsbedingungenComboBox, cbskonto, cbLieferart, tbprojekt, tbzusatztext, tbschlusstext, leeresextratextfeld, ArtikelnummerTextBox, tbean, ArtikelTextBox, BeschreibungTextBox, PreisgruppeTextBox}
            t.Text = ""
        Next
        cbausland.Checked = False
        cbprojekt.Checked = False
        cbauftragszusammenfassung.Checked = False
        cbwiederkehrend.Checked = False
        DataGridView2.DataSource = Nothing
        DataGridView2.Rows.Clear()
        land = ""
        artikelbild = ""
        TextBox1.Text = "1"
        RabattTextBox.Text = (0).ToString("#,###0.00")
        ' Hiding Label29 makes the next save draw a new number.
        lbl29vis = False
        DateTimePicker1.Value = Now
        summen()
    End Sub

    ''' <summary>
    ''' For each document type: t(0) is the counter table, t(1) its column, and t(2) the
    ''' einstellungen column holding the start number. An unknown type returns "", and the caller
    ''' then stops.
    ''' </summary>
    Private Function naechstenummer(ByVal art As String, ByVal einst As Dictionary(Of String, String)) As String
        Dim t() As String
        Select Case art
            Case "Rechnung" : t = {"rgnr", "rgnr", "rgnrstart"}
            Case "Angebot" : t = {"angebotnr", "rgnr", "Angebotstart"}
            Case "Auftragsbestätigung" : t = {"auftragsbestnr", "rgnr", "auftragsbestaetigungsstart"}
            Case "Lieferschein" : t = {"lieferscheinnr", "rgnr", "lieferscheinstart"}
            Case "Gutschrift" : t = {"gutschriftnr", "rgnr", "gutschriftstart"}
            Case "Bestellung" : t = {"bestellnr", "bestnr", "bestellung"}
            Case "Kostenvoranschlag" : t = {"kostenvoranschlag", "kostenvoranschlagnr", "kostenvoranschlag"}
            Case "Mahnung" : t = {"mahnung", "mahnung", "mahnungstart"}
            Case Else
                MsgBox("Bitte wählen Sie eine Auftragsart aus.")
                Return ""
        End Select
        Dim nummer As Long = 0
        If pw.sqlauswahl = "mysql" Then
            ' As for reparaturstart: the auto-increment id of the new counter row is the number.
            Try
                cmd.Parameters.Clear()
                con.Open()
                ' On MySQL the number is the auto-increment id of this insert, which
                ' LAST_INSERT_ID returns on the same open connection; the start setting is not
                ' used in this branch.
                cmd.CommandText = "insert into " & t(0) & " (" & t(1) & ") values ('0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "SELECT LAST_INSERT_ID()"
                nummer = CLng(cmd.ExecuteScalar())
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            con.Close()
        Else
            ' Takes the last non-NULL value of the counter rows read in ID order. Example: last
            ' 1005 with start 1000 gives 1006; nothing stored with start 1000 gives 1000; a last
            ' value equal to the start gives start + 1.
            nummer = CLng(zahl(feld(zeile("select * from " & t(0) & " order by ID"), t(1))))
            Dim start As Long = CLng(zahl(feld(einst, t(2))))
            If nummer < start Then nummer = start Else nummer += 1
            ' The new number is stored as a counter row, so the next call continues from it.
            ausfuehren("insert into " & t(0) & " (" & t(1) & ") values (@p0)", CStr(nummer))
        End If
        ' 0 means no number could be drawn; "" makes the save stop before anything is written.
        If nummer = 0 Then Return ""
        Return CStr(nummer)
    End Function

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Saves the editor as a document, then prints it, refreshes the overview and clears the
        ' editor.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("Bitte erfassen Sie zuerst mindestens eine Position.")
            Exit Sub
        End If
        ' A fresh connection, and totals recomputed from the grid, before the header values are
        ' read.
        verbinden()
        summen()
        Dim art As String = ComboBox1.Text
        Dim einst = zeile("select * from einstellungen where ID = '4'")
        Dim nr As String = rechnungsnummertb.Text
        ' The loaders show Label29 for a document saved back under its number (einstellungen.q); hidden, the loaded
        ' document (and one the recurring list loads) is the base of a new document with the next number.
        Dim ueberschreiben As Boolean = nr <> "" And Label29.Visible
        ' New documents start unpaid.
        Dim bezahlt As Boolean = False
        Dim alt As New Dictionary(Of String, String)
        If ueberschreiben Then
            ' A document saved back keeps its payment and its recurrence.
            alt = zeile("select * from auftragzwei where art = @p0 AND rechnungsnummer = @p1", art, nr)
            ' The paid flag is taken from the stored header row, which holds text such as "True".
            bezahlt = feld(alt, "bezahlt") <> "" AndAlso CBool(feld(alt, "bezahlt"))
            ' The old positions and header are deleted and written again below under the same
            ' number.
            ausfuehren("delete from auftrag where art = @p0 AND rechnungsnummer = @p1", art, nr)
            ausfuehren("delete from auftragzwei where art = @p0 AND rechnungsnummer = @p1", art, nr)
        Else
            ' A new number; if none can be drawn, nothing is written.
            nr = naechstenummer(art, einst)
            If nr = "" Then Exit Sub
            rechnungsnummertb.Text = nr
        End If
        ' Without a customer country, the own country from einstellungen is used.
        If land = "" Then land = feld(einst, "land")

        Dim mitarbeiter As String = ""
        Dim f1 As Form1 = TryCast(Me.ParentForm, Form1)
        ' The staff name is users.rgname for the user shown in Form1.tsslbluser, and only when
        ' this control sits directly on a Form1.
        If f1 IsNot Nothing Then mitarbeiter = feld(zeile("select * from users where users = @p0", f1.tsslbluser.Text), "rgname")

        ' The totals are parsed back from the text boxes that summen just filled.
        Dim netto As Double = zahl(tbnetto.Text), steuer As Double = zahl(tbsteuer.Text)
        ' Header values shared by the auftragzwei row and by every auftrag position row.
        Dim kopf As New Dictionary(Of String, Object) From {
            {"rechnungsnummer", nr}, {"art", art}, {"rechnungsdatum", DateTimePicker1.Value}, {"firma", FirmaTextBox.Text},
            {"vorname", VornameTextBox.Text}, {"nachname", NachnameTextBox.Text}, {"strasse", StrasseTextBox.Text},
            {"hausnummer", HausnummerTextBox.Text}, {"plz", PLZTextBox.Text}, {"ort", StadtTextBox.Text}, {"land", land},
            {"zahlungsbedingungen", ZahlungsbedingungenComboBox.Text}, {"lieferart", cbLieferart.Text}, {"skonto", cbskonto.Text},
            {"gesamtnetto", CStr(netto)}, {"gesamtsteuer", CStr(steuer)}, {"rechnungsbetrag", CStr(netto + steuer)}}
        ' Copied before the extra fields are added, so auftragzwei gets none of the fields from
        ' the extra table below; each position row does.
        Dim zwei As New Dictionary(Of String, Object)(kopf)
        zwei.Add("bezahlt", bezahlt)
        zwei.Add("projektnummer", tbprojekt.Text)
        zwei.Add("mitarbeiter", mitarbeiter)
        ' When saving back, the recurrence fields stay as stored; for a new document alt is empty
        ' and nothing is copied.
        For Each s In {"wz", "wztage", "wzerledigt"}
            If feld(alt, s) <> "" Then zwei(s) = feld(alt, s)
        Next
        If feld(alt, "wznexttermin") <> "" Then zwei("wznexttermin") = CDate(feld(alt, "wznexttermin"))
        If cbwiederkehrend.Checked Then
            ' As the list of recurring payments reads them: wztage in weeks, due one interval after the date, 52 weeks = 365 days.
            zwei("wz") = "1"
            zwei("wztage") = cbwztage.Text
            ' Example: date 1 March with 4 gives 29 March (28 days), while "52" gives exactly 365
            ' days.
            zwei("wznexttermin") = DateTimePicker1.Value.AddDays(If(cbwztage.Text = "52", 365, CInt(cbwztage.Text) * 7))
        End If
        Dim extra(,) As String = {{"anrede", cbanrede.Text}, {"kundennummer", KundennummerTextBox.Text}, {"vat", vattextbox.Text},
                {"auftragspraefix", lblauftragspraefix.Text}, {"projektnummer", tbprojekt.Text}, {"cbprojektnummer", cbprojekt.Checked.ToString},
                {"cbauftragszusammenfassung", cbauftragszusammenfassung.Checked.ToString}, {"tbzusatztext", tbzusatztext.Text},
                {"tbschlusstext", tbschlusstext.Text}, {"sg1", CStr(CInt(sg1.Value))}, {"sg2", CStr(CInt(sg2.Value))},
                {"leeresextratextfeld", leeresextratextfeld.Text}, {"mobil", tbmobil.Text}}
        ' These fields go only onto the position rows, whose copies of kopf are made after this
        ' loop.
        For i As Integer = 0 To extra.GetUpperBound(0)
            kopf(extra(i, 0)) = extra(i, 1)
        Next

        For Each r As DataGridViewRow In DataGridView2.Rows
            ' Each position starts from the header plus the extra fields and adds its own values,
            ' with cell indices as in the row layout above.
            Dim z As New Dictionary(Of String, Object)(kopf)
            z("artikelnummer") = txt(r.Cells(1).Value)
            z("artikel") = txt(r.Cells(2).Value)
            z("beschreibung") = txt(r.Cells(3).Value)
            z("npreis") = CStr(zahl(r.Cells(4).Value))
            z("anzahl") = CStr(zahl(r.Cells(5).Value))
            z("prosteuer") = CStr(zahl(r.Cells(6).Value))
            z("geldsteuer") = CStr(zahl(r.Cells(7).Value))
            z("bpreis") = CStr(zahl(r.Cells(9).Value))
            z("prorabatt") = CStr(zahl(r.Cells(10).Value))
            z("geldrabatt") = CStr(zahl(r.Cells(11).Value))
            z("bild") = txt(r.Cells(12).Value)
            z("einheit") = txt(r.Cells(13).Value)
            ' An empty EAN is stored as NULL.
            z("ean") = If(txt(r.Cells(14).Value) = "", CObj(DBNull.Value), txt(r.Cells(14).Value))
            z("kategorie") = txt(r.Cells(15).Value)
            einfuegen("auftrag", z)
            ' Stock leaves with a new invoice, unless the article says keinwarenbestandabziehen.
            If art = "Rechnung" AndAlso Not ueberschreiben AndAlso txt(r.Cells(1).Value) <> "" Then
                Dim a = zeile("select * from artikel where Artikelnummer = @p0", txt(r.Cells(1).Value))
                ' Only an existing article with an empty keinwarenbestandabziehen is reduced: a
                ' stock of 10 and a quantity of 3 store "7". Documents saved back are skipped, so
                ' re-saving does not deduct again.
                If a.Count > 0 AndAlso feld(a, "keinwarenbestandabziehen") = "" Then
                    ausfuehren("UPDATE artikel SET Warenbestand = @p0 where Artikelnummer = @p1", CStr(zahl(feld(a, "Warenbestand")) - zahl(r.Cells(5).Value)), txt(r.Cells(1).Value))
                End If
            End If
        Next
        ' The header row is written after the positions.
        einfuegen("auftragzwei", zwei)
        ' The customer's letzterAuftrag becomes the document date.
        If KundennummerTextBox.Text <> "" Then ausfuehren("UPDATE kunden SET letzterAuftrag = @p0 where Kundennummer = @p1", DateTimePicker1.Value, KundennummerTextBox.Text)

        ' drucken prints from the editor fields, which are still filled; the reset comes last.
        drucken(art, nr, einst, mitarbeiter)
        If f1 IsNot Nothing Then
            Try
                f1.Ucuebersicht2.reload()
            Catch ex As Exception
            End Try
        End If
        Button6_Click(Nothing, EventArgs.Empty)
    End Sub

    ' Prints the document a loader put into the editor as it is stored (its number, date and staff), without saving it.
    Public Sub ausdrucken()
        verbinden()
        ' The stored header supplies date and staff. Its date goes into the picker, because
        ' drucken reads the date from there. Without a stored row the date stays as it is and the
        ' staff name is empty.
        Dim alt = zeile("select * from auftragzwei where art = @p0 AND rechnungsnummer = @p1", ComboBox1.Text, rechnungsnummertb.Text)
        If feld(alt, "rechnungsdatum") <> "" Then DateTimePicker1.Value = CDate(feld(alt, "rechnungsdatum"))
        drucken(ComboBox1.Text, rechnungsnummertb.Text, zeile("select * from einstellungen where ID = '4'"), feld(alt, "mitarbeiter"))
        ' The editor is cleared after printing, as after a save.
        Button6_Click(Nothing, EventArgs.Empty)
    End Sub

    ' Print layout: the rows of formular<type> (by id or name: lix, liy, rex, rey in mm, groesse, fett, cb, text) and the words of woerterbuch ID 1, as Form9's preview places them.
    Private Function lf(ByVal key As String, ByVal spalte As String) As String
        ' A missing row or column gives "".
        If lay.ContainsKey(key) Then Return feld(lay(key), spalte)
        Return ""
    End Function

    ''' <summary>
    ''' True only when the row exists and its cb value converts to True; any other value counts as
    ''' off.
    ''' </summary>
    Private Function an(ByVal key As String) As Boolean
        Try
            Return lay.ContainsKey(key) AndAlso CBool(lf(key, "cb"))
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A non-empty dictionary entry replaces the default label.
    ''' </summary>
    Private Function wort(ByVal name As String, ByVal standard As String) As String
        If feld(wb, name) <> "" Then Return feld(wb, name)
        Return standard
    End Function

    Private Sub schrift(ByVal key As String)
        ' The size comes from groesse when it is above 0, else 10. Bold applies when fett is
        ' "True" or "1".
        Doc.FontSize = If(zahl(lf(key, "groesse")) > 0, zahl(lf(key, "groesse")), 10)
        Doc.TextBold = lf(key, "fett") = "True" Or lf(key, "fett") = "1"
    End Sub

    ''' <summary>
    ''' Prints when the row is switched on, or, with immer, whenever the row exists at all.
    ''' Positions are in mm and divided by 10: lix 20 and liy 50 write at 2 and 5, with fixed right
    ''' and bottom bounds of 20 and 30. Bold is reset afterwards.
    ''' </summary>
    Private Sub schreibe(ByVal key As String, ByVal inhalt As String, Optional ByVal immer As Boolean = False)
        If Not (an(key) Or (immer And lay.ContainsKey(key))) Then Exit Sub
        schrift(key)
        Doc.Write(zahl(lf(key, "lix")) / 10, zahl(lf(key, "liy")) / 10, 20, 30, inhalt)
        Doc.TextBold = False
    End Sub

    ''' <summary>
    ''' Column cell: x comes from the row's lix, x2 is the width, and the height is 1. The alignment
    ''' is set for this cell and reset to left afterwards, so later writes stay left-aligned.
    ''' </summary>
    Private Sub spalte(ByVal key As String, ByVal x2 As Double, ByVal y As Double, ByVal inhalt As String, ByVal rechts As Boolean)
        If Not an(key) Then Exit Sub
        Dim x As Double = zahl(lf(key, "lix")) / 10
        Doc.SetFontAttr(If(rechts, TextAlignment.Right, TextAlignment.Left), False, False, False, False)
        Doc.Write(x, y, x + x2, y + 1, inhalt)
        Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
    End Sub

    ''' <summary>
    ''' Column headers at size 12. Each header prints only where its layout row is switched on.
    ''' </summary>
    Private Sub kopfzeile(ByVal y As Double)
        Doc.FontSize = 12
        spalte("pos", 1, y, wort("POS", "POS"), False)
        spalte("menge", 1.5, y, wort("Menge", "Menge"), True)
        spalte("kategorie", 3, y, wort("kategorie", "Kategorie"), False)
        spalte("artnr", 2.5, y, wort("artnr", "Art-Nr"), False)
        spalte("einheit", 2, y, If(lf("einheittext", "text") <> "", lf("einheittext", "text"), "Einheit"), False)
        spalte("einzelpreissteuer", 1.5, y, wort("MwSt", "MwSt"), True)
        spalte("einzelpreis", 2.7, y, wort("einzelpreis", "Preis"), True)
        spalte("#31", 1.5, y, wort("Rabatt", "Rabatt"), True)
        spalte("#35", 2.7, y, wort("Gesamt", "Gesamt"), True)
        ' The text column's width is half of #40's liy value: liy 140 gives 7.
        If an("#40") Then Doc.Write(zahl(lf("#40", "lix")) / 10, y, zahl(lf("#40", "lix")) / 10 + zahl(lf("#40", "liy")) / 20, y + 1, wort("Text", "Text"))
    End Sub

    ''' <summary>
    ''' Loads the layout for the document type, adds default positions, then draws the sender,
    ''' recipient and info blocks. Positions follow with page breaks, then the per-rate tax lines,
    ''' the grand total and the optional frame, and finally the preview opens.
    ''' </summary>
    Private Sub drucken(ByVal art As String, ByVal nr As String, ByVal einst As Dictionary(Of String, String), ByVal mitarbeiter As String)
        ' Rechnung and any other type use "formular". For Auftragsbestätigung the dictionary key
        ' changes to the spelling without umlaut.
        Dim wo As String = "formular"
        Dim artwort As String = art
        Select Case art
            Case "Angebot" : wo = "formularangebot"
            Case "Auftragsbestätigung" : wo = "formularauftragsbestaetigung" : artwort = "Auftragsbestaetigung"
            Case "Lieferschein" : wo = "formularlieferschein"
            Case "Gutschrift" : wo = "formulargutschrift"
            Case "Bestellung" : wo = "formularbestellung"
            Case "Kostenvoranschlag" : wo = "formularkostenvoranschlag"
            Case "Mahnung" : wo = "formularmahnung"
        End Select
        ' Case-insensitive keys, so "#40" and a name written in any case are found.
        lay = New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Try
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from " & wo
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For i As Integer = 0 To reader.FieldCount - 1
                    If Not IsDBNull(reader(i)) Then d(reader.GetName(i)) = CStr(reader(i))
                Next
                ' A row is stored under its name, and under "#" plus its id only if that key is
                ' still free. So a row named "#5" always takes precedence over the row whose id is
                ' 5.
                If feld(d, "name") <> "" Then lay(feld(d, "name")) = d
                If feld(d, "id") <> "" And Not lay.ContainsKey("#" & feld(d, "id")) Then lay("#" & feld(d, "id")) = d
            End While
            reader.Close()
        Catch ex As Exception
            If pw.debug = True Then log("ucauftrag:: Ausdruck: " & wo & " " & ex.Message)
        End Try
        con.Close()
        ' Rows missing from the layout table get a plain position (mm), so the document still shows its data.
        For Each s In "#3=20,50;#4=20,55;#5=20,60;#6=20,65;#7=20,70;#23=130,80;#24=20,85;#41=130,85;#40=50,140;pos=20,0;menge=30,0;einzelpreissteuer=120,0;einzelpreis=135,0;#35=165,0".Split(";"c)
            ' "#3=20,50" splits into "#3", "20" and "50", giving lix 20, liy 50 and cb True. The
            ' column rows get liy 0, since only their x is used.
            Dim t() As String = s.Split("="c, ","c)
            If Not lay.ContainsKey(t(0)) Then lay(t(0)) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"lix", t(1)}, {"liy", t(2)}, {"cb", "True"}}
        Next
        wb = zeile("select * from woerterbuch where ID = '1'")
        Dim datum As Date = DateTimePicker1.Value

        ' Any previous document is closed first, so each print starts on a fresh document.
        Doc.CloseDoc()
        Doc.OpenDoc()
        Doc.FontName = "Arial"
        Doc.nBottomMargin = 30
        Doc.nTopMargin = 0.5
        Doc.nRightMargin = 22
        Doc.FontSize = 10
        Doc.PenSize = 0.03

        ' The logo prints only when row #1 is on and einstellungen has a logo value. Its box runs
        ' from lix/liy to rex/rey, in mm divided by 10.
        If an("#1") AndAlso feld(einst, "logo") <> "" Then
            Doc.Picture(zahl(lf("#1", "lix")) / 10, zahl(lf("#1", "liy")) / 10, zahl(lf("#1", "rex")) / 10, zahl(lf("#1", "rey")) / 10, feld(einst, "logo"))
        End If
        ' The sender-line separator comes from the lix column of the abstrennzeichen row, default
        ' " | ".
        Dim trenn As String = If(lf("abstrennzeichen", "lix") <> "", lf("abstrennzeichen", "lix"), " | ")
        schreibe("#2", feld(einst, "firma") & trenn & feld(einst, "strasse") & " " & feld(einst, "hausnummer") & trenn & feld(einst, "plz") & " " & feld(einst, "stadt"))
        ' Recipient lines pass immer, so they print whenever their row exists, even with cb off;
        ' the defaults above guarantee the rows.
        schreibe("#3", FirmaTextBox.Text, True)
        schreibe("#4", Trim(cbanrede.Text & " " & VornameTextBox.Text & " " & NachnameTextBox.Text), True)
        schreibe("#5", StrasseTextBox.Text & " " & HausnummerTextBox.Text, True)
        schreibe("#6", PLZTextBox.Text & " " & StadtTextBox.Text, True)
        ' The country prints only when cbausland is checked.
        If cbausland.Checked Then schreibe("#7", land, True)
        If tbtelefon2.Text <> "" Then schreibe("empfaengertelefon", wort("Telefon", "Telefon") & ": " & tbtelefon2.Text)
        If tbmobil.Text <> "" Then schreibe("empfaengermobil", "Mobil: " & tbmobil.Text)
        If vattextbox.Text <> "" Then schreibe("empfaengervat", wort("VAT", "VAT") & ": " & vattextbox.Text)
        schreibe("#8", feld(einst, "firma"))
        schreibe("#9", feld(einst, "vorname") & " " & feld(einst, "nachname"))
        schreibe("#10", feld(einst, "strasse") & " " & feld(einst, "hausnummer"))
        schreibe("#11", feld(einst, "plz") & " " & feld(einst, "stadt"))
        schreibe("#12", feld(einst, "land"))
        schreibe("#13", wort("Telefon", "Telefon") & ": " & feld(einst, "telefon"))
        schreibe("#14", wort("Fax", "Fax") & ": " & feld(einst, "fax"))
        schreibe("#15", wort("eMail", "eMail") & ": " & feld(einst, "email"))
        schreibe("#16", wort("Internet", "Internet") & ": " & feld(einst, "internet"))
        schreibe("#17", wort("Bank", "Bank") & ": " & feld(einst, "bank"))
        schreibe("#18", wort("BIC", "B.I.C.") & ": " & feld(einst, "blz"))
        schreibe("#19", wort("IBAN", "IBAN") & ": " & feld(einst, "kontonummer"))
        schreibe("#20", wort("Seite", "Seite") & ": 1")
        schreibe("#21", ZahlungsbedingungenComboBox.Text)
        schreibe("#22", wort("Kontoinhaber", "Kontoinhaber") & ": " & feld(einst, "Feld1"))
        ' Date and document number are also printed whenever their rows exist.
        schreibe("#23", wort("Datum", "Datum") & ": " & datum.ToShortDateString, True)
        ' Example: Rechnung with prefix "RE-" and number 1006 prints "Rechnung Nr. RE-1006",
        ' unless woerterbuch replaces the words.
        schreibe("#24", wort(artwort, art) & " " & wort("Nr", "Nr.") & " " & lblauftragspraefix.Text & nr, True)
        schreibe("#25", wort("Steuernummer", "Steuer-Nr.") & ": " & feld(einst, "steuernummer"))
        schreibe("#26", wort("USTID", "USt.-ID") & ": " & feld(einst, "ustid"))
        ' Free text rows print the text stored in their own layout row.
        For Each k In {"#27", "#28", "#29", "#30"}
            schreibe(k, lf(k, "text"))
        Next
        schreibe("#39", cbLieferart.Text)
        If KundennummerTextBox.Text <> "" Then schreibe("#41", wort("KdNr", "Kd-Nr.") & ": " & KundennummerTextBox.Text)
        If vattextbox.Text <> "" Then schreibe("#43", wort("VAT", "VAT") & ": " & vattextbox.Text)
        If cbprojekt.Checked Then schreibe("#44", wort("Projektnr", "Projekt-/Auftragsnummer") & ": " & tbprojekt.Text)
        schreibe("leeresextratextfeld", leeresextratextfeld.Text)
        schreibe("mitarbeiter", wort("mitarbeiter", "Mitarbeiter: ") & mitarbeiter)
        schreibe("falz1", "—")
        schreibe("falz2", "—")
        For Each k In {"extralinie1", "extralinie2", "extralinie3", "extralinie4"}
            ' Extra lines run across the page at their row's liy.
            If an(k) Then Doc.Line(2, zahl(lf(k, "liy")) / 10, 19.7, zahl(lf(k, "liy")) / 10)
        Next

        ' Lines: headers at y 10, positions below, x from the column rows and the text column from row 40.
        Dim tx As Double = zahl(lf("#40", "lix")) / 10
        ' The text column's width is #40's liy divided by 20, with 7 as the fallback.
        Dim tb As Double = zahl(lf("#40", "liy")) / 20
        If tb <= 0 Then tb = 7
        ' Minimum row height from zeilenabstand's lix in mm divided by 10, default 0.5.
        Dim abstand As Double = If(zahl(lf("zeilenabstand", "lix")) > 0, zahl(lf("zeilenabstand", "lix")) / 10, 0.5)
        Dim seite As Integer = 1
        Dim y As Double = 10
        kopfzeile(y)
        y += 0.6
        If tbzusatztext.Text <> "" Then
            Doc.FontSize = sg1.Value
            ' The additional text flows freely, at sg1's size, under the headers; the positions
            ' start 0.2 below the bottom that Write returns.
            y = Doc.Write(2, y, 19.7, VpeControl.VFREE, tbzusatztext.Text) + 0.2
        End If
        Dim steuern As New SortedDictionary(Of Double, Double)
        For Each r As DataGridViewRow In DataGridView2.Rows
            ' Past 25 a new page starts: its page number is written through #20, and the headers
            ' repeat at 3.
            If y > 25 Then
                Doc.PageBreak()
                seite += 1
                schreibe("#20", wort("Seite", "Seite") & ": " & seite)
                y = 3
                kopfzeile(y)
                y += 0.6
            End If
            schrift("#40")
            ' The name goes into the text column, with the description below it when
            ' artikeldatenbeschreibung is on; unten tracks the lower edge.
            Dim unten As Double = Doc.Write(tx, y, tx + tb, VpeControl.VFREE, txt(r.Cells(2).Value))
            If txt(r.Cells(3).Value) <> "" And an("artikeldatenbeschreibung") Then
                schrift("artikeldatenbeschreibung")
                unten = Doc.Write(tx, unten, tx + tb, VpeControl.VFREE, txt(r.Cells(3).Value))
            End If
            Doc.TextBold = False
            ' Text lines print only their text and add nothing to the tax breakdown.
            If txt(r.Cells(13).Value) <> "Textzeile" Then
                schrift("pos")
                spalte("pos", 1, y, CStr(r.Index + 1), False)
                spalte("menge", 1.5, y, txt(r.Cells(5).Value), True)
                spalte("kategorie", 3, y, txt(r.Cells(15).Value), False)
                spalte("artnr", 2.5, y, txt(r.Cells(1).Value), False)
                spalte("einheit", 2, y, txt(r.Cells(13).Value), False)
                spalte("einzelpreissteuer", 1.5, y, zahl(r.Cells(6).Value).ToString("#,###0.00"), True)
                spalte("einzelpreis", 2.7, y, zahl(r.Cells(4).Value).ToString("#,###0.00"), True)
                If zahl(r.Cells(10).Value) <> 0 Then spalte("#31", 1.5, y, zahl(r.Cells(10).Value) & "%", True)
                spalte("#35", 2.7, y, zahl(r.Cells(8).Value).ToString("#,###0.00"), True)
                Dim satz As Double = zahl(r.Cells(6).Value)
                ' Tax is summed per rate, and SortedDictionary lists the rates in ascending order:
                ' rows at 7 and 19 give a 7 % line, then a 19 % line.
                If Not steuern.ContainsKey(satz) Then steuern(satz) = 0
                steuern(satz) += zahl(r.Cells(7).Value)
            End If
            ' The next row starts 0.1 below the lower of the text bottom and y plus the row
            ' spacing.
            y = Math.Max(unten, y + abstand) + 0.1
        Next

        ' Totals
        y += 0.3
        Doc.PenSize = 0.03
        Doc.Line(11.5, y, 19.5, y)
        y += 0.2
        Doc.FontSize = 10
        Doc.Write(11.5, y, 16, y + 0.6, wort("gesamtNetto", "Gesamt netto"))
        Doc.SetFontAttr(TextAlignment.Right, False, False, False, False)
        ' The net total prints as summen computed it from the grid.
        Doc.Write(16, y, 19.5, y + 0.6, zahl(tbnetto.Text).ToString("#,###0.00"))
        For Each s In steuern
            y += 0.5
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
            Doc.Write(11.5, y, 16, y + 0.6, wort("zzgl", "zzgl.") & " " & s.Key & "% " & wort("MwSt", "MwSt"))
            Doc.SetFontAttr(TextAlignment.Right, False, False, False, False)
            Doc.Write(16, y, 19.5, y + 0.6, s.Value.ToString("#,###0.00"))
        Next
        y += 0.6
        schrift("schriftgroesseendbetrag")
        ' Bold comes from the fett value of schriftgroesseendbetrag, read back from Doc after
        ' schrift has set it.
        Dim fett As Boolean = Doc.TextBold
        Doc.SetFontAttr(TextAlignment.Left, fett, False, False, False)
        Doc.Write(11.5, y, 16, y + 1, wort("Gesamtbetrag", "Gesamtbetrag"))
        Doc.SetFontAttr(TextAlignment.Right, fett, False, False, False)
        ' The currency symbol is the current culture's.
        Doc.Write(15, y, 19.5, y + 1, zahl(tbrgbetrag.Text).ToString("#,###0.00") & " " & Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencySymbol)
        Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        y += 0.7
        If an("gesamtbruttounterstreichen") Then Doc.Line(11.5, y, 19.5, y)
        If tbschlusstext.Text <> "" Then
            Doc.FontSize = sg2.Value
            Doc.Write(2, y + 0.5, 19.7, VpeControl.VFREE, tbschlusstext.Text)
        End If
        ' The frame's sides run from 9.8 to 26.5. Its bottom line also prints when only
        ' rahmenunten is on.
        If an("rahmen") Then
            Doc.Line(1.7, 9.8, 20, 9.8)
            Doc.Line(1.7, 9.8, 1.7, 26.5)
            Doc.Line(20, 9.8, 20, 26.5)
        End If
        If an("rahmen") Or an("rahmenunten") Then Doc.Line(1.7, 26.5, 20, 26.5)
        ' Opens the preview of the finished document.
        Doc.Preview()
    End Sub

End Class
