' Shows a supplier statistics grid (DataGridView1) and lets the user print it, open it as a
' spreadsheet, or mail it. On load, settings row 4 is read from the local SQL CE file db.sdf next
' to the executable. That row's backend choice goes into the shared pw.sqlauswahl, and the form
' then builds SQL CE or MySQL connections, commands, adapters and parameters into its public
' fields. The export handlers write an XML Spreadsheet 2003 file beside the executable. The mail
' handler also writes a semicolon-separated text file, reads the recipient through cmd and con,
' and passes both files to the MAPI helper, so Load must run first.
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing
Imports System.IO.StringReader
Imports System.Data.OleDb
Imports SpreadsheetLight
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Threading.Thread
Imports System.Reflection
Imports System.Data.Odbc
Imports System.Drawing.Text

Public Class stalieferant
    ''' <summary>
    ''' Provider-specific parameter objects, created in Load to match the chosen backend; they stay
    ''' Nothing if the backend is neither "sqlce" nor "mysql".
    ''' </summary>
    Public parameters As Common.DbParameter
    Public para2 As Common.DbParameter

    Public cmd As Common.DbCommand
    Public cmd3 As Common.DbCommand
    Public reader As Common.DbDataReader
    ''' <summary>
    ''' Load sets this to the executable folder with a trailing backslash, but both export handlers
    ''' later overwrite it with the full db.sdf path.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"

    ''' <summary>
    ''' Replaced in Load, first by a SQL CE connection to read settings, then by the connection for
    ''' the selected backend; the mail handler reuses it.
    ''' </summary>
    Public con As Common.DbConnection
    Public myOleDbSelectCommand2 As Common.DbCommand
    Public myOleDbDataAdapter2 As Common.DbDataAdapter
    Public myOleDbSelectCommand As Common.DbCommand
    Public myOleDbDataAdapter As Common.DbDataAdapter
    Public myOleDbSelectCommand3 As Common.DbCommand
    Public myOleDbDataAdapter3 As Common.DbDataAdapter
    ''' <summary>
    ''' Second connection built alongside con, so cmd2 runs on its own connection object independent
    ''' of cmd.
    ''' </summary>
    Public con2 As Common.DbConnection
    Public reader2 As Common.DbDataReader
    Public cmd2 As Common.DbCommand
    Dim tastatur As String = ""
    Public touch As Boolean = False
    Public lokaleid As String = ""
    ''' <summary>
    ''' Settings are read through SQL CE before pw.sqlauswahl is consulted, because the backend
    ''' choice itself is stored in db.sdf.
    ''' </summary>
    Private Sub stalieferant_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sAppPath = Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location())

        ' Guarantees the folder ends in a separator so file names can be appended directly, e.g.
        ' "C:\App" becomes "C:\App\" and then "C:\App\db.sdf".
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If

        dbfile = sAppPath & "db.sdf"


        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        ' The first SqlCeCommand only supplies an empty CommandText; the command actually used is
        ' this one, bound to con.
        cmd = New SqlCeCommand(cmd.CommandText, con)
        ' Any failure here is swallowed, so pw.sqlauswahl keeps whatever value it held before and
        ' lokaleid stays empty.
        Try

            Application.DoEvents()

            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read
                ' Null columns are skipped; if several rows carry ID 4, the last one read wins.
                If Not IsDBNull(reader("sqlauswahl")) Then pw.sqlauswahl = reader("sqlauswahl")
                If Not IsDBNull(reader("lokaleid")) Then lokaleid = reader("lokaleid")
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' If the value matches neither branch, cmd and con stay the SQL CE pair from above, while
        ' cmd2, con2, the adapters and the parameters remain Nothing.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con

            parameters = New SqlCeParameter()
            para2 = New SqlCeParameter()


        ElseIf pw.sqlauswahl = "mysql" Then

            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' Connection string is built by concatenating the server, user, password, port,
            ' protocol, SSL mode, timeout and database fields held in pw.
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

            parameters = New MySql.Data.MySqlClient.MySqlParameter()
            para2 = New MySql.Data.MySqlClient.MySqlParameter()
        End If

    End Sub
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' The heading is placed in the shared pw.Ueberschrift before printing, because
        ' PrintDGV.Print_DataGridView is handed only the grid.
        pw.Ueberschrift = Me.Text & vbCrLf
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    Private Sub AnExcelSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim pfad As String = ""
        Dim downloaddatei = ""

        sAppPath = Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location())

        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If

        ' The text file is deleted here as well, even though only the mail handler writes it.
        downloaddatei = sAppPath & "statistikterminal.txt"

        pfad = sAppPath & "statistikterminal.xls"

        ' From here on the field holds the database file path, not the folder.
        sAppPath = sAppPath & "db.sdf"

        ' Delete errors, such as a file still open in a spreadsheet program, are ignored; the
        ' StreamWriter below then overwrites or fails on its own.
        Try
            If System.IO.File.Exists(downloaddatei) Then
                System.IO.File.Delete(downloaddatei)
            End If
        Catch ex As Exception

        End Try

        Try
            If System.IO.File.Exists(pfad) Then
                System.IO.File.Delete(pfad)
            End If
        Catch ex As Exception

        End Try

        Dim cellTxt As String = ""

        ' Append is False, so any existing file is truncated and rewritten from scratch.
        Dim oSW As New StreamWriter(pfad, False)
        oSW.WriteLine("<?xml version=""1.0""?>")
        oSW.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        oSW.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        oSW.WriteLine("    <ss:Styles>")
        oSW.WriteLine("        <ss:Style ss:ID=""1"">")
        oSW.WriteLine("           <ss:Font ss:Bold=""1""/>")
        oSW.WriteLine("        </ss:Style>")
        oSW.WriteLine("    </ss:Styles>")
        oSW.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        oSW.WriteLine("        <ss:Table>")
        For col As Integer = 0 To DataGridView1.Columns.Count - 1
            ' Grid column widths in pixels are written unchanged as spreadsheet column widths.
            oSW.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(col).Width)
        Next
        ' The header row uses style 1, which is the only defined style (bold font).
        oSW.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For col As Integer = 0 To DataGridView1.Columns.Count - 1
            oSW.WriteLine("                <ss:Cell>")
            oSW.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(col).HeaderText))
            oSW.WriteLine("                </ss:Cell>")
        Next
        oSW.WriteLine("            </ss:Row>")
        ' RowCount includes the grid's new-row placeholder when adding is allowed; its cells have
        ' Nothing values, which the Catch below turns into empty strings.
        For row As Integer = 0 To DataGridView1.RowCount - 1
            oSW.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(row).Height))
            For col As Integer = 0 To DataGridView1.Columns.Count - 1
                oSW.WriteLine("                <ss:Cell>")
                Try
                    cellTxt = DataGridView1(col, row).Value.ToString()
                Catch ex As Exception
                    cellTxt = ""
                End Try
                ' SecurityElement.Escape replaces <, >, &, quotes and apostrophes so cell text
                ' cannot break the XML; every cell is typed as String.
                oSW.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(cellTxt)))
                oSW.WriteLine("                </ss:Cell>")
            Next
            oSW.WriteLine("            </ss:Row>")
        Next
        oSW.WriteLine("        </ss:Table>")
        oSW.WriteLine("    </ss:Worksheet>")
        oSW.WriteLine("</ss:Workbook>")

        oSW.Close()

        Try
            ' Giving the file path as FileName makes Process.Start open it with the program
            ' associated with .xls; any failure to launch is ignored.
            Dim pi As New ProcessStartInfo()
            pi.FileName = pfad

            Dim p As New Process()
            p.StartInfo = pi
            p.Start()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PerEmailVersendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
        Dim pfad As String = ""
        Dim downloaddatei = ""

        sAppPath = Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location())

        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If

        downloaddatei = sAppPath & "statistikterminal.txt"

        pfad = sAppPath & "statistikterminal.xls"

        sAppPath = sAppPath & "db.sdf"

        Try
            If System.IO.File.Exists(downloaddatei) Then
                System.IO.File.Delete(downloaddatei)
            End If
        Catch ex As Exception

        End Try

        Try
            If System.IO.File.Exists(pfad) Then
                System.IO.File.Delete(pfad)
            End If
        Catch ex As Exception

        End Try
        Application.DoEvents()
        ' Opened in append mode with UTF-8; the file was deleted just above, so normally it starts
        ' empty, but if that delete failed, new rows follow the old content.
        Dim sSql2 As StreamWriter = New StreamWriter(downloaddatei, True, System.Text.Encoding.UTF8)
        ' Header fixes seven columns in this order, matching grid cell indices 0 to 6 read below.
        sSql2.WriteLine("""Lieferant"";""Netto"";""Brutto"";""EK"";""Rabatt"";""Anzahl"";""Gewinn""")
        Dim lief As String = ""
        Dim netto As String = ""
        Dim brutto As String = ""
        Dim ek As String = ""
        Dim rabatt As String = ""
        Dim anzahl As String = ""
        Dim gewinn As String = ""
        Try
        For i = 0 To DataGridView1.RowCount - 1
            ' Only the supplier name has embedded quotes doubled, e.g. Foo "A" becomes "Foo
            ' ""A"""; the numeric columns are quoted without escaping.
            lief = DataGridView1.Rows(i).Cells(0).Value.ToString().Replace("""", """""")
            netto = DataGridView1.Rows(i).Cells(1).Value.ToString()
            brutto = DataGridView1.Rows(i).Cells(2).Value.ToString()
            ek = DataGridView1.Rows(i).Cells(3).Value.ToString()
            rabatt = DataGridView1.Rows(i).Cells(4).Value.ToString()
            anzahl = DataGridView1.Rows(i).Cells(5).Value.ToString()
            gewinn = DataGridView1.Rows(i).Cells(6).Value.ToString()

            sSql2.WriteLine("""" & lief & """;" & """" & netto & """;" & """" & brutto & """;" & """" & ek & """;" _
                            & """" & rabatt & """;" & """" & anzahl & """;" & """" & gewinn & """")

        Next
        Finally
            sSql2.Close()
        End Try

        Dim cellTxt As String = ""

        ' Builds the same spreadsheet as the Excel export, so the mail carries both a text and a
        ' spreadsheet copy of the grid.
        Dim oSW As New StreamWriter(pfad, False)
        oSW.WriteLine("<?xml version=""1.0""?>")
        oSW.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        oSW.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        oSW.WriteLine("    <ss:Styles>")
        oSW.WriteLine("        <ss:Style ss:ID=""1"">")
        oSW.WriteLine("           <ss:Font ss:Bold=""1""/>")
        oSW.WriteLine("        </ss:Style>")
        oSW.WriteLine("    </ss:Styles>")
        oSW.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        oSW.WriteLine("        <ss:Table>")
        For col As Integer = 0 To DataGridView1.Columns.Count - 1
            oSW.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(col).Width)
        Next
        oSW.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For col As Integer = 0 To DataGridView1.Columns.Count - 1
            oSW.WriteLine("                <ss:Cell>")
            oSW.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(col).HeaderText))
            oSW.WriteLine("                </ss:Cell>")
        Next
        oSW.WriteLine("            </ss:Row>")
        For row As Integer = 0 To DataGridView1.RowCount - 1
            oSW.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(row).Height))
            For col As Integer = 0 To DataGridView1.Columns.Count - 1
                oSW.WriteLine("                <ss:Cell>")
                Try
                    cellTxt = DataGridView1(col, row).Value.ToString()
                Catch ex As Exception
                    cellTxt = ""
                End Try
                oSW.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(cellTxt)))
                oSW.WriteLine("                </ss:Cell>")
            Next
            oSW.WriteLine("            </ss:Row>")
        Next
        oSW.WriteLine("        </ss:Table>")
        oSW.WriteLine("    </ss:Worksheet>")
        oSW.WriteLine("</ss:Workbook>")

        oSW.Close()

        Dim mandantalias = ""

        ' Depends on cmd and con from Load; with the MySQL backend this reads the settings table
        ' from the server, not from db.sdf.
        Try
            Application.DoEvents()

            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read
                ' The recipient comes from the kboemailsteuerberater column; if the read fails or
                ' the column is null, mandantalias stays an empty string.
                If Not IsDBNull(reader("kboemailsteuerberater")) Then mandantalias = reader("kboemailsteuerberater")
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' Both files are attached, the text file first, before the mail is shown with subject
        ' "Auswertung" and a German body text.
        Dim mySendFileObject As RalteTor.SendFileTo.MAPI = New RalteTor.SendFileTo.MAPI()
        mySendFileObject.AddAttachment(downloaddatei)
        mySendFileObject.AddAttachment(pfad)
        mySendFileObject.AddRecipientTo(mandantalias)
        mySendFileObject.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " & vbCrLf & vbCrLf _
                                       & " anbei die Lieferantenstatistik." & vbCrLf & vbCrLf & "mit freundlichen Grüßen")

    End Sub
End Class
