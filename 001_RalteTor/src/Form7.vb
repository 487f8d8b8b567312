' Exports the invoices listed in DGV to a text file of semicolon-separated, double-quoted fields.
' For each invoice it reads the full record, the customer number and, for paid invoices, the
' payment details, from either a SQL Server Compact file or a MySQL server. Form7_Load must run
' before Button1_Click, because it picks the provider from pw.sqlauswahl and builds the shared
' cmd/con and cmd2/con2 pairs. cmd/con carry the outer invoice query, and cmd2/con2 are opened and
' closed for each nested customer and payment lookup. AddParameter lets the same query code work
' with either provider, and log writes timestamped lines only when pw.debug is True.
Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports System.Data.SqlServerCe

Partial Public Class Form7
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Appends one line of the form "timestamp:: text" to debug.txt in the executable's folder. It
    ''' always returns an empty string, so callers can ignore the result.
    ''' </summary>
    Public Function log(ByVal text As String) As String
        Dim debugpath As String = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Adds a trailing backslash only when it is missing, so "C:\App" and "C:\App\" both lead
        ' to "C:\App\debug.txt".
        If debugpath.EndsWith("\") Then
        Else
            debugpath = debugpath & "\"
        End If
        debugpath = debugpath & "debug.txt"
        ' Append mode (True) keeps earlier entries. Opening the file is outside the Try, so an
        ' error here reaches the caller; only a failing WriteLine is swallowed.
        Dim objWriter As New System.IO.StreamWriter(debugpath, True)
        Try
            objWriter.WriteLine(Now & ":: " & text)
        Catch ex As Exception
        End Try
        objWriter.Close()
        Return ""
    End Function

    ''' <summary>
    ''' Creates the parameter through the command's own CreateParameter, so its type matches the
    ''' provider that cmd or cmd2 was built for. This lets the export write each query only once for
    ''' both SQL Server Compact and MySQL.
    ''' </summary>
    Private Sub AddParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal value As Object)
        Dim param As System.Data.Common.DbParameter = command.CreateParameter()
        param.ParameterName = name
        param.Value = value
        command.Parameters.Add(param)
    End Sub

    ''' <summary>
    ''' Chooses the database provider and builds every command, connection and adapter field from
    ''' it. If pw.sqlauswahl is neither "sqlce" nor "mysql", none of these fields are assigned here.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If pw.debug = True Then
            log("F7#24:: lade F7")
        End If

        sAppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If sAppPath.EndsWith("\") Then
        Else
            sAppPath = sAppPath & "\"
        End If

        ' The SQL Server Compact database is expected as db.sdf next to the executable.
        dbfile = sAppPath & "db.sdf"


        If pw.sqlauswahl = "sqlce" Then

            ' The first command exists only to supply an empty CommandText to the constructor
            ' below, which binds the new command to con.
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)


            cmd2 = New SqlCeCommand
            ' A second, separate connection lets the nested customer and payment lookups run while
            ' con still holds the open outer reader.
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con

            parameters = New SqlCeParameter


        ElseIf pw.sqlauswahl = "mysql" Then

            cmd = New MySqlCommand
            ' The connection string is built by joining the pw settings, so each value becomes one
            ' key of the string in the order shown.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter

            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter
            cmd.Connection = con

            ' The MySQL branch sets up the same set of fields as the sqlce branch, so later code
            ' can use them without knowing the provider.
            parameters = New MySqlParameter


        End If


        ' Shows the four labels once the connections are prepared.
        Label3.Visible = True
        Label2.Visible = True
        Label4.Visible = True
        Label1.Visible = True


    End Sub

    ''' <summary>
    ''' Writes a header row and then one row for every invoice record that matches each grid row.
    ''' Customer and payment data are looked up per record through cmd2/con2.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim save As New SaveFileDialog
        save.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"

        save.Title = "Datei für den Export wählen"
        save.ShowDialog()
        ' A cancelled dialog leaves FileName empty, and nothing is exported.
        If save.FileName = "" Then
        Else

            Dim adat As Date
            Dim anr, abestnr, afirma, an, av, astra, ahsnr, aplz, aort, aland, akdnr As String

            Dim gestnet, gesteuer As Double

            Dim bezahltam As Date


            Me.Cursor = Cursors.WaitCursor
            ' The fields start empty so that the first record has defaults for any NULL column.
            anr = ""
            abestnr = ""
            afirma = ""
            an = ""
            av = ""
            astra = ""
            ahsnr = ""
            aplz = ""
            aort = ""
            aland = ""
            gestnet = 0
            gesteuer = 0.0
            akdnr = ""

            sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            If sAppPath.EndsWith("\") Then
            Else
                sAppPath = sAppPath & "\"
            End If
            sAppPath = sAppPath & "db.sdf"


            Dim SavePath As String = save.FileName
            Try
                ' Deletes an existing file first. A failure to delete is only logged, because the
                ' StreamWriter below opens the file with append False and overwrites it anyway.
                If System.IO.File.Exists(SavePath) Then
                    System.IO.File.Delete(SavePath)
                    If pw.debug = True Then
                        log("F7#70:: Exportfile wird überschrieben:" & SavePath)
                    End If
                End If
            Catch ex As Exception
                If pw.debug = True Then
                    log("F7#75:: FEHLER: beim Exportfile überschreiben: " & ex.Message)
                End If
            End Try
            Application.DoEvents()

            Dim myStreamWriter As New StreamWriter(SavePath, False)
            ' The header names 17 columns, and both WriteLine calls in the loop emit fields in
            ' this same order.
            myStreamWriter.WriteLine("""ID"";""Rechnungsnummer"";""Firma"";""Nachname"";""Vorname"";""Strasse"";""Hausnummer"";""PLZ"";""Ort"";""Land"";""Netto"";""MwSt"";""Brutto"";""Rechnungsdatum"";""bezahlt am"";""bezahlt mit"";""Kundennummer""")


            Dim zz As String = ""
            Dim zz2 As String = ""
            Dim bez As Integer = 0
            Dim bruttoges As Double = 0.0
            ' Cells 1 and 2 of each row must hold values, since ToString runs before the Try and
            ' would throw on Nothing.
            For i = 0 To DGV.RowCount - 1
                zz = DGV.Rows(i).Cells(1).Value.ToString
                zz2 = DGV.Rows(i).Cells(2).Value.ToString

                Try
                    ' A grid row can match several records, and each of them produces its own
                    ' output line.
                    cmd.CommandText = "select * from auftragzwei where art =@art AND rechnungsnummer =@rechnungsnummer "
                    cmd.Parameters.Clear()
                    AddParameter(cmd, "@art", zz)
                    AddParameter(cmd, "@rechnungsnummer", zz2)
                    ' con is opened once per grid row and closed before the next one, so it must
                    ' be closed on entry.
                    con.Open()
                    reader = cmd.ExecuteReader()

                    ' These variables are set once before the loop. Apart from bezahlt, a NULL
                    ' column keeps the value from the previous record instead of going blank.
                    Do While reader.Read()
                        If IsDBNull(reader("id")) = True Then
                        Else
                            anr = reader("id")
                        End If

                        If IsDBNull(reader("rechnungsnummer")) = True Then
                        Else
                            abestnr = reader("rechnungsnummer")
                        End If

                        If IsDBNull(reader("firma")) = True Then
                        Else
                            afirma = reader("firma")
                        End If

                        If IsDBNull(reader("nachname")) = True Then
                        Else
                            av = reader("nachname")
                        End If

                        If IsDBNull(reader("vorname")) = True Then
                        Else
                            an = reader("vorname")
                        End If

                        If IsDBNull(reader("strasse")) = True Then
                        Else
                            astra = reader("strasse")
                        End If

                        If IsDBNull(reader("hausnummer")) = True Then
                        Else
                            ahsnr = reader("hausnummer")
                        End If

                        If IsDBNull(reader("plz")) = True Then
                        Else
                            aplz = reader("plz")
                        End If

                        If IsDBNull(reader("ort")) = True Then
                        Else
                            aort = reader("ort")
                        End If

                        If IsDBNull(reader("land")) = True Then
                        Else
                            aland = reader("land")
                        End If

                        If IsDBNull(reader("gesamtnetto")) = True Then
                        Else
                            gestnet = reader("gesamtnetto")
                        End If

                        If IsDBNull(reader("gesamtsteuer")) = True Then
                        Else
                            gesteuer = reader("gesamtsteuer")
                        End If

                        If IsDBNull(reader("rechnungsdatum")) = True Then
                        Else
                            ' ToShortDateString is converted back into a Date, which drops the
                            ' time of day, for example 14:30 becomes midnight of the same day.
                            adat = CDate(reader("rechnungsdatum")).ToShortDateString
                        End If

                        If IsDBNull(reader("bezahlt")) = True Then
                            bez = 0
                        Else
                            ' A nonzero bezahlt value sends the record down the payment lookup
                            ' branch below.
                            bez = reader("bezahlt")
                        End If

                        Try
                            ' Unlike the other fields, akdnr is reset for every record, so a
                            ' customer missing from kunden gives an empty Kundennummer.
                            akdnr = ""
                            ' The customer is matched by exact equality on four fields taken from
                            ' this invoice record.
                            cmd2.CommandText = "select * from kunden where nachname =@nachname AND vorname =@vorname AND PLZ =@plz AND firma =@firma"
                            cmd2.Parameters.Clear()
                            AddParameter(cmd2, "@nachname", av)
                            AddParameter(cmd2, "@vorname", an)
                            AddParameter(cmd2, "@plz", aplz)
                            AddParameter(cmd2, "@firma", afirma)
                            con2.Open()
                            reader2 = cmd2.ExecuteReader()

                            ' If several customers match, the last Kundennummer read wins. If none
                            ' match, akdnr stays empty.
                            Do While reader2.Read()
                                If IsDBNull(reader2("Kundennummer")) = True Then
                                Else
                                    akdnr = reader2("Kundennummer")
                                End If
                            Loop
                            reader2.Close()
                            con2.Close()
                        Catch ex As Exception
                            ' Closes reader2 and con2 so the next record can reopen con2. The
                            ' error is shown, and the export goes on with akdnr empty.
                            If reader2 IsNot Nothing Then reader2.Close()
                            con2.Close()
                            MsgBox(ex.Message)
                        End Try
                        bruttoges = 0
                        ' Gross is net plus tax, for example 100 + 19 gives 119. It is written
                        ' with the current culture's decimal separator.
                        bruttoges = gesteuer + gestnet


                        ' Removes CR/LF pairs so a multi-line company name cannot split the
                        ' exported row. Lone CR or LF characters stay.
                        If afirma.Contains(Chr(13) & Chr(10)) Then
                            afirma = afirma.Replace(Chr(13) & Chr(10), "")
                        End If

                        Dim bezahltmitx As String = ""

                        ' Paid records fill the "bezahlt am" and "bezahlt mit" columns from
                        ' auftragbezahlt. Unpaid records write those two columns as empty quoted
                        ' fields.
                        If bez <> 0 Then

                            Try
                                ' Reset for each paid record. If no auftragbezahlt row matches,
                                ' the default Date value is written and bezahltmitx stays empty.
                                bezahltam = Nothing
                                cmd2.CommandText = "select * from auftragbezahlt where rgnr =@rgnr  "
                                cmd2.Parameters.Clear()
                                AddParameter(cmd2, "@rgnr", abestnr)
                                con2.Open()
                                reader2 = cmd2.ExecuteReader()

                                ' If several payment rows exist for one invoice, the date and
                                ' method of the last row read are written.
                                Do While reader2.Read()
                                    If IsDBNull(reader2("datum")) = True Then
                                    Else
                                        bezahltam = reader2("datum")
                                    End If

                                    If IsDBNull(reader2("bezahltmit")) = True Then
                                    Else
                                        bezahltmitx = reader2("bezahltmit")
                                    End If
                                Loop
                                reader2.Close()
                                con2.Close()
                            Catch ex As Exception
                                ' A failed payment lookup is reported, and the row is still
                                ' written with whatever payment values were read.
                                If reader2 IsNot Nothing Then reader2.Close()
                                con2.Close()
                                MsgBox(ex.Message)
                            End Try
                            'hier schreiben in datei

                            myStreamWriter.WriteLine("""" & anr & """;""" & abestnr & """;""" & afirma & """;""" & av & """;""" & an & """;""" & astra & """;""" & ahsnr & """;""" & aplz & """;""" & aort & """;""" & aland & """;""" & gestnet & """;""" & gesteuer & """;""" & bruttoges & """;""" & adat & """;""" & bezahltam & """;""" & bezahltmitx & """;""" & akdnr & """")


                        Else
                            'hier schreiben in datei

                            myStreamWriter.WriteLine("""" & anr & """;""" & abestnr & """;""" & afirma & """;""" & av & """;""" & an & """;""" & astra & """;""" & ahsnr & """;""" & aplz & """;""" & aort & """;""" & aland & """;""" & gestnet & """;""" & gesteuer & """;""" & bruttoges & """;""" & adat & """;""" & """;""" & """;""" & akdnr & """")


                        End If
                    Loop
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    ' Any error in the invoice query stops the whole export. The file keeps the
                    ' rows written so far, the cursor is restored, and the success message is
                    ' skipped.
                    If reader IsNot Nothing Then reader.Close()
                    con.Close()
                    MsgBox(ex.Message)
                    myStreamWriter.Close()

                    Me.Cursor = Cursors.Default
                    If pw.debug = True Then
                        log("F7#178:: FEHLER: beim Daten in Exportfile schreiben: " & ex.Message)
                    End If
                    Exit Sub
                End Try

            Next
            ' Reached only after every grid row was processed without an outer error.
            Me.Cursor = Cursors.Default

            If pw.debug = True Then
                log("F7#172:: Daten in Exportfile geschrieben: " & SavePath)
            End If
            ' Closing the writer flushes the buffered rows to the file.
            myStreamWriter.Close()

            MsgBox("Die Daten wurden nach " & SavePath & " exportiert und können jetzt mit anderen Programmen weiterverarbeitet werden.")

        End If
    End Sub

End Class
Partial Public Class ucuebersicht
    ''' <summary>
    ''' Handles the context menu's Opening event without doing anything and without cancelling, so
    ''' the menu opens normally.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub
End Class
