' Shows customers in DataGridView2 and, when the user clicks a cell or moves with the Up or Down
' key, loads that customer's row from the kunden table by ID. Each non-null column is copied into
' the customer editor on Form1.Uckundenverwaltung1. Form2_Load must run first: it picks the
' provider from pw.sqlauswahl and builds cmd and con, which both grid handlers share. For "sqlce"
' it uses db.sdf beside the executable, and for "mysql" it uses a connection string built from pw
' settings. The form can also print the grid through PrintDGV, or export it as spreadsheet XML
' that is then opened through the shell.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Data.Common

Public Class Form2

    Public parameters As Common.DbParameter
    ''' <summary>
    ''' Provider-neutral command shared by both grid handlers. Its concrete type (SqlCe or MySql) is
    ''' fixed once in Form2_Load, and each handler replaces its text and parameters before use.
    ''' </summary>
    Public cmd As Common.DbCommand
    Public reader As Common.DbDataReader
    ''' <summary>
    ''' Starts as "x" and is overwritten with the executable's directory, ending in a backslash, by
    ''' Form2_Load and by each handler. The export handler leaves "db.sdf" appended to it.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Opened just before each customer query and closed right after it, so no connection is held
    ''' open between clicks or key presses.
    ''' </summary>
    Public con As System.Data.Common.DbConnection
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
    Public con2 As Common.DbConnection
    Public reader2 As Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand

    ''' <summary>
    ''' Appends one line of the form "timestamp:: text" to debug.txt in the executable's directory.
    ''' Callers check pw.debug before calling, and the return value is always an empty string.
    ''' </summary>
    Public Function log(ByVal text As String) As String

        Dim f As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' The trailing backslash makes the concatenation land inside the directory. For example,
        ' "C:\app" becomes "C:\app\debug.txt" instead of "C:\appdebug.txt".
        If (Not f.EndsWith("\")) Then f += "\"


        Dim logdatei As String = f + "debug.txt"

        ' The second argument True opens the file in append mode, so earlier entries are kept.
        ' This constructor sits outside the Try, so a failure to open the file reaches the caller.
        Dim oWrite As System.IO.StreamWriter = New System.IO.StreamWriter(logdatei, True)

        Try

            ' Now is formatted with the current culture. Write errors are caught and ignored, so
            ' logging does not interrupt the calling handler.
            oWrite.WriteLine(Now & ":: " + text)


        Catch ex As Exception

        End Try

        ' Closing flushes the buffered line to disk and releases the file for the next call.
        oWrite.Close()

        Return ""


    End Function

    ''' <summary>
    ''' Chooses the database provider once per form load. The exact string in pw.sqlauswahl selects
    ''' SQL Server CE or MySQL; any other value leaves cmd and con as Nothing.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If pw.debug = True Then log("F2#22:: lade F2")

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then sAppPath += "\"

        ' Path of the local SQL Server CE database, next to the executable.
        dbfile = sAppPath + "db.sdf"

        If pw.sqlauswahl = "sqlce" Then

            cmd = New SqlServerCe.SqlCeCommand()
            ' Connects to db.sdf with a database password given in the connection string.
            con = New SqlServerCe.SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")
            ' The first command, created without a connection, only supplies its empty CommandText
            ' here. The command actually kept is this one, bound to con.
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, CType(con, SqlServerCe.SqlCeConnection))

            cmd2 = New System.Data.SqlServerCe.SqlCeCommand()
            ' A second, independent connection to the same file, paired with cmd2.
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, CType(con2, SqlServerCe.SqlCeConnection))

            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter()
            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter()

            cmd.Connection = con

            parameters = New SqlServerCe.SqlCeParameter()
            ' Leaves after the SQL CE setup, so the MySQL branch below is never reached in the
            ' same load.
            Exit Sub
        End If
        If pw.sqlauswahl = "mysql" Then

            cmd = New MySql.Data.MySqlClient.MySqlCommand()
            ' Every pw setting is inserted verbatim between its keyword and the following
            ' semicolon. A value that itself contains a semicolon would therefore start a new
            ' keyword.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, CType(con, MySql.Data.MySqlClient.MySqlConnection))

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand()
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, CType(con2, MySql.Data.MySqlClient.MySqlConnection))

            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter()

            cmd.Connection = con

            parameters = New MySql.Data.MySqlClient.MySqlParameter()

        End If

    End Sub

    ''' <summary>
    ''' Reloads the editor on Form1 with the customer in the grid's current row whenever any cell is
    ''' clicked.
    ''' </summary>
    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then sAppPath += "\"

        dbfile = sAppPath + "db.sdf"

        Try

            Application.DoEvents()

            ' The @id placeholder is sent as a parameter, not spliced into the text. Both
            ' providers used here accept the @ prefix.
            cmd.CommandText = "select * from kunden where ID = @id"
            ' cmd is shared with the KeyUp handler, so the previous @id must be removed first;
            ' otherwise the command would carry two parameters with the same name.
            cmd.Parameters.Clear()
            Dim idParameter As Common.DbParameter = cmd.CreateParameter()
            idParameter.ParameterName = "@id"
            ' The customer ID is read from the first grid column. If the grid has no current row
            ' this access throws before con is opened, and the Catch logs the error.
            idParameter.Value = DataGridView2.CurrentRow.Cells(0).Value
            cmd.Parameters.Add(idParameter)

            ' Open is paired with Close on both the success path and the Catch, so the next click
            ' can open the connection again.
            con.Open()
            reader = cmd.ExecuteReader()

            ' For a unique ID this loop runs once. If several rows matched, each later row would
            ' overwrite the controls, so the last row read wins.
            While reader.Read()
                ' The loaded ID comes from the grid cell value, not from the reader's ID column.
                Form1.Uckundenverwaltung1.geladeneKundeID = idParameter.Value
                ' A NULL column is skipped, so its editor field keeps its previous text.
                If IsDBNull(reader("Kundennummer")) = False Then Form1.Uckundenverwaltung1.KundennummerTextBox.Text = reader("Kundennummer")
                If IsDBNull(reader("Firma")) = False Then Form1.Uckundenverwaltung1.FirmaTextBox.Text = reader("Firma")
                If IsDBNull(reader("nachname")) = False Then Form1.Uckundenverwaltung1.NachnameTextBox.Text = reader("nachname")
                If IsDBNull(reader("vorname")) = False Then Form1.Uckundenverwaltung1.VornameTextBox.Text = reader("vorname")
                If IsDBNull(reader("strasse")) = False Then Form1.Uckundenverwaltung1.StrasseTextBox.Text = reader("strasse")
                If IsDBNull(reader("hausnummer")) = False Then Form1.Uckundenverwaltung1.HausnummerTextBox.Text = reader("hausnummer")
                If IsDBNull(reader("plz")) = False Then Form1.Uckundenverwaltung1.PLZTextBox.Text = reader("plz")
                If IsDBNull(reader("stadt")) = False Then Form1.Uckundenverwaltung1.StadtTextBox.Text = reader("stadt")
                If IsDBNull(reader("land")) = False Then Form1.Uckundenverwaltung1.LandTextBox.Text = reader("land")
                If IsDBNull(reader("zusatz")) = False Then Form1.Uckundenverwaltung1.ZusatzTextBox.Text = reader("zusatz")
                If IsDBNull(reader("telefon")) = False Then Form1.Uckundenverwaltung1.TelefonTextBox.Text = reader("telefon")
                If IsDBNull(reader("fax")) = False Then Form1.Uckundenverwaltung1.FaxTextBox.Text = reader("fax")
                If IsDBNull(reader("email")) = False Then Form1.Uckundenverwaltung1.EMailTextBox.Text = reader("email")
                If IsDBNull(reader("Internet")) = False Then Form1.Uckundenverwaltung1.InternetTextBox.Text = reader("Internet")
                If IsDBNull(reader("LAStrasse")) = False Then Form1.Uckundenverwaltung1.LAStrasseTextBox.Text = reader("LAStrasse")
                If IsDBNull(reader("LAHausnummer")) = False Then Form1.Uckundenverwaltung1.LAHausnummerTextBox.Text = reader("LAHausnummer")
                If IsDBNull(reader("LAPLZ")) = False Then Form1.Uckundenverwaltung1.LAPLZTextBox.Text = reader("LAPLZ")
                If IsDBNull(reader("LAStadt")) = False Then Form1.Uckundenverwaltung1.LAStadtTextBox.Text = reader("LAStadt")
                If IsDBNull(reader("LALand")) = False Then Form1.Uckundenverwaltung1.LALandTextBox.Text = reader("LALand")
                If IsDBNull(reader("LAZusatz")) = False Then Form1.Uckundenverwaltung1.LAZusatzTextBox.Text = reader("LAZusatz")
                If IsDBNull(reader("Preisgruppe")) = False Then Form1.Uckundenverwaltung1.PreisgruppeComboBox.Text = reader("Preisgruppe")
                ' Values reach Text through Visual Basic's implicit conversion, which follows the
                ' current culture. For example, a numeric Rabatt of 5.5 shows as "5,5" under a
                ' German culture.
                If IsDBNull(reader("Rabatt")) = False Then Form1.Uckundenverwaltung1.RabattTextBox.Text = reader("Rabatt")
                If IsDBNull(reader("Zahlungsbedingungen")) = False Then Form1.Uckundenverwaltung1.ZahlungsbedingungenComboBox.Text = reader("Zahlungsbedingungen")
                If IsDBNull(reader("Sonstiges")) = False Then Form1.Uckundenverwaltung1.SonstigesTextBox.Text = reader("Sonstiges")
                ' A date outside the picker's MinDate and MaxDate throws here. The Catch then ends
                ' the copy, so fields assigned so far hold the new customer and the rest keep their
                ' old text.
                If IsDBNull(reader("Angelegt")) = False Then Form1.Uckundenverwaltung1.AngelegtDateTimePicker.Value = reader("Angelegt")
                If IsDBNull(reader("letzterAuftrag")) = False Then Form1.Uckundenverwaltung1.LetzterAuftragDateTimePicker.Value = reader("letzterAuftrag")
                If IsDBNull(reader("bank")) = False Then Form1.Uckundenverwaltung1.BankTextBox.Text = reader("bank")
                If IsDBNull(reader("blz")) = False Then Form1.Uckundenverwaltung1.BLZTextBox.Text = reader("blz")
                If IsDBNull(reader("kontonummer")) = False Then Form1.Uckundenverwaltung1.KontonummerTextBox.Text = reader("kontonummer")
                If IsDBNull(reader("namezwei")) = False Then Form1.Uckundenverwaltung1.tbname2.Text = reader("namezwei")
                If IsDBNull(reader("namedrei")) = False Then Form1.Uckundenverwaltung1.tbname3.Text = reader("namedrei")
                If IsDBNull(reader("anrede")) = False Then Form1.Uckundenverwaltung1.tbanrede.Text = reader("anrede")
                If IsDBNull(reader("telefonzwei")) = False Then Form1.Uckundenverwaltung1.tbtelefon2.Text = reader("telefonzwei")
                If IsDBNull(reader("handy")) = False Then Form1.Uckundenverwaltung1.tbhandy.Text = reader("handy")
                If IsDBNull(reader("handyzwei")) = False Then Form1.Uckundenverwaltung1.tbhandy2.Text = reader("handyzwei")
                If IsDBNull(reader("faxzwei")) = False Then Form1.Uckundenverwaltung1.tbfax2.Text = reader("faxzwei")
                If IsDBNull(reader("emailzwei")) = False Then Form1.Uckundenverwaltung1.tbemail2.Text = reader("emailzwei")
                ' Assigned to a text box rather than a date picker, so if the column holds a date,
                ' its text follows the current culture's date format.
                If IsDBNull(reader("geburtstag")) = False Then Form1.Uckundenverwaltung1.tbgeburtstag.Text = reader("geburtstag")
                If IsDBNull(reader("nation")) = False Then Form1.Uckundenverwaltung1.tbnation.Text = reader("nation")
                If IsDBNull(reader("kreditrahmen")) = False Then Form1.Uckundenverwaltung1.tbkreditrahmen.Text = reader("kreditrahmen")
                If IsDBNull(reader("baustelle")) = False Then Form1.Uckundenverwaltung1.tbbaustelle.Text = reader("baustelle")
                If IsDBNull(reader("bemerkung")) = False Then Form1.Uckundenverwaltung1.tbbemerkung.Text = reader("bemerkung")
                If IsDBNull(reader("skonto")) = False Then Form1.Uckundenverwaltung1.tbskonto.Text = reader("skonto")
                If IsDBNull(reader("vat")) = False Then Form1.Uckundenverwaltung1.tbvat.Text = reader("vat")
            End While
            ' The reader is closed before its connection.
            reader.Close()
            con.Close()

            ' Written only when the whole copy finished without an exception.
            If pw.debug = True Then log("F2#91:: Tabelle Kunden ausgelesen (Maus) und nach F1.Uckundenverwaltung kopiert")

        Catch ex As Exception
            ' Closing here lets the next selection open con again after a failed query or a failed
            ' control assignment.
            con.Close()
            If pw.debug = True Then log("F2#91:: FEHLER: beim Tabelle Kunden(Maus) ausgelesen und nach F1.Uckundenverwaltung kopiert " & ex.Message)
        End Try

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Reloads the editor when the selection is moved with the arrow keys. KeyUp is raised after
    ''' the grid has handled the key press, so CurrentRow already points at the newly selected row.
    ''' </summary>
    Private Sub DataGridView2_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView2.KeyUp

        ' Only Up and Down trigger a reload. Other navigation keys, such as Page Down or Home,
        ' change the row without refreshing the editor.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then

            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If (Not sAppPath.EndsWith("\")) Then sAppPath += "\"

            dbfile = sAppPath + "db.sdf"

            Try
                Application.DoEvents()

                ' Runs the same query and parameter setup as the mouse handler, on the same shared
                ' cmd and con.
                cmd.CommandText = "select * from kunden where ID = @id"
                cmd.Parameters.Clear()
                Dim idParameter As Common.DbParameter = cmd.CreateParameter()
                idParameter.ParameterName = "@id"
                idParameter.Value = DataGridView2.CurrentRow.Cells(0).Value
                cmd.Parameters.Add(idParameter)

                con.Open()
                reader = cmd.ExecuteReader()

                ' Mirrors the mouse handler's column-to-control copy line by line, so a column
                ' added to one copy must also be added to the other.
                While reader.Read()
                    Form1.Uckundenverwaltung1.geladeneKundeID = idParameter.Value
                    If IsDBNull(reader("Kundennummer")) = False Then Form1.Uckundenverwaltung1.KundennummerTextBox.Text = reader("Kundennummer")
                    If IsDBNull(reader("Firma")) = False Then Form1.Uckundenverwaltung1.FirmaTextBox.Text = reader("Firma")
                    If IsDBNull(reader("nachname")) = False Then Form1.Uckundenverwaltung1.NachnameTextBox.Text = reader("nachname")
                    If IsDBNull(reader("vorname")) = False Then Form1.Uckundenverwaltung1.VornameTextBox.Text = reader("vorname")
                    If IsDBNull(reader("strasse")) = False Then Form1.Uckundenverwaltung1.StrasseTextBox.Text = reader("strasse")
                    If IsDBNull(reader("hausnummer")) = False Then Form1.Uckundenverwaltung1.HausnummerTextBox.Text = reader("hausnummer")
                    If IsDBNull(reader("plz")) = False Then Form1.Uckundenverwaltung1.PLZTextBox.Text = reader("plz")
                    If IsDBNull(reader("stadt")) = False Then Form1.Uckundenverwaltung1.StadtTextBox.Text = reader("stadt")
                    If IsDBNull(reader("land")) = False Then Form1.Uckundenverwaltung1.LandTextBox.Text = reader("land")
                    If IsDBNull(reader("zusatz")) = False Then Form1.Uckundenverwaltung1.ZusatzTextBox.Text = reader("zusatz")
                    If IsDBNull(reader("telefon")) = False Then Form1.Uckundenverwaltung1.TelefonTextBox.Text = reader("telefon")
                    If IsDBNull(reader("fax")) = False Then Form1.Uckundenverwaltung1.FaxTextBox.Text = reader("fax")
                    If IsDBNull(reader("email")) = False Then Form1.Uckundenverwaltung1.EMailTextBox.Text = reader("email")
                    If IsDBNull(reader("Internet")) = False Then Form1.Uckundenverwaltung1.InternetTextBox.Text = reader("Internet")
                    If IsDBNull(reader("LAStrasse")) = False Then Form1.Uckundenverwaltung1.LAStrasseTextBox.Text = reader("LAStrasse")
                    If IsDBNull(reader("LAHausnummer")) = False Then Form1.Uckundenverwaltung1.LAHausnummerTextBox.Text = reader("LAHausnummer")
                    If IsDBNull(reader("LAPLZ")) = False Then Form1.Uckundenverwaltung1.LAPLZTextBox.Text = reader("LAPLZ")
                    If IsDBNull(reader("LAStadt")) = False Then Form1.Uckundenverwaltung1.LAStadtTextBox.Text = reader("LAStadt")
                    If IsDBNull(reader("LALand")) = False Then Form1.Uckundenverwaltung1.LALandTextBox.Text = reader("LALand")
                    If IsDBNull(reader("LAZusatz")) = False Then Form1.Uckundenverwaltung1.LAZusatzTextBox.Text = reader("LAZusatz")
                    If IsDBNull(reader("Preisgruppe")) = False Then Form1.Uckundenverwaltung1.PreisgruppeComboBox.Text = reader("Preisgruppe")
                    If IsDBNull(reader("Rabatt")) = False Then Form1.Uckundenverwaltung1.RabattTextBox.Text = reader("Rabatt")
                    If IsDBNull(reader("Zahlungsbedingungen")) = False Then Form1.Uckundenverwaltung1.ZahlungsbedingungenComboBox.Text = reader("Zahlungsbedingungen")
                    If IsDBNull(reader("Sonstiges")) = False Then Form1.Uckundenverwaltung1.SonstigesTextBox.Text = reader("Sonstiges")
                    ' As in the mouse handler, a date the picker cannot hold throws here and ends
                    ' the copy early.
                    If IsDBNull(reader("Angelegt")) = False Then Form1.Uckundenverwaltung1.AngelegtDateTimePicker.Value = reader("Angelegt")
                    If IsDBNull(reader("letzterAuftrag")) = False Then Form1.Uckundenverwaltung1.LetzterAuftragDateTimePicker.Value = reader("letzterAuftrag")
                    If IsDBNull(reader("bank")) = False Then Form1.Uckundenverwaltung1.BankTextBox.Text = reader("bank")
                    If IsDBNull(reader("blz")) = False Then Form1.Uckundenverwaltung1.BLZTextBox.Text = reader("blz")
                    If IsDBNull(reader("kontonummer")) = False Then Form1.Uckundenverwaltung1.KontonummerTextBox.Text = reader("kontonummer")
                    If IsDBNull(reader("namezwei")) = False Then Form1.Uckundenverwaltung1.tbname2.Text = reader("namezwei")
                    If IsDBNull(reader("namedrei")) = False Then Form1.Uckundenverwaltung1.tbname3.Text = reader("namedrei")
                    If IsDBNull(reader("anrede")) = False Then Form1.Uckundenverwaltung1.tbanrede.Text = reader("anrede")
                    If IsDBNull(reader("telefonzwei")) = False Then Form1.Uckundenverwaltung1.tbtelefon2.Text = reader("telefonzwei")
                    If IsDBNull(reader("handy")) = False Then Form1.Uckundenverwaltung1.tbhandy.Text = reader("handy")
                    If IsDBNull(reader("handyzwei")) = False Then Form1.Uckundenverwaltung1.tbhandy2.Text = reader("handyzwei")
                    If IsDBNull(reader("faxzwei")) = False Then Form1.Uckundenverwaltung1.tbfax2.Text = reader("faxzwei")
                    If IsDBNull(reader("emailzwei")) = False Then Form1.Uckundenverwaltung1.tbemail2.Text = reader("emailzwei")
                    If IsDBNull(reader("geburtstag")) = False Then Form1.Uckundenverwaltung1.tbgeburtstag.Text = reader("geburtstag")
                    If IsDBNull(reader("nation")) = False Then Form1.Uckundenverwaltung1.tbnation.Text = reader("nation")
                    If IsDBNull(reader("kreditrahmen")) = False Then Form1.Uckundenverwaltung1.tbkreditrahmen.Text = reader("kreditrahmen")
                    If IsDBNull(reader("baustelle")) = False Then Form1.Uckundenverwaltung1.tbbaustelle.Text = reader("baustelle")
                    If IsDBNull(reader("bemerkung")) = False Then Form1.Uckundenverwaltung1.tbbemerkung.Text = reader("bemerkung")
                    If IsDBNull(reader("skonto")) = False Then Form1.Uckundenverwaltung1.tbskonto.Text = reader("skonto")
                    If IsDBNull(reader("vat")) = False Then Form1.Uckundenverwaltung1.tbvat.Text = reader("vat")
                End While
                reader.Close()
                con.Close()

                If pw.debug = True Then log("F2#171:: Tabelle Kunden ausgelesen (Tastatur) und nach F1.Uckundenverwaltung kopiert")

            Catch ex As Exception
                ' Closes the connection so the next arrow key can reopen it.
                con.Close()
                If pw.debug = True Then log("F2#179:: FEHLER: beim Tabelle Kunden ausgelesen (Tastatur) und nach F1.Uckundenverwaltung kopiert " & ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Sets the shared heading pw.ueberschrift to "Kunden" plus a line break, then hands the grid
    ''' to PrintDGV.Print_DataGridView.
    ''' </summary>
    Private Sub DruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DruckenToolStripMenuItem.Click
        pw.ueberschrift = "Kunden" & vbNewLine
        PrintDGV.Print_DataGridView(DataGridView2)
    End Sub

    ''' <summary>
    ''' Writes every grid column and row to Kundenliste.xls beside the executable as SpreadsheetML,
    ''' then asks the shell to open the file.
    ''' </summary>
    Private Sub NachExcelExportierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NachExcelExportierenToolStripMenuItem.Click
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then sAppPath += "\"

        ' Only the file extension is .xls; the content written below is XML.
        Dim sFile As String = sAppPath + "Kundenliste.xls"

        sAppPath += "db.sdf"

        Try
            ' Deletion errors are ignored. The writer below opens the file with append False,
            ' which truncates any remaining file, but it throws without a handler if the file is
            ' locked.
            If System.IO.File.Exists(sFile) Then
                System.IO.File.Delete(sFile)
            End If
        Catch
        End Try

        Dim stext As String = ""

        ' Excel-Datei schreiben
        Dim objWriter As New System.IO.StreamWriter(sFile, False)
        ' This processing instruction marks the XML as an Excel spreadsheet, so the shell can hand
        ' it to the spreadsheet application despite the .xls extension.
        objWriter.WriteLine("<?xml version=""1.0""?>")
        objWriter.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        objWriter.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        objWriter.WriteLine("    <ss:Styles>")
        ' Style ID 1 makes text bold; the header row below refers to it by that ID.
        objWriter.WriteLine("        <ss:Style ss:ID=""1"">")
        objWriter.WriteLine("           <ss:Font ss:Bold=""1""/>")
        objWriter.WriteLine("        </ss:Style>")
        objWriter.WriteLine("    </ss:Styles>")
        objWriter.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        objWriter.WriteLine("        <ss:Table>")

        For col As Int32 = 0 To (DataGridView2.Columns.Count - 1)
            ' The grid's pixel width is written unchanged as the column width. For example, a
            ' column 100 pixels wide is written as ss:Width="100".
            objWriter.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView2.Columns(col).Width)
        Next

        ' The header row uses the bold style and holds the grid's column header texts.
        objWriter.WriteLine("            <ss:Row ss:StyleID=""1"">")

        For col As Int32 = 0 To (DataGridView2.Columns.Count - 1)
            objWriter.WriteLine("                <ss:Cell>")
            objWriter.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView2.Columns(col).HeaderText))
            objWriter.WriteLine("                </ss:Cell>")
        Next col
        objWriter.WriteLine("            </ss:Row>")

        ' RowCount includes the grid's empty new-row line when user row adding is enabled. That
        ' row is written too, with cells that fall back to a single space.
        For r As Int32 = 0 To (DataGridView2.RowCount() - 1)
            ' Each spreadsheet row gets the height of the matching grid row.
            objWriter.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView2.Rows(r).Height))
            For c As Int32 = 0 To (DataGridView2.Columns.Count - 1)
                objWriter.WriteLine("                <ss:Cell>")

                Try
                    ' A cell whose Value is Nothing throws on ToString, and the Catch writes a
                    ' single space instead. A DBNull value yields an empty string.
                    stext = DataGridView2.Item(c, r).Value.ToString

                    ' A bare ampersand would make the XML invalid, so it is replaced by the word
                    ' "und". For example, "Meier & Co" is exported as "Meier und Co".
                    stext = stext.Replace("&", "und")
                Catch ex As Exception
                    stext = " "
                End Try
                ' Every cell is typed as String, so numbers and dates open as text in the
                ' spreadsheet.
                objWriter.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", stext))
                objWriter.WriteLine("                </ss:Cell>")
            Next c
            objWriter.WriteLine("            </ss:Row>")
        Next r

        objWriter.WriteLine("        </ss:Table>")
        objWriter.WriteLine("    </ss:Worksheet>")
        objWriter.WriteLine("</ss:Workbook>")
        ' Closing flushes the complete XML before the file is opened below.
        objWriter.Close()

        ' Ausführen der Excel-Datei
        Try
            ' Starting the file name relies on the shell's file association for .xls. If that
            ' fails, the error is ignored, and the export file remains on disk.
            Dim p As New System.Diagnostics.Process
            p.StartInfo.FileName = sFile
            p.Start()
        Catch
        End Try
    End Sub
End Class
