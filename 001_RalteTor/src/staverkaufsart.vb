' Shows a sales-type statistic in DataGridView1 and lets the user print it, export it as a
' SpreadsheetML workbook that is then opened, or mail it as a semicolon-separated text file plus
' that workbook. On load, the form reads settings row ID 4 from the local SQL Server Compact file.
' That row tells it which backend to use and the local ID. It then builds matching provider
' objects behind the provider-neutral Db* fields. The mail handler later reuses cmd and con from
' Load to fetch the recipient, so Load must have run first. Both export handlers delete and
' rewrite their files in the executable's folder.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports system.io
Imports MySql.Data.MySqlClient
Imports System.Reflection
Imports System.Xml
Imports System.IO.Compression
Imports Ionic
Imports Ionic.Zip
Public Class staverkaufsart
    ''' <summary>
    ''' Provider-neutral ADO.NET fields; Load fills them with either SQL Server Compact or MySQL
    ''' objects, so code using them runs against whichever backend the settings chose.
    ''' </summary>
    Public parameters As System.Data.Common.DbParameter
    Public para2 As System.Data.Common.DbParameter

    Public cmd As System.Data.Common.DbCommand
    Public cmd3 As System.Data.Common.DbCommand
    Public reader As System.Data.Common.DbDataReader

    ''' <summary>
    ''' Overwritten in Load and in both export handlers with the executable's folder or the db.sdf
    ''' path before any use.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"

    Public con As System.Data.Common.DbConnection

    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter


    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
    Public con2 As System.Data.Common.DbConnection

    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand

    Private tastatur As String = ""
    Public touch As Boolean = False
    ''' <summary>
    ''' Filled in Load from the lokaleid column of settings row 4; stays empty if the column is
    ''' NULL, the row is missing or the read fails.
    ''' </summary>
    Public lokaleid As String = ""

    ''' <summary>
    ''' Stores the window title plus a line break in pw.ueberschrift before passing the grid to
    ''' PrintDGV.Print_DataGridView.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        pw.ueberschrift = Me.Text + vbNewLine
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    ''' <summary>
    ''' Resolves the database path, reads the backend choice, then creates command, connection,
    ''' adapter and parameter objects of the matching provider.
    ''' </summary>
    Private Sub staverkaufsart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        ' The trailing backslash lets file names be appended directly, e.g. C:\App becomes C:\App\
        ' and dbfile becomes C:\App\db.sdf.
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        Me.dbfile = sAppPath + "db.sdf"
        ' The first command exists only to supply its empty CommandText to the constructor that
        ' binds the second command to con.
        cmd = New SqlCeCommand()
        con = New SqlCeConnection("Data Source=" + Me.dbfile + " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            ' Lets pending window messages be processed before the database is opened.
            System.Windows.Forms.Application.DoEvents()
            ' The settings are always read from the local SDF file, because the backend choice
            ' itself is stored there.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            ' If several rows match, the last non-NULL value wins; if none match, pw.sqlauswahl
            ' keeps whatever value it already had.
            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    Me.lokaleid = reader("lokaleid")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Any value other than "sqlce" or "mysql" skips both branches: cmd and con keep pointing
        ' at the local SDF file, and cmd2, con2, the adapters and the parameters stay Nothing.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand()
            con = New SqlCeConnection("Data Source=" + Me.dbfile + " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand()
            con2 = New SqlCeConnection("Data Source=" + Me.dbfile + " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand()
            myOleDbDataAdapter2 = New SqlCeDataAdapter()
            myOleDbSelectCommand = New SqlCeCommand()
            myOleDbDataAdapter = New SqlCeDataAdapter()
            myOleDbSelectCommand3 = New SqlCeCommand()
            myOleDbDataAdapter3 = New SqlCeDataAdapter()
            cmd.Connection = con
            parameters = New SqlCeParameter()
            para2 = New SqlCeParameter()
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand()
            ' The MySQL connection string is concatenated from the pw.sql* values exactly as they
            ' stand; con2 gets an identical string so the two connections can be open at the same
            ' time.
            con = New MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")
            cmd = New MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySqlCommand()
            con2 = New MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySqlCommand()
            myOleDbDataAdapter2 = New MySqlDataAdapter()
            myOleDbSelectCommand = New MySqlCommand()
            myOleDbDataAdapter = New MySqlDataAdapter()
            myOleDbSelectCommand3 = New MySqlCommand()
            myOleDbDataAdapter3 = New MySqlDataAdapter()
            cmd.Connection = con
            parameters = New MySqlParameter()
            para2 = New MySqlParameter()
        End If

    End Sub

    ''' <summary>
    ''' Writes the grid as a SpreadsheetML workbook next to the executable and opens it with the
    ''' program associated with .xls.
    ''' </summary>
    Private Sub AnExcelSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim textstatistikverkaufsart As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"

        textstatistikverkaufsart = sAppPath + "statistikverkaufsart.txt"
        Dim dateixlsstatistikverkaufsart As String = sAppPath + "statistikverkaufsart.xls"

        ' Leaves the shared sAppPath field pointing at the database file rather than the folder.
        sAppPath += "db.sdf"


        ' Failed deletions are ignored; the .xls is overwritten anyway because its writer opens
        ' with append set to False.
        Try
            If File.Exists(textstatistikverkaufsart) Then
                File.Delete(textstatistikverkaufsart)
            End If
        Catch ex As Exception
        End Try
        Try
            If File.Exists(dateixlsstatistikverkaufsart) Then
                File.Delete(dateixlsstatistikverkaufsart)
            End If
        Catch ex As Exception
        End Try

        Dim zeile2 As String = ""

        ' StreamWriter's default UTF-8 encoding matches the XML declaration, which names no
        ' encoding.
        Dim outputFile As StreamWriter = New StreamWriter(dateixlsstatistikverkaufsart, False)

        outputFile.WriteLine("<?xml version=""1.0""?>")
        outputFile.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        outputFile.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        outputFile.WriteLine("    <ss:Styles>")
        outputFile.WriteLine("        <ss:Style ss:ID=""1"">")
        outputFile.WriteLine("           <ss:Font ss:Bold=""1""/>")
        outputFile.WriteLine("        </ss:Style>")
        outputFile.WriteLine("    </ss:Styles>")

        outputFile.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        outputFile.WriteLine("        <ss:Table>")
        'Spaltenbreiten auslesen
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            ' The grid column's pixel width is written directly as ss:Width, e.g. a width of 100
            ' gives ss:Width="100".
            outputFile.WriteLine("            <ss:Column ss:Width=""{0}""/>", Me.DataGridView1.Columns(i).Width)
        Next
        'Zeile nur als Überschriftzeile formatieren

        outputFile.WriteLine("            <ss:Row ss:StyleID=""1"">")
        'Header hinzufügen
        'Spaltenüberschriften mit Texten gefüllt
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            outputFile.WriteLine("                <ss:Cell>")
            outputFile.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", Me.DataGridView1.Columns(i).HeaderText))
            outputFile.WriteLine("                </ss:Cell>")
        Next
        outputFile.WriteLine("            </ss:Row>")


        'Jede Zeile hinzufügen
        For j As Integer = 0 To Me.DataGridView1.RowCount - 1
            ' Each spreadsheet row takes the height of its grid row.
            outputFile.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", Me.DataGridView1.Rows(j).Height))
            'Jede Spalte hinzufügen
            For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                outputFile.WriteLine("                <ss:Cell>")

                Try
                    ' Escape turns & < > " ' into XML entities, e.g. "A&B" becomes "A&amp;B"; a
                    ' Nothing cell value throws in ToString and is caught, producing an empty
                    ' cell.
                    zeile2 = System.Security.SecurityElement.Escape(Me.DataGridView1.Item(i, j).Value.ToString)
                Catch ex As Exception
                    zeile2 = ""
                End Try
                ' Every cell is written with type String, so numbers arrive in the spreadsheet as
                ' text.
                outputFile.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", zeile2))
                outputFile.WriteLine("                </ss:Cell>")
            Next
            outputFile.WriteLine("            </ss:Row>")
        Next

        outputFile.WriteLine("        </ss:Table>")
        outputFile.WriteLine("    </ss:Worksheet>")
        outputFile.WriteLine("</ss:Workbook>")

        outputFile.Close()

        Try
            Dim myProcess As New System.Diagnostics.Process
            ' Starting the .xls path itself opens it through the shell's file association; any
            ' failure, such as having no associated program, is ignored.
            myProcess.StartInfo.FileName = dateixlsstatistikverkaufsart
            myProcess.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a CSV text file and the same SpreadsheetML workbook, looks up the tax adviser
    ''' address, then passes both files to SendFileTo.MAPI.
    ''' </summary>
    Private Sub PerEmailVersendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
        Dim textstatistikverkaufsart As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"

        textstatistikverkaufsart = sAppPath + "statistikverkaufsart.txt"
        Dim dateixlsstatistikverkaufsart As String = sAppPath + "statistikverkaufsart.xls"

        sAppPath += "db.sdf"


        Try
            If File.Exists(textstatistikverkaufsart) Then
                File.Delete(textstatistikverkaufsart)
            End If
        Catch ex As Exception
        End Try
        Try
            If File.Exists(dateixlsstatistikverkaufsart) Then
                File.Delete(dateixlsstatistikverkaufsart)
            End If
        Catch ex As Exception
        End Try

        ' Lets the UI repaint before the file writing starts.
        System.Windows.Forms.Application.DoEvents()

        ' Opened in append mode with UTF-8. Because the old file was deleted just before, it
        ' normally starts empty. If that deletion failed, new lines are added after the old
        ' content.
        Dim AppendStreamWriter3 As StreamWriter = New StreamWriter(textstatistikverkaufsart, True, System.Text.Encoding.UTF8)
        ' The header has seven fixed names, matching the loop below, which reads cells 0 to 6. The
        ' grid therefore needs at least seven columns.
        AppendStreamWriter3.WriteLine("""Artikel"";""Artikelnummer"";""Netto"";""Brutto"";""EK"";""Anzahl"";""Gewinn""")

        Dim Column1 As String = ""
        Dim Column2 As String = ""
        Dim Column3 As String = ""
        Dim Column4 As String = ""
        Dim Column5 As String = ""
        Dim Column6 As String = ""
        Dim Column7 As String = ""
        For rowIndex As Integer = 0 To Me.DataGridView1.RowCount - 1
            ' Embedded double quotes in the first two columns are doubled so each quoted field
            ' stays intact, e.g. 12" Pizza becomes "12"" Pizza".
            Column1 = Me.DataGridView1.Rows(rowIndex).Cells(0).Value.ToString.Replace("""", """""") ' erste Spalte
            Column2 = Me.DataGridView1.Rows(rowIndex).Cells(1).Value.ToString.Replace("""", """""") ' zweite Spalte
            Column3 = Me.DataGridView1.Rows(rowIndex).Cells(2).Value.ToString ' dritte Spalte
            Column4 = Me.DataGridView1.Rows(rowIndex).Cells(3).Value.ToString ' vierte Spalte
            Column5 = Me.DataGridView1.Rows(rowIndex).Cells(4).Value.ToString ' fünfte Spalte
            Column6 = Me.DataGridView1.Rows(rowIndex).Cells(5).Value.ToString ' sechste Spalte
            Column7 = Me.DataGridView1.Rows(rowIndex).Cells(6).Value.ToString ' siebte Spalte

            ' Each field is wrapped in quotes and the fields are joined with semicolons, giving
            ' one CSV line per grid row.
            AppendStreamWriter3.WriteLine("""" + Column1 + """;""" + Column2 + """;""" + Column3 + """;""" + Column4 + """;""" + Column5 + """;""" + Column6 + """;""" + Column7 + """")
        Next
        AppendStreamWriter3.Close()

        Dim zeile2 As String = ""

        ' Builds the same workbook as the Excel export so that both formats are attached to the
        ' mail.
        Dim outputFile As StreamWriter = New StreamWriter(dateixlsstatistikverkaufsart, False)

        outputFile.WriteLine("<?xml version=""1.0""?>")
        outputFile.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        outputFile.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        outputFile.WriteLine("    <ss:Styles>")
        outputFile.WriteLine("        <ss:Style ss:ID=""1"">")
        outputFile.WriteLine("           <ss:Font ss:Bold=""1""/>")
        outputFile.WriteLine("        </ss:Style>")
        outputFile.WriteLine("    </ss:Styles>")

        outputFile.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        outputFile.WriteLine("        <ss:Table>")
        'Spaltenbreiten auslesen
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            outputFile.WriteLine("            <ss:Column ss:Width=""{0}""/>", Me.DataGridView1.Columns(i).Width)
        Next
        'Zeile nur als Überschriftzeile formatieren

        outputFile.WriteLine("            <ss:Row ss:StyleID=""1"">")
        'Header hinzufügen
        'Spaltenüberschriften mit Texten gefüllt
        For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
            outputFile.WriteLine("                <ss:Cell>")
            outputFile.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", Me.DataGridView1.Columns(i).HeaderText))
            outputFile.WriteLine("                </ss:Cell>")
        Next
        outputFile.WriteLine("            </ss:Row>")


        'Jede Zeile hinzufügen
        For j As Integer = 0 To Me.DataGridView1.RowCount - 1
            outputFile.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", Me.DataGridView1.Rows(j).Height))
            'Jede Spalte hinzufügen
            For i As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                outputFile.WriteLine("                <ss:Cell>")

                Try
                    zeile2 = System.Security.SecurityElement.Escape(Me.DataGridView1.Item(i, j).Value.ToString)
                Catch ex As Exception
                    zeile2 = ""
                End Try
                outputFile.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", zeile2))
                outputFile.WriteLine("                </ss:Cell>")
            Next
            outputFile.WriteLine("            </ss:Row>")
        Next

        outputFile.WriteLine("        </ss:Table>")
        outputFile.WriteLine("    </ss:Worksheet>")
        outputFile.WriteLine("</ss:Workbook>")

        outputFile.Close()

        Dim emailsteuerberater As String = ""

        ' Runs on cmd and con from Load, so it queries the active backend's settings table, which
        ' for mysql is not the local file. If no value is found, the recipient stays empty.
        Try
            con.Open()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            reader = cmd.ExecuteReader()
            While reader.Read
                If IsDBNull(reader("kboemailsteuerberater")) = False Then
                    emailsteuerberater = reader("kboemailsteuerberater")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' Attaches the text file and the workbook, sets the adviser as recipient, and passes the
        ' subject Auswertung with a fixed German body.
        Dim sendmail As SendFileTo.MAPI = New SendFileTo.MAPI()

        sendmail.AddAttachment(textstatistikverkaufsart)
        sendmail.AddAttachment(dateixlsstatistikverkaufsart)
        sendmail.AddRecipientTo(emailsteuerberater)
        sendmail.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " + vbCrLf + vbCrLf + " anbei die Auswertung der Verkaufsart." + vbCrLf + vbCrLf + "mit freundlichen Grüßen")
    End Sub
End Class
