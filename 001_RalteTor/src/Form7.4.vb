' Exports the order overview shown in the DGV grid in three ways: printing it, writing it as an
' XML spreadsheet that is then opened, or building a semicolon-separated text file from the
' database plus a spreadsheet copy and attaching both to an email. Both export paths build file
' names from the running assembly's folder and delete any earlier file before writing. The text
' export looks up each grid row in the auftragzwei table by its column 1 and column 2 values. For
' paid records it also queries auftragbezahlt through cmd2/con2, while cmd/con stay open for the
' outer reader.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Data.Sql
Imports System.Reflection
Imports System.Windows.Forms


Partial Public Class Form7
    Inherits System.Windows.Forms.Form



    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The heading text is assigned before Print_DataGridView runs, so the print call sees it;
        ' for example, a Label5 text of "Kunde X" gives "Kunde X Auftragsübersicht".
        pw.ueberschrift = Label5.Text & " " & "Auftragsübersicht"
        Print_DataGridView(DGV)
    End Sub

    Private Sub SetParameter(ByVal command As Common.DbCommand, ByVal name As String, ByVal value As Object)
        Dim param As Common.DbParameter = command.CreateParameter()
        param.ParameterName = name
        param.Value = value
        command.Parameters.Add(param)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' export to excel

        'Path hollen
        sAppPath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        ' A trailing backslash is ensured so file names can be appended directly to the folder
        ' path.
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        Dim sFile As String = sAppPath & "Auftragsübersicht.xls"
        ' After this line sAppPath points at the database file rather than the folder; sFile
        ' already holds the export path.
        sAppPath &= "db.sdf"

        'ggf. die Datei löschen
        Try
            ' An earlier export is removed first; if deleting fails, for example because the file
            ' is still open elsewhere, the message is shown and nothing is written.
            If System.IO.File.Exists(sFile) Then
                System.IO.File.Delete(sFile)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        'Exportstring erzeugen

        Dim temp As String = ""

        ' False overwrites the file. The output uses the XML spreadsheet format, in which style ID
        ' 1 is defined as bold and is then applied to the header row.
        Dim xmlstream As StreamWriter = New StreamWriter(sFile, False)
        xmlstream.WriteLine("<?xml version=""1.0""?>")
        xmlstream.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        xmlstream.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")

        'Header
        xmlstream.WriteLine("    <ss:Styles>")
        xmlstream.WriteLine("        <ss:Style ss:ID=""1"">")
        xmlstream.WriteLine("           <ss:Font ss:Bold=""1""/>")
        xmlstream.WriteLine("        </ss:Style>")
        xmlstream.WriteLine("    </ss:Styles>")
        xmlstream.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        xmlstream.WriteLine("        <ss:Table>")

        'Spaltenbreiten einstellen
        For j As Integer = 0 To DGV.Columns.Count - 1
            ' Each grid column's Width is written as the sheet's column width, so the sheet
            ' follows the on-screen layout.
            xmlstream.WriteLine("            <ss:Column ss:Width=""{0}""/>", DGV.Columns(j).Width)
        Next

        'Spaltenüberschriften
        xmlstream.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For j As Integer = 0 To DGV.Columns.Count - 1
            xmlstream.WriteLine("                <ss:Cell>")
            ' Escape turns characters such as &, < and quotes into entities, so a header "A&B" is
            ' written as A&amp;B and the XML stays well formed.
            xmlstream.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(DGV.Columns(j).HeaderText)))
            xmlstream.WriteLine("                </ss:Cell>")
        Next
        xmlstream.WriteLine("            </ss:Row>")


        'Daten
        For i As Integer = 0 To DGV.RowCount - 1
            ' Each grid row becomes one sheet row with the grid row's height; every cell is typed
            ' String, so numbers and dates keep the text the grid shows.
            xmlstream.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DGV.Rows(i).Height))
            For j As Integer = 0 To DGV.Columns.Count - 1
                xmlstream.WriteLine("                <ss:Cell>")
                Try

                    ' A cell whose Value is Nothing throws on ToString; the catch writes an empty
                    ' cell instead, so each row keeps the same number of cells as the header.
                    temp = DGV(j, i).Value.ToString
                Catch ex As Exception
                    temp = ""
                End Try
                xmlstream.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(temp)))
                xmlstream.WriteLine("                </ss:Cell>")
            Next
            xmlstream.WriteLine("            </ss:Row>")
        Next


        'Footer
        xmlstream.WriteLine("        </ss:Table>")
        xmlstream.WriteLine("    </ss:Worksheet>")
        xmlstream.WriteLine("</ss:Workbook>")

        ' Closing flushes the writer, so the file is complete on disk before it is handed to
        ' another program.
        xmlstream.Close()

        'Excel starten

        Try
            Dim Zielproc As Process = New Process()

            ' Starting a document path lets the shell open it with the program registered for
            ' .xls; any failure to open is ignored, and the written file stays in place.
            Zielproc.StartInfo.FileName = sFile
            Zielproc.Start()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Builds the text export from database records matched to the grid rows, then writes the
    ''' spreadsheet from the grid cells, then attaches both files to an email addressed from the
    ''' settings table.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'export to txt?
        Dim rechnungsdatum As Date
        Dim idWert As String = ""
        Dim rechnungsnummerWert As String = ""
        Dim firmaWert As String = ""
        Dim nachnameWert As String = ""
        Dim vornameWert As String = ""
        Dim strasseWert As String = ""
        Dim hausnummer As String = ""
        Dim plzWert As String = ""
        Dim ortWert As String = ""
        Dim landWert As String = ""
        Dim nettoWert As Double = 0
        Dim steuer As Double = 0
        Dim gesamt As Double = 0

        'Path hollen
        sAppPath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        Dim sFile As String = sAppPath & "Auftragsübersicht.txt"
        Dim sFilexls As String = sAppPath & "Auftragsübersicht.xls"
        sAppPath &= "db.sdf"

        'ggf. die Datei löschen
        Try
            If System.IO.File.Exists(sFile) Then
                System.IO.File.Delete(sFile)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        'ggf. die Datei löschen
        Try
            If System.IO.File.Exists(sFilexls) Then
                System.IO.File.Delete(sFilexls)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Lets pending window messages run before the export loop starts.
        Application.DoEvents()
        'Datei erstellen
        Dim sw As New System.IO.StreamWriter(sFile, True)
        ' The header names 16 columns; every data line below also writes 16 quoted fields
        ' separated by semicolons.
        sw.WriteLine("""ID"";""Rechnungsnummer"";""Firma"";""Nachname"";""Vorname"";""Strasse"";""Hausnummer"";""PLZ"";""Ort"";""Land"";""Netto"";""MwSt"";""Brutto"";""Rechnungsdatum"";""bezahlt am"";""bezahlt mit""")

        Dim art As String = ""
        Dim rgnr As String = ""
        Dim bez As Integer = 0
        For x = 0 To DGV.RowCount - 1

            ' Column 1 supplies art and column 2 the invoice number; together they select the
            ' matching auftragzwei rows, and each matching row gives its own output line.
            art = DGV.Rows(x).Cells(1).Value.ToString
            rgnr = DGV.Rows(x).Cells(2).Value.ToString

            Try

                cmd.CommandText = "select * from auftragzwei where art = @art AND rechnungsnummer = @rgnr "
                cmd.Parameters.Clear()
                SetParameter(cmd, "@art", art)
                SetParameter(cmd, "@rgnr", rgnr)
                con.Open()
                reader = cmd.ExecuteReader
                While reader.Read()
                    ' All fields are reset for each record, so a NULL column gives an empty field
                    ' instead of the previous record's value.
                    idWert = "" : rechnungsnummerWert = "" : firmaWert = "" : nachnameWert = "" : vornameWert = "" : strasseWert = ""
                    hausnummer = "" : plzWert = "" : ortWert = "" : landWert = "" : nettoWert = 0 : steuer = 0 : rechnungsdatum = Nothing
                    If Not IsDBNull(reader("id")) Then idWert = reader("id")
                    If Not IsDBNull(reader("rechnungsnummer")) Then rechnungsnummerWert = reader("rechnungsnummer")
                    If Not IsDBNull(reader("firma")) Then firmaWert = reader("firma")
                    If Not IsDBNull(reader("nachname")) Then nachnameWert = reader("nachname")
                    If Not IsDBNull(reader("vorname")) Then vornameWert = reader("vorname")
                    If Not IsDBNull(reader("strasse")) Then strasseWert = reader("strasse")
                    If Not IsDBNull(reader("hausnummer")) Then hausnummer = reader("hausnummer")
                    If Not IsDBNull(reader("plz")) Then plzWert = reader("plz")
                    If Not IsDBNull(reader("ort")) Then ortWert = reader("ort")
                    If Not IsDBNull(reader("land")) Then landWert = reader("land")
                    If Not IsDBNull(reader("gesamtnetto")) Then nettoWert = reader("gesamtnetto")
                    If Not IsDBNull(reader("gesamtsteuer")) Then steuer = reader("gesamtsteuer")
                    ' Only the short date form is kept, which drops the time part.
                    If Not IsDBNull(reader("rechnungsdatum")) Then rechnungsdatum = CDate(reader("rechnungsdatum")).ToShortDateString
                    bez = 0
                    ' A non-zero bezahlt marks the record as paid; NULL leaves bez at 0, which
                    ' counts as unpaid.
                    If Not IsDBNull(reader("bezahlt")) Then bez = reader("bezahlt")
                    gesamt = 0
                    ' The gross amount is net plus tax; for example, 100 and 19 give 119.
                    gesamt = nettoWert + steuer
                    Dim datumbez As Date = Nothing
                    Dim bezalhtmit As String = ""
                    If bez <> 0 Then
                        Try

                            ' Payment details are looked up by the record's invoice number; if
                            ' several rows match, the values from the last row read are kept.
                            cmd2.CommandText = "select * from auftragbezahlt where rgnr = @rgnr  "
                            cmd2.Parameters.Clear()
                            SetParameter(cmd2, "@rgnr", rechnungsnummerWert)

                            con2.Open()
                            reader2 = cmd2.ExecuteReader
                            While reader2.Read()
                                If Not IsDBNull(reader2("datum")) Then datumbez = reader2("datum")
                                If Not IsDBNull(reader2("bezahltmit")) Then bezalhtmit = reader2("bezahltmit")
                            End While
                            reader2.Close()
                            con2.Close()

                        Catch ex As Exception
                            ' A failed payment lookup is reported, but the line below is still
                            ' written with the payment date and method left at their defaults.
                            If reader2 IsNot Nothing Then reader2.Close()
                            con2.Close()
                            MsgBox(ex.Message)
                        End Try

                        ' Paid records end with the payment date and payment method as the last
                        ' two fields.
                        sw.WriteLine("""" & idWert & """;""" & rechnungsnummerWert & """;""" & firmaWert & """;""" & nachnameWert & """;""" & vornameWert & """;""" & strasseWert & """;""" & hausnummer & """;""" & plzWert & """;""" & ortWert & """;""" & landWert & """;""" & nettoWert & """;""" & steuer & """;""" & gesamt & """;""" & rechnungsdatum & """;""" & datumbez & """;""" & bezalhtmit & """")

                    Else
                        ' Unpaid records still fill all 16 columns: after the date, the literals
                        ' produce ";"";"", so the line ends with two empty quoted fields.
                        sw.WriteLine("""" & idWert & """;""" & rechnungsnummerWert & """;""" & firmaWert & """;""" & nachnameWert & """;""" & vornameWert & """;""" & strasseWert & """;""" & hausnummer & """;""" & plzWert & """;""" & ortWert & """;""" & landWert & """;""" & nettoWert & """;""" & steuer & """;""" & gesamt & """;""" & rechnungsdatum & """;""" & """;""" & """")
                    End If

                End While
                reader.Close()
                con.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                con.Close()
                MsgBox(ex.Message)

                ' Any error in the main query closes the text file and leaves the method, so no
                ' spreadsheet or email is produced in that case.
                sw.Close()
                If pw.debug Then
                    log("F7#17465:: FEHLER: beim Daten in Exportfile schreiben: " & ex.Message)
                End If
                Exit Sub
            End Try

        Next

        If pw.debug Then
            ' Logging only runs when debug output is switched on.
            log("F7#172:: Daten in Exportfile geschrieben: " & sFile)
        End If
        sw.Close()
        'export to xls
        Dim export2 As String = ""
        'export to excel
        Dim xmlstream As StreamWriter = New StreamWriter(sFilexls, False)
        xmlstream.WriteLine("<?xml version=""1.0""?>")
        xmlstream.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        xmlstream.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")

        'Header
        xmlstream.WriteLine("    <ss:Styles>")
        xmlstream.WriteLine("        <ss:Style ss:ID=""1"">")
        xmlstream.WriteLine("           <ss:Font ss:Bold=""1""/>")
        xmlstream.WriteLine("        </ss:Style>")
        xmlstream.WriteLine("    </ss:Styles>")
        xmlstream.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        xmlstream.WriteLine("        <ss:Table>")

        'Spaltenbreiten einstellen
        For j As Integer = 0 To DGV.Columns.Count - 1
            xmlstream.WriteLine("            <ss:Column ss:Width=""{0}""/>", DGV.Columns(j).Width)
        Next

        'Spaltenüberschriften
        xmlstream.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For j As Integer = 0 To DGV.Columns.Count - 1
            xmlstream.WriteLine("                <ss:Cell>")
            xmlstream.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(DGV.Columns(j).HeaderText)))
            xmlstream.WriteLine("                </ss:Cell>")
        Next
        xmlstream.WriteLine("            </ss:Row>")


        'Daten
        For i As Integer = 0 To DGV.RowCount - 1
            xmlstream.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DGV.Rows(i).Height))
            For j As Integer = 0 To DGV.Columns.Count - 1
                xmlstream.WriteLine("                <ss:Cell>")
                Try

                    ' Empty grid cells throw on ToString and are written as empty strings, which
                    ' keeps each row the same width as the header.
                    export2 = DGV(j, i).Value.ToString
                Catch ex As Exception
                    export2 = ""
                End Try
                xmlstream.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(export2)))
                xmlstream.WriteLine("                </ss:Cell>")
            Next
            xmlstream.WriteLine("            </ss:Row>")
        Next


        'Footer
        xmlstream.WriteLine("        </ss:Table>")
        xmlstream.WriteLine("    </ss:Worksheet>")
        xmlstream.WriteLine("</ss:Workbook>")

        xmlstream.Close()

        Dim kbo As String = ""
        'Email senden
        Try
            Application.DoEvents()

            ' The recipient comes from the settings row with ID 4; if no row matches or the column
            ' is NULL, kbo stays empty.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            cmd.Parameters.Clear()
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read()

                If Not IsDBNull(reader("kboemailsteuerberater")) Then kbo = reader("kboemailsteuerberater")


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
        End Try

        Dim email As New SendFileTo.MAPI()


        ' Both writers are closed by this point, so the attachments hold the complete exports.
        email.AddAttachment(sFile)
        email.AddAttachment(sFilexls)
        email.AddRecipientTo(kbo)
        email.SendMailPopup("Auftragsübersicht", "Sehr geehrte Damen und Herren, " & vbNewLine & vbNewLine & " anbei die Auftragsübersicht." & vbNewLine & vbNewLine & "mit freundlichen Grüßen")
    End Sub

    Private Sub Form7_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Lets pending window messages run once the form is first displayed.
        Application.DoEvents()
    End Sub



End Class
