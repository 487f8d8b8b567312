' Shows the cash book and trip log entries stored in the onlinekassenbuch table, filtered by user
' and date range, and prints or exports them. Load reads settings row 4 from the local db.sdf file
' to choose the backend. It then builds provider-specific command, connection, adapter and
' parameter objects into the shared public fields and fills the user list. Button4 runs the query
' and fills DataGridView1, ending with a totals row. The print and export handlers work only from
' the rows already in the grid, so Button4 must run first for them to have data.
Imports System.Data.SqlServerCe.SqlCeCommand
Public Class kassenbuchonline

    Public parameters As System.Data.Common.DbParameter
    Public parameters2 As System.Data.Common.DbParameter
    Public para1 As System.Data.Common.DbParameter
    Public para2 As System.Data.Common.DbParameter
    Public para3 As System.Data.Common.DbParameter
    Public para4 As System.Data.Common.DbParameter
    Public para5 As System.Data.Common.DbParameter

    ''' <summary>
    ''' Shared by every handler; Load creates it together with con, and each handler opens and
    ''' closes con around its own query. The buttons therefore depend on Load having run, and they
    ''' only work one at a time.
    ''' </summary>
    Public cmd As System.Data.Common.DbCommand
    Public reader As System.Data.Common.DbDataReader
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
    ''' <summary>
    ''' Filled from settings row 4 in Load. It stays empty if the column is NULL or the settings
    ''' query fails.
    ''' </summary>
    Public lokaleid As String = ""

    Private Sub kassenbuchonline_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The trailing backslash lets "db.sdf" and the export file names be appended directly,
        ' whether or not the directory path already ends in one.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If sAppPath.EndsWith("\") = False Then sAppPath = sAppPath & "\"

        'sql vars
        dbfile = sAppPath + "db.sdf"
        ' This first connection always goes to the local SQL CE file, because the backend choice
        ' is itself stored in that file.
        cmd = New System.Data.SqlServerCe.SqlCeCommand()
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" + dbfile + " ; Database Password='DB_PASSWORD'")
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        'sql auswahl
        Try
            Application.DoEvents()
            ' If several rows match, the loop keeps the values from the last one. A NULL column
            ' leaves the previous value of pw.sqlauswahl or lokaleid untouched.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("sqlauswahl")) = True Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If Not IsDBNull(reader("lokaleid")) = True Then
                    lokaleid = reader("lokaleid")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' If the value is neither "sqlce" nor "mysql", none of the objects below are created. cmd
        ' and con then stay the local SQL CE pair built above.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New System.Data.SqlServerCe.SqlCeCommand()
            con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" + dbfile + " ; Database Password='DB_PASSWORD'")
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New System.Data.SqlServerCe.SqlCeCommand()
            con2 = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" + dbfile + " ; Database Password='DB_PASSWORD'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter

            cmd.Connection = con
            parameters = New System.Data.SqlServerCe.SqlCeParameter
            parameters2 = New System.Data.SqlServerCe.SqlCeParameter
            para1 = New System.Data.SqlServerCe.SqlCeParameter
            para2 = New System.Data.SqlServerCe.SqlCeParameter
            para3 = New System.Data.SqlServerCe.SqlCeParameter
            para4 = New System.Data.SqlServerCe.SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            ''***************sql**************************** mysql
            cmd = New MySql.Data.MySqlClient.MySqlCommand()
            ' The connection string is assembled by plain concatenation of the pw settings fields.
            ' Any value containing a semicolon would split into extra keys.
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
            parameters2 = New MySql.Data.MySqlClient.MySqlParameter
            para1 = New MySql.Data.MySqlClient.MySqlParameter
            para2 = New MySql.Data.MySqlClient.MySqlParameter
            para3 = New MySql.Data.MySqlClient.MySqlParameter
            para4 = New MySql.Data.MySqlClient.MySqlParameter
        End If

        Dim ZeitDatum = Now

        ' Each non-NULL benutzer value from onlineuser becomes one list entry. If the query fails,
        ' the list still receives "alle" below.
        cbbenutzer.Items.Clear()
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from onlineuser"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("benutzer")) = True Then
                    cbbenutzer.Items.Add(CStr(reader("benutzer")))
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' "alle" is added last and preselected. Button4 treats exactly this text as "no user
        ' filter", so that mode is the default.
        cbbenutzer.Items.Add("alle")
        cbbenutzer.Text = "alle"

        ' The start of the range defaults to one month before the current moment. DateTimePicker2
        ' keeps its designer value.
        DateTimePicker1.Value = Now.AddMonths(-1)
        Dim stunden As Integer
        stunden = -Now.Hour
        DateTimePicker1.Value.AddHours(-stunden)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The heading text is assigned before the grid is passed to PrintDGV.Print_DataGridView.
        pw.ueberschrift = "Kassenbuch/Fahrtenbuch"
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim text As String = ""
        Dim benutzer As String = ""
        Dim fahrer As String = ""
        Dim kassenbuchid As String = ""
        Dim datum As Date
        Dim von As String = ""
        Dim nach As String = ""
        Dim km As String = ""
        Dim einzahlung As String = ""
        Dim wechselgeld As String = ""
        Dim einnahme As String = ""
        Dim ausgabe As String = ""
        Dim Counter As Integer = 0
        ' Taking .Date drops the time of day, so both bounds sit at midnight of the picked days.
        Dim zeitraum1 As Date = DateTimePicker1.Value.Date
        Dim zeitraum2 As Date = DateTimePicker2.Value.Date
        Dim summeausgaben As Double = 0
        Dim summeeinnahmen As Double = 0
        Dim rowcount As Integer = 0
        Dim steuer As String = ""
        DataGridView1.Rows.Clear()
        Try
            Application.DoEvents()
            ' Clearing removes the @benutzer parameter left by an earlier filtered run. Without
            ' this, the same name would be added twice.
            cmd.Parameters.Clear()
            If cbbenutzer.Text = "alle" Then
                cmd.CommandText = "select * from onlinekassenbuch order by id DESC "
            Else
                cmd.CommandText = "select * from onlinekassenbuch where benutzer = @benutzer order by id DESC "
                ' CreateParameter produces a parameter of whichever provider cmd belongs to, so
                ' the same code serves SQL CE and MySQL.
                Dim pBenutzer As System.Data.Common.DbParameter = cmd.CreateParameter()
                pBenutzer.ParameterName = "@benutzer"
                pBenutzer.Value = cbbenutzer.Text
                cmd.Parameters.Add(pBenutzer)
            End If

            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                ' Resetting every variable per row stops a NULL column from inheriting the
                ' previous row's value. datum = Nothing becomes DateTime.MinValue, which always
                ' fails the range test below.
                kassenbuchid = "" : benutzer = "" : fahrer = "" : text = "" : von = "" : nach = "" : km = ""
                einzahlung = "" : wechselgeld = "" : steuer = "" : einnahme = "" : ausgabe = "" : datum = Nothing
                If Not IsDBNull(reader("id")) = True Then
                    kassenbuchid = reader("id").ToString()
                End If
                If Not IsDBNull(reader("benutzer")) = True Then
                    benutzer = reader("benutzer")
                End If
                If Not IsDBNull(reader("fahrer")) = True Then
                    fahrer = reader("fahrer")
                End If
                If Not IsDBNull(reader("text")) = True Then
                    text = reader("text")
                End If
                If Not IsDBNull(reader("von")) = True Then
                    von = reader("von")
                End If
                If Not IsDBNull(reader("nach")) = True Then
                    nach = reader("nach")
                End If
                If Not IsDBNull(reader("km")) = True Then
                    km = reader("km")
                End If
                If Not IsDBNull(reader("einzahlung")) = True Then
                    einzahlung = reader("einzahlung")
                End If
                If Not IsDBNull(reader("wechselgeld")) = True Then
                    wechselgeld = reader("wechselgeld")
                End If
                If Not IsDBNull(reader("steuer")) = True Then
                    steuer = reader("steuer")
                End If
                If Not IsDBNull(reader("einnahme")) = True Then
                    einnahme = reader("einnahme")
                End If
                If Not IsDBNull(reader("ausgabe")) = True Then
                    ausgabe = reader("ausgabe")
                End If
                If Not IsDBNull(reader("datum")) = True Then
                    datum = reader("datum")
                End If
                ' The date range is applied here in code, not in SQL, so every row of the table is
                ' read. Example: with both pickers on the same day D, zeitraum1 is D 00:00 and the
                ' upper bound is D+1 00:00. A row at D 14:30 is shown, a row at exactly D 00:00 is
                ' excluded, and one at D+1 00:00 is included.
                If datum > zeitraum1 And datum <= zeitraum2.AddDays(1) Then
                    DataGridView1.Rows.Add()
                    ' The grid is cleared first and each Add appends, so Counter always equals the
                    ' index of the row just added. Rows appear in descending id order.
                    DataGridView1.Rows(Counter).Cells(0).Value = kassenbuchid
                    DataGridView1.Rows(Counter).Cells(1).Value = datum
                    DataGridView1.Rows(Counter).Cells(2).Value = benutzer
                    DataGridView1.Rows(Counter).Cells(3).Value = fahrer
                    DataGridView1.Rows(Counter).Cells(4).Value = text
                    DataGridView1.Rows(Counter).Cells(5).Value = von
                    DataGridView1.Rows(Counter).Cells(6).Value = nach
                    DataGridView1.Rows(Counter).Cells(7).Value = km
                    DataGridView1.Rows(Counter).Cells(8).Value = einzahlung
                    DataGridView1.Rows(Counter).Cells(9).Value = wechselgeld
                    DataGridView1.Rows(Counter).Cells(10).Value = steuer
                    DataGridView1.Rows(Counter).Cells(11).Value = einnahme
                    DataGridView1.Rows(Counter).Cells(12).Value = ausgabe

                    ' CDbl parses the string with the current culture. An empty or non-numeric
                    ' value throws, and the catch just leaves that row out of the sum.
                    Try
                        summeausgaben = summeausgaben + CDbl(ausgabe)
                    Catch ex As Exception
                    End Try
                    Try
                        summeeinnahmen = summeeinnahmen + CDbl(einnahme)
                    Catch ex As Exception
                    End Try
                    Try
                        ' rowcount actually accumulates kilometres, not rows. A km value such as
                        ' "120" adds 120, while an empty or non-numeric value is skipped by the
                        ' catch.
                        rowcount = rowcount + CInt(km)
                    Catch ex As Exception

                    End Try
                    Counter = Counter + 1
                End If
            Loop
            reader.Close()
            con.Close()
            cmd.Parameters.Clear()
            ' The totals row goes at index Counter, directly after the last data row. Cell 0 is
            ' never set, and only km, Einnahme and Ausgabe carry numbers.
            DataGridView1.Rows.Add()
            DataGridView1.Rows(Counter).Cells(1).Value = "Gesamt:"
            DataGridView1.Rows(Counter).Cells(2).Value = ""
            DataGridView1.Rows(Counter).Cells(3).Value = ""
            DataGridView1.Rows(Counter).Cells(4).Value = ""
            DataGridView1.Rows(Counter).Cells(5).Value = ""
            DataGridView1.Rows(Counter).Cells(6).Value = ""
            DataGridView1.Rows(Counter).Cells(7).Value = rowcount
            DataGridView1.Rows(Counter).Cells(8).Value = ""
            DataGridView1.Rows(Counter).Cells(9).Value = ""
            DataGridView1.Rows(Counter).Cells(10).Value = ""
            DataGridView1.Rows(Counter).Cells(11).Value = summeeinnahmen
            DataGridView1.Rows(Counter).Cells(12).Value = summeausgaben
            ' "n2" formats with group separators and two decimals in the current culture, e.g.
            ' 1234.5 becomes "1,234.50" under an English culture.
            lbleinnahmen.Text = "Einnahmen: " & summeeinnahmen.ToString("n2")
            lblausgaben.Text = "Ausgaben: " & summeausgaben.ToString("n2")
            lblkm.Text = "km: " & rowcount.ToString("n0")
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            ' Any failure while reading or filling aborts the rest of the listing, including the
            ' totals row. The grid keeps whatever rows were already added.
            MsgBox("fehler1.." & ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim myFile As String = ""
        ' If the dialog is cancelled, FileName stays empty and the If below skips the whole
        ' export.
        Dim SFTD As New SaveFileDialog
        SFTD.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"
        SFTD.Title = "Datei für den Export wählen"
        SFTD.ShowDialog()
        myFile = SFTD.FileName
        If myFile <> "" Then
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If sAppPath.EndsWith("\") = False Then sAppPath = sAppPath & "\"
            sAppPath = sAppPath + "db.sdf"

            Dim myfilename As String = myFile
            Try
                ' An existing file is deleted first, so the StreamWriter opened in append mode
                ' starts from an empty file. If the delete fails, new lines are appended to the
                ' old content.
                If System.IO.File.Exists(myfilename) = True Then
                    System.IO.File.Delete(myfilename)
                End If
            Catch ex As Exception
            End Try
            Application.DoEvents()
            Dim sw As New System.IO.StreamWriter(myfilename, True, System.Text.Encoding.UTF8)
            ' The header names the twelve exported columns. Column 0 (the id) is left out, so grid
            ' cells 1 to 12 map to these fields in order.
            sw.WriteLine("""Datum"";""Benutzer"";""Fahrer"";""Text"";""von"";""nach"";""km"";""Einzahlung"";""Wechselgeld"";""Steuer"";""Einnahme"";""Ausgabe""")
            Dim sdatum As String = ""
            Dim sbenutzer As String = ""
            Dim sfahrer As String = ""
            Dim stext As String = ""
            Dim svon As String = ""
            Dim snach As String = ""
            Dim skm As String = ""
            Dim seinzahlung As String = ""
            Dim swechselgeld As String = ""
            Dim seinnahme As String = ""
            Dim sausgabe As String = ""
            Dim ssteuer As String = ""

            ' Every grid row is written, including the Gesamt totals row that Button4 appends.
            For x As Integer = 0 To DataGridView1.RowCount - 1
                sdatum = DataGridView1.Rows(x).Cells(1).Value.ToString
                sbenutzer = DataGridView1.Rows(x).Cells(2).Value.ToString
                sfahrer = DataGridView1.Rows(x).Cells(3).Value.ToString
                stext = DataGridView1.Rows(x).Cells(4).Value.ToString
                svon = DataGridView1.Rows(x).Cells(5).Value.ToString
                snach = DataGridView1.Rows(x).Cells(6).Value.ToString
                skm = DataGridView1.Rows(x).Cells(7).Value.ToString
                seinzahlung = DataGridView1.Rows(x).Cells(8).Value.ToString
                swechselgeld = DataGridView1.Rows(x).Cells(9).Value.ToString
                ssteuer = DataGridView1.Rows(x).Cells(10).Value.ToString
                seinnahme = DataGridView1.Rows(x).Cells(11).Value.ToString
                sausgabe = DataGridView1.Rows(x).Cells(12).Value.ToString
                ' Each value is wrapped in double quotes and joined with semicolons, giving one
                ' line per grid row.
                sw.WriteLine("""" & sdatum & """;""" & sbenutzer & """;""" & sfahrer & """;""" & stext & """;""" & svon & """;""" & snach & """;""" & skm & """;""" & seinzahlung & """;""" & swechselgeld & """;""" & ssteuer & """;""" & seinnahme & """;""" & sausgabe & """")
            Next
            sw.Close()
            MsgBox("Die Daten wurden nach " & myFile & " exportiert und können jetzt mit anderen Programmen weiterverarbeitet werden.")
        End If

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim myfilename As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If sAppPath.EndsWith("\") = False Then sAppPath = sAppPath & "\"
        ' Both export files have fixed names in the application folder, so each run overwrites the
        ' files from the previous run.
        myfilename = sAppPath & "kassenbuch.txt"
        Dim myfilenamexls As String = sAppPath & "kassenbuch.xls"
        sAppPath = sAppPath + "db.sdf"
        Try
            If System.IO.File.Exists(myfilename) = True Then
                System.IO.File.Delete(myfilename)
            End If
        Catch ex As Exception
        End Try
        Try
            If System.IO.File.Exists(myfilenamexls) = True Then
                System.IO.File.Delete(myfilenamexls)
            End If
        Catch ex As Exception
        End Try
        Application.DoEvents()
        ' The text file has the same layout as the Button2 export: the header line, then cells 1
        ' to 12 of every grid row.
        Dim sw As New System.IO.StreamWriter(myfilename, True, System.Text.Encoding.UTF8)
        sw.WriteLine("""Datum"";""Benutzer"";""Fahrer"";""Text"";""von"";""nach"";""km"";""Einzahlung"";""Wechselgeld"";""Steuer"";""Einnahme"";""Ausgabe""")

        Dim sdatum As String = ""
        Dim sbenutzer As String = ""
        Dim sfahrer As String = ""
        Dim stext As String = ""
        Dim svon As String = ""
        Dim snach As String = ""
        Dim skm As String = ""
        Dim seinzahlung As String = ""
        Dim swechselgeld As String = ""
        Dim seinnahme As String = ""
        Dim sausgabe As String = ""
        Dim stext2 As String = ""
        Dim ssteuer As String = ""
        For x As Integer = 0 To DataGridView1.RowCount - 1
            sdatum = DataGridView1.Rows(x).Cells(1).Value.ToString
            sbenutzer = DataGridView1.Rows(x).Cells(2).Value.ToString
            sfahrer = DataGridView1.Rows(x).Cells(3).Value.ToString
            stext = DataGridView1.Rows(x).Cells(4).Value.ToString
            svon = DataGridView1.Rows(x).Cells(5).Value.ToString
            snach = DataGridView1.Rows(x).Cells(6).Value.ToString
            skm = DataGridView1.Rows(x).Cells(7).Value.ToString
            seinzahlung = DataGridView1.Rows(x).Cells(8).Value.ToString
            swechselgeld = DataGridView1.Rows(x).Cells(9).Value.ToString
            ssteuer = DataGridView1.Rows(x).Cells(10).Value.ToString
            seinnahme = DataGridView1.Rows(x).Cells(11).Value.ToString
            sausgabe = DataGridView1.Rows(x).Cells(12).Value.ToString
            sw.WriteLine("""" & sdatum & """;""" & sbenutzer & """;""" & sfahrer & """;""" & stext & """;""" & svon & """;""" & snach & """;""" & skm & """;""" & seinzahlung & """;""" & swechselgeld & """;""" & ssteuer & """;""" & seinnahme & """;""" & sausgabe & """")
        Next
        sw.Close()
        stext2 = ""
        ' Writes an XML Spreadsheet workbook with the .xls extension. Style 1 makes the header row
        ' bold.
        Dim myStreamWriter As New System.IO.StreamWriter(myfilenamexls, False)
        myStreamWriter.WriteLine("<?xml version=""1.0""?>")
        myStreamWriter.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        myStreamWriter.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        myStreamWriter.WriteLine("    <ss:Styles>")
        myStreamWriter.WriteLine("        <ss:Style ss:ID=""1"">")
        myStreamWriter.WriteLine("           <ss:Font ss:Bold=""1""/>")
        myStreamWriter.WriteLine("        </ss:Style>")
        myStreamWriter.WriteLine("    </ss:Styles>")
        myStreamWriter.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        myStreamWriter.WriteLine("        <ss:Table>")
        For column As Integer = 0 To DataGridView1.Columns.Count - 1
            ' Column widths are copied from the grid's current column widths. The {0} placeholder
            ' is filled by the WriteLine format overload.
            myStreamWriter.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(column).Width)
        Next
        myStreamWriter.WriteLine("            <ss:Row ss:StyleID=""1"">")
        For column As Integer = 0 To DataGridView1.Columns.Count - 1
            myStreamWriter.WriteLine("                <ss:Cell>")
            myStreamWriter.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(column).HeaderText))
            myStreamWriter.WriteLine("                </ss:Cell>")
        Next
        myStreamWriter.WriteLine("            </ss:Row>")
        ' Unlike the text export, this sheet includes every grid column, the id column among them.
        ' It uses the grid header texts as the first row and copies each grid row's height.
        For row As Integer = 0 To DataGridView1.RowCount - 1
            myStreamWriter.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(row).Height))
            For column As Integer = 0 To DataGridView1.Columns.Count - 1
                myStreamWriter.WriteLine("                <ss:Cell>")
                ' An empty cell has a Nothing value, so ToString throws; the catch turns it into
                ' an empty string, as for the unset id cell of the totals row.
                Try
                    stext2 = DataGridView1(column, row).Value.ToString
                Catch ex As Exception
                    stext2 = ""
                End Try
                ' Escape replaces characters such as <, & and quotes with XML entities so cell
                ' text cannot break the markup.
                myStreamWriter.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(stext2)))
                myStreamWriter.WriteLine("                </ss:Cell>")
            Next
            myStreamWriter.WriteLine("            </ss:Row>")
        Next
        myStreamWriter.WriteLine("        </ss:Table>")
        myStreamWriter.WriteLine("    </ss:Worksheet>")
        myStreamWriter.WriteLine("</ss:Workbook>")
        myStreamWriter.Close()
        Dim steuerberateremail As String = ""
        Try
            Application.DoEvents()
            ' The recipient address comes from the same settings row 4 that Load reads. It stays
            ' empty if the column is NULL or the query fails.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("kboemailsteuerberater")) = True Then
                    steuerberateremail = reader("kboemailsteuerberater")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Both freshly written files are attached and the address is added as a To recipient.
        ' SendMailPopup is then called with a fixed subject and greeting text.
        Dim email As New SendFileTo.MAPI
        email.AddAttachment(myfilename)
        email.AddAttachment(myfilenamexls)
        email.AddRecipientTo(steuerberateremail)
        email.SendMailPopup("Kassenbuch / Fahrtenbuch", "Sehr geehrte Damen und Herren, " & vbCrLf & vbCrLf &
                                                    " anbei das Kassenbuch/Fahrtenbuch." & vbCrLf & vbCrLf & "mit freundlichen Grüßen")
    End Sub

End Class
