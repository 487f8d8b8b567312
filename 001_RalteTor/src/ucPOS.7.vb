' Runs a cash checkout for the cart in DataGridView1. It fixes a receipt number, books every cart
' line into kassenbuch and statistik while lowering article stock, and adds the sale total to the
' open kasselokalspeicher entry. It then builds the receipt in an EscPosPrinter buffer, sends
' those bytes to the chosen printer and clears the cart. Button5_Click performs these steps in
' order and uses ParameterAnhaengen to attach named values to the shared commands: cmd on con
' carries the main statements, and cmd2 on con2 serves lookups and updates needed while con is
' busy. pw.sqlauswahl decides how the receipt number is obtained and whether it is written back.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Imports Zen.Barcode
Imports RalteTor.BonPrinterUtilities

Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Handles the green cash (BAR) button. Only one database step can stop the checkout: the sqlce
    ''' receipt-number read. Every other database step logs and reports its own failure and lets the
    ''' run continue, so a partial failure still reaches printing and the cart reset.
    ''' Application.DoEvents is called at several points to keep the window responsive during the
    ''' long run.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Precondition: both a receipt printer name and a cashier number must be present,
        ' otherwise nothing is written. The same lbldrucker text is later handed to RawPrinter as
        ' the printer name.
        If lbldrucker.Text = "" Or lblkassierer.Text = "" Then
            MsgBox("Bitte einen Kassierer und einen Bondrucker angeben.")
            Exit Sub
        End If


        ' Button5 stays disabled until the end of the handler and is also re-enabled on the one
        ' early exit below. Without this, the Application.DoEvents calls could let a queued click
        ' start a second, interleaved checkout on the same shared commands.
        Me.Cursor = Cursors.WaitCursor
        Button5.Enabled = False
        ' The Kassiervorgang window is cleared on every checkout but only shown when the debug box
        ' is ticked.
        Kassiervorgang.TextBox1.Text = ""
        If cbdebug.Checked = True Then
            Kassiervorgang.Show()
        End If
        Application.DoEvents()
        ' Four blank lines separate this checkout from the previous one in the log.
        log(vbNewLine & vbNewLine & vbNewLine & vbNewLine & "Neuer Kassiervorgang BAR")
        Button7.Enabled = True
        'aktuelle bonnummer auslesen
        Dim count As Integer = 0
        Dim count2 As Integer
        ' All ids from kassenbonnummer are gathered so the highest one can be taken. The number
        ' stored in that row is the last receipt number issued.
        Dim neueid As New List(Of Integer)()

        log("lese letzte ID aus Kassenbonnummer aus")

        ' sqlce path, step one: find the newest kassenbonnummer row by its largest id. Example:
        ' ids 3, 7 and 5 give count2 = 7. On an empty table List.Max throws
        ' InvalidOperationException, which the Catch logs, and count2 stays 0.
        If pw.sqlauswahl = "sqlce" Then
            Try

                cmd2.CommandText = "select id from kassenbonnummer "

                con2.Open()
                reader = cmd2.ExecuteReader
                Do While reader.Read()

                    Try
                        ' Rows whose id is NULL are left out of the maximum.
                        If IsDBNull(reader("id")) = False Then
                            neueid.Add(reader("id"))
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                Loop
                reader.Close()
                con2.Close()


                count2 = neueid.Max
                log("letzte ID Kassenbonnummer: " & count2)
            Catch ex As Exception
                log("Fehler: " & ex.Message)
                con2.Close()
                reader.Close()
            End Try
        End If


        ' sqlce path, step two: the new receipt number is the number stored in row count2 plus
        ' one, e.g. 41 in that row gives count = 42. If no row matches (such as count2 = 0 on a
        ' fresh table), count stays at its initial 0. A failure here aborts the whole checkout
        ' after restoring the cursor and Button5; nothing has been written at this point.
        If pw.sqlauswahl = "sqlce" Then
            log(" lese Kassenbonnummer mit dieser ID")

            Try
                Application.DoEvents()
                cmd.CommandText = "select kassenbonnummer from kassenbonnummer where id='" & count2 & "'"

                con.Open()
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    Try
                        If IsDBNull(reader("kassenbonnummer")) = False Then
                            ' If several rows carry this id, the last one read wins. A value that
                            ' cannot be converted sets count to 1 and shows the error.
                            count = CInt(reader("kassenbonnummer")) + 1
                        End If
                    Catch ex As Exception
                        count = 1
                        MsgBox(ex.Message)
                    End Try

                Loop
                reader.Close()
                con.Close()
                log("letzte Kassenbonnummer: " & count)
            Catch ex As Exception
                log("Fehler beim bestimmen der letzten Kassenbonnummer: " & ex.Message)
                con.Close()
                reader.Close()
                MsgBox(ex.Message)
                Me.Cursor = Cursors.Default
                Button5.Enabled = True
                Exit Sub
            End Try

        End If

        ' mysql path: a placeholder row with kassenbonnummer '0' is inserted, and its
        ' auto-increment id becomes the receipt number. LAST_INSERT_ID() returns the id generated
        ' on the same connection, so the insert and the SELECT must run on con without closing it
        ' in between. On failure count stays 0 and the checkout continues with that number. For
        ' mysql, nothing more is written to kassenbonnummer later.
        If pw.sqlauswahl = "mysql" Then

            log("aktuelle Kassenbonnummer(Mysql) bestimmen")
            If pw.sqlauswahl = "mysql" Then

                Try
                    con.Open()

                    cmd.CommandText = "insert into kassenbonnummer (kassenbonnummer) values ('0')"
                    cmd.ExecuteNonQuery()

                    cmd.CommandText = "SELECT LAST_INSERT_ID()"
                    Dim lid As Int32 = CType(cmd.ExecuteScalar(), Int32)
                    count = lid

                    con.Close()

                    log("aktuelle Kassenbonnummer: " & count)
                Catch ex As Exception
                    log("Fehler beim bestimmen der aktuellen Kassenbonnummer(MYSQL) " & ex.Message)
                    con.Close()
                    MsgBox(ex.Message)

                End Try

            End If

        End If


        Dim kgeld As String
        Dim rgeld As String


        ' kgeld is the tendered amount as text in N2 format (two decimals with the current
        ' culture's separators). If the field is empty or not a number, the sale total from
        ' lblbrutto is used instead: it is converted to Double and then implicitly back to String,
        ' without N2 formatting.
        Try
            kgeld = Convert.ToDouble(tbkundengeld.Text).ToString("N2")
        Catch ex As Exception
            kgeld = CDbl(lblbrutto.Text)
        End Try

        Try
            ' The change amount falls back to "0" when tbrückgeld is empty or not numeric. Both
            ' kgeld and rgeld are stored on every kassenbuch row as gegeben/rueckgeld and are
            ' re-parsed with CDbl for the receipt.
            rgeld = Convert.ToDouble(tbrückgeld.Text).ToString("N2")
        Catch ex As Exception
            rgeld = "0"
        End Try


        ' datum is taken once, so every kassenbuch and statistik row of this receipt shares the
        ' same timestamp, as does the printed header. lblkasseaufdate.Text is converted implicitly
        ' to Date, and text that is not a date raises an exception here.
        Dim datum As DateTime = Now
        Dim kasseaufdate As Date = lblkasseaufdate.Text

        Dim idliste As New List(Of Integer)

        Dim kassenbestand As Double = 0.0
        Dim extras As String = ""
        Dim ekpreis As Double = 0
        Dim lieferant As String = ""
        ' parameters and para2 are single parameter objects reused for every insert. After each
        ' cmd.Parameters.Clear they are added again, so @datum and @kasseauf keep one value for
        ' the whole receipt. The two Adds here are superseded before cmd runs any statement.
        cmd.Parameters.Clear()


        parameters.ParameterName = "@datum"
        parameters.Value = datum
        cmd.Parameters.Add(parameters)

        para2.ParameterName = "@kasseauf"
        para2.Value = kasseaufdate
        cmd.Parameters.Add(para2)

        Dim i As Integer = 0
        Dim nbestand As Double = 0.0

        log("Vorgang (jede einzelne Position wird nacheinander erfasst) Bon im Kassenbuch abspeichern:")
        ' con is opened once and kept open for the whole row loop, where cmd runs the kassenbuch
        ' and statistik inserts. Each lookup and stock update inside the loop goes through cmd2 on
        ' con2, which is opened and closed around every use. If con cannot be opened, or a row
        ' fails outside the inner Try blocks, the outer Catch closes con and the remaining rows
        ' are skipped; rows already written stay written.
        Try
            con.Open()
            ' Grid columns read per row: 0 article name, 1 unit price including tax, 2 quantity, 3
            ' line total, 5 article number, 6 tax percent, 7 article id, 8 to 10 the three tax
            ' amounts, 12 discount percent. Each row goes through stock deduction, cash-balance
            ' lookup, a kassenbuch insert and a statistik insert, in that order.
            For i = 0 To DataGridView1.Rows.Count - 1

                nbestand = 0
                log("Warenbestand abziehen")
                Dim kwarenbestand As String = ""
                Try
                    con2.Open()
                    cmd2.Parameters.Clear()
                    ' Reads the article by its number; if several rows match, the values of the
                    ' last one are kept. EKPreis, kategorie and Lieferantennummer feed the
                    ' statistik insert further down. A NULL or unconvertible value falls back to 0
                    ' or an empty string.
                    cmd2.CommandText = "select * from artikel where Artikelnummer = @artikelnummer"
                    ParameterAnhaengen(cmd2, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                    log(cmd2.CommandText)
                    reader2 = cmd2.ExecuteReader
                    Do While reader2.Read()
                        If IsDBNull(reader2("keinwarenbestandabziehen")) = False Then
                            kwarenbestand = reader2("keinwarenbestandabziehen")
                        End If
                        If IsDBNull(reader2("Warenbestand")) = False Then
                            Try
                                nbestand = reader2("Warenbestand")
                            Catch ex As Exception
                                nbestand = 0.0
                            End Try
                        Else
                            nbestand = 0.0
                        End If
                        If IsDBNull(reader2("EKPreis")) = False Then
                            Try
                                ekpreis = reader2("EKPreis")
                            Catch ex As Exception
                                ekpreis = 0
                            End Try
                        Else
                            ekpreis = 0.0
                        End If

                        If IsDBNull(reader2("kategorie")) = False Then
                            Try
                                extras = reader2("kategorie")
                            Catch ex As Exception
                                extras = ""
                            End Try
                        Else
                            extras = ""
                        End If

                        If IsDBNull(reader2("Lieferantennummer")) = False Then
                            Try
                                lieferant = reader2("Lieferantennummer")
                            Catch ex As Exception
                                lieferant = ""
                            End Try
                        Else
                            lieferant = ""
                        End If


                    Loop
                    reader2.Close()
                    con2.Close()

                    log("Warenbestand alt: " & nbestand)

                    ' New stock is old stock minus the quantity in column 2, e.g. 10 − 3 = 7. The
                    ' UPDATE runs only while keinwarenbestandabziehen is NULL or empty; any other
                    ' text leaves the stored stock untouched, though nbestand is still computed
                    ' and later recorded in statistik. If no article row was found, nbestand
                    ' starts at 0 and the UPDATE matches no row.
                    nbestand = nbestand - CDbl(DataGridView1.Item(2, i).Value)
                    log("Warenbestand neu: " & nbestand)
                    If kwarenbestand = "" Then
                        log("Warenbestand abspeichern")
                        con2.Open()
                        cmd2.Parameters.Clear()
                        cmd2.CommandText = "UPDATE artikel SET Warenbestand = @warenbestand   where Artikelnummer = @artikelnummer "
                        ParameterAnhaengen(cmd2, "@warenbestand", CStr(nbestand))
                        ParameterAnhaengen(cmd2, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                        log(cmd2.CommandText)
                        cmd2.ExecuteNonQuery()
                        con2.Close()
                        Application.DoEvents()
                        log("Warenbestand erfolgreich gespeichert")
                    End If
                Catch ex As Exception

                    log("Fehler beim Warenbestand abspeichern: " & ex.Message)
                    con2.Close()
                    reader2.Close()
                    MsgBox("Konnte den Warenbestand nicht zurückbuchen. Bitte setzen Sie ihn manuell zurück." & vbNewLine & ex.Message)
                End Try

                ' Running cash balance: the largest kassenbuch id for this cashier name, payment
                ' type 'Bar' and terminal lokaleid marks the latest balance. This row's insert
                ' happens before the next row's lookup, so each row builds on the one before.
                ' Example: with a last balance of 100.00, lines totalling 5.00 and 2.50 are stored
                ' with 105.00 and 107.50.
                log("lese letzten Kassenbestand aus Kassenbuch")

                Dim maxid As Integer
                Try


                    cmd2.Parameters.Clear()
                    cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart = 'Bar' and pid = @pid"
                    ParameterAnhaengen(cmd2, "@kassierer", lblkassierername.Text)
                    ParameterAnhaengen(cmd2, "@pid", CStr(lokaleid))

                    con2.Open()
                    reader = cmd2.ExecuteReader

                    Do While reader.Read()
                        Try
                            If IsDBNull(reader("id")) = False Then
                                idliste.Add(reader("id"))
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                    Loop
                    reader.Close()

                    con2.Close()
                    log(cmd2.CommandText)
                    ' For a cashier with no earlier cash entries, the list is empty on the first
                    ' row and Max throws. The Catch logs it, maxid stays 0, the id lookup below
                    ' returns nothing, and the balance is built from 0.
                    maxid = idliste.Max
                    log("größte ID: ")


                Catch ex As Exception
                    log("Fehler beim auslesen der ID des letzten Kassenbestandes: " & ex.Message)
                    con2.Close()
                    reader.Close()

                End Try

                log("jetzt den Kassenbestand dieser ID auslesen")
                Try
                    con2.Open()
                    ' Reads the balance stored on that latest cash row. NULL or an unconvertible
                    ' value counts as 0. A failed query leaves kassenbestand at its previous
                    ' value, which is 0 before the first row.
                    cmd2.CommandText = "select kassenbestand from kassenbuch where id = '" & maxid & "' "
                    reader2 = cmd2.ExecuteReader

                    Do While reader2.Read()
                        If IsDBNull(reader2("kassenbestand")) = False Then
                            Try
                                kassenbestand = reader2("kassenbestand")
                            Catch ex As Exception
                                kassenbestand = 0.0
                            End Try
                        Else
                            kassenbestand = 0.0
                        End If
                    Loop
                    reader2.Close()
                    con2.Close()
                    log(cmd2.CommandText)
                    log(" letzter Kassenbestand beträgt: " & kassenbestand)

                Catch ex As Exception
                    log("Fehler beim auslesen des Kassenbestandes per ID: " & ex.Message)
                    con2.Close()
                    reader2.Close()
                    MsgBox(ex.Message)
                End Try
                ' Adds this row's line total from column 3 to the balance. The result is shown on
                ' the settings control together with the cashier name and stored in the kassenbuch
                ' row.
                kassenbestand = kassenbestand + CDbl(DataGridView1.Item(3, i).Value)

                Form1.UcPOSEinstellungen1.Label15.Text = kassenbestand.ToString("N2")
                Form1.UcPOSEinstellungen1.cbkassiererkassenbestand.Text = lblkassierername.Text
                log("Neuer Kassenbestand: " & kassenbestand)

                Dim ausgaben As Double = 0.0
                ausgaben = DataGridView1.Item(3, i).Value
                Try
                    ausgaben -= CDbl(DataGridView1.Item(8, i).Value)
                Catch ex As Exception

                End Try
                Try
                    ausgaben -= CDbl(DataGridView1.Item(9, i).Value)
                Catch ex As Exception

                End Try
                Try
                    ausgaben -= CDbl(DataGridView1.Item(10, i).Value)
                Catch ex As Exception

                End Try

                Try
                    log("Eintrag ins Kassenbuch (drücken auf den grünen BAR Button): ")

                    ' One kassenbuch row is written per cart line. gesamtnetto and gesamtbrutto
                    ' come from the receipt-wide labels, so every line of a receipt carries the
                    ' same totals, and zahlart is fixed to 'Bar'. Parameters are appended in
                    ' exactly the order of the placeholders in VALUES, including para2 re-added
                    ' after @kassierer. With a provider that binds by position, as OleDb does,
                    ' reordering these calls would shift values into the wrong columns.
                    cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer, artikel,preis,anzahl,gesamt,artikelnummer,steuer,artikelid,gesamtnetto,gesamtbrutto,gesamtsteuer1,gesamtsteuer2,gesamtsteuer3, kassierernr, kassierer, kasseaufdate, zahlart,kassenbestand,pid,gegeben,rueckgeld) values (@datum , @kassenbonnummer , @artikel, @preis, @anzahl, @gesamt, @artikelnummer, @steuer, @artikelid, @gesamtnetto, @gesamtbrutto, @gesamtsteuer1, @gesamtsteuer2, @gesamtsteuer3, @kassierernr, @kassierer, @kasseauf  ,'Bar' , @kassenbestand, @pid, @gegeben, @rueckgeld) "
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add(parameters)
                    ParameterAnhaengen(cmd, "@kassenbonnummer", CStr(count))
                    ParameterAnhaengen(cmd, "@artikel", DataGridView1.Item(0, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@preis", DataGridView1.Item(1, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@anzahl", DataGridView1.Item(2, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@gesamt", DataGridView1.Item(3, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@steuer", DataGridView1.Item(6, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@artikelid", DataGridView1.Item(7, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@gesamtnetto", lblnetto.Text)
                    ParameterAnhaengen(cmd, "@gesamtbrutto", lblbrutto.Text)
                    ParameterAnhaengen(cmd, "@gesamtsteuer1", DataGridView1.Item(8, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@gesamtsteuer2", DataGridView1.Item(9, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@gesamtsteuer3", DataGridView1.Item(10, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@kassierernr", lblkassierer.Text)
                    ParameterAnhaengen(cmd, "@kassierer", lblkassierername.Text)
                    cmd.Parameters.Add(para2)
                    ParameterAnhaengen(cmd, "@kassenbestand", CStr(kassenbestand))
                    ParameterAnhaengen(cmd, "@pid", CStr(lokaleid))
                    ParameterAnhaengen(cmd, "@gegeben", kgeld)
                    ParameterAnhaengen(cmd, "@rueckgeld", rgeld)

                    log(cmd.CommandText)

                    cmd.ExecuteNonQuery()
                    Application.DoEvents()


                Catch ex As Exception
                    ' A failed kassenbuch insert is reported but does not stop the statistik
                    ' insert for the same row.
                    log("Fehler beim einfügen ins Kassenbuch: " & ex.Message)
                    MsgBox("db " & ex.Message)
                End Try

                ' Statistik figures for one line are each computed in their own Try, so a
                ' non-numeric cell leaves only that figure at 0. Example with price 11.90, tax 19,
                ' quantity 2 and discount 10: netto 10.00, nettog 20.00, brutto 3.80 (the tax
                ' money, stored as steuergeld), bruttog 11.90, bruttogzurek 23.80, rabattges 2.38.
                Try
                    Dim amount As Double = 0.0 'anzahl
                    Dim netto As Double = 0.0
                    Dim nettog As Double = 0.0
                    Dim steuer As Double = 0.0
                    Dim brutto As Double = 0.0
                    Dim bruttog As Double = 0.0
                    Dim rabattanteil As Double = 0
                    Dim rabatt As Double = 0
                    Dim rabattges As Double = 0
                    Dim bruttogzurek As Double = 0
                    Dim ekprei As Double = 0

                    Try
                        amount = DataGridView1.Item(2, i).Value
                    Catch ex As Exception

                    End Try
                    Try
                        netto = (CDbl(DataGridView1.Item(1, i).Value) / (1 + (CDbl(DataGridView1.Item(6, i).Value) / 100)))
                    Catch ex As Exception

                    End Try
                    Try
                        nettog = ((CDbl(DataGridView1.Item(1, i).Value) / (1 + (CDbl(DataGridView1.Item(6, i).Value) / 100))) * amount)
                    Catch ex As Exception

                    End Try
                    Try
                        steuer = DataGridView1.Item(6, i).Value
                    Catch ex As Exception

                    End Try
                    Try
                        brutto = ((CDbl(DataGridView1.Item(1, i).Value) - (CDbl(DataGridView1.Item(1, i).Value) / (1 + (CDbl(DataGridView1.Item(6, i).Value) / 100)))) * amount)
                    Catch ex As Exception

                    End Try
                    Try
                        bruttog = DataGridView1.Item(1, i).Value
                    Catch ex As Exception

                    End Try
                    Try
                        bruttogzurek = CDbl(DataGridView1.Item(1, i).Value) * amount
                    Catch ex As Exception

                    End Try
                    ' rabattanteil takes the stock level left after this sale (nbestand). That is
                    ' what goes into the warenbestand column.
                    Try
                        rabattanteil = nbestand
                    Catch ex As Exception

                    End Try
                    Try
                        rabatt = DataGridView1.Item(12, i).Value
                    Catch ex As Exception

                    End Try
                    Try
                        rabattges = (bruttogzurek / 100) * rabatt
                    Catch ex As Exception

                    End Try
                    Try
                        ' ekprei is the article's purchase price times the quantity; it is 0 when
                        ' EKPreis was NULL.
                        ekprei = ekpreis * amount
                    Catch ex As Exception

                    End Try

                    ' Statistik row with fixed art 'POS', empty kunde and zahlart 'BAR';
                    ' belegnummer is the receipt number and terminal is lokaleid. As with
                    ' kassenbuch, the Add order follows the VALUES list. anzahl is converted
                    ' outside the inner Try blocks, so a non-numeric quantity sends this row to
                    ' the Catch below and no statistik row is written for it.
                    cmd.CommandText = "insert into statistik (datum, artikelnummer, artikel,anzahl,nettoeinzeln,nettogesamt,steuerprozent,steuergeld,brutto,bruttogesamt,warenbestand,rabattprozent,rabattgeld, art, kunde, zahlart, belegnummer, terminal, verkaeufer, ek, ekgesamt, kategorie, lieferant ) values (@datum , @artikelnummer , @artikel, @anzahl, @nettoeinzeln, @nettogesamt, @steuerprozent, @steuergeld, @brutto, @bruttogesamt, @warenbestand, @rabattprozent, @rabattgeld, 'POS', '', 'BAR', @belegnummer, @terminal, @verkaeufer, @ek, @ekgesamt, @kategorie, @lieferant) "
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add(parameters)
                    ParameterAnhaengen(cmd, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@artikel", DataGridView1.Item(0, i).Value.ToString)
                    ParameterAnhaengen(cmd, "@anzahl", CStr(CDbl(DataGridView1.Item(2, i).Value)))
                    ParameterAnhaengen(cmd, "@nettoeinzeln", CStr(netto))
                    ParameterAnhaengen(cmd, "@nettogesamt", CStr(nettog))
                    ParameterAnhaengen(cmd, "@steuerprozent", steuer.ToString("n2"))
                    ParameterAnhaengen(cmd, "@steuergeld", CStr(brutto))
                    ParameterAnhaengen(cmd, "@brutto", CStr(bruttog))
                    ParameterAnhaengen(cmd, "@bruttogesamt", CStr(bruttogzurek))
                    ParameterAnhaengen(cmd, "@warenbestand", CStr(rabattanteil))
                    ParameterAnhaengen(cmd, "@rabattprozent", rabatt.ToString("n2"))
                    ParameterAnhaengen(cmd, "@rabattgeld", CStr(rabattges))
                    ParameterAnhaengen(cmd, "@belegnummer", CStr(count))
                    ParameterAnhaengen(cmd, "@terminal", CStr(lokaleid))
                    ' verkaeufer comes from Form1.Start2.lbluser, a different source from the
                    ' cashier labels used for kassenbuch.
                    ParameterAnhaengen(cmd, "@verkaeufer", Form1.Start2.lbluser.Text)
                    ParameterAnhaengen(cmd, "@ek", CStr(ekpreis))
                    ParameterAnhaengen(cmd, "@ekgesamt", CStr(ekprei))
                    ParameterAnhaengen(cmd, "@kategorie", extras)
                    ParameterAnhaengen(cmd, "@lieferant", lieferant)


                    cmd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Next

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' Adds the receipt total to the cash-store record of the open register session. Every
        ' kasselokalspeicher row for this terminal is read, and the row whose kasseaufdate equals
        ' lblkasseaufdate.Text gets lblbrutto added to its gesamtbetrag, e.g. 150.00 + 23.80 =
        ' 173.80. The comparison is on text, so the stored value must convert to exactly the
        ' string the label shows.
        log("Geldeinnahme in kasselokal reinschreiben, erst abfragen wieviel einnahmen drin sein sollten")
        Dim gbetrag As Double = 0.0
        Dim gid As Integer = 0
        Dim gdate As String = ""


        Try
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from kasselokalspeicher where pid=@pid"
            ParameterAnhaengen(cmd, "@pid", CStr(lokaleid))
            log(cmd.CommandText)
            con.Open()
            reader = cmd.ExecuteReader


            Do While reader.Read()

                If IsDBNull(reader("gesamtbetrag")) = False Then
                    gbetrag = reader("gesamtbetrag")
                Else

                    gbetrag = 0.0
                End If
                If IsDBNull(reader("id")) = False Then
                    gid = reader("id")
                Else

                    gbetrag = 0.0
                End If
                If IsDBNull(reader("kasseaufdate")) = False Then
                    gdate = reader("kasseaufdate")
                End If
                If lblkasseaufdate.Text = gdate Then
                    Try
                        ' The update goes through cmd2 on con2 while the reader over con is still
                        ' open and iterating.
                        con2.Open()
                        cmd2.CommandText = "UPDATE kasselokalspeicher SET gesamtbetrag = '" & (gbetrag + CDbl(lblbrutto.Text)) & "'  where id = '" & gid & "' "
                        log(cmd2.CommandText)
                        cmd2.ExecuteNonQuery()
                        con2.Close()
                        log("Kasse ist geöffnet und in kasselokalspeicher wurde der Gesamtbetrag aktualisiert")
                    Catch ex As Exception
                        con2.Close()
                        MsgBox(ex.Message)
                        log("Fehler beim aktualisieren: " & ex.Message)
                    End Try

                End If

            Loop
            reader.Close()
            con.Close()
            log("Geldeinnahme erfolgreich in Kasselokalspeicher gespeichert")
        Catch ex As Exception
            log("Fehler beim abspeichern der Geldeinnahme in Kasselokalspeicher: " & ex.Message)
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try


        ' sqlce only: the receipt number is stored once per cart line, each time in a new
        ' kassenbonnummer row. The next checkout's max-id lookup lands on one of these rows, all
        ' holding count, and so continues from count + 1 as long as new rows get higher ids. With
        ' an empty cart nothing is inserted, so the same number is issued again.
        If pw.sqlauswahl = "sqlce" Then
            log("Bonnummer ins Kassenbonnummer schreiben")
            Try
                con.Open()

                For i = 0 To DataGridView1.Rows.Count - 1


                    cmd.CommandText = "insert into kassenbonnummer ( kassenbonnummer) values ('" & count & "'  ) "

                    cmd.ExecuteNonQuery()
                    log(cmd.CommandText)

                Next
                con.Close()

                log("Bonnummer erfolgreich gespeichert.")
            Catch ex As Exception
                log("Fehler beim speichern der Bonnummer in Kassenbonnummer")
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If

        Dim bonpdf As String = lblkassierer.Text
        Dim bonpdf2 As String = lblkassierername.Text


        Dim steuersatz1 As String = ""
        Dim steuersatz2 As String = ""
        Dim steuersatz3 As String = ""
        Dim drucker As String = lbldrucker.Text

        Dim strFirma As String
        Dim strVorname As String
        Dim strNachname As String
        Dim strStrasse As String
        Dim strHausNr As String
        Dim strPLZ As String
        Dim strStadt As String
        Dim strLand As String
        Dim strTelefon As String
        Dim strFax As String
        Dim strMail As String
        Dim strWeb As String
        Dim strUStID As String
        Dim strSteuernummer As String

        log("Lese Daten für den Kassenbon(Einstellungen) aus")
        ' Reads the shop settings; if the table holds several rows, the last row's values are
        ' kept. steuersatz1 to steuersatz3 are compared as text with each grid row's tax cell
        ' further down. They must therefore be written the same way as that cell: "19" does not
        ' match "19.00".
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen"

            con.Open()
            reader = cmd.ExecuteReader

            Do While reader.Read()

                If IsDBNull(reader("firma")) = False Then
                    strFirma = reader("firma")
                End If
                If IsDBNull(reader("vorname")) = False Then
                    strVorname = reader("vorname")
                End If
                If IsDBNull(reader("nachname")) = False Then
                    strNachname = reader("nachname")
                End If
                If IsDBNull(reader("strasse")) = False Then
                    strStrasse = reader("strasse")
                End If
                If IsDBNull(reader("hausnummer")) = False Then
                    strHausNr = reader("hausnummer")
                End If
                If IsDBNull(reader("plz")) = False Then
                    strPLZ = reader("plz")
                End If
                If IsDBNull(reader("stadt")) = False Then
                    strStadt = reader("stadt")
                End If
                If IsDBNull(reader("land")) = False Then
                    strLand = reader("land")
                End If
                If IsDBNull(reader("telefon")) = False Then
                    strTelefon = reader("telefon")
                End If
                If IsDBNull(reader("fax")) = False Then
                    strFax = reader("fax")
                End If
                If IsDBNull(reader("email")) = False Then
                    strMail = reader("email")
                End If
                If IsDBNull(reader("internet")) = False Then
                    strWeb = reader("internet")
                End If
                If IsDBNull(reader("ustid")) = False Then
                    strUStID = reader("ustid")
                End If
                If IsDBNull(reader("steuernummer")) = False Then
                    strSteuernummer = reader("steuernummer")
                End If
                If IsDBNull(reader("steuersatz1")) = False Then
                    steuersatz1 = reader("steuersatz1")
                End If
                If IsDBNull(reader("steuersatz2")) = False Then
                    steuersatz2 = reader("steuersatz2")
                End If
                If IsDBNull(reader("steuersatz3")) = False Then
                    steuersatz3 = reader("steuersatz3")
                End If
            Loop
            reader.Close()
            con.Close()
            log("Daten erfolgreich ausgelesen")
        Catch ex As Exception
            log("Fehler beim auslesen: " & ex.Message)
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        Dim bonanschrift1 As String = ""
        Dim bonanschrift2 As String = ""
        Dim bonanschrift3 As String = ""
        Dim bonanschrift4 As String = ""
        Dim bonanschrift5 As String = ""
        Dim bonanschrift6 As String = ""
        Dim bonanschrift7 As String = ""
        Dim bonanschrift8 As String = ""
        Dim bonanschrift9 As String = ""
        Dim bonanschrift10 As String = ""
        Dim bonanschrift11 As String = ""


        Dim underlinebonanschrift1 As Boolean = False
        Dim underlinebonanschrift2 As Boolean = False
        Dim underlinebonanschrift3 As Boolean = False
        Dim underlinebonanschrift4 As Boolean = False
        Dim underlinebonanschrift5 As Boolean = False
        Dim underlinebonanschrift6 As Boolean = False
        Dim underlinebonanschrift7 As Boolean = False
        Dim underlinebonanschrift8 As Boolean = False
        Dim underlinebonanschrift9 As Boolean = False
        Dim underlinebonanschrift10 As Boolean = False
        Dim underlinebonanschrift11 As Boolean = False

        Dim linksbonanschrift1 As Boolean = False
        Dim linksbonanschrift2 As Boolean = False
        Dim linksbonanschrift3 As Boolean = False
        Dim linksbonanschrift4 As Boolean = False
        Dim linksbonanschrift5 As Boolean = False
        Dim linksbonanschrift6 As Boolean = False
        Dim linksbonanschrift7 As Boolean = False
        Dim linksbonanschrift8 As Boolean = False
        Dim linksbonanschrift9 As Boolean = False
        Dim linksbonanschrift10 As Boolean = False
        Dim linksbonanschrift11 As Boolean = False


        Dim breitbonanschrift1 As Boolean = False
        Dim breitbonanschrift2 As Boolean = False
        Dim breitbonanschrift3 As Boolean = False
        Dim breitbonanschrift4 As Boolean = False
        Dim breitbonanschrift5 As Boolean = False
        Dim breitbonanschrift6 As Boolean = False
        Dim breitbonanschrift7 As Boolean = False
        Dim breitbonanschrift8 As Boolean = False
        Dim breitbonanschrift9 As Boolean = False
        Dim breitbonanschrift10 As Boolean = False
        Dim breitbonanschrift11 As Boolean = False

        Dim imagepath As String = ""

        Dim checkbarcode As Boolean = False
        Dim checkpreisanbar As Boolean = False

        Dim artnummer As String = ""

        Dim bonanschrifttext As String = ""
        ' Defaults for the bondruck flags: "0" means off, and any other text means on.
        Dim fett As String = "0"
        Dim unterstrichen As String = "0"
        Dim links As String = "0"
        Dim breit As String = "0"


        ' i is reused as the bondruck row id. It starts at 1, so a first row with a NULL id fills
        ' the first header line.
        i = 1
        log("DRUCKEN")
        log("Lese Daten aus Bondruck(Anschrift)")

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from bondruck"

            con.Open()
            reader = cmd.ExecuteReader

            ' bondruck rows are placed by id: 1 to 10 are header lines, 11 is the footer line, and
            ' 12 holds the logo image path in its text. Rows 13 and 14 use only their fett column,
            ' as switches for printing barcodes and for printing amounts as plain numbers with
            ' "EUR" instead of the currency format. For text lines, unterstrichen sets underline,
            ' links = "0" means centered, and extrabreit enables the larger font size. Ids outside
            ' 1 to 14 are ignored.
            Do While reader.Read()

                If IsDBNull(reader("text")) = False Then
                    bonanschrifttext = reader("text")
                End If
                If IsDBNull(reader("fett")) = False Then
                    fett = reader("fett")
                End If
                If IsDBNull(reader("unterstrichen")) = False Then
                    unterstrichen = reader("unterstrichen")
                End If
                If IsDBNull(reader("links")) = False Then
                    links = reader("links")
                End If
                If IsDBNull(reader("extrabreit")) = False Then
                    breit = reader("extrabreit")
                End If

                If IsDBNull(reader("id")) = False Then
                    i = reader("id")
                End If

                If i = 1 Then
                    bonanschrift1 = bonanschrifttext
                    If unterstrichen = "0" Then
                        underlinebonanschrift1 = False
                    Else
                        underlinebonanschrift1 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift1 = False
                    Else
                        linksbonanschrift1 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift1 = False
                    Else
                        breitbonanschrift1 = True
                    End If


                End If
                If i = 2 Then
                    bonanschrift2 = bonanschrifttext

                    If unterstrichen = "0" Then
                        underlinebonanschrift2 = False
                    Else
                        underlinebonanschrift2 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift2 = False
                    Else
                        linksbonanschrift2 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift2 = False
                    Else
                        breitbonanschrift2 = True
                    End If

                End If
                If i = 3 Then
                    bonanschrift3 = bonanschrifttext

                    If unterstrichen = "0" Then
                        underlinebonanschrift3 = False
                    Else
                        underlinebonanschrift3 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift3 = False
                    Else
                        linksbonanschrift3 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift3 = False
                    Else
                        breitbonanschrift3 = True
                    End If
                End If
                If i = 4 Then
                    bonanschrift4 = bonanschrifttext

                    If unterstrichen = "0" Then
                        underlinebonanschrift4 = False
                    Else
                        underlinebonanschrift4 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift4 = False
                    Else
                        linksbonanschrift4 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift4 = False
                    Else
                        breitbonanschrift4 = True
                    End If
                End If
                If i = 5 Then
                    bonanschrift5 = bonanschrifttext


                    If unterstrichen = "0" Then
                        underlinebonanschrift5 = False
                    Else
                        underlinebonanschrift5 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift5 = False
                    Else
                        linksbonanschrift5 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift5 = False
                    Else
                        breitbonanschrift5 = True
                    End If
                End If
                If i = 6 Then
                    bonanschrift6 = bonanschrifttext


                    If unterstrichen = "0" Then
                        underlinebonanschrift6 = False
                    Else
                        underlinebonanschrift6 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift6 = False
                    Else
                        linksbonanschrift6 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift6 = False
                    Else
                        breitbonanschrift6 = True
                    End If
                End If
                If i = 7 Then
                    bonanschrift7 = bonanschrifttext

                    If unterstrichen = "0" Then
                        underlinebonanschrift7 = False
                    Else
                        underlinebonanschrift7 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift7 = False
                    Else
                        linksbonanschrift7 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift7 = False
                    Else
                        breitbonanschrift7 = True
                    End If
                End If
                If i = 8 Then
                    bonanschrift8 = bonanschrifttext


                    If unterstrichen = "0" Then
                        underlinebonanschrift8 = False
                    Else
                        underlinebonanschrift8 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift8 = False
                    Else
                        linksbonanschrift8 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift8 = False
                    Else
                        breitbonanschrift8 = True
                    End If
                End If
                If i = 9 Then
                    bonanschrift9 = bonanschrifttext


                    If unterstrichen = "0" Then
                        underlinebonanschrift9 = False
                    Else
                        underlinebonanschrift9 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift9 = False
                    Else
                        linksbonanschrift9 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift9 = False
                    Else
                        breitbonanschrift9 = True
                    End If
                End If
                If i = 10 Then
                    bonanschrift10 = bonanschrifttext

                    If unterstrichen = "0" Then
                        underlinebonanschrift10 = False
                    Else
                        underlinebonanschrift10 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift10 = False
                    Else
                        linksbonanschrift10 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift10 = False
                    Else
                        breitbonanschrift10 = True
                    End If
                End If
                If i = 11 Then
                    bonanschrift11 = bonanschrifttext


                    If unterstrichen = "0" Then
                        underlinebonanschrift11 = False
                    Else
                        underlinebonanschrift11 = True
                    End If
                    If links = "0" Then
                        linksbonanschrift11 = False
                    Else
                        linksbonanschrift11 = True
                    End If
                    If breit = "0" Then
                        breitbonanschrift11 = False
                    Else
                        breitbonanschrift11 = True
                    End If
                End If

                If i = 12 Then
                    imagepath = bonanschrifttext

                End If

                If i = 13 Then
                    If fett = "0" Then
                        checkbarcode = False
                    Else
                        checkbarcode = True
                    End If

                End If
                If i = 14 Then
                    If fett = "0" Then
                        checkpreisanbar = False
                    Else
                        checkpreisanbar = True
                    End If


                End If
            Loop
            reader.Close()
            con.Close()
            log("Daten erfolgreich ausgelesen")
        Catch ex As Exception
            log("Fehler beim auslesen aus Bonnummer: " & ex.Message)
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        log("Drucker-Objekte erstellen")
        ' The receipt is assembled in the printer object's buffer. Nothing reaches the device
        ' until the bytes from GetCurrentBuffer are written through RawPrinter at the end. Code
        ' page 1252 is selected before any text is added.
        Dim printer = New EscPosPrinter()
        printer.SetCodepage(EscPosPrinter.PrinterCodepage.Cp1252)
        ' When a path is configured, the logo prints centered. A missing or unreadable image file
        ' is skipped silently.
        If imagepath <> "" Then
            Try
                Using bmp = New Bitmap(imagepath)
                    printer.SetAlignment(EscPosPrinter.Alignment.Center)
                    printer.PrintImage(bmp)
                    Application.DoEvents()
                End Using
            Catch
            End Try
        End If

        ' Each header line applies its own underline, alignment and size, writes its text, then
        ' resets to no underline, left alignment and size (0, 0), so one line's flags never carry
        ' into the next.
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetBarcodeHeight(40)
        If underlinebonanschrift1 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift1 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift1 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift1)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)

        If underlinebonanschrift2 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift2 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift2 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift2)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)

        If underlinebonanschrift3 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift3 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift3 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift3)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)

        If underlinebonanschrift4 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift4 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift4 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift4)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        If underlinebonanschrift5 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift5 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift5 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift5)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        If underlinebonanschrift6 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift6 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift6 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift6)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        If underlinebonanschrift7 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift7 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift7 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift7)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        If underlinebonanschrift8 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift8 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift8 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift8)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        If underlinebonanschrift9 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift9 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift9 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift9)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        If underlinebonanschrift10 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift10 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift10 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift10)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        printer.WriteLine()
        ' The header ends with the timestamp and the receipt number count, the same number stored
        ' in kassenbuch and statistik.
        printer.WriteLine(datum.ToString & "Uhr   Bon: " & count)


        printer.WriteLine()
        printer.WriteLine()

        Dim nettotemp7 As Double = 0.0
        Dim nettotemp8 As Double = 0.0
        Dim nettotemp9 As Double = 0.0
        Dim mwsttemp7 As Double = 0.0
        Dim mwsttemp8 As Double = 0.0
        Dim mwsttemp9 As Double = 0.0

        Dim bruttotemp7 As Double = 0.0

        Dim count7 As Integer = 0
        Dim count8 As Integer = 0
        Dim count9 As Integer = 0
        Dim count0 As Integer = 0

        ' Code 128 with checksum is used both for article EANs and for the receipt-number barcode
        ' at the bottom. The drawn image is sent as a bitmap through PrintImage.
        Dim barcodezeichner As Code128BarcodeDraw
        barcodezeichner = BarcodeDrawFactory.Code128WithChecksum

        For i = 0 To DataGridView1.Rows.Count - 1

            printer.WriteLine(DataGridView1.Item(0, i).Value.ToString)
            ' With barcodes switched on, each line's EAN is fetched by article id from column 7.
            ' An empty or missing EAN prints nothing, and drawing failures are ignored so the
            ' receipt continues.
            If checkbarcode = True Then
                Dim barcodestr1 As String = ""
                Try
                    con2.Open()
                    cmd2.Parameters.Clear()
                    cmd2.CommandText = "select ean from artikel where id=@artikelid"
                    ParameterAnhaengen(cmd2, "@artikelid", DataGridView1.Item(7, i).Value.ToString)
                    reader2 = cmd2.ExecuteReader
                    Do While reader2.Read()

                        If IsDBNull(reader2("ean")) = False Then
                            barcodestr1 = reader2("ean")
                        End If

                    Loop
                    con2.Close()
                    reader2.Close()
                Catch ex As Exception
                    barcodestr1 = ""
                    con2.Close()
                    reader2.Close()
                End Try
                If barcodestr1 <> "" Then

                    Try
                        Using img = barcodezeichner.Draw(barcodestr1, 48), bmp = New Bitmap(img)

                            printer.SetAlignment(EscPosPrinter.Alignment.Left)
                            printer.PrintImage(bmp)
                            Application.DoEvents()

                            printer.WriteLine(barcodestr1)

                        End Using
                    Catch ex As Exception
                    End Try
                End If
            End If

            ' Quantity line, e.g. "  2X      11,90 €      23,80 €" with the C2 format under a
            ' German culture. When the plain-number switch is on, amounts print as "11,90EUR"
            ' instead.
            If checkpreisanbar = False Then
                printer.WriteLine("  " & DataGridView1.Item(2, i).Value.ToString & "X      " & CDbl(DataGridView1.Item(1, i).Value).ToString("C2") & "      " & CDbl(DataGridView1.Item(3, i).Value).ToString("c2"))
            Else
                printer.WriteLine("  " & DataGridView1.Item(2, i).Value.ToString & "X      " & CDbl(DataGridView1.Item(1, i).Value).ToString("n2") & "EUR      " & CDbl(DataGridView1.Item(3, i).Value).ToString("n2") & "EUR")
            End If

            ' The discount note appears only for a non-zero percentage in column 12.
            If CInt(DataGridView1.Item(12, i).Value) <> 0 Then
                printer.WriteLine("  (inklusive " & DataGridView1.Item(12, i).Value.ToString & "% Rabatt)")
            End If

            printer.WriteLine()

            ' Tax summary: lines are grouped by exact text match of the tax cell against the three
            ' configured rates. The checks are separate Ifs, so a rate configured twice collects
            ' the line twice. nettotemp accumulates gross amounts (price × quantity), and mwsttemp
            ' accumulates gross ÷ (1 + rate/100), the net share. Example: rate 19 and one line of
            ' 11.90 × 2 give nettotemp7 23.80 and mwsttemp7 20.00. count7 to count9 and count0
            ' only mark that a group was used.
            If DataGridView1.Item(6, i).Value.ToString = steuersatz1 Then
                nettotemp7 += (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                mwsttemp7 += ((CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value)) / (CDbl(steuersatz1) / 100 + 1))
                count7 = 1
            End If
            If DataGridView1.Item(6, i).Value.ToString = steuersatz2 Then
                nettotemp8 += (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                mwsttemp8 += ((CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value)) / (CDbl(steuersatz2) / 100 + 1))
                count8 = 1
            End If
            If DataGridView1.Item(6, i).Value.ToString = steuersatz3 Then
                nettotemp9 += (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                mwsttemp9 += ((CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value)) / (CDbl(steuersatz3) / 100 + 1))
                count9 = 1
            End If
            ' Lines whose tax text is "0" are summed gross into bruttotemp7 for the 0 % row.
            If DataGridView1.Item(6, i).Value.ToString = "0" Then
                bruttotemp7 += (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                count0 = 1
            End If

            artnummer = ""
        Next


        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()
        ' Each row prints the rate, then mwsttemp (the net share) under Netto, then nettotemp −
        ' mwsttemp (the tax) under MwST., then nettotemp under Brutto. For the example this prints
        ' 19%, 20.00, 3.80 and 23.80.
        printer.WriteLine("Steuer Netto     MwST.     Brutto")
        If checkpreisanbar = False Then
            If count7 = 1 Then
                printer.WriteLine(steuersatz1 & "%    " & mwsttemp7.ToString("c2") & "   " & (nettotemp7 - mwsttemp7).ToString("c2") & "   " & nettotemp7.ToString("c2"))
            End If

            If count8 = 1 Then
                printer.WriteLine(steuersatz2 & "%    " & mwsttemp8.ToString("c2") & "   " & (nettotemp8 - mwsttemp8).ToString("c2") & "   " & nettotemp8.ToString("c2"))
            End If
            If count9 = 1 Then
                printer.WriteLine(steuersatz3 & "%    " & mwsttemp9.ToString("c2") & "   " & (nettotemp9 - mwsttemp9).ToString("c2") & "   " & nettotemp9.ToString("c2"))
            End If

            ' The 0 % row prints when count0 is 1 and no configured rate is itself "0", as those
            ' lines already appear on that rate's row. Its tax column is always 0.
            If Not (steuersatz1 = "0" Or steuersatz2 = "0" Or steuersatz3 = "0") Then
                If count0 = 1 Then
                    printer.WriteLine("0%    " & bruttotemp7.ToString("c2") & "    " & (bruttotemp7 - bruttotemp7).ToString("c2") & "   " & bruttotemp7.ToString("c2"))
                End If
            End If
        Else
            ' Same summary rows, printed as plain numbers with an "EUR" suffix when the switch
            ' from bondruck row 14 is on.
            If count7 = 1 Then
                printer.WriteLine(steuersatz1 & "%    " & mwsttemp7.ToString("n2") & "EUR  " & (nettotemp7 - mwsttemp7).ToString("n2") & "EUR  " & nettotemp7.ToString("n2") & "EUR")
            End If

            If count8 = 1 Then
                printer.WriteLine(steuersatz2 & "%    " & mwsttemp8.ToString("n2") & "EUR  " & (nettotemp8 - mwsttemp8).ToString("n2") & "EUR  " & nettotemp8.ToString("n2") & "EUR")
            End If
            If count9 = 1 Then
                printer.WriteLine(steuersatz3 & "%    " & mwsttemp9.ToString("n2") & "EUR  " & (nettotemp9 - mwsttemp9).ToString("n2") & "EUR  " & nettotemp9.ToString("n2") & "EUR")
            End If

            If Not (steuersatz1 = "0" Or steuersatz2 = "0" Or steuersatz3 = "0") Then
                If count0 = 1 Then
                    printer.WriteLine("0%    " & bruttotemp7.ToString("n2") & "EUR   " & (bruttotemp7 - bruttotemp7).ToString("n2") & "EUR  " & bruttotemp7.ToString("n2") & "EUR")
                End If
            End If

        End If
        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()

        ' The total is printed from lblbrutto in the larger font and underlined. If the label is
        ' not numeric, it prints 0.
        printer.SetFontSize(1, 1)
        printer.Write("Gesamt: ")
        printer.SetUnderline(True, True)

        Dim bargeld As Double = 0.0
        Try
            bargeld = CDbl(lblbrutto.Text)
        Catch ex As Exception
            bargeld = 0.0
        End Try
        printer.SetAlignment(EscPosPrinter.Alignment.Right)
        If checkpreisanbar = False Then
            printer.Write(bargeld.ToString("c2"))
        Else
            printer.Write(bargeld.ToString("n2") & "EUR")
        End If
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        printer.SetUnderline(False, False)
        printer.WriteLine()
        printer.WriteLine()
        ' If an amount was entered, the tendered and change strings kgeld and rgeld are printed.
        ' With the field empty, the receipt shows the total as tendered and zero change, the same
        ' values the ledger got through the kgeld and rgeld fallbacks.
        If checkpreisanbar = False Then
            If tbkundengeld.Text <> "" Then
                printer.WriteLine("Geld gegeben: " & CDbl(kgeld).ToString("c2"))
                printer.WriteLine("Geld retour:  " & CDbl(rgeld).ToString("c2"))
            Else
                printer.WriteLine("Geld gegeben: " & CDbl(lblbrutto.Text).ToString("c2"))
                Dim test As Double = 0.0
                printer.WriteLine("Geld retour:  " & test.ToString("c2"))
            End If
        Else
            If tbkundengeld.Text <> "" Then
                printer.WriteLine("Geld gegeben: " & CDbl(kgeld).ToString("n2") & "EUR")
                printer.WriteLine("Geld retour:  " & CDbl(rgeld).ToString("n2") & "EUR")
            Else
                printer.WriteLine("Geld gegeben: " & CDbl(lblbrutto.Text).ToString("n2") & "EUR")
                Dim test As Double = 0.0
                printer.WriteLine("Geld retour:  " & test.ToString("n2") & "EUR")
            End If
        End If
        printer.WriteLine()

        Dim endbediener As String = ""

        ' The name after "Es bediente Sie:" is rgname from users for the logged-in user in
        ' Form1.tsslbluser. Any failure is ignored, and the line prints with an empty name.
        Try
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from users " & " where users= @users "
            ParameterAnhaengen(cmd, "@users", Form1.tsslbluser.Text)

            con.Open()
            reader = cmd.ExecuteReader

            Do While reader.Read()
                If IsDBNull(reader("rgname")) = False Then
                    endbediener = reader("rgname")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
        End Try

        printer.WriteLine("Es bediente Sie: " & endbediener)
        printer.WriteLine()


        If underlinebonanschrift11 = True Then
            printer.SetUnderline(True, True)
        End If
        If linksbonanschrift11 = False Then
            printer.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If breitbonanschrift11 = True Then
            printer.SetFontSize(0, 1)
        End If
        printer.WriteLine(bonanschrift11)
        printer.SetUnderline(False, False)
        printer.SetAlignment(EscPosPrinter.Alignment.Left)
        printer.SetFontSize(0, 0)
        printer.WriteLine()
        ' The receipt number itself is printed as a centered Code 128 barcode with a height
        ' argument of 96, twice the 48 used for article barcodes, followed by the number as text.
        If checkbarcode = True Then
            Dim strBarcode As String = count.ToString
            Try
                Using img = barcodezeichner.Draw(strBarcode, 96), bmp = New Bitmap(img)

                    printer.SetAlignment(EscPosPrinter.Alignment.Center)
                    printer.PrintImage(bmp)
                    Application.DoEvents()

                    printer.WriteLine(strBarcode)

                End Using
            Catch ex As Exception
            End Try

            printer.SetAlignment(EscPosPrinter.Alignment.Left)
        End If
        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()
        printer.WriteLine()


        printer.CutPaper(True)

        ' kassenlade simulieren
        Dim kassenladepin As String = "2"
        Dim kassenladeontime As Byte
        Dim kassenladeofftime As Byte

        Dim kassenladekicksimulation As Boolean = True

        Try
            Application.DoEvents()
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from kassenlade where terminalid=@terminalid "
            ParameterAnhaengen(cmd, "@terminalid", CStr(lokaleid))

            con.Open()
            reader = cmd.ExecuteReader

            Do While reader.Read()

                If IsDBNull(reader("pin")) = False Then
                    kassenladepin = reader("pin")
                End If

                If IsDBNull(reader("ontime")) = False Then
                    kassenladeontime = reader("ontime")
                End If
                If IsDBNull(reader("offtime")) = False Then
                    kassenladeofftime = reader("offtime")
                End If

            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try
        If kassenladepin = "2" Then
            kassenladekicksimulation = False
        End If
        printer.SendDrawerKickoutPulse(kassenladekicksimulation, kassenladeontime, kassenladeofftime)


        ' All buffered bytes go to the printer named in lbldrucker as one raw document titled
        ' "Kassenbon". The sale is already recorded at this point, so a printing failure only
        ' shows the message and the checkout still finishes.
        Dim bytes = printer.GetCurrentBuffer()


        Try
            Using MyPrinter = New RawPrinter(drucker)
                Using MyDocument As RawPrinter.RawDocumentStream = MyPrinter.CreateDocument("Kassenbon")
                    MyDocument.Write(bytes, 0, bytes.Length)
                End Using
            End Using
        Catch
            MsgBox("Bitte wählen Sie einen passenden Bon-Drucker.")
        End Try

        log("Druck abgeschlossen")
        log("Kassiervorgang beendet.")


        ' Refreshes the cash-store grid on the settings control with this terminal's
        ' kasselokalspeicher rows, newest id first, so the updated gesamtbetrag becomes visible.
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kasselokalspeicher where pid= '" & lokaleid & "' order by id DESC"


            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            Dim myDataSet As New DataSet()

            myOleDbDataAdapter.Fill(myDataSet, "kasse")


            Form1.UcPOSEinstellungen1.DataGridView1.DataSource = myDataSet
            Form1.UcPOSEinstellungen1.DataGridView1.DataMember = "kasse"

            con.Close()

        Catch ex As Exception

            con.Close()
            MsgBox(ex.Message)
        End Try

        ' Resets the sale screen for the next customer. The cart rows are cleared, the three tax
        ' labels are set to "0" and hidden along with Label9, Label10 and Label13, and the net and
        ' gross totals return to "0".
        Panel2.Visible = False
        Try
            DataGridView1.Rows.Clear()
            lblsteuer3.Text = "0"
            lblsteuer2.Text = "0"
            lblsteuer1.Text = "0"
            lblsteuer1.Visible = False
            lblsteuer2.Visible = False
            lblsteuer3.Visible = False
            Label10.Visible = False
            Label9.Visible = False
            Label13.Visible = False
            lblnetto.Text = "0"
            lblbrutto.Text = "0"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Input state is cleared too: the tendered and change fields are emptied, cbausgabe is
        ' unchecked and hidden, and Button2 and Button12 are disabled. kasseaktualisieren runs
        ' before the cursor is restored and Button5 is re-enabled, and farbe runs after.
        pntastatur.Visible = False
        Button2.Enabled = False
        Button12.Enabled = False
        tbkundengeld.Text = ""
        cbausgabe.Checked = False
        cbausgabe.Visible = False
        tbrückgeld.Text = ""

        kasseaktualisieren()
        Me.Cursor = Cursors.Default
        Button5.Enabled = True
        farbe()

        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Creates the parameter through the command's own CreateParameter, so the same helper serves
    ''' cmd and cmd2 whatever provider type they are. Each parameter is appended at the end of
    ''' Parameters, so call order decides its position, which matters for providers that bind by
    ''' position. Every caller here passes a string, and the value is stored as given, leaving
    ''' conversion to the database.
    ''' </summary>
    Private Sub ParameterAnhaengen(ByVal befehl As System.Data.IDbCommand, ByVal name As String, ByVal wert As Object)
        Dim p As System.Data.IDbDataParameter = befehl.CreateParameter()
        p.ParameterName = name
        p.Value = wert
        befehl.Parameters.Add(p)
    End Sub

End Class
