' Shows a discount statistics grid (DataGridView1) and lets the user print it, export it as an XML
' spreadsheet that is then opened, or email it together with a semicolon-separated text file. On
' load the form reads settings row ID 4 from the local SQL Server Compact file db.sdf to learn the
' backend choice (sqlauswahl) and lokaleid. It then builds connection, command, adapter and
' parameter objects for either SQL Server Compact or MySQL behind the common DbConnection and
' DbCommand types. The email handler reuses con and cmd to look up the recipient, so Load must
' have run first. Both export handlers write their files next to the executable and try to delete
' the old ones first.
Imports System.Data.SqlServerCe
Imports System.IO
Imports RalteTor.SendFileTo
Public Class starabatt
    Public parameters As Common.DbParameter
    Public para2 As Common.DbParameter
    Public cmd As Common.DbCommand ' SqlCeCommand
    Public cmd3 As Common.DbCommand ' SqlCeCommand
    Public reader As Common.DbDataReader
    ''' <summary>
    ''' Holds the executable folder with a trailing backslash, but both export handlers then append
    ''' "db.sdf" to it, so its value depends on which handler ran last.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As Common.DbConnection
    Public myOleDbSelectCommand2 As Common.DbCommand
    Public myOleDbDataAdapter2 As Common.DbDataAdapter
    Public myOleDbSelectCommand As Common.DbCommand
    Public myOleDbDataAdapter As Common.DbDataAdapter
    Public myOleDbSelectCommand3 As Common.DbCommand
    Public myOleDbDataAdapter3 As Common.DbDataAdapter
    Public con2 As Common.DbConnection
    Public reader2 As Common.DbDataReader
    Public cmd2 As Common.DbCommand 'SqlCeCommand
    Dim tastatur As String = ""
    Public touch As Boolean = False
    ''' <summary>
    ''' Filled from the settings row during Load and stays empty if that row or column is missing or
    ''' the read fails.
    ''' </summary>
    Public lokaleid As String = ""

    Private Sub DruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem.Click
        pw.ueberschrift = Me.Text & vbCrLf
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    Private Sub starabatt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetDirectoryName returns the folder without a trailing separator, so a backslash is
        ' appended; for example C:\Prog becomes C:\Prog\ and dbfile becomes C:\Prog\db.sdf.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        If sAppPath.EndsWith("\") = False Then sAppPath += "\"

        dbfile = sAppPath & "db.sdf"

        ' The first, empty command only supplies an empty CommandText to the constructor that
        ' binds the new command to con.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            ' Lets pending window messages run before the blocking open and read.
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            ' If several rows match, the last non-null value wins; if none match, pw.sqlauswahl
            ' keeps its previous value and lokaleid stays empty.
            Do While reader.Read = True
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = reader("lokaleid")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' For any value other than "sqlce" or "mysql", con and cmd stay the SQL Server Compact
        ' objects created above for db.sdf, and cmd2, con2, the adapters and the parameters stay
        ' Nothing.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            ' A second independent connection and command pair is built the same way, so con2 and
            ' cmd2 can be used separately from con and cmd.
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            ' The select commands and adapters are created without SQL text or a connection; code
            ' that uses them must set both.
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter


            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter


            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter


            cmd.Connection = con
            parameters = New SqlCeParameter
            para2 = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The connection string is concatenated from the pw values exactly as stored, without
            ' quoting or checking any of them.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter


            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter


            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter


            cmd.Connection = con
            parameters = New MySql.Data.MySqlClient.MySqlParameter
            para2 = New MySql.Data.MySqlClient.MySqlParameter
        End If

    End Sub

    Private Sub AnExcelSendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim dateiname As String = ""
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        If sAppPath.EndsWith("\") = False Then sAppPath += "\"


        ' The text file is only deleted here, never written, so a stale text export from the email
        ' handler is removed.
        dateiname = sAppPath & "statistikrabatt.txt"

        Dim excelfilename As String = sAppPath & "statistikrabatt.xls"
        sAppPath += "db.sdf"

        ' Deletion errors are ignored; the writer below opens with append set to False, so an
        ' existing spreadsheet is overwritten in any case.
        Try
            If System.IO.File.Exists(dateiname) = True Then
                System.IO.File.Delete(dateiname)
            End If

        Catch ex As Exception

        End Try
        Try
            If System.IO.File.Exists(excelfilename) = True Then

                System.IO.File.Delete(excelfilename)
            End If

        Catch ex As Exception

        End Try
        '
        ' jetzt die Excel-Datei befüllen
        '
        Dim line As String = ""
        ' Writes XML Spreadsheet markup by hand; the mso-application processing instruction marks
        ' the file as a spreadsheet for programs that read it.
        Dim xwriter As New System.IO.StreamWriter(excelfilename, False)

        xwriter.WriteLine("<?xml version=""1.0""?>")
        xwriter.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        xwriter.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        xwriter.WriteLine("    <ss:Styles>")
        ' Style ID 1 gives bold text and is applied to the header row written below.
        xwriter.WriteLine("        <ss:Style ss:ID=""1"">")
        xwriter.WriteLine("           <ss:Font ss:Bold=""1""/>")
        xwriter.WriteLine("        </ss:Style>")
        xwriter.WriteLine("    </ss:Styles>")
        xwriter.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        xwriter.WriteLine("        <ss:Table>")
        ' die Breite übergeben
        For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
            ' Column widths are copied from the grid's pixel widths through WriteLine's format
            ' overload, which fills {0}.
            xwriter.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(iCol).Width)
        Next
        xwriter.WriteLine("            <ss:Row ss:StyleID=""1"">")
        '
        ' die Überschriften übergeben
        '
        For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
            xwriter.WriteLine("                <ss:Cell>")
            ' Header texts are inserted as they are, while cell values below go through
            ' SecurityElement.Escape.
            xwriter.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(iCol).HeaderText))
            xwriter.WriteLine("                </ss:Cell>")
        Next

        xwriter.WriteLine("            </ss:Row>")
        '
        ' jetzt die Daten übergeben
        '
        For iRow As Integer = 0 To DataGridView1.RowCount - 1
            ' Each spreadsheet row takes the height of the matching grid row.
            xwriter.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(iRow).Height))
            For iCol As Integer = 0 To DataGridView1.Columns.Count - 1

                xwriter.WriteLine("                <ss:Cell>")

                Try
                    ' A cell whose Value is Nothing makes ToString throw, and the catch turns it
                    ' into an empty cell instead of aborting the export.
                    line = DataGridView1(iCol, iRow).Value.ToString
                Catch ex As Exception
                    line = ""
                End Try
                ' Escape replaces characters such as < and & with entities, so "A&B" becomes
                ' "A&amp;B"; every cell is typed String, so numbers arrive as text.
                xwriter.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(line)))
                xwriter.WriteLine("                </ss:Cell>")
            Next iCol
            xwriter.WriteLine("            </ss:Row>")
        Next iRow
        xwriter.WriteLine("        </ss:Table>")
        xwriter.WriteLine("    </ss:Worksheet>")
        xwriter.WriteLine("</ss:Workbook>")

        ' The writer must be closed before the file is opened, or buffered content may not yet be
        ' on disk.
        xwriter.Close()
        Try
            ' Starting a process with the document path asks the system to open the file; any
            ' failure, for example no program able to open it, is silently ignored.
            Dim myExcel As Process = New Process
            myExcel.StartInfo.FileName = excelfilename
            myExcel.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PerEmailVersendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
        Dim dateiname As String = ""
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        If sAppPath.EndsWith("\") = False Then sAppPath += "\"


        dateiname = sAppPath & "statistikrabatt.txt"

        Dim excelfilename As String = sAppPath & "statistikrabatt.xls"
        sAppPath += "db.sdf"

        Try
            If System.IO.File.Exists(dateiname) = True Then
                System.IO.File.Delete(dateiname)
            End If

        Catch ex As Exception

        End Try
        Try
            If System.IO.File.Exists(excelfilename) = True Then

                System.IO.File.Delete(excelfilename)
            End If

        Catch ex As Exception

        End Try
        Application.DoEvents()
        ' Append mode is set, but the file was deleted just before, so each run normally starts a
        ' fresh UTF-8 file.
        Using xwriter As StreamWriter = New StreamWriter(dateiname, True, System.Text.Encoding.UTF8)
        ' The header names eight fixed columns, each quoted and separated by semicolons, which
        ' must match the grid's first eight columns in this order.
        xwriter.WriteLine(Chr(34) & "Artikel" & Chr(34) & ";" & Chr(34) & "Artikelnummer" & Chr(34) & ";" & Chr(34) & "Netto" & Chr(34) & ";" & Chr(34) & "Brutto" & Chr(34) & ";" & Chr(34) & "EK" & Chr(34) & ";" & Chr(34) & "Rabatt" & Chr(34) & ";" & Chr(34) & "Anzahl" & Chr(34) & ";" & Chr(34) & "Gewinn" & Chr(34))
        Dim Artikel As String = ""
        Dim Artikelnummer As String = ""
        Dim Netto As String = ""
        Dim Brutto As String = ""
        Dim Ek As String = ""
        Dim Rabatt As String = ""
        Dim Anzahl As String = ""
        Dim Gewinn As String = ""
        For intZeile As Integer = 0 To DataGridView1.RowCount - 1
            ' Doubling quote characters keeps quoted fields valid, so Say "Hi" becomes Say ""Hi"";
            ' only Artikel and Artikelnummer are treated this way.
            Artikel = DataGridView1.Rows(intZeile).Cells(0).Value.ToString.Replace(Chr(34), Chr(34) & Chr(34))
            Artikelnummer = DataGridView1.Rows(intZeile).Cells(1).Value.ToString.Replace(Chr(34), Chr(34) & Chr(34))
            ' The remaining columns are written as their ToString text, so their number format
            ' follows the values held by the grid.
            Netto = DataGridView1.Rows(intZeile).Cells(2).Value.ToString
            Brutto = DataGridView1.Rows(intZeile).Cells(3).Value.ToString
            Ek = DataGridView1.Rows(intZeile).Cells(4).Value.ToString
            Rabatt = DataGridView1.Rows(intZeile).Cells(5).Value.ToString
            Anzahl = DataGridView1.Rows(intZeile).Cells(6).Value.ToString

            Gewinn = DataGridView1.Rows(intZeile).Cells(7).Value.ToString

            xwriter.WriteLine(Chr(34) & Artikel & Chr(34) & ";" & Chr(34) & Artikelnummer & Chr(34) & ";" & Chr(34) & Netto & Chr(34) & ";" & Chr(34) & Brutto & Chr(34) & ";" & Chr(34) & Ek & Chr(34) & ";" & Chr(34) & Rabatt & Chr(34) & ";" & Chr(34) & Anzahl & Chr(34) & ";" & Chr(34) & Gewinn & Chr(34))

        Next
        xwriter.Close()
        End Using


        '
        ' jetzt die Excel-Datei befüllen
        '
        Dim line As String = ""

        ' Produces the same spreadsheet as the export handler, so both the text file and the
        ' spreadsheet can be attached below.
        Dim xwriter2 As New System.IO.StreamWriter(excelfilename, False)

        xwriter2.WriteLine("<?xml version=""1.0""?>")
        xwriter2.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        xwriter2.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        xwriter2.WriteLine("    <ss:Styles>")
        xwriter2.WriteLine("        <ss:Style ss:ID=""1"">")
        xwriter2.WriteLine("           <ss:Font ss:Bold=""1""/>")
        xwriter2.WriteLine("        </ss:Style>")
        xwriter2.WriteLine("    </ss:Styles>")
        xwriter2.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        xwriter2.WriteLine("        <ss:Table>")
        ' die Breite übergeben
        For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
            xwriter2.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(iCol).Width)
        Next
        xwriter2.WriteLine("            <ss:Row ss:StyleID=""1"">")
        '
        ' die Überschriften übergeben
        '
        For iCol As Integer = 0 To DataGridView1.Columns.Count - 1
            xwriter2.WriteLine("                <ss:Cell>")
            xwriter2.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(iCol).HeaderText))
            xwriter2.WriteLine("                </ss:Cell>")
        Next

        xwriter2.WriteLine("            </ss:Row>")
        '
        ' jetzt die Daten übergeben
        '
        For iRow As Integer = 0 To DataGridView1.RowCount - 1
            xwriter2.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(iRow).Height))
            For iCol As Integer = 0 To DataGridView1.Columns.Count - 1

                xwriter2.WriteLine("                <ss:Cell>")

                Try
                    line = DataGridView1(iCol, iRow).Value.ToString
                Catch ex As Exception
                    line = ""
                End Try
                xwriter2.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(line)))
                xwriter2.WriteLine("                </ss:Cell>")
            Next iCol
            xwriter2.WriteLine("            </ss:Row>")
        Next iRow
        xwriter2.WriteLine("        </ss:Table>")
        xwriter2.WriteLine("    </ss:Worksheet>")
        xwriter2.WriteLine("</ss:Workbook>")

        xwriter2.Close()

        Dim steuerberatermail As String = ""

        Try
            ' Uses the con and cmd built in Load, so the recipient address comes from settings row
            ' ID 4 of whichever backend was selected there.
            con.Open()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' If the column is null or no row matches, steuerberatermail stays empty and the
                ' recipient added below is an empty string.
                If IsDBNull(reader("kboemailsteuerberater")) = False Then
                    steuerberatermail = reader("kboemailsteuerberater")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
        End Try

        ' Both generated files are attached, and SendMailPopup gets the fixed subject "Auswertung"
        ' and a German body text that refers to the discount statistics.
        Dim mymail As New MAPI
        mymail.AddAttachment(dateiname)
        mymail.AddAttachment(excelfilename)
        mymail.AddRecipientTo(steuerberatermail)

        mymail.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " & vbCrLf & vbCrLf & " anbei die Auswertung der Rabattstatistik." & vbCrLf & vbCrLf & "mit freundlichen Grüßen")

    End Sub
End Class
