Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports System.IO.File
''' <summary>
''' Dialog for the shared MySQL database: backup, restore and numbered schema upgrade. The handlers
''' share the public cmd, con and reader fields and replace them on each run.
''' </summary>
Public Class sqlinstallation
    ''' <summary>
    ''' Only the upgrade handler reads this flag. While it is False, the debug.txt writer is never
    ''' called from the shown handlers, and every failure goes only to the log window or a message
    ''' box.
    ''' </summary>
    Public debug As Boolean = False
    Public parameters As DbParameter
    Public para2 As DbParameter
    ''' <summary>
    ''' Typed as DbCommand so the same field can hold the SqlCeCommand used on load and the
    ''' MySqlCommand used by the three buttons. Each handler replaces it, so no command text or
    ''' binding survives from one click to the next.
    ''' </summary>
    Public cmd As DbCommand
    ''' <summary>
    ''' Each query assigns a fresh reader to this shared field. The Catch blocks close whatever it
    ''' holds at that moment, which can be a reader from an earlier query that is already closed.
    ''' </summary>
    Public reader As DbDataReader
    ''' <summary>
    ''' Starts as "x". Each of the three button handlers sets it to the assembly folder with a
    ''' trailing backslash before doing anything else.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Typed as DbConnection so it can hold either the local SQL Server Compact connection from
    ''' Load or a MySqlConnection. Handlers build a new one on each run instead of reusing the
    ''' previous instance.
    ''' </summary>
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
    ''' Exports the schema named in the connection string to a .sql file picked by the user.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' GetDirectoryName usually returns the folder without a trailing separator. The check adds
        ' one so a file name can be joined directly. A drive root such as C:\ already ends in a
        ' backslash and is left unchanged.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If

        cmd = New MySqlCommand
        ' Database is set, so MySqlBackup exports only that schema.
        con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                              & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                              & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout _
                                              & ";Database=" & pw.sqldb & ";")
        ' The first New MySqlCommand only supplies an empty CommandText; this is the command bound
        ' to con.
        cmd = New MySqlCommand(cmd.CommandText, con)

        ' The constructor call above already bound cmd to con. After this assignment
        ' cmd.Connection is still con, the connection that is opened further down and that
        ' MySqlBackup works through.
        cmd.Connection = con
        ' Stays empty when the dialog is cancelled. It is only read inside the OK branch, so an
        ' empty target is never passed to the export.
        Dim target As String = ""

        ' SaveFileDialog1 is a dialog placed on this form. FileName and InitialDirectory are set
        ' before every ShowDialog, so each click starts from the same suggested name and folder
        ' rather than from the last choice.
        With SaveFileDialog1

            ' Date.Today is turned into text by the current culture and added to the default file
            ' name. A Date at midnight converts without a time part.
            .FileName = "MySQL-Sicherung-SYLERIX-Auftrag" & Date.Today
            ' BaseDirectory normally ends with a backslash, so "sicherung" names a subfolder of
            ' the application folder. The restore dialog uses the same folder, so a backup saved
            ' to the suggested place is offered there first.
            .InitialDirectory = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung"

            ' Any result other than OK skips the whole block. No connection is opened and the
            ' database is not touched.
            If .ShowDialog() = DialogResult.OK Then

                ' The full path chosen in the dialog. For example, C:\app\sicherung\backup becomes
                ' C:\app\sicherung\backup.sql once the export appends its extension.
                target = .FileName
                ' Cursor is the form's own cursor. It is reset after the Try, whichever of the two
                ' branches ran.
                Cursor = Cursors.WaitCursor

                ' Lets the wait cursor appear before the export blocks the UI thread.
                Application.DoEvents()

                cmd.Connection = con

                ' Open, export and Close share one Try, so a failure at any of them, including a
                ' refused login or an unknown schema, goes to the same message box with the
                ' exception text.
                Try
                    ' The connection string names pw.sqldb, so opening fails when that schema does
                    ' not exist on the server, and the error text is shown to the user.
                    con.Open()

                    ' MySqlBackup works through cmd's connection, which must already be open, so
                    ' Open comes before this.
                    Dim mb As New MySqlBackup(cmd)
                    ' The extension is added here, so the name from the dialog is taken without
                    ' it.
                    mb.ExportToFile(target & ".sql")
                    ' Close is repeated in the Catch so that both paths leave the connection
                    ' closed before the message box.
                    con.Close()

                    ' Reached only when ExportToFile returned without throwing. Only then is the
                    ' success text shown.
                    MsgBox("Datenbank erfolgreich gesichert")
                Catch ex As Exception
                    con.Close()
                    ' vbNewLine puts the exception message on its own line under the fixed German
                    ' heading.
                    MsgBox("Es ist ein Fehler aufgetreten:" & vbNewLine & ex.Message)
                End Try
                ' MsgBox is modal, so the wait cursor is only reset after the user has dismissed
                ' the result message.
                Cursor = Cursors.Default
            End If
        End With


    End Sub

    ''' <summary>
    ''' Restore: runs the statements of a chosen .sql file against the configured schema. The
    ''' database is changed by whatever the file contains.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Refreshes the shared sAppPath field the same way the backup handler does. After either
        ' click the field holds the assembly folder with a trailing backslash.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        cmd = New MySqlCommand
        ' As for the backup, Database is pw.sqldb. Statements in the chosen file that carry no
        ' schema name of their own therefore apply to that schema.
        con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                              & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                              & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout _
                                              & ";Database=" & pw.sqldb & ";")
        ' The empty command created just above only supplies its CommandText. This instance is the
        ' one bound to con and handed to MySqlBackup below.
        cmd = New MySqlCommand(cmd.CommandText, con)

        cmd.Connection = con
        Dim target As String = ""

        ' OpenFileDialog1 is the form's open dialog. Only its InitialDirectory is set here, so any
        ' filter or file-existence rule comes from its designer settings.
        With OpenFileDialog1
            ' The same default folder the backup dialog suggests.
            .InitialDirectory = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung"

            ' Cancelling returns without opening a connection, so the database stays as it was.
            If .ShowDialog() = DialogResult.OK Then

                ' The full path of the file to import. It is passed to ImportFromFile as it
                ' stands.
                target = .FileName
                Cursor = Cursors.WaitCursor

                ' Lets pending paint messages run, so the closed dialog and the wait cursor are
                ' redrawn before the import blocks the UI thread.
                Application.DoEvents()

                cmd.Connection = con

                Try
                    ' Must come before MySqlBackup is used, because the import runs through cmd's
                    ' connection, which is this con.
                    con.Open()

                    ' Built on cmd, so the import uses cmd.Connection, the connection just opened.
                    Dim mb As New MySqlBackup(cmd)
                    ' The chosen path is imported as it is; no extension is added, unlike the
                    ' backup.
                    mb.ImportFromFile(target)
                    ' Reached only when the import completed without throwing. On a failure, the
                    ' Catch closes the connection instead.
                    con.Close()


                    ' The success text appears only after ImportFromFile returned normally.
                    MsgBox("Datenbankbackup erfolgreich eingespielt.")
                Catch ex As Exception
                    ' Closing here covers an exception from Open as well as from the import, so
                    ' both paths leave con closed before the message box appears.
                    con.Close()
                    MsgBox("Es ist ein Fehler aufgetreten:" & vbNewLine & ex.Message)
                End Try
                ' Runs after either branch, once the user has dismissed the message box.
                Cursor = Cursors.Default
            End If
        End With


        End Sub

    ''' <summary>
    ''' Upgrade: shows the log window, reads the stored version once, and applies every step
    ''' numbered above it in ascending order. It runs on the UI thread; the DoEvents calls keep the
    ''' log window painted.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Refreshes the shared field like the other buttons. The install scripts below are located
        ' through BaseDirectory instead.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        ' Set before any server work. It stays until the reset that follows the last upgrade step.
        Cursor = Cursors.WaitCursor
        ' Repaints the form with the wait cursor before the first blocking call.
        Application.DoEvents()
        cmd = New MySqlCommand
        ' Same settings as the other handlers, with Database placed before Connection Timeout. The
        ' order of keys in a connection string does not change its meaning.
        con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                              & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                              & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb _
                                              & ";Connection Timeout=" & pw.sqltimeout & ";")
        ' Binds the command to the connection that has Database set. The version query and, if the
        ' stored version is 3000 or above, all numbered steps run through this pair.
        cmd = New MySqlCommand(cmd.CommandText, con)


        ' The install scripts are read from the sicherung folder under the application base
        ' directory.
        Dim dbfile As String = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "db.sql"
        cmd.Connection = con
        ' Mirrors which option is checked in netzwerkeinstellungen. It stays False when neither is
        ' checked.
        Dim netz As Boolean = False
        ' cblokal is tested first. When both boxes are checked, netz ends up False.
        If netzwerkeinstellungen.cblokal.Checked Then
            netz = False
        ElseIf netzwerkeinstellungen.cbnetz.Checked Then
            netz = True
        End If


        ' Close on a connection that was never opened does nothing; the Try only guards the call.
        Try
            con.Close()
        Catch ex As Exception

        End Try

        ' The log window is cleared first, so it shows this run only.
        sqlupdatelog.Show()
        sqlupdatelog.TextBox1.Text = ""
        ' 0 stays when the version table is missing, empty, NULL or unreadable. Any of these makes
        ' every step below run, including the initial script imports.
        Dim version As Integer = 0

        ' The stored version is read once here. Every step decision below compares against this
        ' single value, even after steps have written newer numbers.
        Try
            ' Set before Open so the command is ready as soon as the connection is. The table and
            ' column are both named version.
            cmd.CommandText = "select version from version"
            con.Open()
            ' The reader goes into the shared field, so the Catch below can reach it even when it
            ' is not yet assigned in this run.
            reader = cmd.ExecuteReader
            ' With more than one row, the last row read wins. The version updates below carry no
            ' WHERE and set every row alike.
            While reader.Read
                If IsDBNull(reader("version")) = False Then
                    ' reader returns an Object. Assigning it to an Integer relies on late
                    ' conversion, which VB allows with Option Strict Off. A value that does not
                    ' fit an Integer throws and is caught below.
                    version = reader("version")
                End If
            End While
            ' The reader is closed before the connection. Closing the connection first would leave
            ' the reader unusable, but here it is already done.
            reader.Close()
            con.Close()
        Catch
            ' Each Close has its own Try. A throw from closing the reader, for example because
            ' ExecuteReader never ran in this run, still lets the connection be closed.
            Try
                reader.Close()
            Catch
            End Try
            Try
                con.Close()
            Catch
            End Try

        End Try
        ' Below 3000, the base schema is brought in by importing db.sql, install.sql,
        ' update208.sql and update300.sql. Then the document counters are reset and the version
        ' table is created with 3000.
        If version < 3000 Then

            ' Hier werden die Anfangsupdates durchgeführt

            Try
                ' This connection string has no Database, so importing db.sql does not depend on
                ' the target schema already existing.
                con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                                  & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                                  & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";")
                ' MySqlBackup works through the command's connection, so cmd is rebuilt on the new
                ' con. That connection has to be open before the import starts.
                cmd = New MySqlCommand(cmd.CommandText, con)
                ' The connection has no Database, so Open succeeds even before the target schema
                ' exists.
                con.Open()
                Dim mb As New MySqlBackup(cmd)

                ' dbfile still names db.sql here. It is reassigned before each later import, and
                ' the recovery import in the outer Catch at the end of this block reads whichever
                ' path was assigned last.
                mb.ImportFromFile(dbfile)

                con.Close()

            Catch ex As Exception
                con.Close()
                ' Every exception lands here, including a missing db.sql or an unreachable server,
                ' and is reported as the 2.06 database already existing.
                If debug Then log("sql#152:: Datenbank 2.06 schon vorhanden:" + vbNewLine + ex.Message)
                ' Written to the log window whether or not debug is set. The debug.txt line before
                ' it is written only when debug is True.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 2.06 schon vorhanden")

            End Try


            ' From here on the connection names pw.sqldb, so the probes and imports below run
            ' inside that schema.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                              & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                              & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb _
                                              & ";Connection Timeout=" & pw.sqltimeout & ";")
            ' From here on, every probe, import and counter query in this block goes through this
            ' command until the outer Catch rebuilds it.
            cmd = New MySqlCommand(cmd.CommandText, con)
            Application.DoEvents()
            ' Assigned unconditionally. Even when the einstellungen probe succeeds and install.sql
            ' is not imported, dbfile names install.sql until a later probe replaces it.
            dbfile = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "install.sql"
            Try

                ' The result is not used; only whether the query throws matters. A readable
                ' einstellungen table counts as installed. Any exception counts as not installed
                ' and leads to the import of install.sql.
                cmd.CommandText = "select vorname from einstellungen  "
                ' Opening itself can fail, for example when pw.sqldb does not exist yet. That also
                ' counts as not installed and leads to importing install.sql.
                con.Open()
                ' A missing table throws at ExecuteReader. A missing vorname column throws at the
                ' first reader("vorname") when at least one row exists. Both lead to the import.
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader("vorname")) = False Then
                        Dim t As String = reader("vorname")
                    End If
                End While
                reader.Close()
                con.Close()
                ' An empty einstellungen table still counts as installed, because no row has to be
                ' read for the query to succeed.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 2.06 schon vorhanden!")
            Catch ex As Exception
                ' Reached on any probe failure. The reader may be open, closed or left over from
                ' the version query, so its Close is guarded on its own.
                Try
                    reader.Close()
                Catch
                End Try

                Try
                    con.Close()
                Catch

                End Try

                ' The import is tried once with the current cmd. If that throws, the Catch
                ' rebuilds cmd on con and tries again, and only a second failure is logged as
                ' already present.
                Try
                    ' con was closed just above, so Open starts from a closed connection wherever
                    ' the probe threw.
                    con.Open()
                    Dim mb As New MySqlBackup(cmd)
                    ' dbfile names install.sql at this point. The import runs inside pw.sqldb,
                    ' because con has Database set.
                    mb.ImportFromFile(dbfile)
                    con.Close()
                    ' The first-attempt success text differs from the retry's, so the log window
                    ' shows which attempt succeeded.
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank erfolgreich aktualisiert.")
                Catch ex2 As Exception
                    ' Closes after the failed first attempt so the retry can open the connection
                    ' again from a closed state.
                    con.Close()
                    Try
                        ' MySqlBackup uses the command's connection, not con, so cmd is rebound
                        ' to con here first.
                        cmd = New MySqlCommand(cmd.CommandText, con)
                        con.Open()
                        Dim mb As New MySqlBackup(cmd)
                        mb.ImportFromFile(dbfile)
                        con.Close()
                        ' Written only when the retry succeeded after the first attempt threw.
                        sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank erfolgreich erstellt.")
                    Catch ex3 As Exception
                        con.Close()
                        ' Unlike the other debug lines, this one passes no exception text.
                        If debug Then log("sql#152:: Datenbank 2.06 schon vorhanden:" + vbNewLine)
                        sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 2.06 schon vorhanden")
                    End Try
                    ' Runs only on the path where the first import attempt threw, after the retry
                    ' has finished.
                    Application.DoEvents()
                End Try
            End Try

            ' Same probe as above: reading kasselokal without error skips update208.sql, and any
            ' error imports it.
            Try
                ' Only whether the query throws matters. Zero rows still count as present.
                cmd.CommandText = "select * from kasselokal  "
                con.Open()
                ' A missing kasselokal table throws here and sends control to the Catch, which
                ' imports update208.sql.
                reader = cmd.ExecuteReader
                While reader.Read
                    ' With rows present, a table that lacks an id column throws at this lookup,
                    ' which also leads to the import.
                    If IsDBNull(reader("id")) = False Then
                        Dim t As String = reader("id")
                    End If

                End While

                reader.Close()
                con.Close()
                ' Reached only when the whole probe ran without an exception.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 2.08 schon vorhanden")
            Catch ex As Exception

                Try
                    reader.Close()
                Catch
                End Try
                Try
                    con.Close()
                Catch

                End Try
                ' Assigned only on this failure path. When kasselokal is readable, dbfile keeps
                ' the install.sql path.
                dbfile = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "update208.sql"

                ' Same choice as at the start of the handler. cblokal wins when both boxes are
                ' checked.
                If netzwerkeinstellungen.cblokal.Checked Then
                    netz = False
                ElseIf netzwerkeinstellungen.cbnetz.Checked Then
                    netz = True

                End If

                Try
                    con.Close()
                Catch

                End Try


                ' The probe's Catch has already closed con, so this Open starts fresh.
                Try
                    ' update208.sql goes into the schema opened by con. If this throws, one retry
                    ' with a rebuilt cmd follows.
                    con.Open()

                    Dim mb As New MySqlBackup(cmd)
                    ' dbfile names update208.sql here. The import runs in pw.sqldb.
                    mb.ImportFromFile(dbfile)
                    con.Close()
                    ' Reached only when the first attempt imported update208.sql without an
                    ' exception.
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank erfolgreich auf Update 2.08 aktualisiert.")
                Catch ex2 As Exception
                    con.Close()
                    Try
                        cmd = New MySqlCommand(cmd.CommandText, con)
                        con.Open()
                        Dim mb As New MySqlBackup(cmd)
                        mb.ImportFromFile(dbfile)
                        con.Close()
                        sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank erfolgreich erstellt.")
                    Catch ex3 As Exception
                        con.Close()
                        ' Written to debug.txt only with debug set, and here the message includes
                        ' the second attempt's exception text.
                        If debug Then log("sql#197:: Datenbank 2.08 schon vorhanden" + vbNewLine + ex3.Message)
                        sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 2.08 schon vorhanden")
                    End Try
                    ' Runs after the retry, on the path where the first import attempt threw.
                    Application.DoEvents()
                End Try


            End Try

            ' smstext marks 3.00 in the same way; if reading it throws, update300.sql is imported.
            Try
                ' Zero rows in smstext still count as 3.00 present, since only an exception
                ' triggers the import.
                cmd.CommandText = "select * from smstext  "
                con.Open()
                reader = cmd.ExecuteReader
                While reader.Read
                    ' As with kasselokal, rows without an id column make this lookup throw and
                    ' lead to importing update300.sql.
                    If IsDBNull(reader("id")) = False Then
                        Dim t As String = reader("id")
                    End If

                End While

                reader.Close()
                con.Close()
                ' Reached only when the smstext probe completed without an exception.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.00 schon vorhanden")
            Catch ex As Exception


                Try
                    reader.Close()
                Catch
                End Try
                Try
                    con.Close()
                Catch

                End Try
                ' Set only when smstext could not be read. Otherwise dbfile still names
                ' update208.sql or install.sql from earlier in this block.
                dbfile = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "update300.sql"

                ' The same checkbox evaluation repeated, with cblokal taking precedence.
                If netzwerkeinstellungen.cblokal.Checked Then
                    netz = False
                ElseIf netzwerkeinstellungen.cbnetz.Checked Then
                    netz = True

                End If

                Try
                    con.Close()
                Catch

                End Try


                ' con is closed from the probe's Catch, so this Open starts from a closed state.
                Try
                    con.Open()

                    Dim mb As New MySqlBackup(cmd)
                    ' Imports update300.sql into pw.sqldb through the current cmd.
                    mb.ImportFromFile(dbfile)
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank erfolgreich auf Update 3.0 aktualisiert.")
                Catch ex2 As Exception
                    con.Close()
                    Try
                        cmd = New MySqlCommand(cmd.CommandText, con)
                        con.Open()
                        Dim mb As New MySqlBackup(cmd)
                        mb.ImportFromFile(dbfile)
                        con.Close()
                        ' The retry's success text differs from the first attempt's, so the log
                        ' window shows which attempt succeeded.
                        sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.0 erfolgreich erstellt.")
                    Catch ex3 As Exception
                        con.Close()
                        ' Only written with debug set. It carries the second failure's message.
                        If debug Then log("sql#242:: Datenbank 3.0 schon vorhanden" + vbNewLine + ex3.Message)
                        sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.0 schon vorhanden")
                    End Try
                End Try


            End Try

            ' Counter reset. For each counter table, the code reads the stored counter of the row
            ' with the highest ID and compares it with the matching start value in einstellungen
            ' row 4. It then truncates the table and sets AUTO_INCREMENT to the result. The start
            ' value is used as it is; the stored counter is used plus one.
            Try

                ' Holds the start value from einstellungen row 4. At 0, the stored counter plus
                ' one always wins the comparison.
                Dim updatelastnamber As Integer = 0
                ' Collects every non-NULL ID of the current table so its maximum can be found. It
                ' is cleared before each following table.
                Dim currentnumber As New List(Of Integer)
                ' Receives the highest ID of the current table. It is only used to pick the row
                ' whose counter is read.
                Dim maxnumber As Integer
                ' Carried from one table to the next. Each table either overwrites it from its
                ' last row or resets it to 1 on error. If the last row's counter is NULL, number
                ' keeps the previous table's result. Example: reparaturstart ends at 58 and rgnr's
                ' last row has NULL in rgnr, so number stays 58 and becomes 59 unless rgnrstart is
                ' higher.
                Dim number As Integer = 1

                Try
                    Application.DoEvents()
                    ' select * is read only for the ID column. The counter itself comes from a
                    ' second query on the row with the highest ID.
                    cmd.CommandText = "select * from reparaturstart "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            ' The ID is converted to Integer when added. An ID above the Integer
                            ' range throws, and the Catch then sets number to 1.
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    ' Max throws on an empty list, so an empty or missing table lands in the Catch
                    ' with number = 1. That becomes 2 further down unless the start value is
                    ' higher than 1.
                    maxnumber = currentnumber.Max
                    ' The ID is sent quoted; MySQL compares it with the numeric column by
                    ' conversion.
                    cmd.CommandText = "select * from reparaturstart where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("reparaturstart")) = False Then
                            ' Only the row with the highest ID is read, so a larger counter stored
                            ' in an earlier row is ignored. Example: ID 1 holding 90 and ID 2
                            ' holding 40 give number 40.
                            number = reader("reparaturstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    ' If the exception came from Max, the reader was already closed above. Closing
                    ' it again here does not change the outcome, which is number = 1.
                    reader.Close()
                    con.Close()
                    ' Overwrites whatever the previous table left in number, so an unreadable
                    ' table always starts from the fallback 1.
                    number = 1

                End Try

                Try

                    ' Gives the log window a chance to repaint between the read-heavy counter
                    ' steps.
                    Application.DoEvents()
                    ' Row 4 of einstellungen holds the start values. If the column is NULL or the
                    ' query throws, updatelastnamber stays 0, since it is set back to 0 before
                    ' each later table.
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    ' The same connection serves every query in turn. Each query opens and closes
                    ' it around its own reader.
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("reparaturstart")) = False Then
                            ' Converted to Integer by late binding. A non-numeric value in this
                            ' column throws, and updatelastnamber keeps its earlier value of 0.
                            updatelastnamber = reader("reparaturstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()

                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    ' The error goes only to the log window. The comparison below still runs with
                    ' whatever updatelastnamber holds.
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' Example: last reparaturstart 57 and start value 100 give 100. Last 57 and start
                ' value 20 give 58. Equal values 57 and 57 also give 58, because only a strictly
                ' higher start value wins.
                If number < updatelastnamber Then
                    number = updatelastnamber 'Nummernkreis war höher + 1.
                Else
                    ' Example: last stored counter 57 and start value 0 give 58, the next free
                    ' number after the one last used.
                    number = number + 1
                End If

                ' Open, TRUNCATE and ALTER stand outside the inner Try blocks. An exception here
                ' skips all remaining counters and the version table, and goes to the outer Catch.
                con.Open()
                ' TRUNCATE deletes every row and resets the table's counter itself, so the ALTER
                ' has to come after it. In the other order, the TRUNCATE would undo the value just
                ' set.
                cmd.CommandText = "truncate reparaturstart"
                ' ExecuteNonQuery on an open connection. A missing table throws here, outside any
                ' inner Try, and ends the whole counter reset.
                cmd.ExecuteNonQuery()
                ' Joining an Integer with & yields plain digits. Example: number 100 gives "Alter
                ' Table reparaturstart Auto_Increment=100 ".
                cmd.CommandText = "Alter Table reparaturstart Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                ' Closed after both statements, so the next table's first query can open it again.
                con.Close()



                Try
                    ' Without clearing, the previous table's IDs would still count toward this
                    ' table's maximum.
                    currentnumber.Clear()
                    Application.DoEvents()
                    updatelastnamber = 0
                    ' The invoice counter table. Its counter column is also named rgnr.
                    cmd.CommandText = "select * from rgnr "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    ' Picks the single row with the highest ID. Its rgnr value becomes the base
                    ' for the next number.
                    cmd.CommandText = "select * from rgnr where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("rgnr")) = False Then
                            ' A NULL rgnr in that row leaves number at the value the previous
                            ' table produced.
                            number = reader("rgnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    ' An empty or unreadable rgnr table resets number to 1, so with no start value
                    ' the next ID becomes 2.
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    ' Written without quotes, unlike the other start-value queries. For a numeric
                    ' id column, MySQL selects the same row with 4 and '4'.
                    cmd.CommandText = "select * from einstellungen where id=4"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' rgnrstart is the invoice start value. A NULL leaves updatelastnamber at
                        ' 0.
                        If IsDBNull(reader("rgnrstart")) = False Then
                            updatelastnamber = reader("rgnrstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' Example: last invoice 1200 and rgnrstart 1000 give 1201. Last invoice 5 and
                ' rgnrstart 1000 give 1000.
                If number < updatelastnamber Then
                    number = updatelastnamber
                Else
                    number = number + 1
                End If

                ' Not guarded by an inner Try. A failure here skips every table after it, as well
                ' as the creation of the version table.
                con.Open()
                cmd.CommandText = "truncate rgnr"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table rgnr Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                Try
                    ' Emptied so only auftragsbestnr IDs decide the maximum below.
                    currentnumber.Clear()
                    Application.DoEvents()
                    ' auftragsbestnr, lieferscheinnr, angebotnr and gutschriftnr keep their
                    ' counter in a column named rgnr. Only the table and the einstellungen column
                    ' differ.
                    updatelastnamber = 0
                    cmd.CommandText = "select * from auftragsbestnr "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    cmd.CommandText = "select * from auftragsbestnr where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("rgnr")) = False Then
                            ' This table's counter sits in a column called rgnr, not in one named
                            ' after the table.
                            number = reader("rgnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    ' Falls back to 1 when auftragsbestnr is empty, missing, or its last row
                    ' cannot be read.
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("auftragsbestaetigungsstart")) = False Then
                            ' The start value for this table comes from auftragsbestaetigungsstart
                            ' in row 4.
                            updatelastnamber = reader("auftragsbestaetigungsstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' Same rule as above: a strictly higher start value replaces the counter.
                ' Otherwise the last counter plus one is used.
                If number < updatelastnamber Then
                    number = updatelastnamber
                Else
                    number = number + 1
                End If

                ' Truncate and ALTER run back to back on one open connection, so the new
                ' AUTO_INCREMENT is set on the emptied table.
                con.Open()
                cmd.CommandText = "truncate auftragsbestnr"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table auftragsbestnr Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()


                ' Same sequence for lieferscheinnr: collect IDs, read the last row's counter,
                ' compare with the start value, then truncate and set AUTO_INCREMENT.
                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    updatelastnamber = 0
                    cmd.CommandText = "select * from lieferscheinnr "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If

                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    ' The quoted maxnumber selects the row with the highest collected ID.
                    cmd.CommandText = "select * from lieferscheinnr where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The lieferscheinnr counter is also stored in a column named rgnr.
                        If IsDBNull(reader("rgnr")) = False Then
                            number = reader("rgnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()


                Catch ex As Exception

                    reader.Close()
                    con.Close()
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' lieferscheinstart in row 4 is the start value for this table.
                        If IsDBNull(reader("lieferscheinstart")) = False Then
                            updatelastnamber = reader("lieferscheinstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                If number < updatelastnamber Then
                    number = updatelastnamber
                Else
                    number = number + 1
                End If

                ' A failure from here on ends the reset at lieferscheinnr. angebotnr and the
                ' tables after it keep their rows.
                con.Open()
                cmd.CommandText = "truncate lieferscheinnr"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table lieferscheinnr Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()


                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    updatelastnamber = 0
                    ' The offer counter table gets the same treatment, with its start value taken
                    ' from Angebotstart.
                    cmd.CommandText = "select * from angebotnr "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    cmd.CommandText = "select * from angebotnr where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("rgnr")) = False Then
                            ' Reads rgnr from the last row, like the other number tables that
                            ' share this column name.
                            number = reader("rgnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    number = 1

                End Try


                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The only start column here with a capitalised name. MySQL column names
                        ' are not case-sensitive.
                        If IsDBNull(reader("Angebotstart")) = False Then
                            updatelastnamber = reader("Angebotstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' Example: last offer 300 and Angebotstart 300 give 301, because equal values fall
                ' to the +1 branch.
                If number < updatelastnamber Then
                    number = updatelastnamber
                Else
                    number = number + 1
                End If

                ' After this, the offer table is empty and its next generated ID is number.
                con.Open()
                cmd.CommandText = "truncate angebotnr"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table angebotnr Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    updatelastnamber = 0
                    ' Same pattern for credit notes, with the counter in rgnr and the start value
                    ' in gutschriftstart.
                    cmd.CommandText = "select * from gutschriftnr "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    cmd.CommandText = "select * from gutschriftnr where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("rgnr")) = False Then
                            ' A row without a value here leaves number at the result for
                            ' angebotnr.
                            number = reader("rgnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' gutschriftstart in row 4 supplies the start value for credit notes.
                        If IsDBNull(reader("gutschriftstart")) = False Then
                            updatelastnamber = reader("gutschriftstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' A higher start value is taken as it is. Otherwise the last credit note number is
                ' increased by one.
                If number < updatelastnamber Then
                    number = updatelastnamber
                Else
                    number = number + 1
                End If

                ' Resets gutschriftnr the same way as the tables before it.
                con.Open()
                cmd.CommandText = "truncate gutschriftnr"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table gutschriftnr Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    updatelastnamber = 0
                    ' Order numbers differ from the tables before: the counter column is bestnr.
                    cmd.CommandText = "select * from bestellnr "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    ' Selects the row with the highest collected ID to read its bestnr.
                    cmd.CommandText = "select * from bestellnr where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' bestellnr keeps its counter in bestnr; its start value comes from
                        ' einstellungen.bestellung.
                        If IsDBNull(reader("bestnr")) = False Then
                            ' Converted to Integer by late binding. A non-numeric value throws,
                            ' and the Catch sets number to 1.
                            number = reader("bestnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The start value column for orders is named bestellung.
                        If IsDBNull(reader("bestellung")) = False Then
                            updatelastnamber = reader("bestellung")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' Example: last order 40 and bestellung 500 give 500.
                If number < updatelastnamber Then
                    number = updatelastnamber 'Nummernkreis war höher + 1.
                Else
                    number = number + 1
                End If

                ' bestellnr is emptied here, and only the computed next ID remains.
                con.Open()
                cmd.CommandText = "truncate bestellnr"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table bestellnr Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    ' kostenvoranschlag is truncated like the counter tables. All of its rows go,
                    ' and only the next ID survives in AUTO_INCREMENT.
                    updatelastnamber = 0
                    ' The counter column here has the same name as the einstellungen column that
                    ' holds the start value.
                    cmd.CommandText = "select * from kostenvoranschlag "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    cmd.CommandText = "select * from kostenvoranschlag where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("kostenvoranschlagnr")) = False Then
                            ' kostenvoranschlagnr of the last row is the base for the next ID.
                            number = reader("kostenvoranschlagnr")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The start value is taken from the column kostenvoranschlag in row 4.
                        If IsDBNull(reader("kostenvoranschlag")) = False Then
                            updatelastnamber = reader("kostenvoranschlag")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' Example: last estimate 12 and start value 0 give 13.
                If number < updatelastnamber Then
                    number = updatelastnamber 'Nummernkreis war höher + 1.
                Else
                    number = number + 1
                End If

                ' As for the number tables, the ALTER follows the TRUNCATE on the same open
                ' connection.
                con.Open()
                cmd.CommandText = "truncate kostenvoranschlag"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table kostenvoranschlag Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    ' Likewise, mahnung loses all its rows; only the next ID is carried over.
                    updatelastnamber = 0
                    ' The same two-query read for mahnung: first all IDs, then the counter of the
                    ' highest one.
                    cmd.CommandText = "select * from mahnung "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    maxnumber = currentnumber.Max
                    cmd.CommandText = "select * from mahnung where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("mahnung")) = False Then
                            ' The counter column is named mahnung, like the table.
                            number = reader("mahnung")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    number = 1

                End Try

                Try

                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen where id ='4'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' mahnungstart in row 4 holds the start value for reminders.
                        If IsDBNull(reader("mahnungstart")) = False Then
                            updatelastnamber = reader("mahnungstart")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try

                ' A strictly higher start value replaces the counter. Otherwise the counter is
                ' increased by one.
                If number < updatelastnamber Then
                    number = updatelastnamber 'Nummernkreis war höher + 1.
                Else
                    number = number + 1
                End If

                ' The last table before kassenbonnummer. A failure here skips kassenbonnummer and
                ' the version table.
                con.Open()
                cmd.CommandText = "truncate mahnung"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Alter Table mahnung Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                Try
                    currentnumber.Clear()
                    Application.DoEvents()
                    ' Unlike the tables before it, updatelastnamber is not reset here. It is not
                    ' read again, because no start value is compared for this table.
                    cmd.CommandText = "select * from kassenbonnummer "

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("ID")) = False Then
                            currentnumber.Add(reader("ID"))
                        End If
                    End While

                    reader.Close()
                    con.Close()

                    ' Throws on an empty table, which ends in the Catch with number = 1.
                    maxnumber = currentnumber.Max
                    cmd.CommandText = "select * from kassenbonnummer where ID='" & maxnumber & "'"

                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader("kassenbonnummer")) = False Then
                            ' The kassenbonnummer column of the last row becomes the
                            ' AUTO_INCREMENT as it is.
                            number = reader("kassenbonnummer")
                        End If
                    End While

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    ' 1 becomes the next receipt ID when the table is empty or unreadable.
                    number = 1

                End Try


                ' kassenbonnummer has no start value in einstellungen and no +1. The last stored
                ' kassenbonnummer itself becomes the next AUTO_INCREMENT, or 1 when the table is
                ' empty or unreadable.
                con.Open()
                ' The truncate and ALTER for this table run only if every earlier counter table
                ' succeeded.
                cmd.CommandText = "truncate kassenbonnummer"
                cmd.ExecuteNonQuery()
                ' Example: the last row's kassenbonnummer 777 gives Auto_Increment=777.
                cmd.CommandText = "Alter Table kassenbonnummer Auto_Increment=" & number & " "
                cmd.ExecuteNonQuery()
                con.Close()

                ' The CREATE throws when the version table already exists, and the insert of 3000
                ' is then skipped as well. The error only goes to the log window.
                Try
                    con.Open()
                    ' The tab inside the statement is only whitespace between the column list and
                    ' the key clause. It has no effect on the table.
                    cmd.CommandText = "CREATE TABLE `version` (`id` BIGINT NOT NULL AUTO_INCREMENT,`version` INT NOT NULL DEFAULT '0'," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                    cmd.ExecuteNonQuery()
                    ' The local version is not read again, so the steps from 3001 on still run in
                    ' this same pass and overwrite 3000 with their own numbers.
                    cmd.CommandText = "insert into version (version) values (3000)"
                    ' The row starts at 3000. The steps below change it with UPDATE statements
                    ' that have no WHERE clause.
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    ' Also reached when the table exists but holds no row. The later UPDATE
                    ' statements then match nothing, and the next run reads version 0 again.
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & ex.Message)
                End Try
            Catch ex As Exception
                ' Entered when any counter-reset statement outside the inner Tries throws, or when
                ' a Close inside one of their Catch blocks throws. The version table is then
                ' neither created nor filled.
                con.Close()
                Try

                    ' No Database in this string, as for db.sql. dbfile holds the path assigned
                    ' last: update300.sql if smstext could not be read, otherwise update208.sql or
                    ' install.sql.
                    con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                                      & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                                      & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout _
                                                      & ";")
                    ' Rebinds cmd to the connection without Database. MySqlBackup works through
                    ' this command.
                    cmd = New MySqlCommand(cmd.CommandText, con)
                    con.Open()

                    Dim mb As New MySqlBackup(cmd)
                    ' Imports the file named by dbfile once more, on the connection without a
                    ' schema.
                    mb.ImportFromFile(dbfile)

                    con.Close()
                    ' Written only when that import did not throw.
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.001 erfolgreich erstellt.")
                Catch ex3 As Exception
                    con.Close()
                    ' The debug line carries the counter-reset exception, ex, not the import
                    ' failure, ex3.
                    If debug Then log("sql#242:: Datenbank 3.001 schon vorhanden" + vbNewLine + ex.Message)
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.001 schon vorhanden")
                End Try

                ' Restores a connection with Database pw.sqldb, so the numbered steps after this
                ' block run in that schema.
                con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                                  & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                                  & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb _
                                                  & ";Connection Timeout=" & pw.sqltimeout & ";")
                ' Binds cmd to the restored connection. Every numbered step below uses this pair.
                cmd = New MySqlCommand(cmd.CommandText, con)

                ' Shows the exception from the counter reset, not the one from the import just
                ' tried.
                MsgBox("Es ist ein Fehler aufgetreten:" + vbNewLine + ex.Message)
                ' The log line repeats the counter-reset error after the message box has been
                ' dismissed.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3001" + vbNewLine & ex.Message)
            End Try
        Else
            ' With a stored version of 3000 or higher, none of the script imports or the counter
            ' reset run.
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.000 schon vorhanden")

        End If

        ' From here on, each step N runs only when the version read at the start is below N. It
        ' then writes N into the version table. That write sits in its own Try after the step's
        ' statements, so it happens even when those statements threw, and a failed step is then
        ' skipped on the next run. A new step goes after the last one, as another If with the next
        ' number.
        If version < 3001 Then
            Try

                ' Statements inside one Try run in sequence without a transaction, and MySQL
                ' commits each CREATE or ALTER at once. A throw keeps the statements before it and
                ' skips those after it. A rerun of a partly applied step stops at the first ALTER
                ' whose column already exists.
                con.Open()
                ' The tab is whitespace inside the statement. The table gets id, nr and terminal
                ' in one CREATE.
                cmd.CommandText = "CREATE TABLE `netz` (`id` BIGINT NOT NULL AUTO_INCREMENT,`nr` Text ,`terminal` text," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                cmd.ExecuteNonQuery()
                con.Close()

                ' Only printed when the CREATE did not throw. If netz already exists, the Catch
                ' logs the error instead.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle netz angelegt.")
            Catch ex As Exception
                con.Close()
                ' The exception text is appended directly after the German message, without a
                ' separator.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Konnte Tabelle netz nicht anlegen" & ex.Message)
            End Try
            Try

                con.Open()
                ' Adds a cashier Admin with an empty password every time this step runs. Nothing
                ' checks for an existing Admin row.
                cmd.CommandText = "insert into kassierer(kassierername,kassiererpasswort) values('Admin','')"
                ' Runs in its own Try, so it is attempted even when creating netz failed.
                cmd.ExecuteNonQuery()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Admin in Kassierer eingefügt.")
                con.Close()

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Konnte in Tabelle Kassierer Admin nicht eintragen" & ex.Message)
            End Try
            Try

                con.Open()
                ' The value is sent as the text '3001' into an INT column, which MySQL converts.
                ' With no row in version, nothing is updated and no error is raised.
                cmd.CommandText = "update version set version = '3001' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3001")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3001" & vbNewLine & ex.Message)

            End Try
        Else
            ' Each skipped step writes its own line, so the log lists every step number at or
            ' below the stored version.
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.001 schon vorhanden")

        End If

        ' Step 3002 holds a single ALTER. If projektnummer already exists, the Catch logs the
        ' error and the version is still raised.
        If version < 3002 Then
            Try

                con.Open()
                ' ADD without the COLUMN keyword is accepted by MySQL. The new text column is NULL
                ' in existing rows.
                cmd.CommandText = " ALTER TABLE auftragzwei ADD projektnummer text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle auftragzwei - projektnummer-  erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3002" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                ' As in every step, the version write sits in a separate Try and runs even when
                ' the step's statement failed.
                cmd.CommandText = "update version set version = '3002' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3002")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3002" & vbNewLine & ex.Message)
            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.002 schon vorhanden")

        End If

        ' Step 3003 adds kategorie to woerterbuch and auftrag, labels the first woerterbuch row,
        ' and adds a Kategorie row to each of eight form tables.
        If version < 3003 Then
            Try

                con.Open()
                ' If woerterbuch already has kategorie, this throws first and none of the
                ' statements after it in this Try run.
                cmd.CommandText = " ALTER TABLE woerterbuch ADD kategorie text"
                cmd.ExecuteNonQuery()
                ' auftrag gets the column too. Its existing rows keep NULL.
                cmd.CommandText = " ALTER TABLE auftrag ADD kategorie text"
                cmd.ExecuteNonQuery()
                ' Only row ID 1 of woerterbuch gets the label; other rows keep NULL in the new
                ' column.
                cmd.CommandText = "UPDATE woerterbuch SET kategorie = 'Kategorie'   where ID = '1' "
                cmd.ExecuteNonQuery()
                ' These rows carry an explicit id 92 in each form-layout table.
                cmd.CommandText = " insert into formular (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                ' Reached only when all eleven statements succeeded.
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle woerterbuch - kategorie-  erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3003" & vbNewLine & ex.Message)

            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3003' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3003")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3003" & vbNewLine & ex.Message)


            End Try

        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.003 schon vorhanden")

        End If

        ' Step 3004 has four separate Try blocks. Each of the three content blocks can fail on its
        ' own without stopping the others or the version write.
        If version < 3004 Then
            Try

                con.Open()
                ' The first statement of the first block. An existing artnr column stops the
                ' UPDATE and the id-92 inserts after it.
                cmd.CommandText = " ALTER TABLE woerterbuch ADD artnr text"
                cmd.ExecuteNonQuery()

                ' Only row ID 1 gets the label Art-Nr. Other woerterbuch rows stay NULL.
                cmd.CommandText = "UPDATE woerterbuch SET artnr = 'Art-Nr'   where ID = '1' "
                cmd.ExecuteNonQuery()
                ' Step 3003 writes id 92 into these same eight tables. Where id is unique, this
                ' insert throws and the rest of this Try is skipped, while the ALTER and UPDATE
                ' before it stay applied. The two blocks after this one add the Kategorie and
                ' artnr rows without an id.
                cmd.CommandText = " insert into formular (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (id,name,lix,liy,rex,rey,fett,groesse,cb,text) values('92','artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                con.Close()
                ' Written only when the ALTER, the UPDATE and all eight inserts succeeded.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle woerterbuch - artnr-  erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: woerterbuch 3004" & vbNewLine & ex.Message)

            End Try

            ' Opens the connection again, because the block before it closed con in either
            ' outcome.
            Try

                con.Open()
                ' Runs whether or not the block before it succeeded. Each form table gets a
                ' further Kategorie row next to the one step 3003 may have written.
                cmd.CommandText = " insert into formular (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('Kategorie','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle formular - kategorie-  erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: kategorie 3004" & vbNewLine & ex.Message)

            End Try

            ' The artnr layout rows have their own Try, so a failure among the Kategorie inserts
            ' does not stop them.
            Try

                con.Open()
                ' No id is given, so each form table generates one for this row.
                cmd.CommandText = " insert into formular (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('artnr','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle formular - artnr-  erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: artnr 3004" & vbNewLine & ex.Message)

            End Try
            Try
                con.Open()
                ' Raises the version to 3004 whether or not any of the three blocks above
                ' succeeded.
                cmd.CommandText = "update version set version = '3004' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3004")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3004" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.004 schon vorhanden")

        End If
        ' Step 3005 holds a single insert into bondruck. If it fails, only the log records it and
        ' the version still becomes 3005.
        If version < 3005 Then
            Try

                con.Open()
                ' pid is written as the literal 0 joined into the statement text.
                cmd.CommandText = " INSERT INTO bondruck (text,fett,unterstrichen,links,extrabreit,pid) VALUES ('eurdrucken','0','0','0','0','" & 0 & "') "
                cmd.ExecuteNonQuery()
                con.Close()
                ' The success line is printed only when the insert did not throw.
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle bondruck - eurdrucken-  erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3005" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3005' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3005")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3005" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.005 schon vorhanden")

        End If

        ' Step 3006 adds a column to kasselokal and fills every existing row in the same Try.
        If version < 3006 Then
            Try

                con.Open()
                ' If the column already exists, this throws and the UPDATE below is skipped too.
                cmd.CommandText = " ALTER TABLE kasselokal ADD tabellenansicht text"
                cmd.ExecuteNonQuery()
                ' Sets every existing row to '0'. Rows inserted later get NULL unless they set the
                ' column, since the ADD has no DEFAULT.
                cmd.CommandText = "UPDATE kasselokal SET tabellenansicht = '0'    "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle kasselokal - tabellenansicht-  erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3006" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3006' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3006")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3006" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.006 schon vorhanden")

        End If

        ' Step 3007 adds four columns to auftragzwei in one Try, so an existing column stops the
        ' ones after it.
        If version < 3007 Then
            Try

                con.Open()
                ' The first three columns are text. Only wznexttermin gets a datetime type.
                cmd.CommandText = " ALTER TABLE auftragzwei ADD wz text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE auftragzwei ADD wztage text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE auftragzwei ADD wzerledigt text"
                cmd.ExecuteNonQuery()
                ' A datetime column, so the application can store the next due date as a date
                ' value rather than text.
                cmd.CommandText = " ALTER TABLE auftragzwei ADD wznexttermin datetime"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle auftragzwei - wiederkehrende zahlungen-  erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3007" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3007' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3007")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3007" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.007 schon vorhanden")

        End If


        ' Step 3008 builds kassenlade from an id-only CREATE plus four ALTERs, all in one Try.
        If version < 3008 Then
            Try

                con.Open()
                ' If kassenlade already exists, the CREATE throws and none of the ALTERs below
                ' run.
                cmd.CommandText = "CREATE TABLE `kassenlade` (`id` BIGINT NOT NULL AUTO_INCREMENT," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                ' A throw here goes to the outer Catch of this step, which also skips the version
                ' write placed inside the Try.
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE kassenlade ADD pin text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE kassenlade ADD ontime text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE kassenlade ADD offtime text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE kassenlade ADD terminalid text"
                cmd.ExecuteNonQuery()

                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle kassenlade   erfolgreich erstellt." & vbNewLine)
                ' Unlike the other steps, the version write for 3008 sits inside the step's own
                ' Try. It is written only when kassenlade was created with all its columns;
                ' otherwise this step runs again next time.
                Try
                    ' Runs only after the CREATE and all four ALTERs succeeded.
                    con.Open()
                    cmd.CommandText = "update version set version = '3008' "
                    cmd.ExecuteNonQuery()
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3008")

                Catch ex As Exception
                    con.Close()
                    sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3008" & vbNewLine & ex.Message)


                End Try
            Catch ex As Exception
                ' Covers both the table statements and a failure from the nested version write's
                ' Catch.
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3008" & vbNewLine & ex.Message)
            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.008 schon vorhanden")

        End If

        ' Step 3009 adds one column to reparaturauftrag and one to users.
        If version < 3009 Then
            Try

                con.Open()
                ' smsrep on users is in the same Try as mobil on reparaturauftrag. If mobil
                ' already exists, smsrep is not added.
                cmd.CommandText = " ALTER TABLE reparaturauftrag ADD mobil text"
                ' Added first. If it throws, the users column below is not attempted in this run.
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE users ADD smsrep text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Reparaturauftrag mobil erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                ' Failures of this step are not written to the log window; only the missing
                ' success line shows them.
                con.Close()
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3009' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3009")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3009" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.009 schon vorhanden")

        End If

        ' Step 3010 adds a dynamic layout row to each of the eight form tables.
        If version < 3010 Then
            Try

                con.Open()
                ' A failing insert stops the inserts after it. Rows added before the failure stay
                ' in their tables.
                cmd.CommandText = " insert into formular (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('dynamic','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Dynamisches Layout erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                ' As in step 3009, a failure here leaves no message, and the version is still
                ' raised.
                con.Close()
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3010' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3010")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3010" & vbNewLine & ex.Message)
            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.010 schon vorhanden")

        End If

        ' Step 3011 adds bearbeitbar to users, sets its values, then adds a column to artikel, all
        ' in one Try.
        If version < 3011 Then
            Try

                con.Open()
                ' If users already has bearbeitbar, this throws and the artikel column below is
                ' skipped as well.
                cmd.CommandText = " ALTER TABLE users ADD bearbeitbar text"
                cmd.ExecuteNonQuery()
                ' Order matters: every user is set to '0' first, then the row whose users column
                ' is 'Admin' gets '1'.
                cmd.CommandText = "update users set bearbeitbar = '0' "
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update users set bearbeitbar = '1' where users = 'Admin' "
                cmd.ExecuteNonQuery()
                ' Added after the users updates in the same Try. It is only added when everything
                ' before it succeeded.
                cmd.CommandText = " ALTER TABLE artikel ADD keinwarenbestandabziehen text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Aufträge bearbeitbar erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3011" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3011' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3011")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3011" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.011 schon vorhanden")

        End If

        ' Step 3012 holds one ALTER on users. The version is written even if the column already
        ' existed.
        If version < 3012 Then
            Try

                con.Open()
                ' rgname starts as NULL in every existing user row.
                cmd.CommandText = " ALTER TABLE users ADD rgname text"
                cmd.ExecuteNonQuery()

                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Users rgname erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3012" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3012' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3012")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3012" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.012 schon vorhanden")

        End If
        ' Step 3013 adds mitarbeiter to woerterbuch and auftragzwei, and layout rows to the eight
        ' form tables.
        If version < 3013 Then
            Try

                con.Open()
                cmd.CommandText = " ALTER TABLE woerterbuch ADD mitarbeiter text"
                cmd.ExecuteNonQuery()

                ' Unlike the label updates in 3003 and 3004, this statement has no WHERE, so every
                ' woerterbuch row gets the text.
                cmd.CommandText = "update woerterbuch set mitarbeiter = 'Mitarbeiter: ' "
                cmd.ExecuteNonQuery()
                ' An existing auftragzwei.mitarbeiter column throws here and skips all eight
                ' layout inserts below.
                cmd.CommandText = " ALTER TABLE auftragzwei ADD mitarbeiter text"
                cmd.ExecuteNonQuery()

                ' Same default geometry as the Kategorie and artnr rows: x 20, y 210, size 12.
                cmd.CommandText = " insert into formular (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('mitarbeiter','20','210','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Wörterbuch mitarbeiter erfolgreich erstellt." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3013" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3013' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3013")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3013" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.013 schon vorhanden")

        End If
        ' Step 3014 adds three columns to auftrag.
        If version < 3014 Then
            Try

                con.Open()
                ' All three auftrag columns are added in one Try; a column that already exists
                ' stops the ones after it.
                cmd.CommandText = " ALTER TABLE auftrag ADD grund text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE auftrag ADD mobil text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE auftrag ADD smsrep text"
                ' Added last, so it is missing whenever grund or mobil could not be added first.
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle auftrag erfolgreich aktualisiert." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3014" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3014' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3014")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3014" & vbNewLine & ex.Message)

            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.014 schon vorhanden")

        End If

        ' Step 3015 adds four text columns to einstellungen, all in one Try.
        If version < 3015 Then
            Try

                con.Open()
                ' The first ALTER. An existing column here skips the other three.
                cmd.CommandText = " ALTER TABLE  einstellungen ADD kbopasswort text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE einstellungen ADD kbouser text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE einstellungen ADD kbofirma text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE einstellungen ADD kboemailsteuerberater text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle einstellungen erfolgreich aktualisiert." & vbNewLine)

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3015" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3015' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3015")

            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3015" & vbNewLine & ex.Message)

            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.015 schon vorhanden")

        End If
        ' Step 3016 builds two tables, each in its own Try, then writes the version.
        If version < 3016 Then
            Try

                con.Open()
                ' The table is created with only id and then widened by one ALTER per column. A
                ' throw after the CREATE leaves a partial table, and on a rerun the CREATE itself
                ' throws, so none of the ALTERs run.
                cmd.CommandText = "CREATE TABLE `onlinekassenbuch` (`id` BIGINT NOT NULL AUTO_INCREMENT," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                ' Creates the table with only its key. The thirteen ALTERs that follow add the
                ' other columns.
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD benutzer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD datum datetime"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD fahrer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD text text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD von text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD nach text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD km text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD einzahlung text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD wechselgeld text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD einnahme text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD ausgabe text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD abgerechnet text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlinekassenbuch ADD steuer text"
                cmd.ExecuteNonQuery()

                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle onlinekassenbuch erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3016" & vbNewLine & ex.Message)
            End Try
            ' The second table of this step starts from a fresh Open, because the previous block
            ' closed con in both outcomes.
            Try
                con.Open()
                ' onlineuser has its own Try, so it is created even when onlinekassenbuch failed,
                ' and the other way round.
                cmd.CommandText = "CREATE TABLE `onlineuser` (`id` BIGINT NOT NULL AUTO_INCREMENT," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlineuser ADD benutzer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE onlineuser ADD extra text"
                cmd.ExecuteNonQuery()

                con.Close()

                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle onlineuser erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3016" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3016' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3016")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3016" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.016 schon vorhanden")

        End If

        ' Step 3017 creates statistik and widens it column by column in one Try.
        If version < 3017 Then
            Try

                con.Open()
                cmd.CommandText = "CREATE TABLE `statistik` (`id` BIGINT NOT NULL AUTO_INCREMENT," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                cmd.ExecuteNonQuery()
                ' datum is the only non-text column of this table. Amounts and percentages below
                ' are stored as text.
                cmd.CommandText = " ALTER TABLE statistik ADD datum datetime"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD artikelnummer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD artikel text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD anzahl text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD nettoeinzeln text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD nettogesamt text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD steuerprozent text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD steuergeld text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD brutto text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD bruttogesamt text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD warenbestand text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD rabattprozent text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD rabattgeld text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD art text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD kunde text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD zahlart text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD terminal text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD verkaeufer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD ek text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD ekgesamt text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD kategorie text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE statistik ADD belegnummer text"
                cmd.ExecuteNonQuery()
                ' Reached only after the CREATE and all twenty-two ALTERs succeeded.
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle statistik erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3017" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3017' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3017")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3017" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.017 schon vorhanden")
        End If

        ' Step 3018 holds one ALTER on users.
        If version < 3018 Then
            Try

                con.Open()
                ' Existing users get NULL in the new column.
                cmd.CommandText = " ALTER TABLE users ADD artikelstatistik text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle users erfolgreich bearbeitet." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3018" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3018' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3018")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3018" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.018 schon vorhanden")
        End If

        ' Step 3019 depends on the statistik table from step 3017. If statistik was never created,
        ' this ALTER throws, and the version still becomes 3019.
        If version < 3019 Then
            Try

                con.Open()
                ' Adds the column to whatever form statistik has at this point.
                cmd.CommandText = " ALTER TABLE statistik ADD lieferant text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle statistik - lieferant - erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3019" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3019' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3019")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3019" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.019 schon vorhanden")
        End If
        ' Step 3020 holds one ALTER on users.
        If version < 3020 Then
            Try

                con.Open()
                ' The new column starts as NULL for every user.
                cmd.CommandText = " ALTER TABLE users ADD backupp text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle users - backup - erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3020" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3020' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3020")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3020" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.020 schon vorhanden")
        End If

        ' Step 3021 adds a column to kasselokal.
        If version < 3021 Then
            Try

                con.Open()
                ' Existing kasselokal rows get NULL. No UPDATE follows, unlike in step 3006.
                cmd.CommandText = " ALTER TABLE kasselokal ADD ecauf text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle kasselokal - ecauf - erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3020" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3021' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3021")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3021" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.021 schon vorhanden")
        End If

        ' Step 3022 adds two layout rows to each of the eight form tables in one Try, sixteen
        ' inserts in all.
        If version < 3022 Then
            Try
                con.Open()
                ' These inserts leave out the text column, so it takes that column's default. The
                ' earlier layout steps set text to '' explicitly.
                cmd.CommandText = " INSERT INTO formular (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularangebot (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengertelefon','20','80','0','0','0','12','0')"
                cmd.ExecuteNonQuery()

                ' The second field sits 5 units lower than empfaengertelefon: y 85 against 80.
                cmd.CommandText = " INSERT INTO formular (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularangebot (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('empfaengermobil','20','85','0','0','0','12','0')"
                cmd.ExecuteNonQuery()

                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle formular - empfaengertelefon - erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3020" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3022' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3022")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3022" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.022 schon vorhanden")
        End If

        ' Step 3023 creates lieferanten and adds one column to einstellungen, all in one Try.
        If version < 3023 Then
            Try
                ' lieferanten
                con.Open()
                ' If lieferanten already exists, this throws and none of its columns or the
                ' einstellungen column are added.
                cmd.CommandText = "CREATE TABLE `lieferanten` (`id` BIGINT NOT NULL AUTO_INCREMENT," & vbTab & "PRIMARY KEY (`id`))COLLATE='utf8_general_ci'ENGINE=InnoDB;"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD datum datetime"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD firma text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD strasse text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD hausnr text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD plz text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD ort text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD land text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD ansprechpartner text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD telefona text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD telefonb text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD faxa text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD faxb text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD emaila text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD emailb text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD interneta text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD internetb text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD steuernummer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD bemerkung text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD bank text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD skonto text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD bic text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD iban text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD zahlungsbedingungen text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD lieferantennummer text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " ALTER TABLE lieferanten ADD eigenekundennummer text"
                ' The last lieferanten column. Only after it does the einstellungen change run.
                cmd.ExecuteNonQuery()

                ' This einstellungen column is added in the same Try as lieferanten. It is skipped
                ' whenever the lieferanten CREATE or any column before it throws.
                cmd.CommandText = " ALTER TABLE einstellungen ADD lieferantennrstart text"
                cmd.ExecuteNonQuery()


                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle lieferanten erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3023" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3023' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3023")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3023" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.023 schon vorhanden")
        End If
        ' Step 3024 adds eight einstellungen columns, sixteen layout rows and one woerterbuch
        ' column, in that order, in one Try.
        If version < 3024 Then
            Try
                ' uc9
                con.Open()
                ' The first of eight ALTERs. A throw here skips the layout rows and the
                ' woerterbuch change after them.
                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9rg text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9an text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9li text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9ko text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9gu text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9au text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9be text"
                cmd.ExecuteNonQuery()

                cmd.CommandText = " ALTER TABLE einstellungen ADD uc9ma text"
                cmd.ExecuteNonQuery()

                ' The same default layout row goes into each of the eight form tables. A new
                ' document field needs a row in all of them.
                cmd.CommandText = " INSERT INTO formular (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularangebot (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('lochmarke','10','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formular (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularangebot (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('nureinzelpreis','120','210','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                ' Reached only after every einstellungen column and every layout insert succeeded.
                cmd.CommandText = " ALTER TABLE woerterbuch ADD einzelpreis text"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "UPDATE woerterbuch SET einzelpreis = 'E-Preis'   where ID = '1' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle uc9rg/lochmarke erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3024" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3024' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3024")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3024" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.024 schon vorhanden")
        End If
        ' Step 3025 holds a single ALTER on kassenbuch.
        If version < 3025 Then
            Try
                ' kassenbuch
                con.Open()
                ' Existing kassenbuch rows get NULL in steuerp.
                cmd.CommandText = " ALTER TABLE kassenbuch ADD steuerp text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle kassenbuch -steuerp- erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3025" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3025' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3025")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3025" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.025 schon vorhanden")
        End If
        ' Step 3026 adds one layout row to each of the eight form tables.
        If version < 3026 Then
            Try

                con.Open()
                ' lix is sent as the text '15,6' with a comma. How it ends up depends on the
                ' column type of lix.
                cmd.CommandText = " INSERT INTO formular (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularangebot (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " INSERT INTO formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb) VALUES ('gesamtbetragvonlinks','15,6','148','0','0','0','9','0')"
                cmd.ExecuteNonQuery()

                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle gesamtbetragvonlinks erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3026" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3026' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3026")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3026" & vbNewLine & ex.Message)
            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.026 schon vorhanden")
        End If

        ' Step 3027 adds a produktbild layout row to each of the eight form tables.
        If version < 3027 Then
            Try

                con.Open()
                ' Includes text '' and cb 'False', like the rows added in steps 3003 to 3013.
                cmd.CommandText = " insert into formular (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularangebot (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularauftragsbestaetigung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularbestellung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formulargutschrift (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularkostenvoranschlag (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularlieferschein (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = " insert into formularmahnung (name,lix,liy,rex,rey,fett,groesse,cb,text) values('produktbild','20','20','0','0','0','12','False','')"
                cmd.ExecuteNonQuery()


                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle Produktbilder erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3027" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3027' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3027")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3027" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.027 schon vorhanden")
        End If

        ' Step 3028 holds one ALTER on einstellungen. It is the last step, so a new step belongs
        ' after this block.
        If version < 3028 Then
            Try
                con.Open()
                ' The new column is NULL in every einstellungen row, including row 4.
                cmd.CommandText = " ALTER TABLE einstellungen ADD nummernkreiseinstellungen text"
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Tabelle nummernkreiseinstellungen erfolgreich erstellt." & vbNewLine)
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3027" & vbNewLine & ex.Message)
            End Try
            Try
                con.Open()
                cmd.CommandText = "update version set version = '3028' "
                cmd.ExecuteNonQuery()
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Version = 3028")
            Catch ex As Exception
                con.Close()
                sqlupdatelog.TextBox1.AppendText(vbNewLine & "Es ist ein Fehler aufgetreten: 3028" & vbNewLine & ex.Message)


            End Try
        Else
            sqlupdatelog.TextBox1.AppendText(vbNewLine & "Datenbank 3.028 schon vorhanden")
        End If
        ' Written at the end whether or not any step failed, since every step catches its own
        ' errors.
        sqlupdatelog.TextBox1.AppendText(vbNewLine & vbNewLine & "Ende Update" & vbNewLine)

        ' Reset only after the closing log line, so the wait cursor covers every step.
        Cursor = Cursors.Default


        ' The version is read again on a fresh connection with Database, so the title shows the
        ' value actually stored. It stays empty when the table cannot be read.
        cmd = New MySqlCommand
        ' Uses the current pw settings, the same ones the upgrade ran with.
        con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                              & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                              & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb _
                                              & ";Connection Timeout=" & pw.sqltimeout & ";")
        cmd = New MySqlCommand(cmd.CommandText, con)

        ' cmd is already bound by the constructor above. It keeps the same connection.
        cmd.Connection = con
        ' Stays empty if the query fails or the table has no row. The title then ends with
        ' "Version: " and nothing after it.
        Dim value As String = ""
        Try
            cmd.CommandText = "select version from version"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("version")) = False Then
                    ' The INT is converted to String. With several rows, the last one read wins.
                    value = reader("version")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            Try
                reader.Close()
            Catch
            End Try
            Try
                con.Close()
            Catch
            End Try

        End Try

        ' Example: a stored version of 3028 gives a title ending in "Version: 3028".
        Text = "Installation und Update des SQL-Server's" & _
        "    Version: " & value

    End Sub

    ''' <summary>
    ''' On opening, the server settings from netzwerkeinstellungen are saved into row 4 of the local
    ''' SQL Server Compact database and copied into the pw fields. Then the stored MySQL version is
    ''' shown in the title.
    ''' </summary>
    Private Sub sqlinstallation_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' A local variable that hides the field of the same name, so the shared sAppPath is not
        ' changed here.
        Dim sAppPath As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        ' db.sdf is the local database beside the assembly, separate from the MySQL server.
        Dim dbfile As String = sAppPath & "db.sdf"

        ' The shared cmd temporarily holds a SQL Server Compact command. It is replaced by a MySQL
        ' command further down in this handler.
        cmd = New SqlServerCe.SqlCeCommand
        ' Data Source is the full path of db.sdf. If the file is missing or cannot be opened, Open
        ' throws and none of the nine UPDATEs run.
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        ' The constructor already bound con. cmd keeps the same connection.
        cmd.Connection = con
        ' sqlce is the fallback when neither option in netzwerkeinstellungen is checked.
        Dim auswahl As String = "sqlce"

        ' cblokal is checked first, so it wins when both boxes are checked.
        If netzwerkeinstellungen.cblokal.Checked Then
            auswahl = "sqlce"
        ElseIf netzwerkeinstellungen.cbnetz.Checked Then
            auswahl = "mysql"
        End If

        Try
            ' The local database is opened once for all nine UPDATEs and closed after the last
            ' one.
            con.Open()
            ' One parameter @wert is added once and only its Value changes. Each UPDATE reuses it
            ' with a new CommandText.
            parameters = cmd.CreateParameter()
            ' The name matches the @wert placeholder in each UPDATE below.
            parameters.ParameterName = "@wert"
            ' Added to the command's collection once. Changing parameters.Value later changes what
            ' every following UPDATE sends.
            cmd.Parameters.Add(parameters)
            parameters.Value = auswahl
            ' An UPDATE that finds no row 4 changes nothing and raises no error, so the settings
            ' are then not stored.
            cmd.CommandText = "UPDATE einstellungen SET sqlauswahl = @wert   where ID = 4 "
            ' Nine UPDATEs run in turn. If one throws, those before it stay stored and those after
            ' it are skipped.
            cmd.ExecuteNonQuery()
            ' Texts are read straight from the settings form's controls, so the values typed there
            ' right now are stored.
            parameters.Value = netzwerkeinstellungen.tbserveradresse.Text
            cmd.CommandText = "UPDATE einstellungen SET sqlserver = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            parameters.Value = netzwerkeinstellungen.tbuser.Text
            cmd.CommandText = "UPDATE einstellungen SET sqluid = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            parameters.Value = netzwerkeinstellungen.tbpasswort.Text
            cmd.CommandText = "UPDATE einstellungen SET sqlpasswort = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            parameters.Value = netzwerkeinstellungen.tbport.Text
            cmd.CommandText = "UPDATE einstellungen SET sqlport = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            ' cbssl, cbprotokoll and cbtimeout are read through Text. Whatever those boxes show
            ' becomes the SslMode, Protocol and Connection Timeout of every MySQL connection
            ' string in this class.
            parameters.Value = netzwerkeinstellungen.cbssl.Text
            cmd.CommandText = "UPDATE einstellungen SET sqlsslmode = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            parameters.Value = netzwerkeinstellungen.tbdb.Text
            cmd.CommandText = "UPDATE einstellungen SET sqldb = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            parameters.Value = netzwerkeinstellungen.cbprotokoll.Text
            cmd.CommandText = "UPDATE einstellungen SET sqlprotocol = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            parameters.Value = netzwerkeinstellungen.cbtimeout.Text
            cmd.CommandText = "UPDATE einstellungen SET sqltimeout = @wert   where ID = 4 "
            cmd.ExecuteNonQuery()
            ' Reached only when all nine UPDATEs ran without an exception.
            con.Close()
        Catch ex As Exception
            ' Closing covers a failed Open as well as a failed UPDATE before the message appears.
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The pw fields are set after the Catch, so they take the form values even when saving to
        ' db.sdf failed.
        pw.sqlauswahl = auswahl
        ' From here on, every MySQL connection string in this class is built from these values.
        pw.sqlserver = netzwerkeinstellungen.tbserveradresse.Text
        pw.sqluid = netzwerkeinstellungen.tbuser.Text
        pw.sqlpasswort = netzwerkeinstellungen.tbpasswort.Text
        pw.sqlport = netzwerkeinstellungen.tbport.Text
        pw.sqlsslmode = netzwerkeinstellungen.cbssl.Text
        pw.sqldb = netzwerkeinstellungen.tbdb.Text
        pw.sqlprotocol = netzwerkeinstellungen.cbprotokoll.Text
        ' The timeout value is taken as text and joined into connection strings unchanged.
        pw.sqltimeout = netzwerkeinstellungen.cbtimeout.Text

        ' Built after the pw assignments, so it uses the values just entered.
        cmd = New MySqlCommand
        ' Same settings as the upgrade handler's closing read, now using the values just copied
        ' from the settings form.
        con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid _
                                          & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol _
                                          & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb & ";Connection Timeout=" & pw.sqltimeout & ";")
        cmd = New MySqlCommand(cmd.CommandText, con)

        cmd.Connection = con
        ' Empty when the server, the schema or the version table cannot be reached. The title then
        ' shows no number.
        Dim value As String = ""
        Try
            cmd.CommandText = "select version from version"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("version")) = False Then
                    value = reader("version")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            Try
                reader.Close()
            Catch
            End Try
            Try
                con.Close()
            Catch
            End Try

        End Try

        ' The same title text the upgrade handler sets after its last step.
        Text = "Installation und Update des SQL-Server's" & _
        "    Version: " & value
    End Sub
    ''' <summary>
    ''' Appends a time-stamped line to debug.txt beside the assembly and always returns an empty
    ''' string.
    ''' </summary>
    Function log(ByVal text As String) As String
        ' A local variable that hides the field, so logging does not change the shared sAppPath.
        Dim sAppPath As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        ' A local variable that hides the dbfile field. The log always goes to debug.txt beside
        ' the assembly.
        Dim dbfile As String = sAppPath & "debug.txt"
        ' True opens the file in append mode and creates it when missing. The constructor stands
        ' outside the Try, so a failure to open the file reaches the caller.
        Dim objWriter As New System.IO.StreamWriter(dbfile, True)
        ' Only the write is guarded, so a failure while writing is swallowed and the writer is
        ' still closed below.
        Try
            ' Now is turned into text by the current culture.
            objWriter.WriteLine(Now & ":: " & text)
        Catch

        End Try

        ' Closing flushes the appended line to the file. A failure during the write still reaches
        ' this call, because the Try absorbed it.
        objWriter.Close()
        Return ""
    End Function

End Class
