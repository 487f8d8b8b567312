' Shows a product-group statistics grid and exports it. On load it reads settings row 4 from the
' local SQL CE file db.sdf. That row selects SQL CE or MySQL, and the shared command, connection,
' adapter and parameter fields are built for that provider. The two menu handlers write the grid
' as a SpreadsheetML workbook (.xls); the e-mail handler also writes a semicolon CSV and reads the
' recipient through the connection prepared on load, so the load step must run first.
Option Explicit On
Imports System
Imports System.Data.Common
Imports System.IO
Imports System.Threading
Imports System.Net.Mail
Imports System.Net.WebClient
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports System.Threading.Thread
Imports System.Text
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports RalteTor.SendFileTo

Public Class stawarengruppe

    ''' <summary>
    ''' Declared as provider-neutral base types so one set of fields can hold either SQL CE or MySQL
    ''' objects; the concrete types are chosen in the Load handler.
    ''' </summary>
    Public parameters As DbParameter
    Public para2 As DbParameter
    Public cmd As DbCommand
    Public cmd3 As DbCommand
    Public reader As DbDataReader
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
    Public lokaleid As String = ""

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click

        pw.ueberschrift = Me.Text & vbNewLine
        PrintDGV.Print_DataGridView(DataGridView1)

    End Sub


    Private Sub stawarengruppe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Rebuilds the application folder from the executing assembly's location and guarantees a
        ' trailing backslash so file names can be appended directly.
        sAppPath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' The settings row is always read from the local SQL CE file first, because it is the row
        ' that says which provider to use for everything else.
        cmd = New SqlCeCommand()
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        ' Replaces the bare command with one bound to con, reusing the first command's text, so
        ' only the connection changes.
        cmd = New SqlCeCommand(cmd.CommandText, TryCast(con, SqlCeConnection))

        Try
            ' Lets pending window messages run before the blocking database read.
            Application.DoEvents()

            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            ' If several rows matched, each later row overwrites the values taken from earlier
            ' ones.
            While reader.Read()

                ' A NULL column leaves the previous value in place instead of assigning DBNull.
                If Not IsDBNull(reader("sqlauswahl")) Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If

                If Not IsDBNull(reader("lokaleid")) Then
                    lokaleid = reader("lokaleid")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Any value other than "sqlce" or "mysql" skips both branches, leaving cmd and con as the
        ' SQL CE pair built above and the other fields unset.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand()
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, TryCast(con, SqlCeConnection))

            cmd2 = New SqlCeCommand()
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, TryCast(con2, SqlCeConnection))

            ' Each select command and data adapter is created with the concrete type of the chosen
            ' provider but is not configured here.
            myOleDbSelectCommand2 = New SqlCeCommand()
            myOleDbDataAdapter2 = New SqlCeDataAdapter()
            myOleDbSelectCommand = New SqlCeCommand()
            myOleDbDataAdapter = New SqlCeDataAdapter()
            myOleDbSelectCommand3 = New SqlCeCommand()
            myOleDbDataAdapter3 = New SqlCeDataAdapter()

            cmd.Connection = con
            parameters = New SqlCeParameter
            para2 = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand()
            ' The connection string is assembled by concatenating the pw settings, so a setting
            ' containing a semicolon adds extra keys to the string.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, TryCast(con, MySqlConnection))

            cmd2 = New MySqlCommand()
            ' con2 gets its own connection with the same settings, so cmd2 can run while con is
            ' busy with an open reader.
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, TryCast(con2, MySqlConnection))

            myOleDbSelectCommand2 = New MySqlCommand()
            myOleDbDataAdapter2 = New MySqlDataAdapter()
            myOleDbSelectCommand = New MySqlCommand()
            myOleDbDataAdapter = New MySqlDataAdapter()
            myOleDbSelectCommand3 = New MySqlCommand()
            myOleDbDataAdapter3 = New MySqlDataAdapter()

            cmd.Connection = con
            parameters = New MySqlParameter
            para2 = New MySqlParameter
        End If
    End Sub


    Private Sub AnExcelSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim pfadu As String = ""
        ' sAppPath is recomputed here rather than trusted, since this handler later appends the
        ' database file name to the same public field.
        sAppPath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        pfadu = sAppPath & "statistikrabatt.txt"

        'Pfad zur neuen Exceldatei samt Datei
        Dim pfadxls As String = sAppPath & "statistikrabatt.xls"
        ' After this line the public field holds the database file path instead of the folder
        ' until a handler recomputes it.
        sAppPath += "db.sdf"

        'Prüfen, ob eine Datei schon existiert, wenn ja dann die bisherige Datei löschen
        Try
            ' Deletion errors, for example a file held open by another program, are ignored; the
            ' writer below opens the workbook with append off and overwrites it.
            If IO.File.Exists(pfadu) Then IO.File.Delete(pfadu)
        Catch ex As Exception

        End Try

        'Prüfen, ob eine Datei schon existiert, wenn ja dann die bisherige Datei löschen
        Try
            If IO.File.Exists(pfadxls) Then IO.File.Delete(pfadxls)
        Catch ex As Exception

        End Try

        Dim value As String = ""

        'Mit dem StreamWriter den Text aus den Spalten und Reihen in die Datei übertragen
        'Dabei mit For und Foreach die einzelnen Spalten und Reihen durchlaufen


        Dim sw As New StreamWriter(pfadxls, False)
        ' SpreadsheetML 2003 XML saved under an .xls name; the mso-application instruction tells
        ' the spreadsheet program how to open it.
        sw.WriteLine("<?xml version=""1.0""?>")
        sw.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        sw.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        sw.WriteLine("    <ss:Styles>")
        ' Style ID 1 (bold font) is referenced by the header row below.
        sw.WriteLine("        <ss:Style ss:ID=""1"">")
        sw.WriteLine("           <ss:Font ss:Bold=""1""/>")
        sw.WriteLine("        </ss:Style>")
        sw.WriteLine("    </ss:Styles>")
        sw.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        sw.WriteLine("        <ss:Table>")

        For breite As Integer = 0 To (DataGridView1.Columns.Count - 1)
            ' Each grid column's pixel width is written unchanged as the sheet column width.
            sw.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(breite).Width)
        Next
        ' The header row uses the bold style and one cell per grid column, in column index order.
        sw.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For spalte As Integer = 0 To (DataGridView1.Columns.Count - 1)
            sw.WriteLine("                <ss:Cell>")
            ' Header texts are inserted without XML escaping, so any & or < in
            ' them makes the workbook unreadable.
            sw.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(spalte).HeaderText))
            sw.WriteLine("                </ss:Cell>")
        Next
        sw.WriteLine("            </ss:Row>")

        For zeile As Integer = 0 To (DataGridView1.RowCount - 1)
            ' Each sheet row copies the pixel height of its grid row.
            sw.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(zeile).Height))
            For spalte As Integer = 0 To (DataGridView1.Columns.Count - 1)
                sw.WriteLine("                <ss:Cell>")
                Try
                    ' A cell whose Value is Nothing throws on ToString; the catch turns that into
                    ' an empty string so every row keeps one cell per column.
                    value = DataGridView1.Item(spalte, zeile).Value.ToString
                Catch ex As Exception
                    value = ""
                End Try
                ' SecurityElement.Escape replaces &, <, >, " and ' with entities, e.g. "A&B"
                ' becomes "A&amp;B", keeping cell data valid XML.
                sw.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(value)))
                sw.WriteLine("                </ss:Cell>")
            Next
            sw.WriteLine("            </ss:Row>")
        Next


        sw.WriteLine("        </ss:Table>")
        sw.WriteLine("    </ss:Worksheet>")
        sw.WriteLine("</ss:Workbook>")
        ' The file must be closed before it is launched below, or the opening program may see it
        ' incomplete or locked.
        sw.Close()

        'Der StreamWriter ist jetzt geschlossen und die Daten in der Datei gespeichert
        'Mit .Start wir die soeben erstellte Datei geöffnet

        Try
            ' The path is started as a document, so the program registered for .xls opens it;
            ' errors such as a missing file association are silently dropped.
            Dim pro As New Process
            pro.StartInfo.FileName = pfadxls
            pro.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PerEmailVersendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
        Dim pfadu As String = ""
        sAppPath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        pfadu = sAppPath & "statistikrabatt.txt"

        'Pfad zur neuen Exceldatei samt Datei
        Dim pfadxls As String = sAppPath & "statistikrabatt.xls"
        sAppPath += "db.sdf"

        'Prüfen, ob eine Datei schon existiert, wenn ja dann die bisherige Datei löschen
        Try
            If IO.File.Exists(pfadu) Then IO.File.Delete(pfadu)
        Catch ex As Exception

        End Try

        'Prüfen, ob eine Datei schon existiert, wenn ja dann die bisherige Datei löschen
        Try
            If IO.File.Exists(pfadxls) Then IO.File.Delete(pfadxls)
        Catch ex As Exception

        End Try

        ' Pending UI messages are processed before the file writes begin.
        Application.DoEvents()

        ' Append mode with UTF-8; because the old file was deleted just above, this normally
        ' starts a fresh file, but if that deletion failed the new rows are appended to the old
        ' content.
        Dim objStreamWriter As New StreamWriter(pfadu, True, System.Text.Encoding.UTF8)
        ' Header names are written in fixed order and must stay aligned with the cell indexes read
        ' in the loop.
        objStreamWriter.WriteLine("""Kategorie"";""Netto"";""Brutto"";""EK"";""Rabatt"";""Anzahl"";""Gewinn""")
        Dim pid As String = ""
        Dim pzahl As String = ""
        Dim pzahlx As String = ""
        Dim ekwert As String = ""
        Dim price As String = ""
        Dim beschreibung As String = ""
        Dim prozent As String = ""
        ' Unlike the workbook loop, these reads are not guarded, so a cell whose Value is Nothing
        ' throws out of the handler before any mail is prepared.
        For i = 0 To DataGridView1.RowCount - 1 Step +1
            ' Doubling embedded quotes keeps the group name one field, e.g. Obst "Bio" becomes
            ' "Obst ""Bio""" in the file.
            pid = DataGridView1.Rows(i).Cells(0).Value.ToString.Replace("""", """""")
            pzahl = DataGridView1.Rows(i).Cells(1).Value.ToString
            pzahlx = DataGridView1.Rows(i).Cells(2).Value.ToString
            ekwert = DataGridView1.Rows(i).Cells(3).Value.ToString
            price = DataGridView1.Rows(i).Cells(4).Value.ToString
            beschreibung = DataGridView1.Rows(i).Cells(5).Value.ToString
            prozent = DataGridView1.Rows(i).Cells(6).Value.ToString
            ' Cells are read by index 0 to 6, which matches the header at 439 only while the
            ' designer column order stays unchanged. Reordering columns in the grid changes only
            ' DisplayIndex, so the file keeps this order. Values are wrapped in double quotes; quotes in
            ' the group name are doubled, but a line break still splits the field.
            objStreamWriter.WriteLine("""" & pid & """" & ";" & """" & pzahl & """" & ";" & """" & pzahlx & """" & ";" & """" & ekwert & """" & ";" & """" & price & """" & ";" & """" & beschreibung & """" & ";" & """" & prozent & """")
        Next
        ' The CSV is closed before the workbook is written and before both are attached, so its
        ' content is flushed to disk.
        objStreamWriter.Close()

        'Mit dem StreamWriter den Text aus den Spalten und Reihen in die Datei übertragen
        'Dabei mit For und Foreach die einzelnen Spalten und Reihen durchlaufen


        Dim sw As New StreamWriter(pfadxls, False)
        sw.WriteLine("<?xml version=""1.0""?>")
        sw.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        sw.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        sw.WriteLine("    <ss:Styles>")
        sw.WriteLine("        <ss:Style ss:ID=""1"">")
        sw.WriteLine("           <ss:Font ss:Bold=""1""/>")
        sw.WriteLine("        </ss:Style>")
        sw.WriteLine("    </ss:Styles>")
        sw.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        sw.WriteLine("        <ss:Table>")

        For breite As Integer = 0 To (DataGridView1.Columns.Count - 1)
            sw.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(breite).Width)
        Next
        sw.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For spalte As Integer = 0 To (DataGridView1.Columns.Count - 1)
            sw.WriteLine("                <ss:Cell>")
            sw.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(spalte).HeaderText))
            sw.WriteLine("                </ss:Cell>")
        Next
        sw.WriteLine("            </ss:Row>")
        Dim value As String = ""
        ' Same escaping and Nothing-to-empty rule as the Excel export, so both menu items produce
        ' identical workbooks.
        For zeile As Integer = 0 To (DataGridView1.RowCount - 1)
            sw.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(zeile).Height))
            For spalte As Integer = 0 To (DataGridView1.Columns.Count - 1)
                sw.WriteLine("                <ss:Cell>")
                Try
                    value = DataGridView1.Item(spalte, zeile).Value.ToString
                Catch ex As Exception
                    value = ""
                End Try
                sw.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(value)))
                sw.WriteLine("                </ss:Cell>")
            Next
            sw.WriteLine("            </ss:Row>")
        Next


        sw.WriteLine("        </ss:Table>")
        sw.WriteLine("    </ss:Worksheet>")
        sw.WriteLine("</ss:Workbook>")
        sw.Close()

        'Der StreamWriter ist jetzt geschlossen und die Daten in der Datei gespeichert


        Dim email As String = ""
        ' Uses con and cmd from the Load handler, so the address comes from whichever provider was
        ' selected there; on any error or NULL column the address stays empty.
        Try
            con.Open()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            reader = cmd.ExecuteReader()
            ' If several settings rows match, the last non-NULL address read wins.
            While reader.Read()
                If Not IsDBNull(reader("kboemailsteuerberater")) Then
                    email = reader("kboemailsteuerberater")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' Both exported paths and the address read above are passed to the MAPI helper with a
        ' fixed subject and body; an empty address is handed over as is.
        Dim email1 As New MAPI
        email1.AddAttachment(pfadu)
        email1.AddAttachment(pfadxls)
        email1.AddRecipientTo(email)
        email1.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " & vbNewLine & vbNewLine & " anbei die Auswertung der Warengruppenstatistik." & vbNewLine & vbNewLine & "mit freundlichen Grüßen")
    End Sub
End Class
