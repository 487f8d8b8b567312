' Runs the main form's scheduled automatic backup and several menu, status bar and picture click
' handlers. On each tick, Timer1_Tick refreshes the status bar clock; when the clock matches
' autobackupzeit to the second, it reads the backup flags from the local SQL CE settings row, zips
' the local .sdf files, exports the MySQL database to a .sql dump, or both, and then calls
' onlinebackup. The handlers share the form-level cmd, con and reader objects: the backup saves
' and restores cmd and con, and the logging toggle rebuilds them for the backend named in
' pw.sqlauswahl. Other handlers open forms, check the backup permission before showing the backup
' panel, and verify or repair the local database file.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System
Imports System.Net.Mail
Imports System.Data.DataTable
Imports Microsoft.Win32
Imports System.Data.SqlServerCe
Imports System.IO
Imports Zen.Barcode
Imports System.Drawing.Printing
Imports Ionic.Zip
Imports MySqlBackup
Imports System.Data.Odbc
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every tick rebuilds the weekday label; the backup block below runs on any tick whose time of
    ''' day equals autobackupzeit in hour, minute and second, ignoring the date. If several ticks
    ''' fall in that second, each one starts the sequence.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim tag As String
        tag = ""
        ' DayOfWeek has exactly seven values, so one of these seven checks always sets tag.
        If Now.DayOfWeek = DayOfWeek.Monday Then
            tag = "Montag"
        End If
        If Now.DayOfWeek = DayOfWeek.Tuesday Then
            tag = "Dienstag"
        End If
        If Now.DayOfWeek = DayOfWeek.Wednesday Then
            tag = "Mittwoch"
        End If
        If Now.DayOfWeek = DayOfWeek.Thursday Then
            tag = "Donnerstag"
        End If
        If Now.DayOfWeek = DayOfWeek.Friday Then
            tag = "Freitag"
        End If
        If Now.DayOfWeek = DayOfWeek.Saturday Then
            tag = "Samstag"
        End If
        If Now.DayOfWeek = DayOfWeek.Sunday Then
            tag = "Sonntag"
        End If


        ' Gives text such as "    Montag, der " followed by Now, which is formatted by the current
        ' culture.
        ToolStripStatusLabel2.Text = "    " & tag & ", der " & Now
        If autobackupzeit.Hour = Now.Hour And autobackupzeit.Minute = Now.Minute And autobackupzeit.Second = Now.Second Then
            Dim tempfilepath As String
            Dim backupzeitdb As Date
            Dim debugdb As Boolean
            ' Keeps the current shared command and connection so they can be put back at the end
            ' of the backup. Every step in between overwrites cmd and con.
            Dim altcmd = cmd
            Dim altcon = con

            ' Points dbfile at db.sdf in the executable's folder; the trailing backslash is added
            ' so the file name joins cleanly.
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
            dbfile = sAppPath & "db.sdf"

            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")


            ' The blank command only supplies an empty CommandText; this new command is the one
            ' bound to the SQL CE connection.
            cmd = New SqlCeCommand(cmd.CommandText, con)
            Try
                Application.DoEvents()
                ' Settings row 4 holds the backup flags. Each column that is not DBNull overwrites
                ' its field. A null column, a missing row or a failed read leaves the field at its
                ' earlier value.
                cmd.CommandText = "select * from einstellungen where ID = '4'"
                con.Open()
                reader = cmd.ExecuteReader()
                While reader.Read()
                    If Not IsDBNull(reader("autobackupzeit")) Then
                        backupzeitdb = reader("autobackupzeit")

                    End If
                    If Not IsDBNull(reader("autobackup")) Then
                        autobackup = reader("autobackup")

                    End If
                    If Not IsDBNull(reader("autobackupnetz")) Then
                        autobackupnetz = reader("autobackupnetz")

                    End If
                    If Not IsDBNull(reader("passwortschl")) Then
                        passwortschl = reader("passwortschl")

                    End If
                    If Not IsDBNull(reader("debug")) Then
                        debugdb = reader("debug")

                    End If

                End While
                reader.Close()
                con.Close()

            Catch ex As Exception
                ' On a failed read, the flags keep whatever values they had before this tick.
                con.Close()
                reader.Close()
            End Try

            ' The flag is compared as the string "1"; any other value skips the local zip.
            If autobackup = "1" Then


                ToolStripStatusLabel2.Text = "    " & tag & ", der " & Now & "    !!!  automatisches lokales Backup wird erstellt  !!!     "

                Try
                    tempfilepath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not tempfilepath.EndsWith("\") Then tempfilepath &= "\"

                    If pw.debug = True Then
                        log("F1#69:: starte Speichern")
                    End If

                    ' The target name is the base folder, then sicherung\, then a fixed prefix,
                    ' then the time as dd.MM.yyyy_HH.mm, then .zip. Two runs in the same minute
                    ' get the same name.
                    Dim ZielPfad As String = AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "Sicherung-SYLERIX-Auftrag-" & Now.ToString("dd.MM.yyyy_HH.mm") & ".zip"

                    Try
                        ' Permanently deletes every *.tmp file under the executable's folder and
                        ' its subfolders. Any failure is swallowed, so the backup goes on.
                        For Each tmpfile As String In My.Computer.FileSystem.GetFiles(tempfilepath,
                                                                                   FileIO.SearchOption.SearchAllSubDirectories, "*.tmp")
                            My.Computer.FileSystem.DeleteFile(tmpfile, FileIO.UIOption.OnlyErrorDialogs,
FileIO.RecycleOption.DeletePermanently)
                        Next
                    Catch ex8 As Exception

                    End Try

                    If pw.debug = True Then
                        log("f1#82:: Programmpfad registriert")
                    End If

                    Dim info As String = AppDomain.CurrentDomain.BaseDirectory
                    ' The trailing backslash is removed only when the path is longer than three
                    ' characters, so a drive root such as C:\ keeps it.
                    If info.EndsWith("\") And info.Length > 3 Then
                        info = info.Substring(0, info.Length - 1)
                    End If
                    Dim d As DirectoryInfo = New DirectoryInfo(info)

                    If pw.debug = True Then
                        log("f1#93:: Directory Object erstellen")
                    End If


                    ' Only the top level of the base folder is searched; .sdf files in subfolders
                    ' are not included.
                    Dim Files() As FileInfo = d.GetFiles("*.sdf")
                    Application.DoEvents()
                    If pw.debug = True Then
                        log("ucback#109:: suche alle *.sdf")
                    End If

                    Dim sdfdatei As FileInfo


                    If pw.debug = True Then
                        log("f1#107:: Fileinfo registriert.")
                    End If



                    Try
                        Using zip As ZipFile = New ZipFile
                            If pw.debug = True Then
                                log("f1#122:: zipfile initialisiert")
                            End If
                            ' DotNetZip applies the password to entries added after it is set, so
                            ' it must come before the AddFile calls.
                            zip.Password = "<ZIP_PASSWORD>"
                            If pw.debug = True Then
                                log("f1#122:: zip-Passwort gesetzt")
                            End If
                            For Each sdfdatei In Files
                                ' The empty archive path puts each database file at the root of
                                ' the zip.
                                zip.AddFile(AppDomain.CurrentDomain.BaseDirectory & sdfdatei.Name, "")

                                If pw.debug = True Then
                                    log("f1#133:: nehme folgende Datei:" & AppDomain.CurrentDomain.BaseDirectory & sdfdatei.Name)

                                End If
                                ' The same temp folder is assigned on each pass through the loop.
                                zip.TempFileFolder = Path.GetTempPath()
                                If pw.debug = True Then
                                    log("f1#137:: zip Temp-pfad:" & zip.TempFileFolder)
                                End If
                            Next

                            Try
                                ' The relative name is resolved against the current working
                                ' directory. A missing logo is only logged, and the zip is still
                                ' saved.
                                zip.AddFile("logo.bmp")
                                If pw.debug = True Then
                                    log("f1#145:: zippe logo.bmp dazu")
                                End If
                            Catch ex4 As Exception
                                If pw.debug = True Then
                                    log("f1#150:: zip -logo Fehler!:" & ex4.Message)
                                End If
                            End Try
                            Application.DoEvents()
                            If pw.debug = True Then
                                log("f1#157:: jetzt wird die zip zusammengebaut")
                            End If
                            ' A value of -1 turns off DotNetZip's parallel compression for this
                            ' save.
                            zip.ParallelDeflateThreshold = -1
                            ' If the sicherung folder is missing or the save fails, control goes
                            ' to the ex5 handler, which logs the error and shows a message.
                            zip.Save(ZielPfad)
                        End Using
                        If pw.debug = True Then
                            log("f1#165:: zip-datei erfolgreich gespeichert")
                        End If
                        Try

                            ' The overwrite flag replaces an existing raltetorlokal.zip with this
                            ' backup.
                            File.Copy(ZielPfad, AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip", True)
                        Catch ex6 As Exception


                        End Try

                    Catch ex5 As Exception
                        If pw.debug = True Then
                            log("f1#169:: FEHLER: zip-datei nicht erfolgreich gespeichert." & ex5.Message)
                        End If
                        MsgBox("Fehler: automatisches lokales Backup konnte nicht erstellt werden. " & ex5.Message)

                    End Try

                Catch ex As Exception

                End Try

            End If
            ' Checked on its own, so the network dump runs whether or not the local zip was
            ' enabled or succeeded.
            If autobackupnetz = "1" Then

                ToolStripStatusLabel2.Text = "    " & tag & ", der " & Now & "    !!!  automatisches Netzwerk Backup wird erstellt  !!!     "


                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"

                    cmd = New MySql.Data.MySqlClient.MySqlCommand
                    ' Replaces the shared con and cmd fields for the backup. Their earlier objects
                    ' are put back at the end of the tick.
                    con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
                    ' The connection string is built from the pw settings, so the dump uses the
                    ' same MySQL server as the rest of the program.
                    cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
                    cmd.Connection = con


                    ' The path has no extension; ".sql" is appended both for the export and for
                    ' the fixed-name copy.
                    Dim Backupfilesql As String = AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "MySQL-Sicherung-SYLERIX-Auftrag-" & Now.ToString("dd.MM.yyyy_HH.mm")

                    ' The wait cursor is reset after both error handlers, so a failed backup does
                    ' not leave it stuck.
                    Me.Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    cmd.Connection = con
                    ' The open is outside the inner Try, so a connection failure is reported by
                    ' the ex7 handler and the export is skipped.
                    con.Open()
                    Try
                        ' MySqlBackup uses this command and its open connection to write the whole
                        ' database to the dump file.
                        Dim bk As New MySqlBackup(cmd)
                        bk.ExportToFile(Backupfilesql & ".sql")
                        con.Close()

                        Try

                            ' Same rule as the local copy: an existing raltetornetzwerk.sql is
                            ' replaced.
                            File.Copy(Backupfilesql & ".sql", AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql", True)

                        Catch ex6 As Exception

                        End Try


                    Catch ex3 As Exception
                        con.Close()
                        MsgBox("Fehler: automatisches Netzwerk Backup konnte nicht erstellt werden. " & ex3.Message)

                    End Try
                Catch ex7 As Exception
                    MsgBox("Fehler: automatisches Netzwerk Backup konnte nicht erstellt werden. " & ex7.Message)

                End Try
                Me.Cursor = Cursors.Default

            End If
            ' Runs after the local or network step even if that step failed, since their errors
            ' are caught.
            If autobackup = "1" Or autobackupnetz = "1" Then

                onlinebackup()

            End If
            ' Puts the saved command and connection back so other handlers keep working with their
            ' earlier backend.
            cmd = altcmd
            con = altcon

        End If


    End Sub

    Private Sub ToolStripStatusLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the info form; with no Handles clause, this runs only if the click is wired to it
        ' in another way.
        info.Show()
        If pw.debug = True Then
            log("F1#405:: Toolstrip - Info ausgewählt")
        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' Shows the same info form from the menu.
        info.Show()
        If pw.debug = True Then
            log("F1#412:: Toolstrip - Info ausgewählt")
        End If

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick


    End Sub

    Private Sub IchHabeGespendetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IchHabeGespendetToolStripMenuItem.Click
        ' Opens Form8 and logs the click when debug logging is on.
        Form8.Show()
        If pw.debug = True Then
            log("F1#459:: Toolstrip - ->IchHabeGespendet<- angeklickt")
        End If

    End Sub

    ''' <summary>
    ''' Lets the current user open the backup panel only if the backupp column for their row is not
    ''' "0" or their name is exactly "Admin". A failed query leaves backuprecht at "0", so only
    ''' Admin gets through. If several rows match, the last non-null value wins.
    ''' </summary>
    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Dim backuprecht As String = "0"
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from users where users= @benutzer "
            cmd.Parameters.Clear()
            ' CreateParameter comes from whichever provider cmd currently belongs to, so the same
            ' code works for SQL CE and MySQL.
            Dim benutzerparameter As IDataParameter = cmd.CreateParameter()
            benutzerparameter.ParameterName = "@benutzer"
            benutzerparameter.Value = Start2.lbluser.Text
            cmd.Parameters.Add(benutzerparameter)
            con.Open()

            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("backupp")) Then
                    backuprecht = reader("backupp")
                End If


            End While

            reader.Close()
            ' Clears the parameter so later users of the shared cmd do not inherit @benutzer.
            cmd.Parameters.Clear()
            con.Close()


        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try
        If backuprecht = "0" Then
            If Start2.lbluser.Text <> "Admin" Then
                MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
                Exit Sub
            End If

        End If
        Try

            ' Hides every other panel and shows only Ucbackup1; any error while switching panels
            ' is ignored.
            Uceinstellungen2.Visible = False
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Ucauftragzwei.Visible = False

            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = True
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then
            log("F1#488:: PB11 ausgewählt - Ucbackup1")
        End If

    End Sub

    Private Sub ManuellesDatenbankupdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManuellesDatenbankupdateToolStripMenuItem.Click
        ' Opens Form10 for the manual database update.
        Form10.Show()
        If pw.debug = True Then
            log("F1#496:: Manuelles Fatenbankupdate aufgerufen")
        End If
    End Sub

    Private Sub AnwendungshandbuchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnwendungshandbuchToolStripMenuItem.Click
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        Dim info As New ProcessStartInfo()
        Dim Proc As New Process()
        info.FileName = "http://www.handbuch-seite.example/sylerix-auftrag/handbuch.html"
        Proc.StartInfo = info
        Proc.Start()
        If pw.debug = True Then
            log("F1#505:: Toolstrip Link ->Anwendungshandbuch<- geklickt")
        End If

    End Sub


    Private Sub FenstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FenstToolStripMenuItem.Click
        ' Opens Form12 and logs nothing.
        Form12.Show()

    End Sub

    Private Sub ToolStripStatusLabel2_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel2.Click

    End Sub

    Private Sub DatenbankÜberprüfenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatenbankÜberprüfenToolStripMenuItem.Click
        ' Always acts on the local db.sdf, whatever backend pw.sqlauswahl selects.
        dbrepair()
        If pw.debug = True Then
            log("F1#521:: Toolstrip ->Datenbankreparatur<- geklickt")
        End If



    End Sub
    ''' <summary>
    ''' Builds the path to db.sdf next to the executable and checks the file with
    ''' SqlCeEngine.Verify.
    ''' </summary>
    Private Sub dbrepair()
        Dim localpath As String
        Dim datenbankpfad As String
        If pw.debug = True Then
            log("F1#526:: Teste Datenbank auf Fehler")
        End If
        localpath = ""
        datenbankpfad = ""
        localpath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not localpath.EndsWith("\") Then localpath &= "\"
        datenbankpfad = localpath & "db.sdf"
        Dim dbname As New SqlCeEngine("Data Source=" & datenbankpfad & " ; Database Password=YOUR_DB_PASSWORD")

        If dbname.Verify() = False Then
            MessageBox.Show("Datenbankfehler. DB wird repariert")
            ' A null connection string keeps the same file and password. RecoverAllPossibleRows
            ' keeps whatever rows can be read, so damaged rows may be lost.
            dbname.Repair(Nothing, RepairOption.RecoverAllPossibleRows)
            If pw.debug = True Then
                ' Verify runs again here, so the log records the state of the file after the
                ' repair.
                log("F1#538:: Fehler in der Datenbank oder kein Zugriff auf die DB. Versuche eine Reparatur. " & dbname.Verify())
            End If
        Else
            MsgBox("Datenbank ist ohne Fehler. Sie muss nicht repariert werden. ")
            If pw.debug = True Then
                log("F1#543:: Datenbank ist ohne Fehler. Sie muss nicht repariert werden. " & dbname.Verify())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles debug logging. It first points the shared objects at the local SQL CE file, reads
    ''' the stored debug value from settings row 4, writes back the opposite value and relabels the
    ''' menu item. It then rebuilds the shared objects for the backend in pw.sqlauswahl.
    ''' </summary>
    Private Sub ProtokollierungEinschaltenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProtokollierungEinschaltenToolStripMenuItem.Click
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")

        cmd = New SqlCeCommand(cmd.CommandText, con)
        cmd2 = New SqlCeCommand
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



        Try
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd.Connection = con
            cmd.CommandText = "select debug from einstellungen where ID = '4'"

            con.Open()
            cmd = New SqlCeCommand(cmd.CommandText, con)
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("debug")) Then
                    ' The stored value replaces the in-memory flag, so the toggle starts from what
                    ' the database holds. If the read fails, the in-memory flag is used instead.
                    pw.debug = reader("debug")

                End If


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
        End Try
        If pw.debug = True Then
            ' The message is logged while pw.debug is still True, before the flag is cleared.
            log("F1#590:: Protokollierung ausgeschaltet")

            pw.debug = False
            Try
                con.Open()
                ' Concatenating the Boolean gives the text "UPDATE einstellungen SET debug =
                ' 'False'   where ID = 4".
                cmd.CommandText = "UPDATE einstellungen SET debug = '" & False & "'   where ID = 4 "
                cmd.ExecuteNonQuery()
                con.Close()
                log("F1#599:: Protokollierung in DB ausgeschaltet")
                ' The menu text names the next action, so after switching logging off it offers to
                ' switch it on.
                ProtokollierungEinschaltenToolStripMenuItem.Text = "Protokollierung einschalten"
            Catch ex2 As Exception
                con.Close()
                log("F1#602:: FEHLER: Protokollierung konnte in DB nicht ausgeschaltet werden. " & ex2.Message)
            End Try

        Else
            log("F1#605:: Protokollierung eingeschaltet")

            pw.debug = True
            Try
                con.Open()
                ' The same concatenation writes the text 'True' into the debug column.
                cmd.CommandText = "UPDATE einstellungen SET debug = '" & True & "'   where ID = 4 "
                cmd.ExecuteNonQuery()
                con.Close()
                log("F1#613:: Protokollierung in DB eingeschaltet")
                ProtokollierungEinschaltenToolStripMenuItem.Text = "Protokollierung ausschalten"
            Catch ex3 As Exception
                con.Close()
                log("F1#616:: FEHLER: Protokollierung konnte in DB nicht eingeschaltet werden. " & ex3.Message)
            End Try

        End If


        ' Any value other than "sqlce" or "mysql" leaves cmd and con on the local SQL CE file from
        ' the read above.
        If pw.sqlauswahl = "sqlce" Then


            ' Recreates both connection pairs, the three select commands and adapters, and the two
            ' parameters as SQL CE objects on dbfile.
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")

            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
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

        Else
            If pw.sqlauswahl = "mysql" Then


                cmd = New MySql.Data.MySqlClient.MySqlCommand
                ' Both con and con2 get the same MySQL connection string, built from the pw
                ' settings.
                con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
                cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)


                cmd2 = New MySql.Data.MySqlClient.MySqlCommand
                con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
                cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)

                myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand()
                myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
                myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand()
                myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter()

                myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand()
                myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter()

                cmd.Connection = con

                ' The shared parameters become MySQL parameters so later code that fills them
                ' matches the MySQL command.
                parameters = New MySql.Data.MySqlClient.MySqlParameter()
                para2 = New MySql.Data.MySqlClient.MySqlParameter()


            End If
        End If
    End Sub

End Class
