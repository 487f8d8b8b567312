' Exports the article statistics shown in DataGridView1 by printing, as an Excel spreadsheet, or
' by email. On load it reads settings row ID 4 from the local SQL Server CE file db.sdf, which
' gives the backend choice pw.sqlauswahl and lokaleid. It then builds the shared command,
' connection, adapter and parameter fields for SQL CE or MySQL. The fields are typed by the
' Data.Common base classes, so they can hold objects from either provider. The export handlers
' write only from the grid's current contents. The email handler also reuses cmd and con from Load
' to look up the recipient, so Load must have run first.
Imports System.Data.OleDb
Public Class starenner
    ''' <summary>
    ''' Assigned in Load to a parameter object of whichever provider pw.sqlauswahl selects; stays
    ''' Nothing if that value is neither "sqlce" nor "mysql".
    ''' </summary>
    Public parameters As Data.Common.DbParameter
    Public para2 As Data.Common.DbParameter

    ''' <summary>
    ''' Created in Load and later reused by the email handler to read the recipient address from the
    ''' settings table.
    ''' </summary>
    Public cmd As Data.Common.DbCommand
    Public cmd3 As Data.Common.DbCommand

    Public reader As Data.Common.DbDataReader

    ''' <summary>
    ''' Overwritten in Load with the executable's folder plus a trailing backslash; both export
    ''' handlers leave it holding the full path to db.sdf instead.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"

    ''' <summary>
    ''' The connection cmd is bound to; opened and closed around each query, not held open.
    ''' </summary>
    Public con As Data.Common.DbConnection
    Public myOleDbSelectCommand2 As Data.Common.DbCommand
    Public myOleDbDataAdapter2 As Data.Common.DbDataAdapter
    Public myOleDbSelectCommand As Data.Common.DbCommand
    Public myOleDbDataAdapter As Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As Data.Common.DbCommand
    Public myOleDbDataAdapter3 As Data.Common.DbDataAdapter
    Public con2 As Data.Common.DbConnection

    Public reader2 As Data.Common.DbDataReader

    Public cmd2 As Data.Common.DbCommand

    Dim tastatur As String = ""
    Public touch As Boolean = False

    ''' <summary>
    ''' Filled from column lokaleid of settings row 4 during Load; stays empty when that column is
    ''' NULL or the read fails.
    ''' </summary>
    Public lokaleid As String = ""


    ''' <summary>
    ''' Stores the window caption plus a line break in pw.ueberschrift before PrintDGV prints the
    ''' grid.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem.Click
        pw.ueberschrift = Me.Text + vbCrLf
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    Private Sub starenner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The assembly folder normally has no trailing backslash, so one is appended; "C:\App"
        ' becomes "C:\App\db.sdf" rather than "C:\Appdb.sdf".
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (sAppPath.EndsWith("\") = False) Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath + "db.sdf"
        cmd = New SqlServerCe.SqlCeCommand
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        ' On any failure both the connection and the reader are closed and pw.sqlauswahl keeps
        ' whatever value it had before.
        Try
            Application.DoEvents()
            ' Only settings row 4 is read; the ID is compared as a quoted string literal.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()

            reader = cmd.ExecuteReader()
            ' If several rows match, the last non-NULL value wins; NULL columns leave the previous
            ' value untouched.
            While reader.Read()
                If (IsDBNull(reader("sqlauswahl")) = False) Then
                    pw.sqlauswahl = reader.Item("sqlauswahl")
                End If
                If (IsDBNull(reader("lokaleid")) = False) Then
                    lokaleid = reader.Item("lokaleid")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
        ' Rebuilds every data object for the chosen provider. For any other value, cmd and con
        ' remain the SQL CE objects created above, while cmd2, con2, the adapters and the
        ' parameters stay Nothing.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter

            cmd.Connection = con
            parameters = New SqlServerCe.SqlCeParameter
            para2 = New SqlServerCe.SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then

            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The MySQL connection string is assembled by plain concatenation of the pw settings,
            ' in the order server, user, password, port, protocol, SSL mode, timeout, database.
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

    ''' <summary>
    ''' Writes the grid as SpreadsheetML XML with an .xls extension and then opens it with the
    ''' program the system associates with that extension.
    ''' </summary>
    Private Sub AnExcelSendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim dateiname As String = ""
        Dim dateinameexcel As String = ""

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        If (sAppPath.EndsWith("\") = False) Then
            sAppPath = sAppPath + "\"
        End If
        dateiname = sAppPath + "meisteArtikel.txt"
        dateinameexcel = sAppPath + "meisteArtikel.xls"

        sAppPath = sAppPath + "db.sdf"

        ' Old output files are removed first; any error, such as a file still open elsewhere, is
        ' swallowed. The .txt file is deleted here too, although only the email handler writes it.
        Try
            If System.IO.File.Exists(dateiname) Then
                System.IO.File.Delete(dateiname)
            End If
        Catch ex As Exception

        End Try
        Try
            If System.IO.File.Exists(dateinameexcel) Then
                System.IO.File.Delete(dateinameexcel)
            End If
        Catch ex As Exception

        End Try
        Dim cellinhalt As String = ""

        ' create file and write to it
        Dim writer1 As New System.IO.StreamWriter(dateinameexcel, False)
        ' The mso-application processing instruction lets Excel recognise this XML as a workbook
        ' despite the .xls extension.
        writer1.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & "?>")
        writer1.WriteLine("<?mso-application progid=" & Chr(34) & "Excel.Sheet" & Chr(34) & "?>")
        writer1.WriteLine("<ss:Workbook xmlns:ss=" & Chr(34) & "urn:schemas-microsoft-com:office:spreadsheet" & Chr(34) & ">")
        writer1.WriteLine("    <ss:Styles>")
        writer1.WriteLine("        <ss:Style ss:ID=" & Chr(34) & "1" & Chr(34) & ">")
        writer1.WriteLine("           <ss:Font ss:Bold=" & Chr(34) & "1" & Chr(34) & "/>")
        writer1.WriteLine("        </ss:Style>")
        writer1.WriteLine("    </ss:Styles>")
        writer1.WriteLine("    <ss:Worksheet ss:Name=" & Chr(34) & "Sheet1" & Chr(34) & ">")
        'Table start
        writer1.WriteLine("        <ss:Table>")
        ' Each grid column's pixel width is passed as the {0} argument of the WriteLine format
        ' overload, becoming ss:Width.
        For column = 0 To DataGridView1.Columns.Count - 1
            writer1.WriteLine("            <ss:Column ss:Width=" & Chr(34) & "{0}" & Chr(34) & "/>", DataGridView1.Columns(column).Width)
        Next
        'Spaltenüberschriften Anfang
        writer1.WriteLine("            <ss:Row ss:StyleID=" & Chr(34) & "1" & Chr(34) & ">")
        ' The header row uses style ID 1, the bold font defined above, and takes its text from
        ' each column's HeaderText.
        For k = 0 To DataGridView1.Columns.Count - 1
            writer1.WriteLine("                <ss:Cell>")
            writer1.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", DataGridView1.Columns(k).HeaderText))
            writer1.WriteLine("                </ss:Cell>")
        Next
        writer1.WriteLine("            </ss:Row>")
        'Spaltenüberschriften ende 
        For l = 0 To DataGridView1.RowCount - 1
            ' One spreadsheet row per grid row, keeping the grid's row height.
            writer1.WriteLine(String.Format("            <ss:Row ss:Height =" & Chr(34) & "{0}" & Chr(34) & ">", DataGridView1.Rows(l).Height))
            For k = 0 To DataGridView1.Columns.Count - 1

                writer1.WriteLine("                <ss:Cell>")
                Try
                    ' A cell whose Value is Nothing throws on ToString; the catch turns it into an
                    ' empty cell instead of aborting the export.
                    cellinhalt = DataGridView1.Item(k, l).Value.ToString

                Catch ex As Exception
                    cellinhalt = ""
                End Try
                ' Escape replaces <, >, &, quotes and apostrophes, so cell text cannot break the
                ' XML. Every cell is typed String, so numbers arrive in Excel as text.
                writer1.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", System.Security.SecurityElement.Escape(cellinhalt)))
                writer1.WriteLine("                </ss:Cell>")
            Next
            writer1.WriteLine("            </ss:Row>")
        Next
        'Table end
        writer1.WriteLine("        </ss:Table>")
        writer1.WriteLine("    </ss:Worksheet>")
        writer1.WriteLine("</ss:Workbook>")
        writer1.Close()

        ' Starting a process on the file name opens it with the associated application; failures,
        ' such as no associated program, are ignored.
        Try
            Dim myProcess As New Process
            myProcess.StartInfo.FileName = dateinameexcel
            myProcess.Start()
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Produces both a semicolon CSV and the same SpreadsheetML file, looks up the recipient in the
    ''' settings, then hands both files to the MAPI mail helper.
    ''' </summary>
    Private Sub PerEmailVersendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
        Dim dateiname As String = ""
        Dim dateinameexcel As String = ""

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        If (sAppPath.EndsWith("\") = False) Then
            sAppPath = sAppPath + "\"
        End If
        dateiname = sAppPath + "meisteArtikel.txt"
        dateinameexcel = sAppPath + "meisteArtikel.xls"

        sAppPath = sAppPath + "db.sdf"

        Try
            If System.IO.File.Exists(dateiname) Then
                System.IO.File.Delete(dateiname)
            End If
        Catch ex As Exception

        End Try
        Try
            If System.IO.File.Exists(dateinameexcel) Then
                System.IO.File.Delete(dateinameexcel)
            End If
        Catch ex As Exception

        End Try

        Dim writer As System.IO.StreamWriter
        Application.DoEvents()
        ' Opens in append mode with UTF-8, so a fresh file is normally created after the delete
        ' above. If that delete failed silently, new rows are appended after the old content.
        writer = New System.IO.StreamWriter(dateiname, True, System.Text.Encoding.UTF8) 'Datei mit UTF8 codierung anlegen
        ' The fixed header assumes grid columns 0 to 6 are, in order, article, article number,
        ' net, gross, purchase price, count and profit.
        writer.WriteLine("""Artikel"";""Artikelnummer"";""Netto"";""Brutto"";""EK"";""Anzahl"";""Gewinn""")

        Dim artikel As String = ""
        Dim artikelnummer As String = ""
        Dim netto As String = ""
        Dim brutto As String = ""
        Dim ek As String = ""
        Dim anzahl As String = ""
        Dim gewinn As String = ""
        For l = 0 To DataGridView1.RowCount - 1
            ' Only the two text columns double embedded quotes, the usual CSV escaping: 12" Rohr
            ' becomes "12"" Rohr". There is no Try here, so every row needs non-Nothing values in
            ' columns 0 to 6.
            artikel = DataGridView1.Rows(l).Cells(0).Value.ToString.Replace("""", """""")
            artikelnummer = DataGridView1.Rows(l).Cells(1).Value.ToString.Replace("""", """""")
            netto = DataGridView1.Rows(l).Cells(2).Value.ToString
            brutto = DataGridView1.Rows(l).Cells(3).Value.ToString
            ek = DataGridView1.Rows(l).Cells(4).Value.ToString
            anzahl = DataGridView1.Rows(l).Cells(5).Value.ToString
            gewinn = DataGridView1.Rows(l).Cells(6).Value.ToString
            ' Every field is wrapped in quotes and separated by semicolons, giving one CSV line
            ' per grid row.
            writer.WriteLine("""" + artikel + """;""" + artikelnummer + """;""" + netto + """;""" + brutto + """;""" + ek + """;""" + anzahl + """;""" + gewinn + """")

        Next
        writer.Close()

        Dim cellinhalt As String = ""
        ' Same workbook layout as the Excel export, written afresh because the earlier file was
        ' just deleted.
        Dim writer1 As New System.IO.StreamWriter(dateinameexcel, False)
        writer1.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & "?>")
        writer1.WriteLine("<?mso-application progid=" & Chr(34) & "Excel.Sheet" & Chr(34) & "?>")
        writer1.WriteLine("<ss:Workbook xmlns:ss=" & Chr(34) & "urn:schemas-microsoft-com:office:spreadsheet" & Chr(34) & ">")
        writer1.WriteLine("    <ss:Styles>")
        writer1.WriteLine("        <ss:Style ss:ID=" & Chr(34) & "1" & Chr(34) & ">")
        writer1.WriteLine("           <ss:Font ss:Bold=" & Chr(34) & "1" & Chr(34) & "/>")
        writer1.WriteLine("        </ss:Style>")
        writer1.WriteLine("    </ss:Styles>")
        writer1.WriteLine("    <ss:Worksheet ss:Name=" & Chr(34) & "Sheet1" & Chr(34) & ">")
        'Table start
        writer1.WriteLine("        <ss:Table>")
        For column = 0 To DataGridView1.Columns.Count - 1
            writer1.WriteLine("            <ss:Column ss:Width=" & Chr(34) & "{0}" & Chr(34) & "/>", DataGridView1.Columns(column).Width)
        Next
        'Spaltenüberschriften Anfang
        writer1.WriteLine("            <ss:Row ss:StyleID=" & Chr(34) & "1" & Chr(34) & ">")
        For k = 0 To DataGridView1.Columns.Count - 1
            writer1.WriteLine("                <ss:Cell>")
            writer1.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", DataGridView1.Columns(k).HeaderText))
            writer1.WriteLine("                </ss:Cell>")
        Next
        writer1.WriteLine("            </ss:Row>")
        'Spaltenüberschriften ende 
        For l = 0 To DataGridView1.RowCount - 1
            writer1.WriteLine(String.Format("            <ss:Row ss:Height =" & Chr(34) & "{0}" & Chr(34) & ">", DataGridView1.Rows(l).Height))
            For k = 0 To DataGridView1.Columns.Count - 1

                writer1.WriteLine("                <ss:Cell>")
                Try
                    cellinhalt = DataGridView1.Item(k, l).Value.ToString

                Catch ex As Exception
                    cellinhalt = ""
                End Try
                writer1.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", System.Security.SecurityElement.Escape(cellinhalt)))
                writer1.WriteLine("                </ss:Cell>")
            Next
            writer1.WriteLine("            </ss:Row>")
        Next
        'Table end
        writer1.WriteLine("        </ss:Table>")
        writer1.WriteLine("    </ss:Worksheet>")
        writer1.WriteLine("</ss:Workbook>")
        writer1.Close()

        ' If the lookup fails or the column is NULL, kmail stays empty and the mail is prepared
        ' without a recipient.
        Dim kmail As String = ""
        Try
            Application.DoEvents()
            ' Uses cmd and con as left by Load, so this query runs against whichever provider was
            ' selected there.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()

            reader = cmd.ExecuteReader()
            While reader.Read()

                If (IsDBNull(reader("kboemailsteuerberater")) = False) Then
                    kmail = reader.Item("kboemailsteuerberater")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
        ' Attaches the CSV and the spreadsheet, adds the stored address as recipient, and passes a
        ' German subject and body to SendMailPopup.
        Dim MAPI As New SendFileTo.MAPI
        MAPI.AddAttachment(dateiname)
        MAPI.AddAttachment(dateinameexcel)
        MAPI.AddRecipientTo(kmail)
        MAPI.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " + vbCrLf + vbCrLf + " anbei die Auswertung der Artikelstatistik." + vbCrLf + vbCrLf + "mit freundlichen Grüßen")
    End Sub
End Class
