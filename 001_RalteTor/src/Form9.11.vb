' Loads the stored print layout of one document type into this form's editing controls whenever
' the selection in cbformularauswahl changes. It first rebuilds the shared command, connection,
' adapter and parameter fields for either the SQL Server Compact file db.sdf beside the executable
' or a MySQL server, as pw.sqlauswahl says. It then maps the selected display text to a table name
' and runs a long fixed sequence of small queries on the single connection con. Each query opens
' con, copies the matching row's columns into controls and closes con again. A failing block is
' caught, closes con, is logged when pw.debug is set, and the sequence goes on, so one bad row
' does not stop the rest; some controls are written by more than one block, and the later block
' wins.
Imports System
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Threading
Imports System.Reflection
Imports Zen.Barcode
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every text change of the combo, whether the user picks an entry or code sets the
    ''' text, and each firing reloads every layout value from the database. A control whose row or
    ''' column is missing or null is not touched, so it keeps the value shown for the previously
    ''' selected document type rather than being reset.
    ''' </summary>
    Private Sub cbformularauswahl_TextChanged(
    ByVal sender As Object,
    ByVal e As System.EventArgs) Handles cbformularauswahl.TextChanged

        ' The wait cursor and the disabled combo last for the whole load and are undone together
        ' at the end of the method. Disabling matters because the many Application.DoEvents calls
        ' below pump window messages; without it the user could change the selection mid-load and
        ' re-enter this handler while con is still open, and the nested con.Open would fail.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        cbformularauswahl.Enabled = False
        ' Lets the disabled combo and the wait cursor repaint before the blocking provider setup
        ' and the first query start.
        Application.DoEvents()
        ' The database file is looked up in the folder of the running assembly, not in the
        ' process's current directory, so starting the program from another working folder still
        ' finds it.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location())
        ' GetDirectoryName returns a folder without a trailing backslash except for a drive root:
        ' "C:\Prog" becomes "C:\Prog\", while "C:\" already ends with one and is left alone, so
        ' the file name below is never joined with a doubled separator.
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If
        ' Only the SQL Server Compact branch builds a connection from dbfile; the MySQL branch
        ' takes its server and database from the pw fields instead.
        dbfile = sAppPath & "db.sdf"
        ' The comparison is an exact, case-sensitive string match on "sqlce" or "mysql". Any other
        ' value skips both branches, so cmd, con and the other shared fields keep whatever objects
        ' they last held, and every query below runs through those.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            ' Points the connection at dbfile with the database password; nothing is opened here,
            ' because each query block below opens and closes con itself.
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'") ' set the passwor to access the database

            ' Creating the command with the connection as argument binds cmd to con; the command
            ' text is set anew by every block before it executes, so its initial text does not
            ' matter.
            cmd = New SqlCeCommand(cmd.CommandText, con)
            ' A second command and connection pair on the same file is rebuilt next to the first,
            ' so both shared pairs use the provider chosen by pw.sqlauswahl.
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'") ' set the passwor to access the database

            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            ' The select commands and data adapters are recreated with the same provider's types,
            ' so after this handler the shared fields do not mix SQL Server Compact and MySQL
            ' objects.
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter

            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            ' Sets the connection of cmd once more; every query in this method goes through cmd on
            ' con.
            cmd.Connection = con
            ' The shared parameters field gets an object of the matching provider type, like the
            ' commands above.
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            ' Same rebuild as the branch above, using the MySQL provider's command, connection,
            ' adapter and parameter classes.
            cmd = New MySqlCommand()
            ' The connection string is assembled from the pw fields for server, user, password,
            ' port, protocol, SSL mode, timeout and database. Connection Timeout is counted in
            ' seconds, so a pw.sqltimeout of 15 lets an unreachable server block each con.Open for
            ' up to fifteen seconds.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySqlCommand()
            ' con2 is built from the identical string, so both shared connections address the same
            ' server and database.
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter

            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter

            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter
            cmd.Connection = con
            parameters = New MySqlParameter
        End If
        ' The combo's display text is turned into the name of the table that holds this document
        ' type's layout rows.
        Dim ausgewaehlteseite As String = cbformularauswahl.Text
        ' Each known display name maps to a fixed table, for example "Angebot" to
        ' "formularangebot" and "Rechnung" to "formular". Text not in this list is left unchanged
        ' and is used as a table name as it stands if it passes the check below.
        If ausgewaehlteseite = "Rechnung" Then
            ausgewaehlteseite = "formular"
        ElseIf ausgewaehlteseite = "Angebot" Then
            ausgewaehlteseite = "formularangebot"
        ElseIf ausgewaehlteseite = "Auftragsbestätigung" Then
            ausgewaehlteseite = "formularauftragsbestaetigung"
        ElseIf ausgewaehlteseite = "Lieferschein" Then
            ausgewaehlteseite = "formularlieferschein"
        ElseIf ausgewaehlteseite = "Gutschrift" Then
            ausgewaehlteseite = "formulargutschrift"
        ElseIf ausgewaehlteseite = "Bestellung" Then
            ausgewaehlteseite = "formularbestellung"
        ElseIf ausgewaehlteseite = "Kostenvoranschlag" Then
            ausgewaehlteseite = "formularkostenvoranschlag"
        ElseIf ausgewaehlteseite = "Mahnung" Then
            ausgewaehlteseite = "formularmahnung"

        End If
        ' The pattern ^\w+$ accepts one or more letters, digits or underscores and nothing else,
        ' and is checked before the name is concatenated into SQL text. "formularmahnung" passes,
        ' while "Rechnung 2" fails on its space and is cleared; then the table part of every
        ' layout query below is missing, the statement cannot run, and each of those blocks ends
        ' in its catch without changing any control.
        If Regex.IsMatch(ausgewaehlteseite, "^\w+$") = False Then
            ausgewaehlteseite = ""
        End If


        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location())
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        'Logo laden



        Dim logo As String = ""
        ' Reads every row of einstellungen; each row with a non-null logo overwrites the previous
        ' one, so with several rows the last one read wins.
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen "
            ' con is opened and closed around each query. Closing is needed, because the next
            ' block opens the same connection again and opening one that is already open throws.
            con.Open()
            ' reader is a shared field that every block below reuses for its own query.
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("logo")) = False Then
                    logo = reader("logo")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#67:: Logo aus DB einstellungen geladen")
            End If

        Catch ex As Exception ' connection error message here!
            ' Closing con in the catch keeps the next block able to open it even after this one
            ' failed part way.
            con.Close()
            If pw.debug = True Then
                log("F9#72:: FEHLER: beim Logo aus DB einstellungen laden " & ex.Message)
            End If
            ' Of all the blocks in this method, this is the only one that shows a message box; the
            ' others report failures only through log, and only when pw.debug is set.
            MsgBox(ex.Message)

        End Try

        ' The stored logo path is given to the picture box as its image location; whether it is
        ' shown is decided later from cblogo.
        PictureBox1.ImageLocation = logo
        'Gesamtbetrag von links

        Try
            ' This value comes from the fixed table formular, not from the selected document
            ' type's table, so all document types show the same figure here.
            cmd.CommandText = "select lix from formular where name='gesamtbetragvonlinks' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    ' The stored figure is multiplied by ten for display: a stored 2.5 appears as
                    ' 25. An assignment the control rejects throws, and the catch ends this block
                    ' without a message.
                    numgesamtbetragvonlinks.Value = CDec(reader("lix")) * 10
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#113:: gesamtbetragvonlinks aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#118:: FEHLER: beim gesamtbetragvonlinks aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Row ID 1 of the selected table: lix and liy fill the first logo coordinate pair, rex
            ' and rey the second, and cb the cblogo box. Rows are addressed by their ID number up
            ' to ID 44 and by their name column in the later blocks.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='1' "
            con.Open()
            reader = cmd.ExecuteReader()

            ' The loop copies every matching row, so with duplicate IDs the last row read sets the
            ' controls; with no matching row nothing changes.
            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numlogoliobx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    numlogolioby.Text = reader("liy")
                End If
                ' Extra message pumping in the middle of the row keeps the window responsive; the
                ' disabled combo keeps it from being re-entered meanwhile.
                Application.DoEvents()
                If IsDBNull(reader("rex")) = False Then
                    numlogoreobx.Text = reader("rex")
                End If
                If IsDBNull(reader("rey")) = False Then
                    numlogoreoby.Text = reader("rey")
                End If
                If IsDBNull(reader("cb")) = False Then
                    ' The cb column is assigned to Checked through a late-bound conversion: 1 or
                    ' True checks the box, 0 or False clears it, and a value that cannot be
                    ' converted throws and ends the block.
                    cblogo.Checked = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#113:: Logoeinstellungen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#118:: FEHLER: beim Logoeinstellungen aus DB einstellungen laden " & ex.Message)
            End If
        End Try


        ' Absend1 collects the one-line sender address; it is filled in the einstellungen block
        ' further down, after the separator has been loaded.
        Dim Absend1 As String = ""
        Try
            Application.DoEvents()
            ' The produktbild row is found by name: lix becomes its x value, liy is used as the
            ' size in produktbildgroesse, and cb sets cbproduktbild.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='produktbild' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numproduktbildx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    ' CInt rounds a fractional value to the nearest whole number with halves going
                    ' to the even neighbour: 12.5 becomes 12 and 13.5 becomes 14.
                    produktbildgroesse.Value = CInt(reader("liy"))
                End If
                If IsDBNull(reader("cb")) = False Then
                    cbproduktbild.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#113:: Logoeinstellungen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#118:: FEHLER: beim Logoeinstellungen aus DB einstellungen laden " & ex.Message)
            End If

        End Try
        Try
            Application.DoEvents()
            ' The abstrennzeichen row must load before the sender-line block below, because its
            ' lix text is the separator placed between the address parts; if this row is missing,
            ' the separator shown for the previous selection is used.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='abstrennzeichen' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    abstrennzeichen.Text = reader("lix")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#142:: abstrennzeicheneinstellungen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#147:: FEHLER: beim abstrennzeicheneinstellungen aus DB einstellungen laden " & ex.Message)
            End If
        End Try

        Application.DoEvents()
        Try
            Application.DoEvents()
            ' Builds the sender line from the company address stored in einstellungen, using the
            ' separator just loaded from the selected table.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()


            While reader.Read()
                If IsDBNull(reader("firma")) = False Then
                    ' firma starts the line; when it is null, the parts below are appended to
                    ' whatever Absend1 already holds.
                    Absend1 = reader("firma")
                End If
                If IsDBNull(reader("vorname")) = False Then
                End If
                If IsDBNull(reader("nachname")) = False Then
                End If
                If IsDBNull(reader("strasse")) = False Then
                    ' The separator goes before the street and before the postcode, with a single
                    ' space before the house number and before the city. With firma "F", strasse
                    ' "S", hausnummer "1", plz "12345", stadt "Ort" and separator " · ", the
                    ' result is "F · S 1 · 12345 Ort".
                    Absend1 = Absend1 & abstrennzeichen.Text & reader("strasse")
                End If
                If IsDBNull(reader("hausnummer")) = False Then
                    Absend1 = Absend1 & " " & reader("hausnummer")

                End If
                If IsDBNull(reader("plz")) = False Then

                    Absend1 = Absend1 & abstrennzeichen.Text & reader("plz")

                End If
                If IsDBNull(reader("stadt")) = False Then
                    Absend1 = Absend1 & " " & reader("stadt")
                End If

            End While
            ' The label is written only after all rows are read; if the query throws, Label16
            ' keeps its earlier text.
            Label16.Text = Absend1

            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#195:: absenderleiste aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#200:: FEHLER: beim absenderleiste aus DB einstellungen laden " & ex.Message)
            End If

        End Try

        'Absenderleiste

        Try
            Application.DoEvents()
            ' Row ID 2 fills the Numabsleiste x and y controls, the cbabsenderleiste box and the
            ' Numabsgroesse size from lix, liy, cb and groesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='2' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsleistex.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsleistey.Text = reader("liy")
                End If
                If IsDBNull(reader("cb")) = False Then
                    cbabsenderleiste.Checked = reader("cb")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsgroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#233:: absenderleiste aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#238:: FEHLER: beim absenderleiste aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Empfängerfirma
        Try
            Application.DoEvents()
            ' IDs 3 to 7 follow the same pattern without a cb column: lix, liy and groesse go to
            ' the x, y and size controls of the Numfirma, Numname, Numstr, Numstadt and Numland
            ' groups.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='3' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numfirmax.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numfirmay.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numfirmagroesse.Text = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#269:: Empfängerfirma aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#274:: FEHLER: beim Empfängerfirma aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Empfängername
        Try
            Application.DoEvents()
            ' Row ID 4 fills the Numname group; a null column leaves the matching control as it
            ' was.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='4' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numnamex.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numnamey.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numnamegroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#304:: Empfängername aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#309:: FEHLER: beim Empfängername aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Empfängerstrasse
        Try
            Application.DoEvents()
            ' Row ID 5 fills the Numstr group from lix, liy and groesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='5' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numstrx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numstry.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numstrgroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#338:: Empfängerstrasse aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#344:: FEHLER: beim Empfängerstrasse aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Empfängerstadt
        Try
            Application.DoEvents()
            ' Row ID 6 fills the Numstadt group from lix, liy and groesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='6' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numstadtx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numstadty.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numstadtgroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#374:: Empfängerstadt aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#379:: FEHLER: beim Empfängerstadt aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Empfängerland
        Try
            Application.DoEvents()
            ' Row ID 7 fills the Numland group; it is the last row of this run without a checkbox.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='7' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numlandx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numlandy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numlandgroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#409:: Empfängerland aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#414:: FEHLER: beim Empfängerland aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absenderfirma
        Try
            Application.DoEvents()
            ' From ID 8 on the rows also carry a cb flag. The checkbox numbers do not follow the
            ' ID order: ID 8 goes to CheckBox1, and IDs 9 to 12 go to CheckBox2 to CheckBox5.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='8' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsfirmax.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsfirmay.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsfirmagroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox1.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#446:: absfirma aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#452:: FEHLER: beim absfirma aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absendername
        Try
            Application.DoEvents()
            ' Row ID 9 fills the Numabsname group and CheckBox2.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='9' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsnamex.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsnamey.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsnamegroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox2.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#485:: absname aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#490:: FEHLER: beim absname aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender stasse
        Try
            Application.DoEvents()
            ' Row ID 10 fills the Numabsstr group and CheckBox3.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='10' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsstrx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsstry.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsstrgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox3.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#523:: absstrasse aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#528:: FEHLER: beim absstrasse aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender stadt
        Try
            Application.DoEvents()
            ' Row ID 11 fills the Numeabsstadt x and y controls, Numabsstadtgroesse and CheckBox4;
            ' the x and y controls carry the Numeabs prefix while the size control does not.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='11' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numeabsstadtx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numeabsstadty.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsstadtgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox4.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#561:: absort aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#566:: FEHLER: beim absort aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender land
        Try
            Application.DoEvents()
            ' Row ID 12 fills the Numabsland group and CheckBox5.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='12' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabslandx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabslandy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabslandgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox5.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#600:: absland aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#605:: FEHLER: beim absland aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender telefon
        Try
            Application.DoEvents()
            ' From here the order of the checkboxes runs backwards: ID 13 goes to CheckBox10, ID
            ' 14 to CheckBox9, ID 15 to CheckBox8, ID 16 to CheckBox7 and ID 17 to CheckBox6.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='13' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabstelx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabstely.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabstelgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox10.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#638:: abstel aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#643:: FEHLER: beim abstel aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender fax
        Try
            Application.DoEvents()
            ' Row ID 14 fills the Numabsfax group and CheckBox9.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='14' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsfaxx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsfaxy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsfaxgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox9.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#676:: absfax aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#681:: FEHLER: beim absfax aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender email
        Try
            Application.DoEvents()
            ' Row ID 15 fills the Numabsemail group and CheckBox8.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='15' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsemailx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsemaily.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsemailgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox8.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#714:: absemail aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#719:: FEHLER: beim absemail aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender internet
        Try
            Application.DoEvents()
            ' Row ID 16 fills the Numabsinternet group and CheckBox7.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='16' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsinternetx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsinternety.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsinternetgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox7.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#752:: absinternet aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#756:: FEHLER: beim absinternet aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Bank
        Try
            Application.DoEvents()
            ' Row ID 17 fills the Numabsbank group and CheckBox6.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='17' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsbankx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsbanky.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsbankgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox6.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#790:: absbank aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#795:: FEHLER: beim absbank aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender blz
        Try
            Application.DoEvents()
            ' IDs 18 to 22 again run backwards through the checkboxes: ID 18 to CheckBox15, 19 to
            ' CheckBox14, 20 to CheckBox13, 21 to CheckBox12 and 22 to CheckBox11.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='18' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsblzx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsblzy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsblzgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox15.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#828:: absblz aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#833:: FEHLER: beim absblz aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender kontonr
        Try
            Application.DoEvents()
            ' Row ID 19 fills the Numabskonto group and CheckBox14.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='19' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabskontox.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabskontoy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabskontogroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox14.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#866:: abskonto aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#871:: FEHLER: beim abskonto aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender internationaleslandskürzel
        Try
            Application.DoEvents()
            ' Row ID 20 fills the Numabsiban group and CheckBox13.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='20' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsibanx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsibany.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsibangroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox13.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#904:: Seitenzahl aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#909:: FEHLER: beim Seitenzahl aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender BIC
        Try
            Application.DoEvents()
            ' Row ID 21 fills the Numabsbic group and CheckBox12.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='21' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsbicx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsbicy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsbicgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox12.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#941:: absbic aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#947:: FEHLER: beim absbic aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Kundennummer
        Try
            Application.DoEvents()
            ' Row ID 22 fills the Numabskundenr group and CheckBox11.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='22' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabskundenrx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabskundenry.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabskundenrgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox11.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#980:: abskundenr aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#985:: FEHLER: beim abskundenr aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender datum
        Try
            Application.DoEvents()
            ' Row ID 23 fills the Numabsdatum group and CheckBox16, and ID 24 the Numabsrgnr group
            ' and CheckBox17.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='23' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsdatumx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsdatumy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsdatumgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox16.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1017:: absdatum aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1023:: FEHLER: beim absdatum aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Rechnungsnummer
        Try
            Application.DoEvents()
            ' Row ID 24 fills the Numabsrgnr group and CheckBox17.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='24' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsrgnrx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsrgnry.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsrgnrgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox17.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1056:: absrechnungsnummer aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1061:: FEHLER: beim absrechnungsnummer aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Steuernummer
        Try
            Application.DoEvents()
            ' IDs 25 and 26 swap their checkbox order: ID 25 goes to CheckBox19 and ID 26 to
            ' CheckBox18.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='25' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsstnrx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsstnry.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsstnrgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox19.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1093:: abssteuernr aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1099:: FEHLER: beim abssteuernr aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender USTID
        Try
            Application.DoEvents()
            ' Row ID 26 fills the Numabsustid group and CheckBox18.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='26' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsustidx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsustidy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsustidgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox18.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1133:: absustid aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1138:: FEHLER: beim absustid aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Text 1
        Try
            Application.DoEvents()
            ' IDs 27 to 30 add a text column, copied into abstb1 to abstb4; their flags go to
            ' CheckBox23, 22, 21 and 20 in that order.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='27' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabstext1x.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabstext1y.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabstext1groesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox23.Checked = reader("cb")
                End If
                If IsDBNull(reader("text")) = False Then
                    ' A null text leaves abstb1 showing the text of the previously selected
                    ' document type.
                    abstb1.Text = reader("text")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1173:: abstext1 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1179:: FEHLER: beim abstext1 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Text 2
        Try
            Application.DoEvents()
            ' Row ID 28 fills the Numabstext2 group, CheckBox22 and abstb2.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='28' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabstext2x.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabstext2y.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabstext2groesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox22.Checked = reader("cb")
                End If
                If IsDBNull(reader("text")) = False Then
                    abstb2.Text = reader("text")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1215:: abstext2 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1219:: FEHLER: beim abstext2 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Text 3
        Try
            Application.DoEvents()
            ' Row ID 29 fills the Numabstext3 group, CheckBox21 and abstb3.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='29' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabstext3x.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabstext3y.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabstext3groesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox21.Checked = reader("cb")
                End If
                If IsDBNull(reader("text")) = False Then
                    abstb3.Text = reader("text")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1256:: abstext3 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1261:: FEHLER: beim abstext3 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Absender Text 4
        Try
            Application.DoEvents()
            ' Row ID 30 fills the Numabstext4 group, CheckBox20 and abstb4.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='30' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabstext4x.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabstext4y.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabstext4groesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox20.Checked = reader("cb")
                End If
                If IsDBNull(reader("text")) = False Then
                    abstb4.Text = reader("text")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1297:: abstext4 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1302:: FEHLER: beim abstext4 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Netto/Brutto
        Try
            Application.DoEvents()
            ' Rows ID 37 and 38 carry only a cb flag, copied into CheckBox24 and CheckBox25
            ' respectively; their other columns are not read.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='37' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()

                If IsDBNull(reader("cb")) = False Then
                    CheckBox24.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1327:: netto aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1332:: FEHLER: beim netto aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Row ID 38 sets CheckBox25 from its cb flag.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='38' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()

                If IsDBNull(reader("cb")) = False Then
                    CheckBox25.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1357:: brutto aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1361:: FEHLER: beim brutto aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Zahlungsbedingungen
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='21' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabsbicx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabsbicy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabsbicgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox12.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1395:: Zahlungsbedingungen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1401:: FEHLER: beim Zahlungsbedingungen aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Lieferbedingungen
        Try
            Application.DoEvents()
            ' Row ID 39 fills the Numabslieferbed x and y controls, numabslieferbedgroesse and
            ' CheckBox26.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='39' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabslieferbedx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabslieferbedy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numabslieferbedgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox26.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1434:: Lieferbedingungen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1439:: FEHLER: beim Lieferbedingungen aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Kundennummer
        Try
            Application.DoEvents()
            ' Row ID 41 is read before ID 40; the two write disjoint controls, so the order does
            ' not change the result. Its values go to the Numabskundennummer group and CheckBox28.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='41' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numabskundennummerx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numabskundennummery.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    Numabskundennummergroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    CheckBox28.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1472:: Kundennummer aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1477:: FEHLER: beim Kundennummer aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Rechnungsblock
        Try
            Application.DoEvents()
            ' Row ID 40 drives the item table: cb sets cbartikeldaten, lix goes to Numrgdaten, liy
            ' to numrgdatenrand through CInt and groesse to artikeldatengroesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='40' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    ' CBool turns the stored flag into a Boolean first, so a numeric 1 or the text
                    ' "True" checks the box and 0 or "False" clears it; text that is not a Boolean
                    ' or a number throws and ends the block.
                    If CBool(reader("cb")) = True Then
                        cbartikeldaten.Checked = True
                    Else
                        cbartikeldaten.Checked = False
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    Numrgdaten.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    ' CInt rounds with halves to even, so a stored 4.5 lands as 4 in
                    ' numrgdatenrand; an assignment the control rejects throws and skips groesse.
                    numrgdatenrand.Value = CInt(reader("liy"))
                End If
                If IsDBNull(reader("groesse")) = False Then
                    artikeldatengroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1516:: Rechnungsblock aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1521:: FEHLER: beim Rechnungsblock aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Rabatt
        Try
            Application.DoEvents()
            ' Row ID 31 reads its cb flag the direct way, true meaning checked, and fills
            ' numrabattx and rabattgroesse from lix and groesse; no liy is read.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='31' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = False Then
                        cbrabatt.Checked = False
                    Else
                        cbrabatt.Checked = True
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    numrabattx.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    rabattgroesse.Text = reader("groesse")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1561:: Rabatt aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1565:: FEHLER: beim Rabatt aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'gesamtnetto
        Try
            Application.DoEvents()
            ' Rows ID 32 to 36 store their flag inverted: a false cb checks the box and a true cb
            ' clears it. For row 32 a stored 0 leaves cbgesamtnetto checked.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='32' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = False Then
                        cbgesamtnetto.Checked = True
                    Else
                        cbgesamtnetto.Checked = False
                    End If
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1596:: gesamtnetto aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1601:: FEHLER: beim gesamtnetto aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Gesamtsteuer
        Try
            Application.DoEvents()
            ' Row ID 33 sets cbgesamtsteuer with the same inverted rule: a stored 1 clears the
            ' box.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='33' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = False Then
                        cbgesamtsteuer.Checked = True
                    Else
                        cbgesamtsteuer.Checked = False
                    End If
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1630:: gesamtsteuer aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1636:: FEHLER: beim gesamtsteuer aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'gesamtbetrag
        Try
            Application.DoEvents()
            ' Row ID 34 sets cbgesamtbetrag with the inverted rule.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='34' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = False Then
                        cbgesamtbetrag.Checked = True
                    Else
                        cbgesamtbetrag.Checked = False
                    End If
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1665:: gesamtbetrag aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1671:: FEHLER: beim gesamtbetrag aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'gesamtpreis pro zeile
        Try
            Application.DoEvents()
            ' Row ID 35 sets cbpreis with the inverted rule, but the einzelpreis row read later
            ' also writes cbpreis, directly, so when that row exists its flag is what cbpreis
            ' finally shows.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='35' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = False Then
                        cbpreis.Checked = True
                    Else
                        cbpreis.Checked = False
                    End If
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1700:: gesamtpreis pro zeile aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1706:: FEHLER: beim gesamtpreis pro zeile aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'steuer pro zeile
        Try
            Application.DoEvents()
            ' Row ID 36 sets cbeinzelsteuer with the inverted rule; the later einzelpreissteuer
            ' row writes the same box directly and wins when present.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='36' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = False Then
                        cbeinzelsteuer.Checked = True
                    Else
                        cbeinzelsteuer.Checked = False
                    End If
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1736:: steuer pro zeile aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1742:: FEHLER: beim steuer pro zeile aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Vat
        Try
            Application.DoEvents()
            ' Row ID 43 fills the numvat group and CheckBox29, and ID 44 the numprojekt group and
            ' CheckBox30, both reading cb the direct way.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='43' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numvatx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    numvaty.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numvatgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox29.Checked = True
                    Else
                        CheckBox29.Checked = False
                    End If

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1782:: VAT aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1787:: FEHLER: beim VAT aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Projekt/Auftragsnummer
        Try
            Application.DoEvents()
            ' Row ID 44 fills the numprojekt group and CheckBox30.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='44' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numprojektx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    numprojekty.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numprojektgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox30.Checked = True
                    Else
                        CheckBox30.Checked = False
                    End If

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1825:: Projekt/Auftragsnummer aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1830:: FEHLER: beim Projekt/Auftragsnummer aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'leeres Extratextfeld
        Try
            Application.DoEvents()
            ' From here on rows are looked up by their name column; leeresextratextfeld fills the
            ' extratextfeld group and CheckBox31.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='leeresextratextfeld' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    extratextfeldx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    extratextfeldy.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    extratextfeldgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox31.Checked = True
                    Else
                        CheckBox31.Checked = False
                    End If

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1870:: leeresextratextfeld aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1875:: FEHLER: beim leeresextratextfeld aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Falzmarken1
        Try
            Application.DoEvents()
            ' For the falz1 row the columns cross over: liy goes to Numfalzx and lix to Numfalz1y,
            ' with cb setting CheckBox32.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='falz1' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("liy")) = False Then
                    Numfalzx.Text = reader("liy")
                End If
                If IsDBNull(reader("lix")) = False Then
                    Numfalz1y.Text = reader("lix")
                End If

                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox32.Checked = True
                    Else
                        CheckBox32.Checked = False
                    End If

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1910:: Falzmarken1 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1915:: FEHLER: beim Falzmarken1 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Falzmarken2
        Try
            Application.DoEvents()
            ' The falz2 row supplies only its lix value, into Numfalz2y; no other column of that
            ' row is read.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='falz2' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    Numfalz2y.Text = reader("lix")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1938:: Falzmarken2 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1944:: FEHLER: beim Falzmarken2 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Logo
        If cblogo.Checked = True Then
            PictureBox1.Visible = True
        Else
            PictureBox1.Visible = False
        End If
        'POS
        Try
            Application.DoEvents()
            ' The pos row sets cbpos from cb and fills numposx and posgroesse from lix and
            ' groesse; liy is not read.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='pos' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()

                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbpos.Checked = True
                    Else
                        cbpos.Checked = False
                    End If

                End If
                If IsDBNull(reader("lix")) = False Then
                    numposx.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    posgroesse.Text = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: POS aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim POS aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Menge
        Try
            Application.DoEvents()
            ' The menge row sets cbmenge and fills nummengex and mengegroesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='menge' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbmenge.Checked = True
                    Else
                        cbmenge.Checked = False
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    nummengex.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    mengegroesse.Text = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2034:: Menge aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2039:: FEHLER: beim Menge aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Einzelsteuer
        Try
            Application.DoEvents()
            ' The einzelpreissteuer row writes cbeinzelsteuer directly, after the inverted ID 36
            ' value, so a true flag here leaves the box checked whatever ID 36 said; it also fills
            ' numeinzelsteuerx and einzelsteuergroesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='einzelpreissteuer' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbeinzelsteuer.Checked = True
                    Else
                        cbeinzelsteuer.Checked = False
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    numeinzelsteuerx.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    einzelsteuergroesse.Text = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2075:: Einzelsteuer aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2080:: FEHLER: beim Einzelsteuer aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Einzelpreis
        Try
            Application.DoEvents()
            ' The einzelpreis row writes cbpreis directly and overrides the inverted value from ID
            ' 35; numpreisx and preisgroesse take lix and groesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='einzelpreis' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbpreis.Checked = True
                    Else
                        cbpreis.Checked = False
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    numpreisx.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    preisgroesse.Text = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2119:: Einzelpreis aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2124:: FEHLER: beim Einzelpreis aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Gesamtpreispro zeile
        Try
            Application.DoEvents()
            ' Row ID 35 is read a second time, now with its cb flag taken directly into
            ' cbgesamtpreisprozeile, so the same stored flag gives opposite meanings for cbpreis
            ' above and this box. lix and groesse fill numgesamtpreisprozeilex and
            ' gesamtpreisprozeilegroesse.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where ID='35' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbgesamtpreisprozeile.Checked = True
                    Else
                        cbgesamtpreisprozeile.Checked = False
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    numgesamtpreisprozeilex.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    gesamtpreisprozeilegroesse.Text = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2164:: Gesamtpreis pro zeile aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2169:: FEHLER: beim Gesamtpreis pro zeile aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'artikeldatenbeschreibung
        Try
            Application.DoEvents()
            ' The artikeldatenbeschreibung row sets its checkbox and puts groesse and liy through
            ' CInt into artikelbeschreibunggroesse and numartikelbeschreibungrandy.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='artikeldatenbeschreibung' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbArtikeldatenbeschreibung.Checked = True
                    Else
                        cbArtikeldatenbeschreibung.Checked = False
                    End If
                End If
                If IsDBNull(reader("groesse")) = False Then
                    artikelbeschreibunggroesse.Value = CInt(reader("groesse"))
                End If
                If IsDBNull(reader("liy")) = False Then
                    ' If the groesse assignment above throws, this liy value is not loaded, since
                    ' the catch ends the whole block.
                    numartikelbeschreibungrandy.Value = CInt(reader("liy"))

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2208:: Artikeldatenbeschreibung aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2213:: FEHLER: beim Artikeldatenbeschreibung aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Zeilenabstand
        Try
            Application.DoEvents()
            ' The zeilenabstand row supplies a single lix value; it is assigned to Value without
            ' an explicit conversion, so the late-bound conversion applies, and a value the
            ' control rejects throws into the catch.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='zeilenabstand' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numzeilenabstandx.Value = reader("lix")

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2241:: Zeilenabstand aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2246:: FEHLER: beim Zeilenabstand aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Anzahl Artikel
        Try
            Application.DoEvents()
            ' The artikelanzahl row supplies only lix, which becomes numanzahlartikelx.Value the
            ' same way as the value above.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='artikelanzahl' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numanzahlartikelx.Value = reader("lix")

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2273:: Anzahl Artikel aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2277:: FEHLER: beim Anzahl Artikel aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'kompletter Rahmen
        Try
            Application.DoEvents()
            ' The rahmen row carries only a flag, copied into cbkompletterrahmen.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='rahmen' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbkompletterrahmen.Checked = True
                    Else
                        cbkompletterrahmen.Checked = False
                    End If
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2306:: kompletter Rahmen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2311:: FEHLER: beim kompletter Rahmen aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'untere Linie
        Try
            Application.DoEvents()
            ' The rahmenunten row sets cbunterelinie and numuntereliniex; the flag is applied
            ' first, so it stays set even if the following Value assignment throws.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name = 'rahmenunten' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbunterelinie.Checked = True
                    Else
                        cbunterelinie.Checked = False
                    End If
                End If
                If IsDBNull(reader("lix")) = False Then
                    numuntereliniex.Value = reader("lix")

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2340:: untere Linie aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2345:: FEHLER: beim untere Linie aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The schriftgroesseendbetrag row gives a font size in groesse for
            ' Numgroessezusammenrechnung and a bold flag in the fett column, a column read only by
            ' this block.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='schriftgroesseendbetrag' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("groesse")) = False Then
                    Numgroessezusammenrechnung.Value = reader("groesse")
                End If

                If IsDBNull(reader("fett")) = False Then
                    cbfett.Checked = reader("fett")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2371:: Schriftgröße Zusammenrechnung aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2376:: FEHLER: beim Schriftgröße Zusammenrechnung aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The einheit row fills numeinheitgroesse and numeinheitx and sets cbeinheit; a
            ' groesse value the control rejects also prevents lix and cb from loading.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='einheit' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("groesse")) = False Then
                    numeinheitgroesse.Value = reader("groesse")
                End If
                If IsDBNull(reader("lix")) = False Then
                    numeinheitx.Value = reader("lix")
                End If

                If IsDBNull(reader("cb")) = False Then
                    cbeinheit.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2407:: Einheit aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2412:: FEHLER: beim Einheit aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The unterstreichen row holds only a flag, copied straight into cbunterstreichen.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='unterstreichen' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()

                If IsDBNull(reader("cb")) = False Then
                    cbunterstreichen.Checked = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2437:: Endbetrag unterstreichen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2442:: FEHLER: beim Endbetrag unterstreichen aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The einheittext row contributes only its text column, shown in tbeinheittext.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='einheittext' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()

                If IsDBNull(reader("text")) = False Then
                    tbeinheittext.Text = reader("text")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#2437:: Endbetrag unterstreichen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#2442:: FEHLER: beim Endbetrag unterstreichen aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The gesamtbruttounterstreichen row sets cbgesamtbruttounterstrichen and uses
            ' groesse, through CInt, as the value of numgesamtbruttounterstreichendicke.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='gesamtbruttounterstreichen' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbgesamtbruttounterstrichen.Checked = True
                    Else
                        cbgesamtbruttounterstrichen.Checked = False
                    End If
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numgesamtbruttounterstreichendicke.Value = CInt(reader("groesse"))
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: gesamtbruttounterstreichen aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim gesamtbruttounterstreichen aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Rows extralinie1 to extralinie4 share one layout: cb sets the matching cbextralinie
            ' box, liy goes through CInt to numextralinievonoben and groesse through CInt to
            ' numextraliniedicke with the same number.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='extralinie1' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbextralinie1.Checked = True
                    Else
                        cbextralinie1.Checked = False
                    End If
                End If
                If IsDBNull(reader("liy")) = False Then
                    numextralinievonoben1.Value = CInt(reader("liy"))
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numextraliniedicke1.Value = CInt(reader("groesse"))


                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: extralinie1 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim extralinie1 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Row extralinie2 fills cbextralinie2, numextralinievonoben2 and numextraliniedicke2.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='extralinie2' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbextralinie2.Checked = True
                    Else
                        cbextralinie2.Checked = False
                    End If
                End If
                If IsDBNull(reader("liy")) = False Then
                    numextralinievonoben2.Value = CInt(reader("liy"))
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numextraliniedicke2.Value = CInt(reader("groesse"))


                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: extralinie2 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim extralinie2 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Row extralinie3 fills cbextralinie3, numextralinievonoben3 and numextraliniedicke3.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='extralinie3' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbextralinie3.Checked = True
                    Else
                        cbextralinie3.Checked = False
                    End If
                End If
                If IsDBNull(reader("liy")) = False Then
                    numextralinievonoben3.Value = CInt(reader("liy"))
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numextraliniedicke3.Value = CInt(reader("groesse"))


                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: extralinie3 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim extralinie3 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Row extralinie4 fills cbextralinie4, numextralinievonoben4 and numextraliniedicke4.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='extralinie4' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbextralinie4.Checked = True
                    Else
                        cbextralinie4.Checked = False
                    End If
                End If
                If IsDBNull(reader("liy")) = False Then
                    numextralinievonoben4.Value = CInt(reader("liy"))
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numextraliniedicke4.Value = CInt(reader("groesse"))


                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: extralinie4 aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim extralinie4 aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The dynamic row holds only the flag for cbdynamic.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='dynamic' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbdynamic.Checked = True
                    Else
                        cbdynamic.Checked = False
                    End If
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1990:: Dynamisches  Layout aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1995:: FEHLER: beim Dynamisches  Layout aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        'Mitarbeiter
        Try
            Application.DoEvents()
            ' The mitarbeiter row fills the nummitarbeiter x and y controls, mitarbeitergroesse
            ' and CheckBox34.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='mitarbeiter' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    nummitarbeiterx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    nummitarbeitery.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    mitarbeitergroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox34.Checked = True
                    Else
                        CheckBox34.Checked = False
                    End If
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#12323:: Mitarbeiter aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#12329:: FEHLER: beim Mitarbeiter aus DB einstellungen laden " & ex.Message)
            End If
        End Try

        Try
            Application.DoEvents()
            ' The empfaengertelefon row fills its x, y and size controls and CheckBox35; the
            ' empfaengermobil row below does the same for CheckBox36.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='empfaengertelefon' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numempfaengertelefonx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    numempfaengertelefony.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numempfaengertelefongroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox35.Checked = True
                    Else
                        CheckBox35.Checked = False
                    End If
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1782:: empfaengertelefon aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1787:: FEHLER: beim empfaengertelefon aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' Row empfaengermobil fills numempfaengermobilx, numempfaengermobily,
            ' numempfaengermobilgroesse and CheckBox36.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='empfaengermobil' "
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read()
                If IsDBNull(reader("lix")) = False Then
                    numempfaengermobilx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    numempfaengermobily.Text = reader("liy")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    numempfaengermobilgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        CheckBox36.Checked = True
                    Else
                        CheckBox36.Checked = False
                    End If
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1782:: empfaengermobil aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1787:: FEHLER: beim empfaengermobil aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The nureinzelpreis row writes numeinzelpreisx, einzelpreisgroesse and cbeinzelpreis,
            ' controls separate from the numpreisx and cbpreis set by the einzelpreis row.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='nureinzelpreis' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If IsDBNull(reader("lix")) = False Then
                    numeinzelpreisx.Text = reader("lix")
                End If
                If IsDBNull(reader("groesse")) = False Then
                    einzelpreisgroesse.Text = reader("groesse")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbeinzelpreis.Checked = True
                    Else
                        cbeinzelpreis.Checked = False
                    End If
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1782:: einzelpreis aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1787:: FEHLER: beim einzelpreis aus DB einstellungen laden " & ex.Message)
            End If
        End Try
        Try
            Application.DoEvents()
            ' The lochmarke row gives the Numlochx and Numlochy position and the cbloch flag; no
            ' size column is read.
            cmd.CommandText = "select * from " & ausgewaehlteseite & " where name='lochmarke' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If IsDBNull(reader("lix")) = False Then
                    Numlochx.Text = reader("lix")
                End If
                If IsDBNull(reader("liy")) = False Then
                    Numlochy.Text = reader("liy")
                End If
                If IsDBNull(reader("cb")) = False Then
                    If CBool(reader("cb")) = True Then
                        cbloch.Checked = True
                    Else
                        cbloch.Checked = False
                    End If
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then
                log("F9#1782:: Lochmarke aus DB einstellungen geladen")
            End If
        Catch ex As Exception ' connection error message here!
            con.Close()
            If pw.debug = True Then
                log("F9#1787:: FEHLER: beim Lochmarke aus DB einstellungen laden " & ex.Message)
            End If
        End Try


        ' One last message pump before the cursor and the combo are restored; both restores sit
        ' outside every Try, and all database errors above are caught, so the combo ends up
        ' enabled again after a run that returns normally.
        Application.DoEvents()
        System.Windows.Forms.Cursor.Current = Cursors.Default
        cbformularauswahl.Enabled = True

    End Sub
End Class
