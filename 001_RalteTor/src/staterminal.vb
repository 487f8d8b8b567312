' A form that shows statistics in DataGridView1 and can print them, export them as an Excel XML
' spreadsheet, or export and mail them. On load it reads settings row 4 from the local db.sdf next
' to the executable and fills pw.sqlauswahl and lokaleid. Depending on that value, it fills the
' shared DbCommand, DbConnection, DbDataAdapter and DbParameter fields with SQL Server Compact or
' MySQL objects. The e-mail handler relies on cmd and con from this load step when it reads the
' recipient. Both export handlers delete and rewrite statistikterminal.xls beside the executable
' and build the same XML workbook from the grid's columns and cells.
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Text
Imports System.IO
Imports System.Reflection

Public Class staterminal
    ''' <summary>
    ''' The fields are typed as the provider-neutral Db base classes, so code that uses them works
    ''' with either provider; staterminal_Load assigns the concrete SqlCe or MySql instances.
    ''' </summary>
    Public parameters As DbParameter
    Public para2 As DbParameter
    Public cmd As DbCommand
    Public cmd3 As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' Each handler recomputes this from the assembly location, and the export handlers leave it
    ''' pointing at db.sdf rather than the folder.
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
    ''' Filled from the lokaleid column of settings row 4 during load; it stays empty if the column
    ''' is null or the query fails.
    ''' </summary>
    Public lokaleid As String = ""

    ''' <summary>
    ''' The heading is set to the form's title plus a line break before the grid is passed to
    ''' PrintDGV.Print_DataGridView.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        pw.ueberschrift = Me.Text
        pw.ueberschrift = pw.ueberschrift & vbNewLine
        PrintDGV.Print_DataGridView(Me.DataGridView1)
    End Sub


    Private Sub staterminal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The assembly's folder gets a trailing backslash so that file names can be appended
        ' directly.
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' The first SqlCeCommand only supplies an empty CommandText, and the second one is bound
        ' to con. This bootstrap always uses the local file because the provider choice is not
        ' known until the settings are read.
        cmd = New SqlCeCommand()
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        ' einstellungen holen
        Try
            ' DoEvents lets pending UI messages run before the blocking database call.
            Application.DoEvents()
            ' If several rows match, the loop keeps the last non-null values it reads.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()

            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = CStr(reader("sqlauswahl"))
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = CStr(reader("lokaleid"))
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

        ' If sqlauswahl is neither "sqlce" nor "mysql", no branch runs, and cmd and con stay the
        ' SQL CE objects created above. Each branch builds two independent command/connection
        ' pairs so that cmd/con and cmd2/con2 can be open at the same time.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand()
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand()
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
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
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The connection string is assembled from the pw.sql* values. An empty value still
            ' produces its key, such as ";Port=;".
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & _
                                        ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & _
                                        ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & _
                                        ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & _
                                        ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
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
    ''' Exports the grid to statistikterminal.xls and opens it. The stale text file is also removed,
    ''' and any failure to delete it is ignored.
    ''' </summary>
    Private Sub AnExcelSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExcelSendenToolStripMenuItem.Click
        Dim v_file As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If
        v_file = sAppPath & "statistikterminal.txt"
        Dim v_excel As String = sAppPath & "statistikterminal.xls"
        sAppPath = sAppPath & "db.sdf"


        Try
            If File.Exists(v_file) Then
                File.Delete(v_file)
            End If
        Catch ex As Exception

        End Try
        ' A failure to delete the old workbook is shown to the user and aborts the export, since
        ' the file is about to be overwritten.
        Try
            If File.Exists(v_excel) Then
                File.Delete(v_excel)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' headertext2 new
        Dim v_data As String = ""
        ' StreamWriter with append False truncates the file and writes UTF-8, which matches the
        ' XML declaration's default encoding.
        Dim SR4 As New StreamWriter(v_excel, False)
        SR4.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & "?>")
        SR4.WriteLine("<?mso-application progid=" & Chr(34) & "Excel.Sheet" & Chr(34) & "?>")
        SR4.WriteLine("<ss:Workbook xmlns:ss=" & Chr(34) & "urn:schemas-microsoft-com:office:spreadsheet" & Chr(34) & ">")
        SR4.WriteLine("    <ss:Styles>")
        SR4.WriteLine("        <ss:Style ss:ID=" & Chr(34) & "1" & Chr(34) & ">")
        SR4.WriteLine("           <ss:Font ss:Bold=" & Chr(34) & "1" & Chr(34) & "/>")
        SR4.WriteLine("        </ss:Style>")
        SR4.WriteLine("    </ss:Styles>")
        SR4.WriteLine("    <ss:Worksheet ss:Name=" & Chr(34) & "Sheet1" & Chr(34) & ">")
        SR4.WriteLine("        <ss:Table>")
        Dim cu As Integer
        For cu = 0 To DataGridView1.Columns.Count - 1
            ' This WriteLine overload fills {0} with the column width in pixels. Style ID 1 is
            ' defined above as bold and is applied to the header row.
            SR4.WriteLine("            <ss:Column ss:Width=" & Chr(34) & "{0}" & Chr(34) & "/>", DataGridView1.Columns.Item(cu).Width)
        Next
        SR4.WriteLine("            <ss:Row ss:StyleID=" & Chr(34) & "1" & Chr(34) & ">")
        For cu = 0 To DataGridView1.Columns.Count - 1
            SR4.WriteLine("                <ss:Cell>")
            SR4.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", DataGridView1.Columns(cu).HeaderText))
            SR4.WriteLine("                </ss:Cell>")
        Next
        SR4.WriteLine("            </ss:Row>")
        Dim i As Integer
        ' Each grid row becomes one ss:Row with the grid row's pixel height. Every value is
        ' written as type String, so numbers arrive in Excel as text.
        For i = 0 To DataGridView1.RowCount - 1 Step 1
            SR4.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(i).Height))
            For x As Integer = 0 To DataGridView1.Columns.Count - 1 Step 1
                SR4.WriteLine("                <ss:Cell>")
                Try
                    ' A cell whose Value is Nothing throws here and is written as an empty cell.
                    v_data = DataGridView1.Item(x, i).Value.ToString
                Catch ex As Exception
                    v_data = ""
                End Try
                ' SecurityElement.Escape replaces &, <, >, " and ' with XML entities, so that a
                ' value "A&B" is written as "A&amp;B" and keeps the document well-formed.
                SR4.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", System.Security.SecurityElement.Escape(v_data)))
                SR4.WriteLine("                </ss:Cell>")
            Next
            SR4.WriteLine("            </ss:Row>")
        Next
        SR4.WriteLine("        </ss:Table>")
        SR4.WriteLine("    </ss:Worksheet>")
        SR4.WriteLine("</ss:Workbook>")
        SR4.Close()

        Try
            ' Opening the file lets the shell start the program associated with .xls. Any failure,
            ' such as no associated program, is ignored silently.
            Dim plist As New Process
            plist.StartInfo.FileName = v_excel
            plist.Start()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Writes the grid as both a semicolon-separated text file and the XML workbook. It then reads
    ''' the recipient from the settings row and hands both files to a MAPI mail message.
    ''' </summary>
    Private Sub PerEMailVersendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerEMailVersendenToolStripMenuItem.Click
        Dim v_file As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If
        v_file = sAppPath & "statistikterminal.txt"
        Dim v_excel As String = sAppPath & "statistikterminal.xls"
        sAppPath = sAppPath & "db.sdf"

        Try
            If File.Exists(v_file) Then
                File.Delete(v_file)
            End If
        Catch ex As Exception

        End Try
        ' Only a failure to delete the workbook aborts the handler; a failure to delete the text
        ' file is ignored.
        Try
            If File.Exists(v_excel) Then
                File.Delete(v_excel)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Application.DoEvents()
        ' The writer opens in append mode. If the earlier deletion failed silently, the new rows
        ' are added after the old file's content instead of replacing it.
        Dim SR As New StreamWriter(v_file, True, System.Text.Encoding.UTF8)
        Dim header As String = ""
        ' The header names seven fixed columns, so the loop reads cells 0 to 6 by position. A grid
        ' with fewer than seven columns throws at the missing index, and any columns after the
        ' seventh are not exported.
        header = "" & Chr(34) & "Artikel" & Chr(34) & ";" & Chr(34) & "Artikelnummer" & Chr(34) & ";" & Chr(34) & "Netto" & Chr(34) & ";" & Chr(34) & "Brutto" & Chr(34) & ";" & Chr(34) & "EK" & Chr(34) & ";" & Chr(34) & "Anzahl" & Chr(34) & ";" & Chr(34) & "Gewinn" & Chr(34) & ""
        SR.WriteLine(header)
        Dim v_data As String = ""
        Dim data_Artikel As String = ""
        Dim data_Nummer As String = ""
        Dim data_Netto As String = ""
        Dim data_Brutto As String = ""
        Dim data_EK As String = ""
        Dim data_Anzahl As String = ""
        Dim data_Gewinn As String = ""

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1 Step 1
            ' A cell in columns 0 to 6 whose Value is Nothing is written as an empty field.
            ' Embedded double quotes are doubled.
            data_Artikel = Convert.ToString(Me.DataGridView1.Rows(i).Cells(0).Value).Replace(Chr(34), Chr(34) & Chr(34))
            ' For example, a value Zoll 3" becomes Zoll 3"" and is written between quotes as "Zoll
            ' 3""".
            data_Nummer = Convert.ToString(Me.DataGridView1.Rows(i).Cells(1).Value).Replace(Chr(34), Chr(34) & Chr(34))
            data_Netto = Convert.ToString(Me.DataGridView1.Rows(i).Cells(2).Value).Replace(Chr(34), Chr(34) & Chr(34))
            data_Brutto = Convert.ToString(Me.DataGridView1.Rows(i).Cells(3).Value).Replace(Chr(34), Chr(34) & Chr(34))
            data_EK = Convert.ToString(Me.DataGridView1.Rows(i).Cells(4).Value).Replace(Chr(34), Chr(34) & Chr(34))
            data_Anzahl = Convert.ToString(Me.DataGridView1.Rows(i).Cells(5).Value).Replace(Chr(34), Chr(34) & Chr(34))
            data_Gewinn = Convert.ToString(Me.DataGridView1.Rows(i).Cells(6).Value).Replace(Chr(34), Chr(34) & Chr(34))
            SR.WriteLine("" & Chr(34) & data_Artikel & Chr(34) & ";" & Chr(34) & data_Nummer & Chr(34) & ";" & Chr(34) & data_Netto & Chr(34) & ";" & Chr(34) & data_Brutto & Chr(34) & ";" & Chr(34) & data_EK & Chr(34) & ";" & Chr(34) & data_Anzahl & Chr(34) & ";" & Chr(34) & data_Gewinn & Chr(34) & "")
        Next
        SR.Close()
        ' headertext2 new
        v_data = ""
        ' This repeats the workbook builder of AnExcelSendenToolStripMenuItem_Click. A change to
        ' one export format should be mirrored in the other.
        Dim SR4 As New StreamWriter(v_excel, False)
        SR4.WriteLine("<?xml version=" & Chr(34) & "1.0" & Chr(34) & "?>")
        SR4.WriteLine("<?mso-application progid=" & Chr(34) & "Excel.Sheet" & Chr(34) & "?>")
        SR4.WriteLine("<ss:Workbook xmlns:ss=" & Chr(34) & "urn:schemas-microsoft-com:office:spreadsheet" & Chr(34) & ">")
        SR4.WriteLine("    <ss:Styles>")
        SR4.WriteLine("        <ss:Style ss:ID=" & Chr(34) & "1" & Chr(34) & ">")
        SR4.WriteLine("           <ss:Font ss:Bold=" & Chr(34) & "1" & Chr(34) & "/>")
        SR4.WriteLine("        </ss:Style>")
        SR4.WriteLine("    </ss:Styles>")
        SR4.WriteLine("    <ss:Worksheet ss:Name=" & Chr(34) & "Sheet1" & Chr(34) & ">")
        SR4.WriteLine("        <ss:Table>")
        Dim cu As Integer
        For cu = 0 To Me.DataGridView1.Columns.Count - 1
            SR4.WriteLine("            <ss:Column ss:Width=" & Chr(34) & "{0}" & Chr(34) & "/>", Me.DataGridView1.Columns.Item(cu).Width)
        Next
        SR4.WriteLine("            <ss:Row ss:StyleID=" & Chr(34) & "1" & Chr(34) & ">")
        For cu = 0 To Me.DataGridView1.Columns.Count - 1
            SR4.WriteLine("                <ss:Cell>")
            SR4.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", Me.DataGridView1.Columns(cu).HeaderText))
            SR4.WriteLine("                </ss:Cell>")
        Next
        SR4.WriteLine("            </ss:Row>")
        For i As Integer = 0 To Me.DataGridView1.RowCount - 1 Step 1
            SR4.WriteLine(String.Format("            <ss:Row ss:Height =" & Chr(34) & "{0}" & Chr(34) & ">", Me.DataGridView1.Rows(i).Height))
            For x As Integer = 0 To Me.DataGridView1.Columns.Count - 1 Step 1
                SR4.WriteLine("                <ss:Cell>")
                Try
                    v_data = Me.DataGridView1.Item(x, i).Value.ToString
                Catch ex As Exception
                    v_data = ""
                End Try

                SR4.WriteLine(String.Format("                   <ss:Data ss:Type=" & Chr(34) & "String" & Chr(34) & ">{0}</ss:Data>", System.Security.SecurityElement.Escape(v_data)))
                SR4.WriteLine("                </ss:Cell>")
            Next
            SR4.WriteLine("            </ss:Row>")
        Next
        SR4.WriteLine("        </ss:Table>")
        SR4.WriteLine("    </ss:Worksheet>")
        SR4.WriteLine("</ss:Workbook>")
        SR4.Close()
        ' empfänger holen
        Dim v_empf As String = ""
        Try
            Application.DoEvents()
            ' The query runs through cmd/con as set up by the load handler, so in MySQL mode the
            ' recipient comes from the MySQL einstellungen table. con must be closed at this
            ' point, or Open throws and the recipient stays empty.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()

            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("kboemailsteuerberater")) = False Then
                    v_empf = CStr(reader("kboemailsteuerberater"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' If the query fails, v_empf stays empty and the mail is still prepared, with no
            ' recipient filled in.
            con.Close()
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
        ' Both exported files are attached. The message uses the subject "Auswertung", a fixed
        ' German body text, and the recipient read above.
        Dim mapi As New SendFileTo.MAPI
        mapi.AddAttachment(v_file)
        mapi.AddAttachment(v_excel)
        mapi.AddRecipientTo(v_empf)
        mapi.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " & vbNewLine & vbNewLine & " anbei die Arbeitsplatzstatistik." & vbNewLine & vbNewLine & "mit freundlichen Grüßen")

    End Sub

 
End Class
