' Shows a customer statistics grid (DataGridView1) and lets the user print it, export it as an
' Excel-readable XML spreadsheet, or send it by mail as a CSV file together with that spreadsheet.
' On load, the form reads settings row ID 4 from the local db.sdf file to learn which backend is
' selected. It then builds matching SQL Server Compact or MySQL command, connection, adapter and
' parameter objects into shared public fields. The mail handler reuses the cmd and con built at
' load time, so it relies on Load having run first. Both export handlers write their files next to
' the executable and delete older copies first.
Imports System.Text
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.Common
Imports System.Data.SqlServerCe
Public Class stakunde
    ''' <summary>
    ''' Fields are typed as the provider-neutral Db* base classes so that Load can fill them with
    ''' either SQL Server Compact or MySQL objects, depending on sqlauswahl.
    ''' </summary>
    Public parameters As DbParameter
    Public para2 As DbParameter
    Public cmd As DbCommand
    Public cmd3 As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' Load sets this to the program folder with a trailing backslash. Each export handler then
    ''' overwrites it with the full db.sdf path, so after an export it names a file rather than the
    ''' folder.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
    Dim tastatur As String = ""
    Public touch As Boolean = False
    ''' <summary>
    ''' Filled from the lokaleid column of settings row 4 during Load; it stays empty if that column
    ''' is null or the read fails.
    ''' </summary>
    Public lokaleid As String = ""

    ''' <summary>
    ''' Sets the print heading from the form caption, then hands the grid as it is currently
    ''' displayed to PrintDGV.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        pw.ueberschrift = Me.Text & vbNewLine
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    Private Sub stakunde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sAppPath = System.IO.Path.GetDirectoryName( _
        System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' The trailing separator matters for the concatenations below: "C:\App" becomes
        ' "C:\App\db.sdf" rather than "C:\Appdb.sdf".
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If

        dbfile = sAppPath + "db.sdf"
        cmd = New SqlCeCommand
        ' This first read always goes to the local SQL Server Compact file whatever backend is
        ' chosen, because the backend choice itself is stored there.
        con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")

        ' The empty command above exists only to supply its blank CommandText to this constructor,
        ' which binds the command to con.
        cmd = New SqlCeCommand(cmd.CommandText, con)

        Try
            ' Lets pending window messages be handled before the blocking open and read.
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            ' If several rows match, the last non-null values win. If none match, pw.sqlauswahl
            ' keeps its earlier value and lokaleid stays "".
            While reader.Read
                If IsDBNull(reader.Item("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader.Item("sqlauswahl")
                End If
                If IsDBNull(reader.Item("lokaleid")) = False Then
                    lokaleid = reader.Item("lokaleid")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' For any other value, nothing below runs: cmd and con stay the SQL Server Compact pair
        ' from the read above, and cmd2, con2, the adapters and the parameters remain Nothing.
        If pw.sqlauswahl = "sqlce" Then


            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")

            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand
            ' A second connection to the same file, so a command on con2 can run while a reader is
            ' still open on con.
            con2 = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")

            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            ' The adapters and select commands are created without a connection or command text;
            ' these must be assigned before any of them is used.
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
            ' Built from the settings values held in pw. The identical string is used for con2
            ' below, so both connections reach the same database.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")

            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")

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

    ''' <summary>
    ''' Writes the grid as XML Spreadsheet 2003 markup under an .xls name, then asks the shell to
    ''' open that file with its associated program.
    ''' </summary>
    Private Sub AnExcelSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim datwahl As String = ""
        sAppPath = System.IO.Path.GetDirectoryName( _
                  System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        datwahl = sAppPath + "Kundenstatistik.txt"
        Dim dateixls As String = sAppPath + "Kundenstatistik.xls"
        ' Only the folder part was needed for the two file names; this db.sdf path is not used
        ' again in this handler.
        sAppPath = sAppPath + "db.sdf"

        ' Delete failures are ignored. If the .xls is still locked, for example because it is open
        ' elsewhere, the StreamWriter below fails instead.
        Try
            If System.IO.File.Exists(datwahl) = True Then
                System.IO.File.Delete(datwahl)
            End If
        Catch ex As Exception
        End Try
        Try
            If System.IO.File.Exists(dateixls) = True Then
                System.IO.File.Delete(dateixls)
            End If
        Catch ex As Exception
        End Try

        Dim cntcol As Integer = 0
        Dim zeichK As String = ""

        ' Append is False, so any remaining file is overwritten. This constructor writes UTF-8,
        ' which matches the XML declaration because it names no encoding.
        Dim file2 As New System.IO.StreamWriter(dateixls, False)
        file2.WriteLine("<?xml version=""1.0""?>")
        file2.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        file2.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")

        file2.WriteLine("    <ss:Styles>")
        ' Style ID 1 makes the text bold; only the header row refers to it.
        file2.WriteLine("        <ss:Style ss:ID=""1"">")
        file2.WriteLine("           <ss:Font ss:Bold=""1""/>")
        file2.WriteLine("        </ss:Style>")
        file2.WriteLine("    </ss:Styles>")
        file2.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        file2.WriteLine("        <ss:Table>")

        'write entire table in xml format for excel
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            ' Each column width is copied from the grid's on-screen width.
            file2.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(i).Width)
        Next

        file2.WriteLine("            <ss:Row ss:StyleID=""1"">")

        'Write Headers
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            file2.WriteLine("                <ss:Cell>")
            file2.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(i).HeaderText))
            file2.WriteLine("                </ss:Cell>")
        Next
        file2.WriteLine("            </ss:Row>")

        ' If the grid shows its blank new row, RowCount includes it, and it is exported as a row
        ' of empty cells.
        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            file2.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(i).Height))
            'Write Data

            For j As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                file2.WriteLine("                <ss:Cell>")

                Try
                    ' A cell holding Nothing throws on ToString and is written as an empty cell.
                    zeichK = Me.DataGridView1.Item(j, i).Value.ToString
                Catch ex As Exception
                    zeichK = ""
                End Try

                ' Escape turns <, >, &, quotes and apostrophes into entities so cell text cannot
                ' break the markup. Every cell is typed String, so numbers also arrive in Excel as
                ' text.
                file2.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(zeichK)))
                file2.WriteLine("                </ss:Cell>")
            Next
            file2.WriteLine("            </ss:Row>")
        Next

        file2.WriteLine("        </ss:Table>")
        file2.WriteLine("    </ss:Worksheet>")
        file2.WriteLine("</ss:Workbook>")
        file2.Close()

        Try
            ' Open the excel document
            Dim oProcess As New System.Diagnostics.Process()
            oProcess.StartInfo.FileName = dateixls
            ' With a bare file name, Start opens it through the shell's file association; any
            ' failure, such as no program being registered, is ignored.
            oProcess.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes a semicolon-separated CSV (.txt) and the same spreadsheet as the Excel export, looks
    ''' up a recipient in settings row 4, and passes both files to SendFileTo.MAPI.
    ''' </summary>
    Private Sub PerEmailVersendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
        Dim datwahl As String = ""
        sAppPath = System.IO.Path.GetDirectoryName( _
                  System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        datwahl = sAppPath + "Kundenstatistik.txt"
        Dim dateixls As String = sAppPath + "Kundenstatistik.xls"
        sAppPath = sAppPath + "db.sdf"

        Try
            If System.IO.File.Exists(datwahl) = True Then
                System.IO.File.Delete(datwahl)
            End If
        Catch ex As Exception
        End Try
        Try
            If System.IO.File.Exists(dateixls) = True Then
                System.IO.File.Delete(dateixls)
            End If
        Catch ex As Exception
        End Try

        ' Lets the UI repaint after the menu closes, before the file writing starts.
        System.Windows.Forms.Application.DoEvents()

        '############################################################
        '#####CSV
        '##########################################################


        Dim filed As New System.IO.StreamWriter(datwahl, True, System.Text.Encoding.UTF8)
        ' The writer opened above appends in UTF-8. The old file was deleted just before, so it
        ' normally starts fresh with a byte order mark; if that delete failed, new rows follow the
        ' old content.
        Try
        ' The header names seven columns, and the loop reads Cells(0) to Cells(6) by position, so
        ' the grid needs at least seven columns. Otherwise Cells(6) throws, Finally still closes
        ' the file, and the exception leaves the handler.
        filed.WriteLine("""Kunde"";""Netto"";""Brutto"";""EK"";""Rabatt"";""Anzahl"";""Gewinn""")

        Dim kbbez As String = ""
        Dim kbbez1 As String = ""
        Dim kbbez2 As String = ""
        Dim kbbez3 As String = ""
        Dim kbbez4 As String = ""
        Dim kbbez5 As String = ""
        Dim kbbez6 As String = ""

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1

            ' A cell holding Nothing is written as an empty field, as in the Excel loop below.
            kbbez = Convert.ToString(DataGridView1.Rows(i).Cells(0).Value).Replace("""", """""")
            ' Embedded quotes are doubled and every field is wrapped in quotes, so a value 12"A is
            ' written as "12""A" and a semicolon inside a value stays within its field.
            kbbez1 = Convert.ToString(DataGridView1.Rows(i).Cells(1).Value).Replace("""", """""")
            kbbez2 = Convert.ToString(DataGridView1.Rows(i).Cells(2).Value).Replace("""", """""")
            kbbez3 = Convert.ToString(DataGridView1.Rows(i).Cells(3).Value).Replace("""", """""")
            kbbez4 = Convert.ToString(DataGridView1.Rows(i).Cells(4).Value).Replace("""", """""")
            kbbez5 = Convert.ToString(DataGridView1.Rows(i).Cells(5).Value).Replace("""", """""")
            kbbez6 = Convert.ToString(DataGridView1.Rows(i).Cells(6).Value).Replace("""", """""")
            filed.WriteLine("""" + kbbez + """" + ";" + """" + kbbez1 + """" + ";" + """" + kbbez2 + """" + ";" + """" + kbbez3 + """" + ";" + """" + kbbez4 + """" + ";" + """" + kbbez5 + """" + ";" + """" + kbbez6 + """")
        Next

        Finally
            filed.Close()
        End Try



        '############################################################
        '#####EXCEL
        '##########################################################


        Dim cntcol As Integer = 0
        Dim zeichK As String = ""

        ' Same layout and path as in the Excel export handler, so the attachment matches what that
        ' menu item produces.
        Dim file As New System.IO.StreamWriter(dateixls, False)
        file.WriteLine("<?xml version=""1.0""?>")
        file.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        file.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")

        file.WriteLine("    <ss:Styles>")
        file.WriteLine("        <ss:Style ss:ID=""1"">")
        file.WriteLine("           <ss:Font ss:Bold=""1""/>")
        file.WriteLine("        </ss:Style>")
        file.WriteLine("    </ss:Styles>")
        file.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        file.WriteLine("        <ss:Table>")

        'write entire table in xml format for excel
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            file.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(i).Width)
        Next

        file.WriteLine("            <ss:Row ss:StyleID=""1"">")

        'Write Headers
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            file.WriteLine("                <ss:Cell>")
            file.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(i).HeaderText))
            file.WriteLine("                </ss:Cell>")
        Next
        file.WriteLine("            </ss:Row>")

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            file.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(i).Height))
            'Write Data

            For j As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                file.WriteLine("                <ss:Cell>")

                Try
                    zeichK = Me.DataGridView1.Item(j, i).Value.ToString
                Catch ex As Exception
                    zeichK = ""
                End Try

                file.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(zeichK)))
                file.WriteLine("                </ss:Cell>")
            Next
            file.WriteLine("            </ss:Row>")
        Next

        file.WriteLine("        </ss:Table>")
        file.WriteLine("    </ss:Worksheet>")
        file.WriteLine("</ss:Workbook>")
        file.Close()

        Dim kboemailsteu As String = ""

        Try
            ' Uses the cmd and con prepared by Load, so with MySQL selected this settings row is
            ' read from the server rather than db.sdf. On any error, the recipient stays "".
            con.Open()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            reader = cmd.ExecuteReader()
            While reader.Read
                If IsDBNull(reader.Item("kboemailsteuerberater")) = False Then
                    kboemailsteu = reader.Item("kboemailsteuerberater")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
        End Try

        Dim Mail As New SendFileTo.MAPI


        ' Both attachments are the file paths written above, and the recipient may be an empty
        ' string if the settings read failed or the column was null.
        Mail.AddAttachment(datwahl)
        Mail.AddAttachment(dateixls)
        Mail.AddRecipientTo(kboemailsteu)
        Mail.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " & vbNewLine & vbNewLine & " anbei die Auswertung der Kundenstatistik." & vbNewLine & vbNewLine & "mit freundlichen Grüßen")


    End Sub
End Class
