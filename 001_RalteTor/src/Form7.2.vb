' Two context-menu actions on an order overview grid DGV, both keyed by the order type in cell 2
' and the document number in cell 1 of the current row. Opening copies every matching row of table
' auftrag into Form1.Ucauftragzwei: the header fields go into its controls, and each row becomes
' one line item in DataGridView2, while net, tax and gross totals are summed. It then reads flag q
' from table einstellungen to choose between the stored document date and today. Deleting removes
' the order from auftrag and auftragzwei, rebinds DGV to auftragzwei and lowers the count label.
' Both share the class-level con, cmd and reader, and each query opens and closes con before the
' next one starts.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.IO
Imports System.Data.SqlServerCe

Imports MySql.Data.MySqlClient
Imports System.Data.ODBC

Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Loads the selected order into the edit control and swaps it in for the overview.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim auftragsart As String = ""
        Try
            ' If no row is selected, CurrentRow is Nothing and the exception is caught, so the
            ' message is shown and nothing is changed.
            auftragsart = DGV.CurrentRow.Cells(2).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try
        ' The salutation, project and VAT fields are reset. Other fields are overwritten only when
        ' their column is not null.
        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""
        Form1.Ucauftragzwei.vattextbox.Text = ""
        Form1.Ucauftragzwei.cbausland.Checked = False
        ' The data source is removed before clearing because the rows are added by hand further
        ' down, and Rows.Clear and Rows.Add throw on a bound grid.
        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()
        Dim anzahzeilen As Integer = 0
        Dim artikel As String = ""
        Dim artikelnummer As String = ""
        Dim beschreibung As String = ""
        Dim npreis As String = ""
        Dim anzahl As String = ""
        Dim prosteuer As String = ""
        Dim geldsteuer As String = ""
        Dim gesamtnetto As Integer = 0
        Dim bpreis As String = ""
        Dim prorabatt As String = ""
        Dim geldrabatt As String = ""
        Dim bild As String = ""
        Dim BETRAG As Double = 0
        Dim netto As Double = 0
        Dim brutto As Double = 0
        Dim zielwert As String = ""
        Dim multi As Double = 0
        ' Rebuilds dbfile as db.sdf next to the running assembly, making sure there is exactly one
        ' backslash between folder and file name.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        Form1.Ucauftragzwei.ComboBox1.Text = auftragsart
        Form1.Ucauftragzwei.Button5.Enabled = True
        Form1.Ucuebersicht2.Visible = False
        Form1.Ucauftragzwei.Visible = True
        ' Lets the control switch paint before the query blocks the UI thread.
        Application.DoEvents()
        ' Stays at the current time if no row has a non-null rechnungsdatum; otherwise the last
        ' row's date wins.
        Dim datum As DateTime = Now
        Try
            Application.DoEvents()
            ' Single quotes are doubled so a quote inside a value stays part of the SQL literal.
            ' Each returned row is one line item, and header columns such as firma repeat on every
            ' row, so later rows overwrite the same controls.
            cmd.CommandText = "select * from auftrag where art = '" & auftragsart.Replace("'", "''") & "' AND  rechnungsnummer = '" & DGV.CurrentRow.Cells(1).Value.ToString.Replace("'", "''") & "'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read() = True
                ' Per-row defaults so a null column does not carry the previous item's value
                ' forward. npreis, geldsteuer and geldrabatt start at "0" because they are
                ' converted to Double below, and CDbl("") would throw.
                artikelnummer = ""
                artikel = ""
                beschreibung = ""
                npreis = "0"
                anzahl = ""
                multi = 0
                prosteuer = ""
                geldsteuer = "0"
                gesamtnetto = 0
                bpreis = ""
                prorabatt = ""
                geldrabatt = "0"
                bild = ""
                zielwert = ""
                If IsDBNull(reader("rechnungsnummer")) = False Then
                    Form1.Ucauftragzwei.rechnungsnummertb.Text = reader("rechnungsnummer")
                End If
                '-----------2. 
                If IsDBNull(reader("firma")) = False Then
                    Form1.Ucauftragzwei.FirmaTextBox.Text = reader("firma")
                End If
                '-------------------3.
                If IsDBNull(reader("hausnummer")) = False Then
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = reader("hausnummer")
                End If
                '---------------------4
                If IsDBNull(reader("nachname")) = False Then
                    Form1.Ucauftragzwei.NachnameTextBox.Text = reader("nachname")
                End If
                '-----------------5
                If IsDBNull(reader("vorname")) = False Then
                    Form1.Ucauftragzwei.VornameTextBox.Text = reader("vorname")
                End If
                '-------------------6
                If IsDBNull(reader("anrede")) = False Then
                    Form1.Ucauftragzwei.cbanrede.Text = reader("anrede")
                End If
                '-----------------7
                If IsDBNull(reader("strasse")) = False Then
                    Form1.Ucauftragzwei.StrasseTextBox.Text = reader("strasse")
                End If
                '-----------------8
                If IsDBNull(reader("plz")) = False Then
                    Form1.Ucauftragzwei.PLZTextBox.Text = reader("plz")
                End If
                '-----------------9
                If IsDBNull(reader("ort")) = False Then
                    Form1.Ucauftragzwei.StadtTextBox.Text = reader("ort")
                End If

                '-----------------12
                If IsDBNull(reader("skonto")) = False Then
                    Form1.Ucauftragzwei.cbskonto.Text = reader("skonto")
                End If
                '-----------------13
                If IsDBNull(reader("zahlungsbedingungen")) = False Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Text = reader("zahlungsbedingungen")
                End If
                '-----------------14
                If IsDBNull(reader("lieferart")) = False Then
                    Form1.Ucauftragzwei.cbLieferart.Text = reader("lieferart")
                End If

                '-----------------17
                If IsDBNull(reader("rechnungsdatum")) = False Then
                    datum = reader("rechnungsdatum")
                End If
                '-----------------18

                If IsDBNull(reader("artikelnummer")) = False Then
                    artikelnummer = reader("artikelnummer")
                End If
                If IsDBNull(reader("artikel")) = False Then
                    artikel = reader("artikel")
                End If
                If IsDBNull(reader("beschreibung")) = False Then
                    beschreibung = reader("beschreibung")
                End If
                If IsDBNull(reader("npreis")) = False Then
                    npreis = reader("npreis")
                End If
                If IsDBNull(reader("anzahl")) = False Then
                    anzahl = reader("anzahl")
                    ' The string is compared to 0 numerically, and a quantity of 0 is priced as
                    ' one unit. Example: npreis 10, anzahl 0, geldrabatt 2 gives a line total of
                    ' 10*1-2 = 8. A null anzahl leaves multi at 0, so the line totals -geldrabatt.
                    If anzahl = 0 Then
                        multi = 1
                    Else
                        multi = anzahl
                    End If
                End If
                If IsDBNull(reader("prosteuer")) = False Then
                    prosteuer = reader("prosteuer")
                End If
                If IsDBNull(reader("geldsteuer")) = False Then
                    geldsteuer = reader("geldsteuer")
                End If
                ' Sums the tax amount of every line. The string geldsteuer is implicitly converted
                ' to Double for the addition.
                BETRAG = geldsteuer + BETRAG
                If IsDBNull(reader("gesamtnetto")) = False Then
                    gesamtnetto = reader("gesamtnetto")

                End If
                If IsDBNull(reader("bpreis")) = False Then
                    bpreis = reader("bpreis")
                End If
                If IsDBNull(reader("prorabatt")) = False Then
                    prorabatt = reader("prorabatt")
                End If
                If IsDBNull(reader("geldrabatt")) = False Then
                    geldrabatt = reader("geldrabatt")
                End If
                If IsDBNull(reader("bild")) = False Then
                    bild = reader("bild")
                End If
                If IsDBNull(reader("auftragspraefix")) = False Then
                    Form1.Ucauftragzwei.lblauftragspraefix.Text = reader("auftragspraefix")
                End If

                If IsDBNull(reader("projektnummer")) = False Then
                    Form1.Ucauftragzwei.tbprojekt.Text = reader("projektnummer")
                End If
                If IsDBNull(reader("cbprojektnummer")) = False Then
                    Form1.Ucauftragzwei.cbprojekt.Checked = reader("cbprojektnummer")
                End If
                If IsDBNull(reader("cbauftragszusammenfassung")) = False Then
                    Form1.Ucauftragzwei.cbauftragszusammenfassung.Checked = reader("cbauftragszusammenfassung")
                End If
                If IsDBNull(reader("tbzusatztext")) = False Then
                    Form1.Ucauftragzwei.tbzusatztext.Text = reader("tbzusatztext")
                End If
                If IsDBNull(reader("tbschlusstext")) = False Then
                    Form1.Ucauftragzwei.tbschlusstext.Text = reader("tbschlusstext")
                End If

                '------------19
                '-----------------19

                If IsDBNull(reader("kundennummer")) = False Then
                    Form1.Ucauftragzwei.KundennummerTextBox.Text = reader("kundennummer")
                End If
                If IsDBNull(reader("leeresextratextfeld")) = False Then
                    Form1.Ucauftragzwei.leeresextratextfeld.Text = reader("leeresextratextfeld")
                End If

                If IsDBNull(reader("vat")) = False Then
                    Form1.Ucauftragzwei.vattextbox.Text = reader("vat")
                    ' Any non-empty VAT ID marks the customer as foreign. Both fields were reset
                    ' before the loop, so a previous order's flag does not survive.
                    If Form1.Ucauftragzwei.vattextbox.Text <> "" Then
                        Form1.Ucauftragzwei.cbausland.Checked = True
                    End If
                End If

                ' sg1 and sg2 have their own handler, so an out-of-range or non-numeric value only
                ' shows a message and the remaining columns and line items still load.
                Try
                    If IsDBNull(reader("sg1")) = False Then
                        Form1.Ucauftragzwei.sg1.Value = CInt(reader("sg1"))
                    End If

                    If IsDBNull(reader("sg2")) = False Then
                        Form1.Ucauftragzwei.sg2.Value = CInt(reader("sg2"))
                    End If
                Catch ex As Exception
                    MsgBox("sg-fehler" & vbNewLine & ex.Message)
                End Try

                If IsDBNull(reader("einheit")) = False Then
                    zielwert = reader("einheit")
                End If
                ' Running net total of line totals. Example: a row with npreis 10, anzahl 3 and
                ' geldrabatt 5 adds 25, and a row with npreis 4 and anzahl 0 adds 4, giving netto
                ' 29.
                netto = CDbl(npreis) * multi - CDbl(geldrabatt) + netto
                ' Argument order must match the column order of DataGridView2. anzahzeilen is a
                ' zero-based position number, and the line total is recomputed here with the same
                ' formula used for netto.
                Form1.Ucauftragzwei.DataGridView2.Rows.Add(anzahzeilen, artikelnummer, artikel, beschreibung, npreis, anzahl, prosteuer, geldsteuer, CDbl(npreis) * multi - CDbl(geldrabatt), bpreis, prorabatt, geldrabatt, bild, zielwert)

                anzahzeilen = anzahzeilen + 1
            End While
            ' Gross is simply summed tax plus summed net. Example: BETRAG 5.51 and netto 29 give
            ' 34.51, shown as "34.51", and 1234.5 shows with a thousands group and two decimals.
            brutto = BETRAG + netto
            Form1.Ucauftragzwei.tbsteuer.Text = BETRAG.ToString("#,###0.00")
            Form1.Ucauftragzwei.gesamtpreislabel.Text = netto.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbnetto.Text = netto.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbrgbetrag.Text = brutto.ToString("#,###0.00")
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The reader may never have been opened if Open or ExecuteReader failed, so it is
            ' closed only when it exists and is still open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            con.Close()
        End Try

        Application.DoEvents()
        Dim belegdatumzeigen As Boolean = False
        Try
            Application.DoEvents()
            ' Every settings row is read, and the last non-null q decides.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()


            While reader.Read() = True

                If IsDBNull(reader("q")) = False Then
                    belegdatumzeigen = reader("q")
                End If

            End While

            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' When the flag is set, the date read from the order is shown; otherwise today's date is
        ' used.
        If belegdatumzeigen = True Then

            Form1.Ucauftragzwei.Label29.Visible = True
            Form1.Ucauftragzwei.DateTimePicker1.Value = datum
            Application.DoEvents()
        Else
            Form1.Ucauftragzwei.Label29.Visible = False
            Form1.Ucauftragzwei.DateTimePicker1.Value = Now()
            ' The seven document types are rebuilt in a fixed order, and the type is then assigned
            ' again because clearing the items can reset the combo's text.
            Form1.Ucauftragzwei.ComboBox1.Items.Clear()
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Angebot")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Auftragsbestätigung")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Rechnung")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Lieferschein")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Gutschrift")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Bestellung")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Kostenvoranschlag")
            Form1.Ucauftragzwei.ComboBox1.Text = auftragsart
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected order from both tables and refreshes the overview.
    ''' </summary>
    Private Sub LöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim auftragsart As String = ""
        Try
            auftragsart = DGV.CurrentRow.Cells(2).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")

            Exit Sub
        End Try

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        ' dbfile is recomputed the same way as in the load handler.
        dbfile = sAppPath & "db.sdf"

        '------------Löschen
        Dim geloescht As Boolean = False
        Try
            Application.DoEvents()
            ' The message only reports rows removed from auftrag, and it is silent when nothing
            ' matched.
            cmd.CommandText = "delete  from auftrag where art = '" & auftragsart.Replace("'", "''") & "' AND  rechnungsnummer = '" & DGV.CurrentRow.Cells(1).Value.ToString.Replace("'", "''") & "'"
            con.Open()
            Dim _isOK As Integer = cmd.ExecuteNonQuery
            If _isOK > 0 Then
                MsgBox("Auftrag wurde gelöscht.")
            End If

            cmd.CommandText = "delete from auftragzwei where art = '" & auftragsart.Replace("'", "''") & "' AND  rechnungsnummer = '" & DGV.CurrentRow.Cells(1).Value.ToString.Replace("'", "''") & "'"

            _isOK = cmd.ExecuteNonQuery()
            geloescht = _isOK > 0

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Application.DoEvents()
            '------------Refresh
            con.Open()
            ' The grid is rebound to a fresh DataSet holding all of auftragzwei, so deleted rows
            ' disappear whether or not the deletes succeeded.
            myOleDbSelectCommand.Connection = con


            myOleDbSelectCommand.CommandText = "select * from auftragzwei"

            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim ds As DataSet = New DataSet

            myOleDbDataAdapter.Fill(ds, "auftragzwei")

            DGV.DataSource = ds
            DGV.DataMember = "auftragzwei"

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If geloescht Then
            ' The label is parsed as an integer and reduced by one only when the auftragzwei
            ' delete removed at least one row. The result is implicitly converted back to text.
            Form1.Ucuebersicht2.lblanzahl.Text = CInt(Form1.Ucuebersicht2.lblanzahl.Text) - 1
        End If

    End Sub
End Class
