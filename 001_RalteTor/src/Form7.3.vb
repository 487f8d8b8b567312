' Loads a saved business document, chosen in this form's grid, into the order editor on Form1 so
' it can be edited further. The click handler takes the document type and number from the selected
' row, clears parts of the editor, and queries the auftrag table. Each returned row is one line
' item that also repeats the header fields, so each header control ends up with the last non-null
' value read. Line items go into the editor's grid while net and tax totals build up, and then the
' gross total is written out. A second query on einstellungen decides whether the stored document
' date is kept or replaced by today, and both queries reuse the shared cmd, con and reader objects
' in turn.
Imports System.Data.SqlServerCe
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Reflection

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the document selected in DGV in the order editor. Column 1 of the current row holds
    ''' the document type and column 2 holds its number; both are used as query keys.
    ''' </summary>
    Private Sub WeiterbearbeitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeiterbearbeitenToolStripMenuItem.Click

        Dim artname As String = "" 'Auftragsart z.B. Rechnung,Rechung,Angebot etc.
      
        ' Reading CurrentRow fails when no row is selected, and a null cell value fails the same
        ' way. Either case shows the hint and leaves the editor untouched.
        Try
            artname = DGV.CurrentRow.Cells(1).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

       
        ' These controls are reset because they are only written when their column is non-null.
        ' Without the reset, a document with an empty VAT or project field would show the previous
        ' document's values.
        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""
        Form1.Ucauftragzwei.vattextbox.Text = ""
        Form1.Ucauftragzwei.cbausland.Checked = False
        ' Unbinding first lets Rows.Clear run on the grid, which is then filled row by row below.
        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()

        ' Zero-based position of the line item, written into the grid's first column and
        ' incremented after each row.
        Dim anzahl As Integer = 0

        Dim artikel As String = ""
        Dim artikelnummer As String = ""
        Dim geldsteuer As String = "0"
        Dim prosteuer As String = ""
        Dim beschreibung As String = ""
        Dim npreis As String = ""
        Dim anzahl1 As String = ""
        Dim geldrabatt As String = "0"
        Dim prorabatt As String = ""
        Dim gesamtsteuer As Double = 0
        Dim brutto As Double = 0
        Dim bpreis As String = ""
        Dim bild As String = ""
        Dim einheit As String = ""
        Dim ean As String = ""
        Dim gesamt As Double = 0
        Dim menge As Double = 0

        ' Rebuilds the shared application path with a trailing backslash, so that dbfile names
        ' db.sdf in the executable's folder.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"

        ' The editor is shown before loading. DoEvents lets it repaint while the query below runs.
        Form1.Ucauftragzwei.ComboBox1.Text = artname
        Form1.Ucauftragzwei.Button5.Enabled = True
        Form1.Ucuebersicht2.Visible = False
        Form1.Ucauftragzwei.Visible = True
        Application.DoEvents()

        Dim selecteddate As New DateTime
        ' Fallback date, used only when the setting read later is true and no row supplies
        ' rechnungsdatum.
        selecteddate = Now()
        Try
            Application.DoEvents()
            ' cmd is shared, so parameters left from earlier use are removed before the two keys
            ' are added.
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from auftrag where art = @art AND  rechnungsnummer = @rechnungsnummer"
            Dim parArt As System.Data.Common.DbParameter = cmd.CreateParameter()
            parArt.ParameterName = "@art"
            parArt.Value = artname
            cmd.Parameters.Add(parArt)
            Dim parNummer As System.Data.Common.DbParameter = cmd.CreateParameter()
            parNummer.ParameterName = "@rechnungsnummer"
            parNummer.Value = DGV.CurrentRow.Cells(2).Value.ToString
            cmd.Parameters.Add(parNummer)
            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read()
                ' Per-row values are reset so a null column in this row does not inherit the
                ' previous row's value. The numeric strings start at "0" so CDbl below still
                ' succeeds.
                artikelnummer = ""
                ean = ""
                artikel = ""
                beschreibung = ""
                npreis = "0"
                anzahl1 = ""
                menge = 0
                prosteuer = ""
                geldsteuer = "0"
                bpreis = ""
                prorabatt = ""
                geldrabatt = "0"
                bild = ""
                einheit = ""

                If Not IsDBNull(reader("rechnungsnummer")) Then
                    Form1.Ucauftragzwei.rechnungsnummertb.Text = CType(reader("rechnungsnummer"), String)
                End If
                If Not IsDBNull(reader("firma")) Then
                    Form1.Ucauftragzwei.FirmaTextBox.Text = CType(reader("firma"), String)
                End If
                If Not IsDBNull(reader("hausnummer")) Then
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = CType(reader("hausnummer"), String)
                End If
                If Not IsDBNull(reader("nachname")) Then
                    Form1.Ucauftragzwei.NachnameTextBox.Text = CType(reader("nachname"), String)
                End If
                If Not IsDBNull(reader("vorname")) Then
                    Form1.Ucauftragzwei.VornameTextBox.Text = CType(reader("vorname"), String)
                End If
                If Not IsDBNull(reader("anrede")) Then
                    Form1.Ucauftragzwei.cbanrede.Text = CType(reader("anrede"), String)
                End If
                If Not IsDBNull(reader("strasse")) Then
                    Form1.Ucauftragzwei.StrasseTextBox.Text = CType(reader("strasse"), String)
                End If
                If Not IsDBNull(reader("plz")) Then
                    Form1.Ucauftragzwei.PLZTextBox.Text = CType(reader("plz"), String)
                End If
                If Not IsDBNull(reader("ort")) Then
                    Form1.Ucauftragzwei.StadtTextBox.Text = CType(reader("ort"), String)
                End If
                If Not IsDBNull(reader("skonto")) Then
                    Form1.Ucauftragzwei.cbskonto.Text = reader("skonto")
                End If
                If Not IsDBNull(reader("zahlungsbedingungen")) Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Text = reader("zahlungsbedingungen")
                End If
                If Not IsDBNull(reader("lieferart")) Then
                    Form1.Ucauftragzwei.cbLieferart.Text = reader("lieferart")
                End If

                If Not IsDBNull(reader("rechnungsdatum")) Then
                    selecteddate = reader("rechnungsdatum")
                End If
                If Not IsDBNull(reader("artikelnummer")) Then
                    artikelnummer = reader("artikelnummer")
                End If

                If Not IsDBNull(reader("ean")) Then
                    ean = reader("ean")
                End If

                If Not IsDBNull(reader("artikel")) Then
                    artikel = reader("artikel")
                End If
                If Not IsDBNull(reader("beschreibung")) Then
                    beschreibung = reader("beschreibung")
                End If

                If Not IsDBNull(reader("npreis")) Then
                    npreis = reader("npreis")
                End If
                If Not IsDBNull(reader("anzahl")) Then
                    ' An amount of 0 is priced as quantity 1, but the grid still shows the stored
                    ' 0. Example: npreis 10, anzahl "0", geldrabatt 2 gives a row net of 10*1-2 =
                    ' 8. If anzahl is null, menge stays 0 and the row net is just -geldrabatt.
                    anzahl1 = reader("anzahl")
                    If CDbl(anzahl1) = 0 Then
                        menge = 1
                    Else
                        menge = CDbl(anzahl1)
                    End If
                End If
                If Not IsDBNull(reader("prosteuer")) Then
                    prosteuer = reader("prosteuer")
                End If
                If Not IsDBNull(reader("geldsteuer")) Then
                    geldsteuer = reader("geldsteuer")
                End If

                ' The line tax is summed as stored and is not recalculated from prosteuer. A null
                ' column contributes 0 because of the reset above.
                gesamtsteuer += CDbl(geldsteuer)
                If Not IsDBNull(reader("gesamtnetto")) Then
                    Dim _gesamtnetto As Integer = CInt(reader("gesamtnetto"))
                End If
                If Not IsDBNull(reader("bpreis")) Then
                    bpreis = reader("bpreis")
                End If

                If Not IsDBNull(reader("prorabatt")) Then
                    prorabatt = reader("prorabatt")
                End If
                If Not IsDBNull(reader("geldrabatt")) Then
                    geldrabatt = reader("geldrabatt")
                End If
                If Not IsDBNull(reader("bild")) Then
                    bild = reader("bild")
                End If
                If Not IsDBNull(reader("auftragspraefix")) Then
                    Form1.Ucauftragzwei.lblauftragspraefix.Text = CStr(reader("auftragspraefix"))
                End If
                If Not IsDBNull(reader("projektnummer")) Then
                    Form1.Ucauftragzwei.tbprojekt.Text = reader("projektnummer")
                End If
                If Not IsDBNull(reader("cbprojektnummer")) Then
                    Form1.Ucauftragzwei.cbprojekt.Checked = reader("cbprojektnummer")
                End If
                If Not IsDBNull(reader("cbauftragszusammenfassung")) Then
                    Form1.Ucauftragzwei.cbauftragszusammenfassung.Checked = reader("cbauftragszusammenfassung")
                End If
                If Not IsDBNull(reader("tbzusatztext")) Then
                    Form1.Ucauftragzwei.tbzusatztext.Text = reader("tbzusatztext")
                End If
                If Not IsDBNull(reader("tbschlusstext")) Then
                    Form1.Ucauftragzwei.tbschlusstext.Text = reader("tbschlusstext")
                End If
                If Not IsDBNull(reader("kundennummer")) Then
                    Form1.Ucauftragzwei.KundennummerTextBox.Text = reader("kundennummer")
                End If
                If Not IsDBNull(reader("leeresextratextfeld")) Then
                    Form1.Ucauftragzwei.leeresextratextfeld.Text = reader("leeresextratextfeld")
                End If
                If Not IsDBNull(reader("vat")) Then
                    Form1.Ucauftragzwei.vattextbox.Text = reader("vat")
                    ' cbausland was cleared before the loop, so it only becomes checked when some
                    ' row carries a non-empty VAT number.
                    If Form1.Ucauftragzwei.vattextbox.Text <> "" Then
                        Form1.Ucauftragzwei.cbausland.Checked = True
                    End If
                End If

                ' A failing sg1 or sg2 value is reported, and the row loop continues instead of
                ' dropping into the outer handler.
                Try
                    If Not IsDBNull(reader("sg1")) Then
                        Form1.Ucauftragzwei.sg1.Value = CInt(reader("sg1"))
                    End If
                    If Not IsDBNull(reader("sg2")) Then
                        Form1.Ucauftragzwei.sg2.Value = CInt(reader("sg2"))
                    End If
                Catch ex As Exception
                    MsgBox("sg-fehler" & vbNewLine & ex.Message)
                End Try
                If Not IsDBNull(reader("einheit")) Then
                    einheit = reader("einheit")
                End If
                ' Row net is unit price times quantity minus the money discount. Example: npreis
                ' 10, anzahl "3", geldrabatt 2 adds 28 to the net total.
                gesamt = gesamt + (CDbl(npreis) * menge - CDbl(geldrabatt))
                ' The first column is the zero-based row position. The ninth column is the row's net
                ' as added to gesamt above.
                Form1.Ucauftragzwei.DataGridView2.Rows.Add(anzahl, artikelnummer, artikel, beschreibung, npreis, anzahl1, prosteuer, geldsteuer, CDbl(npreis) * menge - CDbl(geldrabatt), bpreis, prorabatt, geldrabatt, bild, einheit, ean)
                anzahl += 1
            End While

            ' Gross is the accumulated net plus the accumulated line taxes. The format "#,###0.00"
            ' turns 1234.5 into "1,234.50" using the current culture's separators.
            brutto = gesamtsteuer + gesamt
            Form1.Ucauftragzwei.tbsteuer.Text = gesamtsteuer.ToString("#,###0.00")
            Form1.Ucauftragzwei.gesamtpreislabel.Text = gesamt.ToString("#,###0.00")
            ' The net total goes into both the price label and the net box.
            Form1.Ucauftragzwei.tbnetto.Text = gesamt.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbrgbetrag.Text = brutto.ToString("#,###0.00")

            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' The reader is closed only if it was opened, because the failure may have happened
            ' before ExecuteReader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            con.Close()
        End Try
        Application.DoEvents()

        Dim dnstatus As Boolean = False

        Try
            Application.DoEvents()
            ' Removes the two document keys so the settings query runs without parameters.
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader
            ' If einstellungen has several rows, the last non-null q wins.
            While reader.Read()
                If Not IsDBNull(reader("q")) Then
                    dnstatus = reader("q")
                End If
            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        ' When the setting is true, the stored document date is kept and Label29 is shown.
        ' Otherwise the date becomes today.
        If dnstatus = True Then
            Form1.Ucauftragzwei.Label29.Visible = True
            Form1.Ucauftragzwei.DateTimePicker1.Value = selecteddate
            Application.DoEvents()

        Else

            Form1.Ucauftragzwei.Label29.Visible = False
            Form1.Ucauftragzwei.DateTimePicker1.Value = Now()
            ' The type list is rebuilt with the fixed document types, and the loaded type is then
            ' put back into the box's text after the list is replaced.
            Form1.Ucauftragzwei.ComboBox1.Items.Clear()
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Angebot")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Auftragsbestätigung")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Rechnung")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Lieferschein")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Gutschrift")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Bestellung")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Kostenvoranschlag")
            Form1.Ucauftragzwei.ComboBox1.Items.Add("Mahnung")
            Form1.Ucauftragzwei.ComboBox1.Text = artname
        End If
        ' Hides the evaluation panel so that only the editor stays visible.
        Form1.Ucauswertung1.Visible = False
        Form1.Ucauftragzwei.Visible = True
    End Sub

End Class
