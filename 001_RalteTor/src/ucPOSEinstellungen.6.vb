' Reprints a copy of an earlier sale's receipt on an ESC/POS receipt printer when Button2 is
' clicked. The handler works through a fixed sequence of queries on the shared cmd, con and reader
' objects: tax rates, then receipt layout rows, then the cash-book rows for the entered receipt
' number and chosen date, then the cashier's display name. It opens and closes the connection
' around each query. All output is collected in an in-memory EscPosPrinter buffer and sent to the
' printer named in ComboBox1 only at the very end. For MySQL the date filter is part of the query
' text; for the "sqlce" choice, rows are filtered in code by comparing the formatted row date with
' the combo text.
Imports MySql.Data.MySqlClient

Imports System.Data.SqlServerCe
Imports Ionic.Zip
Imports System.Drawing.Text

Partial Public Class ucPOSEinstellungen
    Inherits UserControl

    ''' <summary>
    ''' Nothing reaches the printer until the complete byte buffer is built near the end, so every
    ''' early Exit Sub leaves the printer untouched.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click


        ' The printer name is used unchanged later when RawPrinter is opened, so an empty
        ' selection is rejected before any database work.
        If ComboBox1.Text = "" Then
            MsgBox("Bitte erst einen Bondrucker auswählen")
            Exit Sub
        End If

        ' The date text is parsed with CDate further down and, on the sqlce path, compared
        ' character for character with formatted row dates, so it must be present.
        If cbdatumsauswahl.Text = "" Then
            MsgBox("Bitte erst ein Datum auswählen.")
            Exit Sub
        End If

        ''Bonkopie ausgeben

        Dim kassierer As String = ""

        ' The configured VAT rates stay strings because item rows are matched to them by string
        ' equality, not by number; "19" and "19.00" would not match.
        Dim steuer1 As String = ""
        Dim steuer2 As String = ""
        Dim steuer3 As String = ""

        Dim bondrucker As String = ComboBox1.Text

        '' einstellungen

        Dim BarcodeDrawFactory As Zen.Barcode.Code128BarcodeDraw = _
    Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum


        ' Reads the settings table for the three steuersatz values; if several rows exist, the
        ' last non-null value of each column wins.
        Try
            ' DoEvents lets the form repaint before the blocking query starts.
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen"
            ' The same con is reused by every later block, so each block must close it again;
            ' opening an already open connection would fail the next query.
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("firma")) = False Then
                    Dim firma As String = reader("firma")
                End If

                If IsDBNull(reader("vorname")) = False Then
                    Dim vorname As String = reader("vorname")
                End If


                If IsDBNull(reader("nachname")) = False Then
                    Dim nachname As String = reader("nachname")
                End If

                If IsDBNull(reader("strasse")) = False Then
                    Dim strasse As String = reader("strasse")
                End If

                If IsDBNull(reader("hausnummer")) = False Then
                    Dim hausnr As String = reader("hausnummer")
                End If

                If IsDBNull(reader("plz")) = False Then
                    Dim plz As String = reader("plz")
                End If

                If IsDBNull(reader("stadt")) = False Then
                    Dim stadt As String = reader("stadt")
                End If

                If IsDBNull(reader("land")) = False Then
                    Dim land As String = reader("land")
                End If

                If IsDBNull(reader("telefon")) = False Then
                    Dim telefon As String = reader("telefon")
                End If

                If IsDBNull(reader("fax")) = False Then
                    Dim fax As String = reader("fax")
                End If

                If IsDBNull(reader("email")) = False Then
                    Dim email As String = reader("email")
                End If

                If IsDBNull(reader("internet")) = False Then
                    Dim internet As String = reader("internet")
                End If

                If IsDBNull(reader("ustid")) = False Then
                    Dim ustid As String = reader("ustid")
                End If

                If IsDBNull(reader("steuernummer")) = False Then
                    Dim steuernr As String = reader("steuernummer")
                End If

                If IsDBNull(reader("steuersatz1")) = False Then
                    steuer1 = reader("steuersatz1")
                End If

                If IsDBNull(reader("steuersatz2")) = False Then
                    steuer2 = reader("steuersatz2")
                End If

                If IsDBNull(reader("steuersatz3")) = False Then
                    steuer3 = reader("steuersatz3")
                End If

            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            ' The error is shown, but the method continues with whatever rates were read, possibly
            ' empty strings.
            con.Close()
            MsgBox(ex.Message)

        End Try

        ' Slots 1 to 11 receive the texts of the layout rows with ids 1 to 11; each slot has its
        ' own underline, alignment and enlarged-font flag, set from the same row.
        Dim bondruck1 As String = ""
        Dim bondruck2 As String = ""
        Dim bondruck3 As String = ""
        Dim bondruck4 As String = ""
        Dim bondruck5 As String = ""
        Dim bondruck6 As String = ""
        Dim bondruck7 As String = ""
        Dim bondruck8 As String = ""
        Dim bondruck9 As String = ""
        Dim bondruck10 As String = ""
        Dim bondruck11 As String = ""
        Dim unterstreichen1 As Boolean = False
        Dim unterstreichen2 As Boolean = False
        Dim unterstreichen3 As Boolean = False
        Dim unterstreichen4 As Boolean = False
        Dim unterstreichen5 As Boolean = False
        Dim unterstreichen6 As Boolean = False
        Dim unterstreichen7 As Boolean = False
        Dim unterstreichen8 As Boolean = False
        Dim unterstreichen9 As Boolean = False
        Dim unterstreichen10 As Boolean = False
        Dim unterstreichen11 As Boolean = False
        ' The fett column of layout row 13 is used as the switch for printing Code128 barcodes,
        ' both the per-item EAN and the receipt number.
        Dim barcodeboolfettschr As Boolean = False
        ' The text of layout row 12 is used as a file path for the logo bitmap printed at the top.
        Dim firmalogo As String = ""
        ' The fett column of layout row 14 switches money output from the culture currency format
        ' "C2" to plain "n2" digits followed by "EUR".
        Dim barcodeboolpattencode As Boolean = False

        Dim zentrieren1 As Boolean = False
        Dim zentrieren2 As Boolean = False
        Dim zentrieren3 As Boolean = False
        Dim zentrieren4 As Boolean = False
        Dim zentrieren5 As Boolean = False
        Dim zentrieren6 As Boolean = False
        Dim zentrieren7 As Boolean = False
        Dim zentrieren8 As Boolean = False
        Dim zentrieren9 As Boolean = False
        Dim zentrieren10 As Boolean = False
        Dim zentrieren11 As Boolean = False

        Dim zahlartboolean1 As Boolean = False
        Dim zahlartboolean2 As Boolean = False
        Dim zahlartboolean3 As Boolean = False
        Dim zahlartboolean4 As Boolean = False
        Dim zahlartboolean5 As Boolean = False
        Dim zahlartboolean6 As Boolean = False
        Dim zahlartboolean7 As Boolean = False
        Dim zahlartboolean8 As Boolean = False
        Dim zahlartboolean9 As Boolean = False
        Dim zahlartboolean10 As Boolean = False
        Dim zahlartboolean11 As Boolean = False

        ' welchesfeld and the per-row values below are not reset between rows, so a NULL column
        ' keeps the previous row's value; for example, a row with NULL unterstrichen inherits the
        ' underline setting of the row read before it.
        Dim welchesfeld As Integer = 1

        Dim ean As String = ""
        Dim feldtext As String = ""
        Dim fettschr As String = "0"
        Dim unterstr As String = "0"

        Dim zentrieren As String = "0"
        Dim extrabreit As String = "0"

        ' Reads the layout table; row order does not matter because each id writes only its own
        ' slot, and ids outside 1 to 14 change nothing.
        Try
            Application.DoEvents()

            cmd.CommandText = "select * from bondruck"

            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("text")) = False Then
                    feldtext = reader("text")

                End If

                If IsDBNull(reader("fett")) = False Then
                    fettschr = reader("fett")
                End If


                If IsDBNull(reader("unterstrichen")) = False Then
                    unterstr = reader("unterstrichen")
                End If

                ' The links column feeds the zentrieren flags: "0" gives False, which the printing
                ' code turns into centered alignment, while any other value leaves the line
                ' left-aligned.
                If IsDBNull(reader("links")) = False Then
                    zentrieren = reader("links")
                End If


                If IsDBNull(reader("extrabreit")) = False Then
                    extrabreit = reader("extrabreit")
                End If

                ' The id picks the slot for this row; if two rows share an id, the one read last
                ' overwrites the other.
                If IsDBNull(reader("id")) = False Then
                    welchesfeld = reader("id")
                End If


                ' Any text other than exactly "0" counts as enabled, so "1", "true" or an empty
                ' string all set the flag to True.
                If welchesfeld = 1 Then
                    bondruck1 = feldtext
                    If unterstr = "0" Then
                        unterstreichen1 = False
                    Else
                        unterstreichen1 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren1 = False
                    Else
                        zentrieren1 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean1 = False
                    Else
                        zahlartboolean1 = True
                    End If
                End If
                If welchesfeld = 2 Then
                    bondruck2 = feldtext

                    If unterstr = "0" Then
                        unterstreichen2 = False
                    Else
                        unterstreichen2 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren2 = False
                    Else
                        zentrieren2 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean2 = False
                    Else
                        zahlartboolean2 = True
                    End If
                End If
                If welchesfeld = 3 Then
                    bondruck3 = feldtext

                    If unterstr = "0" Then
                        unterstreichen3 = False
                    Else
                        unterstreichen3 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren3 = False
                    Else
                        zentrieren3 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean3 = False
                    Else
                        zahlartboolean3 = True
                    End If
                End If
                If welchesfeld = 4 Then
                    bondruck4 = feldtext

                    If unterstr = "0" Then
                        unterstreichen4 = False
                    Else
                        unterstreichen4 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren4 = False
                    Else
                        zentrieren4 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean4 = False
                    Else
                        zahlartboolean4 = True
                    End If
                End If
                If welchesfeld = 5 Then
                    bondruck5 = feldtext

                    If unterstr = "0" Then
                        unterstreichen5 = False
                    Else
                        unterstreichen5 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren5 = False
                    Else
                        zentrieren5 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean5 = False
                    Else
                        zahlartboolean5 = True
                    End If
                End If
                If welchesfeld = 6 Then
                    bondruck6 = feldtext

                    If unterstr = "0" Then
                        unterstreichen6 = False
                    Else
                        unterstreichen6 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren6 = False
                    Else
                        zentrieren6 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean6 = False
                    Else
                        zahlartboolean6 = True
                    End If
                End If
                If welchesfeld = 7 Then
                    bondruck7 = feldtext

                    If unterstr = "0" Then
                        unterstreichen7 = False
                    Else
                        unterstreichen7 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren7 = False
                    Else
                        zentrieren7 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean7 = False
                    Else
                        zahlartboolean7 = True
                    End If
                End If

                If welchesfeld = 8 Then
                    bondruck8 = feldtext

                    If unterstr = "0" Then
                        unterstreichen8 = False
                    Else
                        unterstreichen8 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren8 = False
                    Else
                        zentrieren8 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean8 = False
                    Else
                        zahlartboolean8 = True
                    End If
                End If

                If welchesfeld = 9 Then
                    bondruck9 = feldtext

                    If unterstr = "0" Then
                        unterstreichen9 = False
                    Else
                        unterstreichen9 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren9 = False
                    Else
                        zentrieren9 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean9 = False
                    Else
                        zahlartboolean9 = True
                    End If
                End If
                If welchesfeld = 10 Then
                    bondruck10 = feldtext

                    If unterstr = "0" Then
                        unterstreichen10 = False
                    Else
                        unterstreichen10 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren10 = False
                    Else
                        zentrieren10 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean10 = False
                    Else
                        zahlartboolean10 = True
                    End If
                End If
                If welchesfeld = 11 Then
                    bondruck11 = feldtext

                    If unterstr = "0" Then
                        unterstreichen11 = False
                    Else
                        unterstreichen11 = True
                    End If

                    If zentrieren = "0" Then
                        zentrieren11 = False
                    Else
                        zentrieren11 = True
                    End If

                    If extrabreit = "0" Then
                        zahlartboolean11 = False
                    Else
                        zahlartboolean11 = True
                    End If
                End If

                ' For id 12 only the text is used; its flag columns have no effect.
                If welchesfeld = 12 Then
                    firmalogo = feldtext
                End If

                If welchesfeld = 13 Then

                    If fettschr = "0" Then
                        barcodeboolfettschr = False
                    Else
                        barcodeboolfettschr = True
                    End If

                End If

                If welchesfeld = 14 Then

                    If fettschr = "0" Then
                        barcodeboolpattencode = False
                    Else
                        barcodeboolpattencode = True
                    End If

                End If

            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            ' Closing reader and connection in the error path keeps con free for the next Open
            ' even when reading failed part-way.
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        ' Clearing removes whatever parameters the shared cmd still carries, so the following
        ' queries start with only the ones added below.
        cmd.Parameters.Clear()

        ' parameters is a shared parameter object; it receives the chosen date parsed by CDate
        ' under the current culture.
        parameters.ParameterName = "@dat"
        parameters.Value = CDate(cbdatumsauswahl.Text)
        cmd.Parameters.Add(parameters)

        Dim bonnummer As String

        Dim datum As Date

        ' The receipt number is taken verbatim from TextBox1 and bound as @bon, so it must equal
        ' the stored kassenbonnummer exactly.
        bonnummer = TextBox1.Text

        Dim bonparameter = cmd.CreateParameter()
        bonparameter.ParameterName = "@bon"
        bonparameter.Value = bonnummer
        cmd.Parameters.Add(bonparameter)


        ' Reformats the combo date into yyyy-MM-dd HH:mm:ss, the text form compared against the
        ' datum column in the MySQL query.
        Dim datumasstring As String = Format(CDate(cbdatumsauswahl.Text), "yyyy-MM-dd HH:mm:ss")

        Try


            ' For MySQL the conversion is repeated inside a Try, so an unparseable date here ends
            ' the handler with a message before anything is printed.
            If pw.sqlauswahl = "mysql" Then


                datumasstring = Format(CDate(cbdatumsauswahl.Text), "yyyy-MM-dd HH:mm:ss")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        ' Receives the id of a matching cash-book row and stays empty when no row for this receipt
        ' number and date exists, which aborts the reprint below.
        Dim datumbonabfrage As String = ""

        Try
            ' The default query filters by receipt number only; the MySQL variant also restricts
            ' datum by embedding the formatted date text as a literal.
            cmd.CommandText = "select * from kassenbuch where kassenbonnummer=@bon"
            If pw.sqlauswahl = "mysql" Then
                cmd.CommandText = "select * from kassenbuch where kassenbonnummer=@bon and datum='" & datumasstring & "' "
            End If

            con.Open()

            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("datum")) = False Then

                    datum = reader("datum")

                End If


                ' datum and kassierer hold the values of the last row read, whether or not it
                ' matched the date; datum goes into the header line and kassierer selects the
                ' cashier's name later.
                If IsDBNull(reader("kassierer")) = False Then
                    kassierer = reader("kassierer")
                End If

                ' For sqlce the date filter happens here: the row's datum formatted as dd.MM.yyyy
                ' HH:mm:ss must equal the combo text exactly, so a combo text in any other layout
                ' never matches.
                If pw.sqlauswahl = "sqlce" Then
                    If Format(datum, "dd.MM.yyyy HH:mm:ss") = cbdatumsauswahl.Text Then


                        If IsDBNull(reader("id")) = False Then
                            datumbonabfrage = reader("id")

                        End If

                    End If

                Else

                    If IsDBNull(reader("id")) = False Then
                        datumbonabfrage = reader("id")

                    End If

                End If


            End While

            reader.Close()
            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        ' Without a matching row nothing has been written to the printer yet, so leaving here
        ' prints nothing.
        If datumbonabfrage = "" Then
            MsgBox("Bonnummer nicht vorhanden.")
            Exit Sub
        End If

        ''kopie bon drucken


        Dim bonprinter As New BonPrinterUtilities.EscPosPrinter()

        ' Code page 1252 is selected before any text is written, so characters such as umlauts and
        ' the euro sign are encoded with that code page.
        bonprinter.SetCodepage(BonPrinterUtilities.EscPosPrinter.PrinterCodepage.Cp1252)

        ''logo holen

        If firmalogo <> "" Then
            ' A missing or unreadable logo file is skipped silently; the Using block disposes the
            ' bitmap once PrintImage returns.
            Try
                Using printimage As New Bitmap(firmalogo)

                    ' Centering applies to the logo only; the alignment is set back to left before
                    ' the header fields.
                    bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)

                    bonprinter.PrintImage(printimage)

                End Using
            Catch ex As Exception
            End Try
        End If

        ''Kopieren bondruck

        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        '' einstellungen begin

        bonprinter.SetBarcodeHeight(40)
        '' feld 1


        If unterstreichen1 = True Then
            ' Each of the ten header fields follows the same pattern: apply underline, alignment
            ' and enlarged font from its flags, write the text, then reset all three so the next
            ' field starts as plain left-aligned text.
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren1 = False Then
            ' Centering happens when zentrieren1 is False, that is, when the layout row's links
            ' column was "0".
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean1 = True Then
            ' SetFontSize(0, 1) keeps the first size argument at 0 and raises the second;
            ' SetFontSize(0, 0) further down restores the normal size.
            bonprinter.SetFontSize(0, 1)
        End If

        ' An empty slot still writes a line, so a missing layout row leaves a blank line in the
        ' header.
        bonprinter.WriteLine(bondruck1)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)



        ''feld 2

        If unterstreichen2 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren2 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean2 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck2)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)


        ''feld 3

        If unterstreichen3 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren3 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean3 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck3)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)


        ''feld 4

        If unterstreichen4 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren4 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean4 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck4)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        ''feld 5

        If unterstreichen5 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren5 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean5 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck5)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        ''feld 6

        If unterstreichen6 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren6 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean6 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck6)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        ''feld 7

        If unterstreichen7 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren7 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean7 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck7)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        ''feld 8

        If unterstreichen8 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren8 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean8 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck8)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        ''feld 9

        If unterstreichen9 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren9 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean9 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck9)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)


        ''feld 10

        If unterstreichen10 = True Then
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren10 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean10 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck10)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        ' The header ends with a blank line, then the sale's date and receipt number, then the
        ' "(Kopie)" marker for this reprint.
        bonprinter.WriteLine()
        ' datum comes from the last row of the lookup query and is rendered with the current
        ' culture's default date and time pattern.
        bonprinter.WriteLine(datum.ToString & "Uhr" & "   Bon: " & bonnummer)

        bonprinter.WriteLine("(Kopie)")

        ''leerzeile

        bonprinter.WriteLine()
        bonprinter.WriteLine()

        ''artikel durchlaufen aus kassenbuch

        Dim netto1 As Double = 0
        ' For each configured rate, netto sums the line amounts preis × anzahl and mwst sums those
        ' amounts divided by (1 + rate/100); the summary later prints mwst, netto − mwst and netto
        ' in that order.
        Dim mwst1 As Double = 0
        Dim netto2 As Double = 0
        Dim mwst2 As Double = 0

        Dim netto3 As Double = 0
        Dim mwst3 As Double = 0
        Dim brutto3 As Double = 0

        ' bruttoszero and brutto3 are both increased for every item whose steuer is exactly "0",
        ' so their difference on the zero-rate line is 0.
        Dim bruttoszero As Double = 0

        ' The bc flags record whether any item used a rate, so only rates that occur on this
        ' receipt get a summary line.
        Dim bcsteuer1 As Integer = 0
        Dim bcsteuer2 As Integer = 0
        Dim bcsteuer3 As Integer = 0
        Dim bcbruttozero As Integer = 0

        Dim artikelid As String = ""
        Dim anzahl As String = ""
        Dim preis As String = ""
        Dim gesamt As String = ""
        Dim steuer As String = ""
        Dim artikel As String = ""

        Dim zahlart As String = ""
        Dim gesamtbrutto As String = ""


        ' Cash given and change are taken from the last processed row and are printed only for
        ' cash payments.
        Dim bargeldvorhanden As Double = 0
        Dim rueckgeld As Double = 0

        ' This second pass reads the same cash-book rows again, now printing each article; cmd
        ' still carries the @bon and @dat parameters set above.
        Try
            cmd.CommandText = "select * from kassenbuch where kassenbonnummer=@bon"
            If pw.sqlauswahl = "mysql" Then
                cmd.CommandText = "select * from kassenbuch where kassenbonnummer=@bon and datum='" & datumasstring & "' "
            End If

            con.Open()

            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("datum")) = False Then

                    datum = reader("datum")

                End If

                ' MySQL rows are already limited to the date by the query, so every row is
                ' printed; the sqlce branch repeats the same steps only for rows whose formatted
                ' datum equals the combo text.
                If pw.sqlauswahl = "mysql" Then

                    ' Item variables are not reset per row, so a NULL column keeps the value from
                    ' the previous item.
                    If IsDBNull(reader("artikelid")) = False Then
                        artikelid = reader("artikelid")
                    End If
                    If IsDBNull(reader("anzahl")) = False Then
                        anzahl = reader("anzahl")
                    End If

                    If IsDBNull(reader("preis")) = False Then
                        preis = reader("preis")
                    End If

                    If IsDBNull(reader("gesamt")) = False Then
                        gesamt = reader("gesamt")
                    End If

                    If IsDBNull(reader("steuer")) = False Then
                        steuer = reader("steuer")
                    End If

                    If IsDBNull(reader("artikel")) = False Then
                        artikel = reader("artikel")
                    End If

                    If IsDBNull(reader("zahlart")) = False Then
                        zahlart = reader("zahlart")
                    End If

                    If IsDBNull(reader("gesamtbrutto")) = False Then
                        gesamtbrutto = reader("gesamtbrutto")
                    End If

                    If IsDBNull(reader("gegeben")) = False Then
                        bargeldvorhanden = reader("gegeben")
                    End If

                    If IsDBNull(reader("rueckgeld")) = False Then
                        rueckgeld = reader("rueckgeld")
                    End If

                    ' Each item prints as its name, an optional barcode with its EAN, the quantity
                    ' line with price and total, and a blank line.
                    bonprinter.WriteLine(artikel)

                    ' When the id-13 switch is on, the EAN is fetched through the second
                    ' connection con2, because con is still held by the open cash-book reader.
                    If barcodeboolfettschr = True Then
                        ean = ""
                        '' ean holen

                        Try
                            ' The artikelid text is placed in the query as a quoted literal; if
                            ' several rows match, the last EAN read wins, and any failure leaves
                            ' ean empty.
                            con2.Open()
                            cmd2.CommandText = "select ean from artikel where id='" & artikelid & "'"
                            reader2 = cmd2.ExecuteReader
                            While reader2.Read
                                If IsDBNull(reader2("ean")) = False Then
                                    ean = reader2("ean")
                                End If
                            End While

                            con2.Close()
                            reader2.Close()
                        Catch ex As Exception
                            ean = ""
                            con2.Close()
                            reader2.Close()

                        End Try

                        ' An empty EAN skips the barcode; errors while drawing or printing it are
                        ' swallowed, so the item's price line is still written.
                        If ean <> "" Then

                            Try
                                ' Draws a Code128 barcode with checksum at bar height 48, copies
                                ' it into a Bitmap for PrintImage and disposes both when done.
                                Using drawnean As Image = BarcodeDrawFactory.Draw(ean, 48), eanbarcode As New Bitmap(drawnean)

                                    bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
                                    bonprinter.PrintImage(eanbarcode)
                                    Application.DoEvents()
                                    bonprinter.WriteLine(ean)

                                End Using
                            Catch ex As Exception

                            End Try
                        End If
                    End If


                    ' Example: anzahl "2", preis 1.5 and gesamt 3 print as "  2X" followed by both
                    ' amounts in currency format; with the id-14 switch on, an en-US culture gives
                    ' "1.50EUR" and "3.00EUR".
                    If barcodeboolpattencode = False Then
                        bonprinter.WriteLine("  " & anzahl & "X      " & CDbl(preis).ToString("C2") & "      " & CDbl(gesamt).ToString("c2"))
                    Else
                        bonprinter.WriteLine("  " & anzahl & "X      " & CDbl(preis).ToString("n2") & "EUR      " & CDbl(gesamt).ToString("n2") & "EUR")
                    End If

                    bonprinter.WriteLine()


                    ' The item is matched to a rate by comparing strings, so it is added to every
                    ' group whose rate text equals its steuer text, and to none if the texts
                    ' differ only in format.
                    If steuer = steuer1 Then

                        ' Example: rate "19", preis 11.90 and anzahl 2 raise netto1 by 23.80 and
                        ' mwst1 by 23.80 / 1.19 = 20.00; the summary then shows 20.00, 3.80 and
                        ' 23.80 for this rate.
                        netto1 += CDbl(preis) * CDbl(anzahl)
                        mwst1 += CDbl(preis) * CDbl(anzahl) / (CDbl(steuer1) / 100 + 1)

                        bcsteuer1 = 1
                    End If

                    If steuer = steuer2 Then

                        netto2 += CDbl(preis) * CDbl(anzahl)
                        mwst2 += CDbl(preis) * CDbl(anzahl) / (CDbl(steuer2) / 100 + 1)
                        bcsteuer2 = 1

                    End If

                    If steuer = steuer3 Then

                        netto3 += CDbl(preis) * CDbl(anzahl)
                        mwst3 += CDbl(preis) * CDbl(anzahl) / (CDbl(steuer3) / 100 + 1)
                        bcsteuer3 = 1

                    End If


                    ' A steuer of exactly "0" is also added to the zero-rate sums, in addition to
                    ' any configured rate whose text is "0".
                    If steuer = "0" Then

                        bruttoszero += CDbl(preis) * CDbl(anzahl)
                        brutto3 += CDbl(preis) * CDbl(anzahl)

                        bcbruttozero = 1

                    End If

                    ' ean is cleared after each item so its value cannot carry into the next row.
                    ean = ""
                Else

                    ' sqlce rows with the same receipt number but another date are skipped here,
                    ' without printing and without adding to any sum.
                    If Format(datum, "dd.MM.yyyy HH:mm:ss") = cbdatumsauswahl.Text Then

                        If IsDBNull(reader("artikelid")) = False Then
                            artikelid = reader("artikelid")
                        End If
                        If IsDBNull(reader("anzahl")) = False Then
                            anzahl = reader("anzahl")
                        End If

                        If IsDBNull(reader("preis")) = False Then
                            preis = reader("preis")
                        End If

                        If IsDBNull(reader("gesamt")) = False Then
                            gesamt = reader("gesamt")
                        End If

                        If IsDBNull(reader("steuer")) = False Then
                            steuer = reader("steuer")
                        End If

                        If IsDBNull(reader("artikel")) = False Then
                            artikel = reader("artikel")
                        End If

                        If IsDBNull(reader("zahlart")) = False Then
                            zahlart = reader("zahlart")
                        End If

                        If IsDBNull(reader("gesamtbrutto")) = False Then
                            gesamtbrutto = reader("gesamtbrutto")
                        End If

                        If IsDBNull(reader("gegeben")) = False Then
                            bargeldvorhanden = reader("gegeben")
                        End If

                        If IsDBNull(reader("rueckgeld")) = False Then
                            rueckgeld = reader("rueckgeld")
                        End If

                        bonprinter.WriteLine(artikel)

                        ' Same EAN lookup and barcode output as in the MySQL branch above.
                        If barcodeboolfettschr = True Then
                            ean = ""
                            '' ean holen

                            Try
                                con2.Open()
                                cmd2.CommandText = "select ean from artikel where id='" & artikelid & "'"
                                reader2 = cmd2.ExecuteReader
                                While reader2.Read
                                    If IsDBNull(reader2("ean")) = False Then
                                        ean = reader2("ean")
                                    End If
                                End While

                                con2.Close()
                                reader2.Close()
                            Catch ex As Exception
                                ean = ""
                                con2.Close()
                                reader2.Close()

                            End Try

                            If ean <> "" Then

                                Try
                                    Using drawnean As Image = BarcodeDrawFactory.Draw(ean, 48), eanbarcode As New Bitmap(drawnean)

                                        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
                                        bonprinter.PrintImage(eanbarcode)
                                        Application.DoEvents()
                                        bonprinter.WriteLine(ean)

                                    End Using
                                Catch ex As Exception

                                End Try
                            End If
                        End If


                        If barcodeboolpattencode = False Then
                            bonprinter.WriteLine("  " & anzahl & "X      " & CDbl(preis).ToString("C2") & "      " & CDbl(gesamt).ToString("c2"))
                        Else
                            bonprinter.WriteLine("  " & anzahl & "X      " & CDbl(preis).ToString("n2") & "EUR      " & CDbl(gesamt).ToString("n2") & "EUR")
                        End If

                        bonprinter.WriteLine()


                        If steuer = steuer1 Then

                            netto1 += CDbl(preis) * CDbl(anzahl)
                            mwst1 += CDbl(preis) * CDbl(anzahl) / (CDbl(steuer1) / 100 + 1)

                            bcsteuer1 = 1
                        End If

                        If steuer = steuer2 Then

                            netto2 += CDbl(preis) * CDbl(anzahl)
                            mwst2 += CDbl(preis) * CDbl(anzahl) / (CDbl(steuer2) / 100 + 1)
                            bcsteuer2 = 1

                        End If

                        If steuer = steuer3 Then

                            netto3 += CDbl(preis) * CDbl(anzahl)
                            mwst3 += CDbl(preis) * CDbl(anzahl) / (CDbl(steuer3) / 100 + 1)
                            bcsteuer3 = 1

                        End If


                        If steuer = "0" Then

                            bruttoszero += CDbl(preis) * CDbl(anzahl)
                            brutto3 += CDbl(preis) * CDbl(anzahl)

                            bcbruttozero = 1

                        End If

                        ean = ""

                    End If


                End If

            End While

            ' If this pass fails part-way, the receipt is still printed with the items and sums
            ' gathered up to that point.
            reader.Close()
            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        ''leerzeile

        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()

        ' Each summary line follows this header: the rate, the netto column (amount divided by 1 +
        ' rate), the MwSt column (the difference) and the gross amount.
        bonprinter.WriteLine("Steuer Netto    MwST.     Brutto")

        If barcodeboolpattencode = False Then


            If bcsteuer1 = 1 Then
                ' Written only for rates that at least one item on this receipt used.
                bonprinter.WriteLine(steuer1 & "%    " & mwst1.ToString("c2") & "   " & (netto1 - mwst1).ToString("c2") & "   " & netto1.ToString("c2"))
            End If

            If bcsteuer2 = 1 Then
                bonprinter.WriteLine(steuer2 & "%    " & mwst2.ToString("c2") & "   " & (netto2 - mwst2).ToString("c2") & "   " & netto2.ToString("c2"))

            End If


            If bcsteuer3 = 1 Then
                bonprinter.WriteLine(steuer3 & "%    " & mwst3.ToString("c2") & "   " & (netto3 - mwst3).ToString("c2") & "   " & netto3.ToString("c2"))

            End If


            ' The nested checks skip the 0% line only when a configured rate is itself "0", as
            ' those items already appear on that rate's line.
            If bcbruttozero = 1 Then
                If steuer3 <> "0" Then
                    If steuer2 <> "0" Then
                        If steuer1 <> "0" Then
                            If bcbruttozero = 1 Then

                                bonprinter.WriteLine("0%    " & brutto3.ToString("c2") & "    " & (bruttoszero - brutto3).ToString("c2") & "   " & bruttoszero.ToString("c2"))
                            End If
                        End If
                    End If
                End If
            End If

        Else


            ' Same summary lines, with plain n2 numbers and an EUR suffix instead of the culture's
            ' currency format.
            If bcsteuer1 = 1 Then
                bonprinter.WriteLine(steuer1 & "%    " & mwst1.ToString("n2") & "EUR  " & (netto1 - mwst1).ToString("n2") & "EUR  " & netto1.ToString("n2") & "EUR")
            End If

            If bcsteuer2 = 1 Then
                bonprinter.WriteLine(steuer2 & "%    " & mwst2.ToString("n2") & "EUR  " & (netto2 - mwst2).ToString("n2") & "EUR  " & netto2.ToString("n2") & "EUR")

            End If


            If bcsteuer3 = 1 Then
                bonprinter.WriteLine(steuer3 & "%    " & mwst3.ToString("n2") & "EUR  " & (netto3 - mwst3).ToString("n2") & "EUR  " & netto3.ToString("n2") & "EUR")

            End If


            If bcbruttozero = 1 Then
                If steuer3 <> "0" Then
                    If steuer2 <> "0" Then
                        If steuer1 <> "0" Then
                            If bcbruttozero = 1 Then

                                bonprinter.WriteLine("0%    " & brutto3.ToString("n2") & "EUR   " & (bruttoszero - brutto3).ToString("n2") & "EUR  " & bruttoszero.ToString("n2") & "EUR")
                            End If
                        End If
                    End If
                End If
            End If

        End If

        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()
        ' The total is printed with SetFontSize(1, 1) and underlining; both are switched off right
        ' after, so the following lines are normal text.
        bonprinter.SetFontSize(1, 1)
        bonprinter.Write("Gesamt:  ")
        bonprinter.SetUnderline(True, True)

        ' gesamtbrutto is the stored total from the last row whose values were taken, not a sum of
        ' the printed items.
        If barcodeboolpattencode = False Then
            bonprinter.Write(CDbl(gesamtbrutto).ToString("c2"))
        Else
            bonprinter.Write(CDbl(gesamtbrutto).ToString("n2") & "EUR")
        End If

        bonprinter.SetFontSize(0, 0)
        bonprinter.SetUnderline(False, False)

        bonprinter.WriteLine()
        bonprinter.WriteLine()

        ' Cash given and change appear only when the payment type text is exactly "Bar"; any other
        ' value prints just the payment line.
        If zahlart = "Bar" Then
            If barcodeboolpattencode = False Then
                bonprinter.WriteLine("Geld gegeben: " & bargeldvorhanden.ToString("c2"))
                bonprinter.WriteLine("Geld zurück:  " & rueckgeld.ToString("c2"))
            Else
                bonprinter.WriteLine("Geld gegeben: " & bargeldvorhanden.ToString("n2") & "EUR")
                bonprinter.WriteLine("Geld zurück:  " & rueckgeld.ToString("n2") & "EUR")

            End If
        End If

        ' For example, zahlart "Bar" prints "Bar-Zahlung".
        bonprinter.WriteLine(zahlart & "-Zahlung")

        bonprinter.WriteLine()

        ' Stays empty when the user lookup fails or finds nothing; the service line then ends
        ' right after the colon.
        Dim rgname As String = ""

        Try
            ' @kassierer is appended to cmd's collection, which still holds @dat and @bon from the
            ' earlier queries.
            Dim kassiererparameter = cmd.CreateParameter()
            kassiererparameter.ParameterName = "@kassierer"
            kassiererparameter.Value = kassierer
            cmd.Parameters.Add(kassiererparameter)

            ' Looks up the cashier name stored on the receipt in the users column; with several
            ' matches, the last rgname read wins.
            cmd.CommandText = "select * from users  where users= @kassierer "

            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("rgname")) = False Then
                    rgname = reader("rgname")

                End If

            End While

            reader.Close()
            con.Close()

        Catch ex As Exception
        End Try

        bonprinter.WriteLine("Es bediente Sie: " & rgname)
        bonprinter.WriteLine()

        ''grußtext

        If unterstreichen11 = True Then
            ' The closing text in slot 11 uses the same flag pattern as the header fields; it is
            ' the only slot printed after the totals.
            bonprinter.SetUnderline(True, True)
        End If

        '' titel bon text einstellung auslesen

        If zentrieren11 = False Then
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
        End If

        If zahlartboolean11 = True Then
            bonprinter.SetFontSize(0, 1)
        End If

        bonprinter.WriteLine(bondruck11)

        ''druckeinstellungen zurücksetzten

        bonprinter.SetUnderline(False, False)
        bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)
        bonprinter.SetFontSize(0, 0)

        bonprinter.WriteLine()

        ' With the id-13 switch on, the receipt number itself is printed as a centered Code128
        ' barcode at bar height 96, twice the item barcode height.
        If barcodeboolfettschr = True Then

            Dim bonbarcode As String = bonnummer

            Try
                Using drawnbon As Image = BarcodeDrawFactory.Draw(bonbarcode, 96), eanbarcode As New Bitmap(drawnbon)

                    bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Center)
                    bonprinter.PrintImage(eanbarcode)
                    Application.DoEvents()
                    bonprinter.WriteLine(bonbarcode)

                End Using
            Catch ex As Exception

            End Try
            ' Alignment is reset outside the Try, so a failed barcode still leaves left alignment
            ' for the remaining lines.
            bonprinter.SetAlignment(BonPrinterUtilities.EscPosPrinter.Alignment.Left)

        End If


        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()
        bonprinter.WriteLine()

        ' CutPaper is the last command added; GetCurrentBuffer then returns everything written so
        ' far as one byte array.
        bonprinter.CutPaper(True)

        Dim drucktext As Byte() = bonprinter.GetCurrentBuffer()

        Try

            ' The printer is opened by the name chosen in ComboBox1, and the whole buffer goes out
            ' as one raw document named "Kassenbon"; the nested Using blocks close the document
            ' before the printer.
            Using printer As New BonPrinterUtilities.RawPrinter(bondrucker)

                Using documentStream As BonPrinterUtilities.RawPrinter.RawDocumentStream = printer.CreateDocument("Kassenbon")


                    documentStream.Write(drucktext, 0, drucktext.Length)

                End Using
            End Using
        Catch ex As Exception
            ' Any failure while opening the printer or writing to it is reported as a printer
            ' selection problem, and the built buffer is dropped.
            MsgBox("Bitte wählen Sie einen passenden Bon-Drucker.")
        End Try


        ' The inputs are cleared whether or not printing succeeded; the date list is emptied and
        ' must be filled again before another copy can be chosen.
        cbdatumsauswahl.Items.Clear()
        cbdatumsauswahl.Text = ""
        TextBox1.Text = ""

    End Sub


End Class
