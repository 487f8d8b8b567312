Imports System.Data.SqlServerCe
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Threading
Imports Zen.Barcode
Imports System.Data.Common
Imports System.Net.Sockets
Imports System.Reflection

Public Class Form3
    Public parameters As DbParameter
    ''' <summary>
    ''' cmd, con and reader are shared by both row-loading handlers and are created in Form3_Load
    ''' for the provider named in pw.sqlauswahl. If that value is neither "sqlce" nor "mysql", they
    ''' stay Nothing, so the first use of cmd in a handler throws and ends up in that handler's
    ''' catch block as a message box.
    ''' </summary>
    Public cmd As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' Each handler recomputes these from the assembly location, so the initial "x" values are only
    ''' seen if something reads them before Form3_Load runs.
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


    ''' <summary>
    ''' Appends one timestamped line to debug.txt in the folder of the executing assembly and always
    ''' returns an empty string. Callers in this form only call it when pw.debug is True. A failing
    ''' write is swallowed, but the StreamWriter is opened outside the Try, so a file that cannot be
    ''' opened throws to the caller.
    ''' </summary>
    Public Function log(text As String) As String
        ' Logdatei öffnen (bzw. wenn noch nicht vorhanden erstellen)
        ' dazu benötigen wir noch den Pfad unserer Anwendung
        Dim sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Adds the trailing separator so concatenation lands inside the folder: "C:\App" becomes
        ' "C:\App\debug.txt" rather than "C:\Appdebug.txt".
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        ' und festlegen der Logdatei
        Dim debugfile As String = sAppPath & "debug.txt"
        ' The True argument opens the file in append mode, creating it if it is missing, so
        ' earlier entries are kept.
        Dim sw As New StreamWriter(debugfile, True)
        ' in die Datei schreiben
        Try
            ' Now is concatenated as text, so the timestamp follows the current culture's date and
            ' time format.
            sw.WriteLine(Now & ":: " & text)
        Catch ex As Exception
        End Try
        ' und die Datei wieder schließen
        sw.Close()
        Return ""
    End Function

    ''' <summary>
    ''' Builds the provider-specific command, connection and adapter objects once per form load.
    ''' Everything is typed through the common Db* base classes, so the handlers below run unchanged
    ''' against either SQL Server Compact or MySQL.
    ''' </summary>
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If pw.debug = True Then
            log("F3#23:: lade F3")
        End If

        ' Same path logic as in log: the folder of the running assembly, ending in a backslash.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)

        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If

        ' dbfile is only used by the SQL Server Compact branch. The MySQL branch takes its server
        ' and database from the pw settings instead.
        dbfile = sAppPath & "db.sdf"

        ' The provider string is compared for exact equality. Any other value creates nothing
        ' here, leaving every database field Nothing.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            ' Opens the local db.sdf file next to the program with a database password.
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter

            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The MySQL connection string is assembled entirely from the pw settings: server,
            ' user, password, port, protocol, SSL mode, timeout and database name.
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
        End If

    End Sub

    ''' <summary>
    ''' Clears every editor field on Form1.Ucartikelverwaltung2, then reloads them from the artikel
    ''' row whose ID is in the grid's current row. Clearing first matters because each column is
    ''' copied only when it is not NULL. Without the reset, a NULL column would keep showing the
    ''' previously selected article's value. DataGridView1_KeyUp repeats this logic, so a change
    ''' here must be made there too.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Shows a placeholder image until ImageLocation is set from the loaded Bild path at the
        ' end of the Try block.
        Form1.Ucartikelverwaltung2.PictureBox1.Image = My.Resources.folder_delete_256
        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Text = ""
        Form1.Ucartikelverwaltung2.lblbruttowert.Text = ""
        Form1.Ucartikelverwaltung2.IDTextBox.Text = ""
        Form1.Ucartikelverwaltung2.ArtikelTextBox.Text = ""
        Form1.Ucartikelverwaltung2.ArtikelnummerTextBox.Text = ""
        Form1.Ucartikelverwaltung2.BeschreibungTextBox.Text = ""
        Form1.Ucartikelverwaltung2.LieferantennummerTextBox.Text = ""
        Form1.Ucartikelverwaltung2.BildLabel1.Text = ""
        Form1.Ucartikelverwaltung2.WarenbestandTextBox.Text = ""
        Form1.Ucartikelverwaltung2.EinkaufspreisTextBox.Text = ""
        Form1.Ucartikelverwaltung2.PreisgruppeComboBox.Text = ""
        Form1.Ucartikelverwaltung2.cbeinheit.Text = ""
        Form1.Ucartikelverwaltung2.tbean.Text = ""
        Form1.Ucartikelverwaltung2.cbkat.Text = ""
        Form1.Ucartikelverwaltung2.tbmeldebestand.Text = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Try
            ' The first grid column must hold the article ID. If there is no current row,
            ' CurrentRow is Nothing, the access throws, and the catch block reports it.
            cmd.CommandText = "select * from artikel where ID = @ID"
            ' cmd is shared, so the previous @ID must be removed. Otherwise a second click would
            ' add a duplicate parameter.
            cmd.Parameters.Clear()
            Dim idParam As DbParameter = cmd.CreateParameter()
            idParam.ParameterName = "@ID"
            idParam.Value = DataGridView1.CurrentRow.Cells(0).Value
            cmd.Parameters.Add(idParam)
            ' The connection is opened per selection and closed again on both the success and the
            ' error path. Calling Open on a connection that is still open would throw on the next
            ' click.
            con.Open()

            reader = cmd.ExecuteReader()
            ' If the ID matches no row, the loop never runs and the editor stays cleared. If
            ' several rows matched, the last one's values would win.
            While reader.Read()
                ' Each value is copied only when not DBNull, and it is converted to String
                ' implicitly by the Text assignment.
                If Not IsDBNull(reader("ID")) Then
                    Form1.Ucartikelverwaltung2.IDTextBox.Text = reader("ID")
                End If
                If Not IsDBNull(reader("Artikel")) Then
                    Form1.Ucartikelverwaltung2.ArtikelTextBox.Text = reader("Artikel")
                End If
                If Not IsDBNull(reader("Artikelnummer")) Then
                    Form1.Ucartikelverwaltung2.ArtikelnummerTextBox.Text = reader("Artikelnummer")
                End If
                If Not IsDBNull(reader("Beschreibung")) Then
                    Form1.Ucartikelverwaltung2.BeschreibungTextBox.Text = reader("Beschreibung")
                End If
                If Not IsDBNull(reader("Steuergruppe")) Then
                    Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Text = reader("Steuergruppe")
                End If
                If Not IsDBNull(reader("Preisgruppe")) Then
                    Form1.Ucartikelverwaltung2.PreisgruppeComboBox.Text = reader("Preisgruppe")
                    Try
                        ' Gross price from the net price and the tax rate just put into
                        ' SteuergruppeComboBox, so Steuergruppe must be read before Preisgruppe.
                        ' Example: 10.00 net at 19 gives 10 * 1.19 = 11.90, shown as currency in
                        ' the current culture. A non-numeric rate throws and is swallowed, leaving
                        ' lblbruttowert empty.
                        Form1.Ucartikelverwaltung2.lblbruttowert.Text = (CDbl(reader("Preisgruppe")) * (1 + CDbl(Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Text) / 100)).ToString("c2")
                    Catch ex As Exception
                    End Try
                End If
                If Not IsDBNull(reader("Lieferantennummer")) Then
                    Form1.Ucartikelverwaltung2.LieferantennummerTextBox.Text = reader("Lieferantennummer")
                End If
                If Not IsDBNull(reader("Bild")) Then
                    Form1.Ucartikelverwaltung2.BildLabel1.Text = reader("Bild")
                End If
                If Not IsDBNull(reader("einheit")) Then
                    Form1.Ucartikelverwaltung2.cbeinheit.Text = reader("einheit")
                End If
                If Not IsDBNull(reader("warenbestand")) Then
                    Form1.Ucartikelverwaltung2.WarenbestandTextBox.Text = reader("warenbestand")
                End If
                If Not IsDBNull(reader("ekpreis")) Then
                    Form1.Ucartikelverwaltung2.EinkaufspreisTextBox.Text = reader("ekpreis")
                End If
                If Not IsDBNull(reader("ean")) Then
                    Form1.Ucartikelverwaltung2.tbean.Text = reader("ean")
                End If
                If Not IsDBNull(reader("kategorie")) Then
                    Form1.Ucartikelverwaltung2.cbkat.Text = reader("kategorie")
                End If
                If Not IsDBNull(reader("meldebestand")) Then
                    Form1.Ucartikelverwaltung2.tbmeldebestand.Text = reader("meldebestand")
                End If
            End While

            reader.Close()
            con.Close()
            ' Set after the loop, so the picture comes from whatever path the Bild column left in
            ' BildLabel1.
            Form1.Ucartikelverwaltung2.PictureBox1.ImageLocation = Form1.Ucartikelverwaltung2.BildLabel1.Text
            If pw.debug = True Then
                log("F3#69:: Artikel aus DB geladen(Maus) und nach F1.Ucartikelverwaltung2 kopiert")
            End If
        Catch ex As Exception
            ' Closes the shared reader and connection if the failure happened after they were
            ' opened, so the next selection can run the query again.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            If con IsNot Nothing AndAlso con.State <> System.Data.ConnectionState.Closed Then con.Close()
            MsgBox(ex.Message)
            If pw.debug = True Then
                log("F3#74:: FEHLER: beim Artikel aus DB geladen(Maus) und nach F1.Ucartikelverwaltung2 kopiert " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Handles only the Up and Down arrow keys. On KeyUp the grid has already moved its current
    ''' row, so CurrentRow is the newly selected article. The body mirrors
    ''' DataGridView1_CellMouseClick step for step.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp

        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            Form1.Ucartikelverwaltung2.PictureBox1.Image = My.Resources.folder_delete_256
            Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Text = ""
            Form1.Ucartikelverwaltung2.lblbruttowert.Text = ""
            Form1.Ucartikelverwaltung2.IDTextBox.Text = ""
            Form1.Ucartikelverwaltung2.ArtikelTextBox.Text = ""
            Form1.Ucartikelverwaltung2.ArtikelnummerTextBox.Text = ""
            Form1.Ucartikelverwaltung2.BeschreibungTextBox.Text = ""
            Form1.Ucartikelverwaltung2.LieferantennummerTextBox.Text = ""
            Form1.Ucartikelverwaltung2.BildLabel1.Text = ""
            Form1.Ucartikelverwaltung2.WarenbestandTextBox.Text = ""
            Form1.Ucartikelverwaltung2.EinkaufspreisTextBox.Text = ""
            Form1.Ucartikelverwaltung2.PreisgruppeComboBox.Text = ""
            Form1.Ucartikelverwaltung2.cbeinheit.Text = ""
            Form1.Ucartikelverwaltung2.tbean.Text = ""
            Form1.Ucartikelverwaltung2.cbkat.Text = ""
            Form1.Ucartikelverwaltung2.tbmeldebestand.Text = ""
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath &= "\"
            End If
            dbfile = sAppPath & "db.sdf"
            Try
                ' Lets the cleared editor and the placeholder image repaint before the database
                ' query blocks the UI thread.
                Application.DoEvents()
                cmd.CommandText = "select * from artikel where ID = @ID"
                ' Removes the @ID parameter left by the previous selection on the shared command.
                cmd.Parameters.Clear()
                Dim idParam As DbParameter = cmd.CreateParameter()
                idParam.ParameterName = "@ID"
                idParam.Value = DataGridView1.CurrentRow.Cells(0).Value
                cmd.Parameters.Add(idParam)
                con.Open()

                reader = cmd.ExecuteReader()
                While reader.Read()
                    If Not IsDBNull(reader("ID")) Then
                        Form1.Ucartikelverwaltung2.IDTextBox.Text = reader("ID")
                    End If
                    If Not IsDBNull(reader("Artikel")) Then
                        Form1.Ucartikelverwaltung2.ArtikelTextBox.Text = reader("Artikel")
                    End If
                    If Not IsDBNull(reader("Artikelnummer")) Then
                        Form1.Ucartikelverwaltung2.ArtikelnummerTextBox.Text = reader("Artikelnummer")
                    End If
                    If Not IsDBNull(reader("Beschreibung")) Then
                        Form1.Ucartikelverwaltung2.BeschreibungTextBox.Text = reader("Beschreibung")
                    End If
                    If Not IsDBNull(reader("Steuergruppe")) Then
                        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Text = reader("Steuergruppe")
                    End If
                    If Not IsDBNull(reader("Preisgruppe")) Then
                        Form1.Ucartikelverwaltung2.PreisgruppeComboBox.Text = reader("Preisgruppe")
                        Try
                            ' Same gross price as in the mouse handler: net times one plus rate
                            ' over 100. For example, 20 net at 7 gives 21.40. A non-numeric rate
                            ' leaves lblbruttowert blank.
                            Form1.Ucartikelverwaltung2.lblbruttowert.Text = (CDbl(reader("Preisgruppe")) * (1 + CDbl(Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Text) / 100)).ToString("c2")
                        Catch ex As Exception
                        End Try
                    End If
                    If Not IsDBNull(reader("Lieferantennummer")) Then
                        Form1.Ucartikelverwaltung2.LieferantennummerTextBox.Text = reader("Lieferantennummer")
                    End If
                    If Not IsDBNull(reader("Bild")) Then
                        Form1.Ucartikelverwaltung2.BildLabel1.Text = reader("Bild")
                    End If
                    If Not IsDBNull(reader("einheit")) Then
                        Form1.Ucartikelverwaltung2.cbeinheit.Text = reader("einheit")
                    End If
                    If Not IsDBNull(reader("warenbestand")) Then
                        Form1.Ucartikelverwaltung2.WarenbestandTextBox.Text = reader("warenbestand")
                    End If
                    If Not IsDBNull(reader("ekpreis")) Then
                        Form1.Ucartikelverwaltung2.EinkaufspreisTextBox.Text = reader("ekpreis")
                    End If
                    If Not IsDBNull(reader("ean")) Then
                        Form1.Ucartikelverwaltung2.tbean.Text = reader("ean")
                    End If
                    If Not IsDBNull(reader("kategorie")) Then
                        Form1.Ucartikelverwaltung2.cbkat.Text = reader("kategorie")
                    End If
                    If Not IsDBNull(reader("meldebestand")) Then
                        Form1.Ucartikelverwaltung2.tbmeldebestand.Text = reader("meldebestand")
                    End If
                End While

                reader.Close()
                con.Close()
                ' Shows the image whose path was read from Bild, mirroring the mouse handler.
                Form1.Ucartikelverwaltung2.PictureBox1.ImageLocation = Form1.Ucartikelverwaltung2.BildLabel1.Text
                If pw.debug = True Then
                    log("F3#122:: Artikel aus DB geladen(Tastatur) und nach F1.Ucartikelverwaltung2 kopiert")
                End If
            Catch ex As Exception
                ' Releases the shared reader and connection before reporting the error, so the
                ' next arrow key can open them again.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                If con IsNot Nothing AndAlso con.State <> System.Data.ConnectionState.Closed Then con.Close()
                MsgBox(ex.Message)
                If pw.debug = True Then
                    log("F3#127:: FEHLER: beim Artikel aus DB geladen(Tastatur) und nach F1.Ucartikelverwaltung2 kopiert " & ex.Message)
                End If
            End Try
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Writes every row and column of DataGridView1 as a SpreadsheetML workbook named Artikel.xls
    ''' in the program folder, then opens that file. The content is XML, not binary Excel format,
    ''' and relies on the processing instruction below to be opened by Excel.
    ''' </summary>
    Private Sub NachExcelExportierenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NachExcelExportierenToolStripMenuItem.Click
        'Excel export
        Dim oldsAppPath As String = ""
        Dim sAppPath3 As String = ""
        Dim text As String = ""
        oldsAppPath = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        ' The export target is built before the shared sAppPath field is changed. After the next
        ' line, that field holds the db.sdf file path rather than a folder until another handler
        ' recomputes it.
        sAppPath3 = sAppPath & "Artikel.xls"
        sAppPath &= "db.sdf"
        ' delete files if exsist
        Try
            If System.IO.File.Exists(oldsAppPath) = True Then
                System.IO.File.Delete(oldsAppPath)
            End If
        Catch ex As Exception
        End Try

        Try
            ' If the previous export is still open and locked, the delete fails. The user sees the
            ' message and nothing is written.
            If System.IO.File.Exists(sAppPath3) = True Then
                System.IO.File.Delete(sAppPath3)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        text = ""
        ' False means overwrite, so the file always contains just this export.
        Dim Writer As StreamWriter = New StreamWriter(sAppPath3, False)

        'xml
        Writer.WriteLine("<?xml version=""1.0""?>")
        ' The mso-application processing instruction tells Windows and Office to open the XML file
        ' in Excel as a spreadsheet.
        Writer.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
        Writer.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
        Writer.WriteLine("    <ss:Styles>")
        ' Style "1" is the bold font that the header row references through ss:StyleID="1".
        Writer.WriteLine("        <ss:Style ss:ID=""1"">")
        Writer.WriteLine("           <ss:Font ss:Bold=""1""/>")
        Writer.WriteLine("        </ss:Style>")
        Writer.WriteLine("    </ss:Styles>")
        Writer.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
        Writer.WriteLine("        <ss:Table>")

        'Die Spaltenbreite festlegen (ColumnWidth)
        For iColCount As Integer = 0 To DataGridView1.Columns.Count - 1
            ' Copies each grid column's pixel width into the sheet, so the spreadsheet roughly
            ' keeps the on-screen layout.
            Writer.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(iColCount).Width)
        Next

        Writer.WriteLine("            <ss:Row ss:StyleID=""1"">")

        'Die Kopfzeile im XML ausgeben
        For iColCount As Integer = 0 To DataGridView1.Columns.Count - 1

            Writer.WriteLine("                <ss:Cell>")
            ' The header row takes its cell captions from the grid's HeaderText values.
            Writer.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns.Item(iColCount).HeaderText))
            Writer.WriteLine("                </ss:Cell>")
        Next
        'Ende der Kopfzeile

        Writer.WriteLine("            </ss:Row>")

        'Daten in XML einschreiben
        For iRowCount As Integer = 0 To DataGridView1.RowCount - 1

            'Die Zeilenhöhe festlegen
            Writer.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(iRowCount).Height))
            ' Every cell is written as a String, so numbers and prices arrive in Excel as text
            ' exactly as the grid shows them.
            For iColCount As Integer = 0 To DataGridView1.Columns.Count - 1

                Writer.WriteLine("                <ss:Cell>")

                Try
                    ' An empty cell whose Value is Nothing throws on ToString, and the catch turns
                    ' it into an empty spreadsheet cell.
                    text = DataGridView1.Item(iColCount, iRowCount).Value.ToString
                Catch ex As Exception
                    text = ""
                End Try
                ' SecurityElement.Escape turns XML special characters into entities, so "A & B" is
                ' stored as "A &amp; B" and the file stays well-formed.
                Writer.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(text)))

                Writer.WriteLine("                </ss:Cell>")

            Next
            Writer.WriteLine("            </ss:Row>")

        Next
        Writer.WriteLine("        </ss:Table>")
        Writer.WriteLine("    </ss:Worksheet>")
        Writer.WriteLine("</ss:Workbook>")
        Writer.Close()

        'Datei starten
        Try
            ' Starting the .xls path opens it with whatever program is associated with that
            ' extension. Any failure to launch is ignored, and the file stays on disk.
            Dim sProg As New System.Diagnostics.Process
            sProg.StartInfo.FileName = sAppPath3
            sProg.Start()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' Puts the report heading into pw before passing the grid to PrintDGV.Print_DataGridView.
        pw.ueberschrift = "Artikel" & vbNewLine
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub

    ''' <summary>
    ''' Runs after a header click has re-sorted the grid and reformats two price columns in every
    ''' row. Column 5 becomes a currency string. Column 6 becomes column 5 plus column 4 percent of
    ''' it. For example, net 10 and rate 19 give 10 / 100 * 19 + 10 = 11.90. Each cell's conversion
    ''' is guarded separately, so a value that will not convert stays as it was.
    ''' </summary>
    Private Sub DataGridView1_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.ColumnHeaderMouseClick
        ' The wait cursor is set and DoEvents is called so the cursor change is shown before the
        ' row loop starts.
        Cursor = Cursors.WaitCursor
        Application.DoEvents()
        For n = 0 To DataGridView1.RowCount - 1
            Try
                ' Uses the current culture's currency format with two decimals, so the stored cell
                ' value is now text, not a number.
                DataGridView1.Rows(n).Cells(5).Value = CDbl(DataGridView1.Rows(n).Cells(5).Value).ToString("c2")
            Catch ex As Exception
            End Try
            Try
                ' Column 5 has already been reformatted on the line above. This calculation
                ' therefore depends on CDbl reading that currency text back as a number. If it
                ' cannot, the exception is swallowed and column 6 keeps its old value.
                DataGridView1.Rows(n).Cells(6).Value = ((CDbl(DataGridView1.Rows(n).Cells(5).Value) / 100) * CDbl(DataGridView1.Rows(n).Cells(4).Value) + CDbl(DataGridView1.Rows(n).Cells(5).Value)).ToString("c2")
            Catch ex As Exception
            End Try
        Next
        ' Restores the normal cursor only after the loop. Every exception inside the loop is
        ' caught, so this line is always reached.
        Cursor = Cursors.Default
    End Sub
End Class
