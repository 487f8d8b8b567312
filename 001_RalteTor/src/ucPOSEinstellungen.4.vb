' Builds and prints a Z-report (daily closing receipt) for the cash session selected in
' DataGridView1, then sends it as raw bytes to the receipt printer chosen in ComboBox1. The click
' handler first checks that a printer and a finished session are selected. It then reads the
' header lines and their formatting from bondruck and the three tax rates from einstellungen, and
' sums the session's kassenbuch rows into payment-type, net and tax totals. Last, it looks up the
' operator name in users and the cash drawer settings in kassenlade. Every query reuses the
' class-level cmd, con, reader and parameters objects: each one sets cmd.CommandText, opens con
' and closes reader and con again. All output goes into an EscPosPrinter buffer that reaches the
' printer only at the very end, so nothing prints if the handler exits early.
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Sockets
Imports RalteTor.BonPrinterUtilities
Partial Public Class ucPOSEinstellungen
    Inherits UserControl

    ''' <summary>
    ''' Runs the whole report in one fixed order: header block, title and session data, line items
    ''' and totals, net and tax per rate, overall totals, operator, paper cut, drawer pulse, and
    ''' finally the raw send. Any early Exit Sub discards everything built so far.
    ''' </summary>
    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Dim drucker As String
        ' The printer name typed or picked in ComboBox1 is later handed to RawPrinter. An empty
        ' name aborts the handler before any database access.
        drucker = ComboBox1.Text

        If drucker = "" Then
            MsgBox("Bitte Drucker auswählen.")
            Exit Sub
        End If

        ' A selected row is required because cells 0, 3 and 5 of CurrentRow are read throughout
        ' the rest of the handler.
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("Bitte Kasse auswählen.")
            Exit Sub
        End If
        ' Cell 5 holds the session end. Convert.ToString turns both Nothing and DBNull into an
        ' empty string, so a session without an end value counts as still open and gets no closing
        ' report.
        If Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value) = "" Then
            MsgBox("Die Kasse ist noch nicht beendet.")
            Exit Sub
        End If


        ' Sets the shared path fields so that the database file db.sdf is expected next to the
        ' running assembly. The trailing backslash is added only when missing, so the
        ' concatenation always yields folder\db.sdf.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)

        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Slot number of the bondruck row being processed. It is overwritten by each row's id, and
        ' later incremented per kassenbuch row.
        Dim anzahlkopfdaten As Integer = 0

        ' The ten header lines of the receipt. Each line has matching underline, left-aligned and
        ' large-size flags declared below, and all of them are filled by the bondruck id.
        Dim bon_aufschriftkopf1 As String = ""
        Dim bon_aufschriftkopf2 As String = ""
        Dim bon_aufschriftkopf3 As String = ""
        Dim bon_aufschriftkopf4 As String = ""
        Dim bon_aufschriftkopf5 As String = ""
        Dim bon_aufschriftkopf6 As String = ""
        Dim bon_aufschriftkopf7 As String = ""
        Dim bon_aufschriftkopf8 As String = ""
        Dim bon_aufschriftkopf9 As String = ""
        Dim bon_aufschriftkopf10 As String = ""

        Dim bon_aufschriftkopfunterstrichen1 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen2 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen3 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen4 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen5 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen6 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen7 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen8 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen9 As Boolean = False
        Dim bon_aufschriftkopfunterstrichen10 As Boolean = False

        Dim bon_aufschriftkopflinks1 As Boolean = False
        Dim bon_aufschriftkopflinks2 As Boolean = False
        Dim bon_aufschriftkopflinks3 As Boolean = False
        Dim bon_aufschriftkopflinks4 As Boolean = False
        Dim bon_aufschriftkopflinks5 As Boolean = False
        Dim bon_aufschriftkopflinks6 As Boolean = False
        Dim bon_aufschriftkopflinks7 As Boolean = False
        Dim bon_aufschriftkopflinks8 As Boolean = False
        Dim bon_aufschriftkopflinks9 As Boolean = False
        Dim bon_aufschriftkopflinks10 As Boolean = False

        Dim bon_aufschriftkopfgrossbreit1 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit2 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit3 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit4 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit5 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit6 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit7 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit8 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit9 As Boolean = False
        Dim bon_aufschriftkopfgrossbreit10 As Boolean = False

        Dim tstrsteuersatzr As String = ""


        ' Values of the current bondruck row. They are not reset between rows, so a NULL column
        ' keeps the previous row's value. The "0" defaults mean the flag is off.
        Dim logo As String = ""
        Dim fett As String = "0"
        Dim unterstrich As String = "0"
        Dim links As String = "0"
        Dim extrabreit As String = "0"
        Dim preisfreiheit As Boolean = False

        ' Starting at 1 means a row with a NULL id, if it is the first row, fills header slot 1.
        ' Later rows with a NULL id reuse the previous row's slot.
        anzahlkopfdaten = 1

        Try
            Application.DoEvents()
            ' There is no ORDER BY. Each row picks its slot by id, so the read order only matters
            ' for rows with a NULL id or for duplicate ids, where the last row read wins.
            cmd.CommandText = "select * from bondruck"
            con.Open()
            reader = cmd.ExecuteReader()

            ' Each row is dispatched by its id. Ids 1 to 10 set header lines, 12 sets the logo
            ' image path, and 14 sets the price display mode. Any other id leaves every value
            ' unchanged.
            Do While reader.Read()
                If Not IsDBNull(reader("text")) Then
                    ' The text column carries the header text for ids 1 to 10 and the image file
                    ' path for id 12.
                    logo = reader("text")
                End If
                If Not IsDBNull(reader("fett")) Then
                    fett = reader("fett")
                End If
                If Not IsDBNull(reader("unterstrichen")) Then
                    unterstrich = reader("unterstrichen")
                End If
                If Not IsDBNull(reader("links")) Then
                    links = reader("links")
                End If
                If Not IsDBNull(reader("extrabreit")) Then
                    extrabreit = reader("extrabreit")
                End If
                If Not IsDBNull(reader("id")) Then
                    anzahlkopfdaten = reader("id")
                End If



                ' Any flag value other than the exact string "0" counts as on. For example, both
                ' "1" and "x" switch underline on.
                If anzahlkopfdaten = 1 Then
                    bon_aufschriftkopf1 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen1 = False
                    Else
                        bon_aufschriftkopfunterstrichen1 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks1 = False
                    Else
                        bon_aufschriftkopflinks1 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit1 = False
                    Else
                        bon_aufschriftkopfgrossbreit1 = True
                    End If
                End If

                If anzahlkopfdaten = 2 Then
                    bon_aufschriftkopf2 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen2 = False
                    Else
                        bon_aufschriftkopfunterstrichen2 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks2 = False
                    Else
                        bon_aufschriftkopflinks2 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit2 = False
                    Else
                        bon_aufschriftkopfgrossbreit2 = True
                    End If

                End If

                If anzahlkopfdaten = 3 Then
                    bon_aufschriftkopf3 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen3 = False
                    Else
                        bon_aufschriftkopfunterstrichen3 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks3 = False
                    Else
                        bon_aufschriftkopflinks3 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit3 = False
                    Else
                        bon_aufschriftkopfgrossbreit3 = True
                    End If

                End If

                If anzahlkopfdaten = 4 Then
                    bon_aufschriftkopf4 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen4 = False
                    Else
                        bon_aufschriftkopfunterstrichen4 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks4 = False
                    Else
                        bon_aufschriftkopflinks4 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit4 = False
                    Else
                        bon_aufschriftkopfgrossbreit4 = True
                    End If

                End If

                If anzahlkopfdaten = 5 Then
                    bon_aufschriftkopf5 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen5 = False
                    Else
                        bon_aufschriftkopfunterstrichen5 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks5 = False
                    Else
                        bon_aufschriftkopflinks5 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit5 = False
                    Else
                        bon_aufschriftkopfgrossbreit5 = True
                    End If

                End If
                If anzahlkopfdaten = 6 Then
                    bon_aufschriftkopf6 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen6 = False
                    Else
                        bon_aufschriftkopfunterstrichen6 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks6 = False
                    Else
                        bon_aufschriftkopflinks6 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit6 = False
                    Else
                        bon_aufschriftkopfgrossbreit6 = True
                    End If

                End If
                If anzahlkopfdaten = 7 Then
                    bon_aufschriftkopf7 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen7 = False
                    Else
                        bon_aufschriftkopfunterstrichen7 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks7 = False
                    Else
                        bon_aufschriftkopflinks7 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit7 = False
                    Else
                        bon_aufschriftkopfgrossbreit7 = True
                    End If

                End If
                If anzahlkopfdaten = 8 Then
                    bon_aufschriftkopf8 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen8 = False
                    Else
                        bon_aufschriftkopfunterstrichen8 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks8 = False
                    Else
                        bon_aufschriftkopflinks8 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit8 = False
                    Else
                        bon_aufschriftkopfgrossbreit8 = True
                    End If

                End If
                If anzahlkopfdaten = 9 Then
                    bon_aufschriftkopf9 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen9 = False
                    Else
                        bon_aufschriftkopfunterstrichen9 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks9 = False
                    Else
                        bon_aufschriftkopflinks9 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit9 = False
                    Else
                        bon_aufschriftkopfgrossbreit9 = True
                    End If

                End If
                If anzahlkopfdaten = 10 Then
                    bon_aufschriftkopf10 = logo

                    If unterstrich = "0" Then
                        bon_aufschriftkopfunterstrichen10 = False
                    Else
                        bon_aufschriftkopfunterstrichen10 = True
                    End If
                    If links = "0" Then
                        bon_aufschriftkopflinks10 = False
                    Else
                        bon_aufschriftkopflinks10 = True
                    End If
                    If extrabreit = "0" Then
                        bon_aufschriftkopfgrossbreit10 = False
                    Else
                        bon_aufschriftkopfgrossbreit10 = True
                    End If
                End If
                If anzahlkopfdaten = 11 Then
                    If unterstrich = "0" Then
                    Else
                    End If
                    If links = "0" Then
                    Else
                    End If
                    If extrabreit = "0" Then
                    Else
                    End If

                End If
                If anzahlkopfdaten = 12 Then

                    ' The text of row 12 is used as a file path and is loaded as a Bitmap before
                    ' the header lines are printed.
                    tstrsteuersatzr = logo

                End If
                If anzahlkopfdaten = 13 Then
                    If fett = "0" Then
                    Else
                    End If
                End If
                ' Row 14 uses its fett column as a switch. A non-"0" value sets preisfreiheit,
                ' which prints amounts as "n2" plus a literal "EUR" instead of the culture's
                ' currency format "c2".
                If anzahlkopfdaten = 14 Then
                    If fett = "0" Then
                        preisfreiheit = False
                    Else
                        preisfreiheit = True
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' On a read error the reader and connection are closed and the message is shown, but
            ' printing continues with whatever header values were read up to that point.
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        ' The printer object only collects ESC/POS commands in memory; GetCurrentBuffer at the end
        ' hands them over. Code page 1252 is set first so that the German umlauts in the texts are
        ' encoded in a way the printer can render.
        Dim p As New EscPosPrinter()
        p.SetCodepage(EscPosPrinter.PrinterCodepage.Cp1252)

        ' The logo is printed only when row 12 supplied a path. A missing file or a file that is
        ' not an image is swallowed, and the receipt continues without a logo.
        If tstrsteuersatzr <> "" Then
            Try
                ' The Using block disposes the bitmap right after PrintImage has written it into
                ' the buffer.
                Using kopflogo = New Bitmap(tstrsteuersatzr)

                    p.SetAlignment(EscPosPrinter.Alignment.Center)

                    p.PrintImage(kopflogo)
                End Using
            Catch ex As Exception

            End Try
        End If
        ' Resets the alignment after the centered logo so the header lines start left-aligned
        ' unless their own flag says otherwise.
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetBarcodeHeight(40)


        ' Pattern for each of the ten header lines: apply underline, centering (when the left flag
        ' is False) and the enlarged size (0, 1), write the text, then reset all three so the next
        ' line starts from the defaults. Empty slots are still written, so unused header lines
        ' appear as blank lines.
        If bon_aufschriftkopfunterstrichen1 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks1 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit1 = True Then
            p.SetFontSize(0, 1)
        End If

        p.WriteLine(bon_aufschriftkopf1)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen2 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks2 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit2 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf2)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen3 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks3 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit3 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf3)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen4 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks4 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit4 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf4)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen5 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks5 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit5 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf5)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen6 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks6 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit6 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf6)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)

        If bon_aufschriftkopfunterstrichen7 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks7 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit7 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf7)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen8 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks8 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit8 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf8)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen9 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks9 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit9 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf9)
        p.SetUnderline(False, False)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.SetFontSize(0, 0)
        If bon_aufschriftkopfunterstrichen10 = True Then
            p.SetUnderline(True, True)
        End If
        If bon_aufschriftkopflinks10 = False Then
            p.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If bon_aufschriftkopfgrossbreit10 = True Then
            p.SetFontSize(0, 1)
        End If
        p.WriteLine(bon_aufschriftkopf10)

        p.SetUnderline(False, False)

        p.SetAlignment(EscPosPrinter.Alignment.Left)

        p.SetFontSize(0, 0)

        ' Tax rates default to 0 when einstellungen has no row. Each column sits in its own Try,
        ' so a missing or unconvertible column keeps 0 without losing the other two. With several
        ' rows, the last row wins.
        Dim steuersatz1 As Double = 0
        Dim steuersatz2 As Double = 0
        Dim steuersatz3 As Double = 0
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()

            Do While reader.Read()
                Try
                    If Not IsDBNull(reader("steuersatz1")) Then
                        steuersatz1 = reader("steuersatz1")
                    End If
                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader("steuersatz2")) Then
                        steuersatz2 = reader("steuersatz2")
                    End If
                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader("steuersatz3")) Then
                        steuersatz3 = reader("steuersatz3")
                    End If
                Catch ex As Exception

                End Try
            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            con.Close()
            reader.Close()
        End Try

        Dim steuersatz11 As String = CStr(steuersatz3) & "% :"
        Dim steuersatz22 As String = CStr(steuersatz2) & "% :"
        Dim steuersatz33 As String = CStr(steuersatz3) & "% :"


        ' Accumulators for the report. anzahl_bar and anzahl_EC sum the gesamt column per payment
        ' type, gesamtsteuer1, gesamtsteuer2 and gesamtsteuerB sum the three tax columns, and
        ' gesamtbrutto sums the gross amounts.
        Dim stranzahl As String = ""
        Dim preis As Double = 0
        Dim artikel As String = ""
        Dim gesamtbrutto As Double = 0
        Dim zeilenbrutto As Double = 0
        Dim zahlart As String = ""
        Dim gesamt_menge As Double = 0
        Dim gesamtnetto As Double = 0
        Dim gesamtsteuerB As Double = 0
        Dim gesamtsteuer1 As Double = 0
        Dim gesamtsteuer2 As Double = 0
        Dim anzahl_bar As Double = 0
        Dim anzahl_EC As Double = 0
        Dim sumnetto As Double = 0


        ' Parameters are cleared only here. From this point @datum and @pid stay on the shared
        ' cmd, and @user and @terminalid are appended later without another Clear.
        cmd.Parameters.Clear()

        ' The class-level parameter object gets the session start from cell 3. It is re-parsed
        ' from its display string with CDate, so the result depends on the current culture's date
        ' format.
        parameters.ParameterName = "@datum"
        parameters.Value = CDate(DataGridView1.CurrentRow.Cells(3).Value.ToString)
        cmd.Parameters.Add(parameters)
        ' lokaleid restricts every kassenbuch query to this terminal's rows.
        cmd.Parameters.AddWithValue("@pid", lokaleid)

        ' The title is printed in the large size (1, 1), then the size and alignment return to the
        ' defaults before the session data block.
        p.SetAlignment(EscPosPrinter.Alignment.Center)
        p.SetFontSize(1, 1)
        p.WriteLine("Z-Bon/Tagesabschluss")
        p.SetFontSize(0, 0)
        p.SetAlignment(EscPosPrinter.Alignment.Left)
        p.WriteLine()
        p.WriteLine()
        ' Session data: the number comes from cell 0, the terminal from lblpid, the print time
        ' from the clock, and the begin and end from cells 3 and 5.
        p.WriteLine("Nr:             " & DataGridView1.CurrentRow.Cells(0).Value.ToString)
        p.WriteLine("Terminal:       " & lblpid.Text)
        p.WriteLine("Datum:          " & Now.ToString)
        p.WriteLine("Kasse Beginn:   " & CDate(DataGridView1.CurrentRow.Cells(3).Value.ToString))
        p.WriteLine("Kasse Ende:     " & CDate(DataGridView1.CurrentRow.Cells(5).Value.ToString))
        p.WriteLine()
        p.WriteLine()
        ' The column header appears only in detail mode and matches the per-row lines written
        ' inside the loop below.
        If cbdetail.Checked = True Then


            p.WriteLine("Artikel  /  Preis  / Ges-Brutto / Zahlart")
            p.WriteLine()

        End If
        ' kassenbonnummer1 keeps the previous row's receipt number so that the loop can detect
        ' when a new receipt starts.
        Dim kassenbonnummer As String = ""
        Dim kassenbonnummer1 As String = ""

        ' Net sums per tax rate, each counted once per receipt. The per-row flags map as follows:
        ' _1 marks a positive gesamtsteuer1, _0 a positive gesamtsteuer2, and _2 a positive
        ' gesamtsteuer3.
        Dim gesamt11 As Double = 0 'steuer1
        Dim gesamt22 As Double = 0 'Steuer2
        Dim gesamt33 As Double = 0 'steuer3
        Dim _0 As Integer = 0
        Dim _1 As Integer = 0
        Dim _2 As Integer = 0
        ' A session whose end string equals its begin string takes the short path. It prints one
        ' "Bezahlung einer Rechnung" line and no cash/EC, net-per-rate or tax-per-rate block. Any
        ' other session gets the full itemised report.
        If DataGridView1.CurrentRow.Cells(5).Value.ToString = DataGridView1.CurrentRow.Cells(3).Value.ToString Then
            Try
                con.Open()
                ' Selects the rows whose kasseaufdate equals the session start and whose pid
                ' equals this terminal.
                cmd.CommandText = "select * from kassenbuch where kasseaufdate =  @datum  and pid=@pid"

                Application.DoEvents()

                reader = cmd.ExecuteReader()

                ' In this path every field is overwritten rather than added, so after the loop
                ' only the last row's article, amounts and payment type are printed. gesamt_menge
                ' is recomputed later anyway.
                Do While reader.Read

                    anzahlkopfdaten = anzahlkopfdaten + 1
                    If Not IsDBNull(reader("kassenbonnummer")) Then
                        kassenbonnummer = reader("kassenbonnummer")
                    End If
                    If Not IsDBNull(reader("gesamtnetto")) Then
                        gesamtnetto = reader("gesamtnetto")
                        gesamt_menge = reader("gesamtnetto")
                    End If
                    If Not IsDBNull(reader("gesamtbrutto")) Then
                        zeilenbrutto = reader("gesamtbrutto")
                        gesamtbrutto = reader("gesamtbrutto")
                    End If
                    If Not IsDBNull(reader("artikel")) Then
                        artikel = reader("artikel")
                    End If
                    If Not IsDBNull(reader("zahlart")) Then
                        zahlart = reader("zahlart")
                    End If


                    If zahlart = "Bar" Then
                        anzahl_bar = anzahl_bar + sumnetto
                    ElseIf zahlart = "EC" Then
                        anzahl_EC = anzahl_EC + sumnetto
                    End If

                Loop
                ' Names longer than 11 characters are cut to their first 10. For example, a
                ' 14-character name prints as 10 characters, while an 11-character name is kept
                ' whole.
                If artikel.Length > 11 Then artikel = artikel.Substring(0, 10)
                p.WriteLine("Bezahlung einer Rechnung")
                If preisfreiheit = False Then
                    p.WriteLine("1 " & artikel & " /" & gesamtnetto.ToString("c2") & "/" & gesamtbrutto.ToString("c2") & "/" & zahlart)
                Else
                    p.WriteLine("1 " & artikel & " /" & gesamtnetto.ToString("n2") & "EUR" & "/" & gesamtbrutto.ToString("n2") & "EUR" & "/" & zahlart)


                End If
                reader.Close()
                con.Close()

            Catch ex As Exception
                reader.Close()
                con.Close()
                MsgBox("1" & ex.Message)
                Exit Sub
            End Try

        Else

            Try

                con.Open()
                cmd.CommandText = "select * from kassenbuch where kasseaufdate =  @datum  and pid=@pid"

                Application.DoEvents()

                reader = cmd.ExecuteReader()

                Do While reader.Read

                    ' The rate flags are reset for each row so that they describe only the current
                    ' row's taxes.
                    _0 = 0
                    _1 = 0
                    _2 = 0
                    anzahlkopfdaten = anzahlkopfdaten + 1
                    If Not IsDBNull(reader("kassenbonnummer")) Then
                        kassenbonnummer = reader("kassenbonnummer")
                    End If
                    If Not IsDBNull(reader("gesamtnetto")) Then
                        ' Net is rounded to two decimals, with halves rounded away from zero. For
                        ' example, 10.125 becomes 10.13.
                        gesamtnetto = Math.Round(CDbl(reader("gesamtnetto")), 2, MidpointRounding.AwayFromZero)
                    End If
                    If Not IsDBNull(reader("gesamtbrutto")) Then
                        zeilenbrutto = reader("gesamtbrutto")
                    End If
                    ' Tax columns are summed over all rows. A row counts toward a rate's net total
                    ' (via its flag) only if its tax for that rate is above 0.
                    If Not IsDBNull(reader("gesamtsteuer1")) Then
                        gesamtsteuer1 = CDbl(reader("gesamtsteuer1")) + gesamtsteuer1
                        gesamt_menge = gesamt_menge + CDbl(reader("gesamtsteuer1"))
                        If CDbl(reader("gesamtsteuer1")) > 0 Then _1 = 1
                    End If
                    If Not IsDBNull(reader("gesamtsteuer2")) Then
                        gesamtsteuer2 = CDbl(reader("gesamtsteuer2")) + gesamtsteuer2
                        gesamt_menge = gesamt_menge + CDbl(reader("gesamtsteuer2"))
                        If CDbl(reader("gesamtsteuer2")) > 0 Then _0 = 1
                    End If
                    If Not IsDBNull(reader("gesamtsteuer3")) Then
                        gesamtsteuerB = CDbl(reader("gesamtsteuer3")) + gesamtsteuerB
                        gesamt_menge = gesamt_menge + CDbl(reader("gesamtsteuer3"))
                        If CDbl(reader("gesamtsteuer3")) > 0 Then _2 = 1
                    End If

                    If Not IsDBNull(reader("artikel")) Then
                        artikel = reader("artikel")
                    End If
                    If Not IsDBNull(reader("anzahl")) Then
                        stranzahl = reader("anzahl")
                    End If
                    ' sumnetto is reset per row, so a row with a NULL gesamt adds 0 to the BAR or
                    ' EC total.
                    sumnetto = 0
                    If Not IsDBNull(reader("gesamt")) Then
                        ' gesamtbrutto is a running sum of the gesamt column. The per-row detail
                        ' line therefore shows the cumulative total up to that row in its
                        ' Ges-Brutto column, not the row's own amount.
                        gesamtbrutto = CDbl(reader("gesamt")) + gesamtbrutto
                        sumnetto = reader("gesamt")

                    End If

                    If Not IsDBNull(reader("preis")) Then
                        preis = reader("preis")
                    End If

                    ' A NULL zahlart keeps the previous row's payment type. Only the exact strings
                    ' "Bar" and "EC" are counted, so any other payment type goes into neither
                    ' total.
                    If Not IsDBNull(reader("zahlart")) Then
                        zahlart = reader("zahlart")
                    End If
                    If zahlart = "Bar" Then
                        anzahl_bar = anzahl_bar + sumnetto
                    ElseIf zahlart = "EC" Then
                        anzahl_EC = anzahl_EC + sumnetto
                    End If
                    If artikel.Length > 11 Then artikel = artikel.Substring(0, 10)
                    ' Detail lines are written only when cbdetail is checked. The totals are
                    ' accumulated either way.
                    If cbdetail.Checked = True Then
                        If preisfreiheit = False Then

                            p.WriteLine(stranzahl & " " & artikel & "/" & preis.ToString("c2") & "/" & gesamtbrutto.ToString("c2") & "/" & zahlart)
                        Else
                            p.WriteLine(stranzahl & " " & artikel & "/" & preis.ToString("n2") & "EUR" & "/" & gesamtbrutto.ToString("n2") & "EUR" & "/" & zahlart)
                        End If
                    End If
                    ' A receipt's net is added only on the first row of each new receipt number.
                    ' For example, rows A, A, B add A's first-row net and B's net once each. A
                    ' receipt with tax in two rates adds its net to both rate sums. This relies on
                    ' rows of the same receipt arriving next to each other, because there is no
                    ' ORDER BY.
                    If kassenbonnummer <> kassenbonnummer1 Then
                        If _1 = 1 Then gesamt11 = gesamt11 + gesamtnetto
                        If _0 = 1 Then gesamt22 = gesamt22 + gesamtnetto
                        If _2 = 1 Then gesamt33 = gesamt33 + gesamtnetto
                    End If
                    kassenbonnummer1 = kassenbonnummer

                Loop

                ' The day's total is cash plus EC only, so payment types other than "Bar" and "EC"
                ' are not part of it.
                Dim Gesamt As Double = anzahl_EC + anzahl_bar
                If cbdetail.Checked = True Then p.WriteLine()

                p.WriteLine()

                If preisfreiheit = False Then
                    p.WriteLine("Tagesumsatz BAR: " & anzahl_bar.ToString("c2"))
                    p.WriteLine("Tagesumsatz EC :  " & anzahl_EC.ToString("c2"))
                    p.SetFontSize(0, 1)
                    p.WriteLine("Tagesumsatz Gesamt :  " & Gesamt.ToString("c2"))
                    p.SetFontSize(0, 0)
                Else
                    p.WriteLine("Tagesumsatz BAR: " & anzahl_bar.ToString("n2") & "EUR")
                    p.WriteLine("Tagesumsatz EC :  " & anzahl_EC.ToString("n2") & "EUR")
                    p.SetFontSize(0, 1)
                    p.WriteLine("Tagesumsatz Gesamt :  " & Gesamt.ToString("n2") & "EUR")
                    p.SetFontSize(0, 0)
                End If

                reader.Close()
                con.Close()
            Catch ex As Exception
                reader.Close()
                con.Close()
                MsgBox(ex.Message)
                Exit Sub
            End Try
            p.WriteLine()
            ' A net-per-rate line is printed only for rates whose summed tax is non-zero. The
            ' label uses the configured rate's default Double text: a rate of 7 prints
            ' "Nettobetrag  7% = ...", and 7.5 prints with the culture's decimal separator.
            If gesamtsteuer1 <> 0 Then

                If preisfreiheit = False Then
                    p.WriteLine("Nettobetrag  " & steuersatz1 & "% = " & gesamt11.ToString("c2"))
                Else
                    p.WriteLine("Nettobetrag  " & steuersatz1 & "% = " & gesamt11.ToString("n2") & "EUR")
                End If

            End If


            If gesamtsteuer2 <> 0 Then
                If preisfreiheit = False Then
                    p.WriteLine("Nettobetrag  " & steuersatz2 & "% = " & gesamt22.ToString("c2"))
                Else
                    p.WriteLine("Nettobetrag  " & steuersatz2 & "% = " & gesamt22.ToString("n2") & "EUR")


                End If
            End If
            If gesamtsteuerB <> 0 Then
                If preisfreiheit = False Then
                    p.WriteLine("Nettobetrag  " & steuersatz3 & "% = " & gesamt33.ToString("c2"))
                Else
                    p.WriteLine("Nettobetrag  " & steuersatz3 & "% = " & gesamt33.ToString("n2") & "EUR")
                End If
            End If
            ' Tax-per-rate lines follow the same non-zero conditions and order as the net lines
            ' above, so both blocks always list the same rates.
            If gesamtsteuer1 <> 0 Then
                If preisfreiheit = False Then
                    p.WriteLine("Steuer " & steuersatz1 & "% =       " & gesamtsteuer1.ToString("c2"))
                Else
                    p.WriteLine("Steuer " & steuersatz1 & "% =       " & gesamtsteuer1.ToString("n2") & "EUR")
                End If
            End If


            If gesamtsteuer2 <> 0 Then
                If preisfreiheit = False Then
                    p.WriteLine("Steuer " & steuersatz2 & "% =       " & gesamtsteuer2.ToString("c2"))
                Else
                    p.WriteLine("Steuer " & steuersatz2 & "% =       " & gesamtsteuer2.ToString("n2") & "EUR")

                End If
            End If
            If gesamtsteuerB <> 0 Then
                If preisfreiheit = False Then
                    p.WriteLine("Steuer " & steuersatz3 & "% =       " & gesamtsteuerB.ToString("c2"))
                Else
                    p.WriteLine("Steuer " & steuersatz3 & "% =       " & gesamtsteuerB.ToString("n2") & "EUR")
                End If
            End If

        End If

        ' Overall net is gross minus the three tax sums. For example, a gross of 119.00 with 19.00
        ' tax gives 100.00. In the short path the tax sums stay 0, so the net equals the last
        ' row's gross.
        gesamt_menge = gesamtbrutto - gesamtsteuer1 - gesamtsteuer2 - gesamtsteuerB

        p.WriteLine()
        If preisfreiheit = False Then
            p.WriteLine("Gesamtnetto:   " & gesamt_menge.ToString("C2"))
            p.WriteLine("Gesamtbrutto:  " & gesamtbrutto.ToString("c2"))
            p.WriteLine()

            ' Label15 and Label21 hold running cash and EC balances shown elsewhere on the
            ' control. Their text is converted with CDbl, so it must be numeric in the current
            ' culture.
            p.WriteLine("fortlaufende Kasse: " & CDbl(Label15.Text).ToString("c2"))
            p.WriteLine("fortlaufende EC   : " & CDbl(Label21.Text).ToString("c2"))
            p.SetFontSize(0, 1)
            ' Only the combined total is guarded, so a conversion failure here drops just the
            ' "Kasse Gesamt" line and the rest of the report continues.
            Try
                p.WriteLine("Kasse Gesamt :  " & (CDbl(Label15.Text) + CDbl(Label21.Text)).ToString("c2"))
            Catch ex As Exception

            End Try

            p.SetFontSize(0, 0)
        Else
            p.WriteLine("Gesamtnetto:   " & gesamt_menge.ToString("n2") & "EUR")
            p.WriteLine("Gesamtbrutto:  " & gesamtbrutto.ToString("n2") & "EUR")
            p.WriteLine()


            p.WriteLine("fortlaufende Kasse: " & CDbl(Label15.Text).ToString("n2") & "EUR")
            p.WriteLine("fortlaufende EC   : " & CDbl(Label21.Text).ToString("n2") & "EUR")
            p.SetFontSize(0, 1)
            Try
                p.WriteLine("Kasse Gesamt :  " & (CDbl(Label15.Text) + CDbl(Label21.Text)).ToString("n2") & "EUR")
            Catch ex As Exception

            End Try
            p.SetFontSize(0, 0)
        End If
        p.WriteLine()


        p.WriteLine()

        p.WriteLine()
        p.WriteLine()
        Dim gedruckt As String = ""
        Try
            ' @user is appended to the parameters already on cmd. Its value is the logged-in user
            ' text from the main form's status label.
            cmd.Parameters.AddWithValue("@user", My.Forms.Form1.tsslbluser.Text)
            cmd.CommandText = "select * from users  where users= @user "
            con.Open()
            reader = cmd.ExecuteReader()


            ' The last matching user's rgname is printed as the operator. Any failure in this
            ' lookup is swallowed and leaves the name empty.
            Do While reader.Read()
                If Not IsDBNull(reader("rgname")) Then
                    gedruckt = reader("rgname")
                End If

            Loop
            reader.Close()
            con.Close()


        Catch ex As Exception

        End Try
        p.WriteLine("Gedruckt von: " & gedruckt)


        p.WriteLine()

        p.WriteLine()
        p.WriteLine()
        p.WriteLine()


        ' The cut is placed in the buffer before the drawer pulse, so the paper is cut first and
        ' the drawer command follows.
        p.CutPaper(True)

        ' Drawer settings used when kassenlade has no row for this terminal or a column is NULL.
        ' The reads assign into Byte variables, so stored values outside 0 to 255 fail the
        ' conversion and end up in the Catch.
        Dim ontim As Byte = 50
        Dim offtim As Byte = 100
        Dim pin As String = "2"
        Dim impulse As Boolean = True
        Try
            ' @terminalid gets the same lokaleid value as @pid, which ties the drawer settings to
            ' this terminal.
            cmd.Parameters.AddWithValue("@terminalid", lokaleid)
            cmd.CommandText = "select * from kassenlade where terminalid=@terminalid "
            con.Open()
            reader = cmd.ExecuteReader()


            Do While reader.Read()
                If Not IsDBNull(reader("pin")) Then
                    pin = reader("pin")
                End If
                If Not IsDBNull(reader("ontime")) Then
                    ontim = reader("ontime")
                End If
                If Not IsDBNull(reader("offtime")) Then
                    offtim = reader("offtime")
                End If


            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception

            ' On failure the message is shown, but the values read before the error are kept and
            ' the print still goes ahead.
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' A pin value of "2" turns impulse off. Any other value, including one read from the
        ' table, keeps it True for the pulse command.
        If pin = "2" Then
            impulse = False


        End If
        p.SendDrawerKickoutPulse(impulse, ontim, offtim)
        ' The buffer now holds every command built above, from the logo through the drawer pulse,
        ' in that order.
        Dim buffer As Byte() = p.GetCurrentBuffer()


        Try
            ' The printer is opened by the name taken from ComboBox1 and receives the buffer as
            ' one raw document titled "Kassenabschluss". Any failure in opening or writing shows a
            ' hint to pick a suitable receipt printer, followed by the exception text.
            Using printer As RawPrinter = New RawPrinter(drucker)
                Using stream = printer.CreateDocument("Kassenabschluss")
                    stream.Write(buffer, 0, buffer.Length)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Bitte wählen Sie einen passenden Bon-Drucker." & vbNewLine & ex.Message)
        End Try

    End Sub

End Class
