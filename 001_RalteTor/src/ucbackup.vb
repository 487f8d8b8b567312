' Backs up and restores the program's data and stores settings for automatic and online backups.
' Button1 packs the .sdf files from the program directory, plus logo.bmp, into a
' password-protected zip. Button2 checks that a chosen zip holds a db.sdf entry, extracts the
' entries that LiegtImVerzeichnis accepts into the program directory, and restarts the
' application. Settings live in row ID 4 of table einstellungen in db.sdf and go through the
' shared con and cmd fields. The Load handler creates them first, Button4 and Button6 rebuild
' them, and Button5 and CheckBox3_CheckedChanged reuse them, so these depend on Load having run.
' Button5 tests the SFTP login, and Button6 downloads and decrypts the remote backups with the
' stored key.
Imports System.IO
Imports System.Data.OleDb
Imports Ionic.Zip
Imports System.Data.Common
Public Class ucbackup
    Public parameters As DbParameter
    Public para2 As DbParameter
    ''' <summary>
    ''' Shared command, bound to con by the Load handler and again by Button4 and Button6. Button5
    ''' and CheckBox3_CheckedChanged reuse whatever binding is current and only swap CommandText and
    ''' parameters.
    ''' </summary>
    Public cmd As DbCommand
    Public cmd3 As DbCommand
    Public reader As DbDataReader
    'Deklaration SQLCompact
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Shared connection to db.sdf next to the executing assembly. Handlers open and close it
    ''' around each use rather than keeping it open.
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
    ''' Appends one line, made of the current time, "::" and the text, to debug.txt beside the
    ''' executing assembly. The file is opened in append mode on every call and created if missing.
    ''' It returns an empty string so callers can use it as a statement or an expression.
    ''' </summary>
    Function log(ByVal text As String) As String
        'Funktion zum loggen
        ' Diese Funktion schreibt bei jedem Aufruf einen Text
        ' in eine Datei mit Zeitstempel
        Dim strLogFile As String
        Dim strAppPath As String

        strAppPath = System.IO.Path.GetDirectoryName( _
                     System.Reflection.Assembly.GetExecutingAssembly.Location)

        ' GetDirectoryName gives the folder without a trailing backslash (except for a drive
        ' root), so one is added before the file name is joined.
        If Not strAppPath.EndsWith("\") Then strAppPath &= "\"
        strLogFile = strAppPath & "debug.txt"

        Dim FILE_NAME As String = strLogFile
        Dim objWriter As New System.IO.StreamWriter(FILE_NAME, True)
        ' A failed write is swallowed so logging never interrupts the caller, and the writer is
        ' still closed below.
        Try
            objWriter.WriteLine(Now & ":: " & text)
        Catch ex As Exception
        End Try

        objWriter.Close()
        Return ""
    End Function
    ''' <summary>
    ''' Writes a backup zip to a file chosen by the user. If the user cancels the dialog or declines
    ''' to overwrite, nothing is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If pw.debug Then log("ucback#23:: klick auf ->Datei speichern<-")
        ' SaveFileDialog: Datei soll gespeichert werden
        Dim strAppPath As String 'Variable für das Programmverzeichnis (immer vollständig)
        strAppPath = System.IO.Path.GetDirectoryName( _
                     System.Reflection.Assembly.GetExecutingAssembly.Location)

        If Not strAppPath.EndsWith("\") Then strAppPath &= "\"
        Dim infoReader As System.IO.FileInfo
        If pw.debug Then log("ucback#29:: starte Speicher-Dialog")
        With SaveFileDialog1
            ' The default name is the fixed prefix plus today's date as the current culture turns
            ' it into text. ".zip" is added later if the chosen name lacks it.
            .FileName = "Sicherung-SYLERIX-Auftrag" & Date.Today
            .InitialDirectory = AppDomain.CurrentDomain.BaseDirectory() & "sicherung"
            If pw.debug Then log("ucback#36:: bestimme Initialdirectory: " & AppDomain.CurrentDomain.BaseDirectory() & "sicherung")

            If .ShowDialog() = DialogResult.OK Then 'Dateiauswahl wurde bestätigt: Öffne Datei!

                TextBox1.Text = .FileName
                If pw.debug Then log("ucback#41:: Datei zum speichern: " & TextBox1.Text)
                'Test ob dateiendung passt
                If TextBox1.Text.EndsWith(".zip") Then
                    If pw.debug Then log("ucback#50:: Test ob dateiendung *.zip : ja" & TextBox1.Text)
                Else
                    ' Example: the user picks "C:\Backup\test", so the archive becomes
                    ' "C:\Backup\test.zip". The existence check below uses this extended name.
                    TextBox1.Text = TextBox1.Text & ".zip"
                    If pw.debug Then log("ucback#55:: Test ob dateiendung *.zip : nein - wird an Dateinamen angehangen" & TextBox1.Text)
                End If

                'Test ob File schon existiert.
                If pw.debug Then log("ucback#59:: Test ob die Datei schon vorhanden ist: " & TextBox1.Text)
                If System.IO.File.Exists(TextBox1.Text) Then ' Datei existiert bereits
                    If pw.debug Then log("ucback#64:: Datei ist schon vorhanden: " & TextBox1.Text)
                    If pw.debug Then log("ucback#67:: Abfrage ob Datei überschrieben werden soll ")
                    ' Answering No leaves the handler before any archive is built.
                    If MsgBox("Vorhandene Daten wirklich überschreiben?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If pw.debug Then log("ucback#73:: Es wurde ja(überschreiben) gedrückt")
                    Else
                        If pw.debug Then log("ucback#77:: Es wurde nein(überschreiben) gedrückt -> Vorgang endet hier, es wird keine Datensicherung ausgeführt")
                        Exit Sub
                    End If
                End If
                If pw.debug Then log("ucback#90:: Programmpfad registriert")
                Dim path As String = System.AppDomain.CurrentDomain.BaseDirectory
                ' Drops a trailing backslash unless the path is three characters or shorter.
                ' "C:\Prog\" becomes "C:\Prog", while the root "C:\" stays intact.
                If path.EndsWith("\") And path.Length > 3 Then
                    path = path.Substring(0, path.Length - 1) 'entferne das letzte zeichen des Pfades wenn es ein "\" ist und er nicht kürzer als 3 ist.
                End If
                Dim dirReader As New System.IO.DirectoryInfo(path)
                If pw.debug Then log("ucback#102:: Directory Object erstellen")
                ' Only .sdf files directly in the program directory are found; subfolders are not
                ' searched.
                Dim fileReader() As System.IO.FileInfo = dirReader.GetFiles("*.sdf")
                System.Windows.Forms.Application.DoEvents()
                If pw.debug Then log("ucback#109:: suche alle *.sdf")
                If pw.debug Then log("ucback#116:: Fileinfo registriert.")

                Try
                    Using zip1 As Ionic.Zip.ZipFile = New Ionic.Zip.ZipFile()
                        If pw.debug Then log("ucback#122:: zipfile initialisiert")
                        'add the files in the folder to the zip archive 

                        '### Passwort setzen (muss fix sein, da sonst die datensicherung verschieden ist.
                        zip1.Password = "<ZIP_PASSWORD>"
                        If pw.debug Then log("ucback#122:: zip-Passwort gesetzt")

                        ' Each database file is added at the archive root (empty directory path in
                        ' the archive). This is why Button2 can extract straight into the program
                        ' directory and why its db.sdf check matches the bare file name.
                        For Each infoReader In fileReader 'zieh alle sdf Dateien dazu
                            zip1.AddFile(AppDomain.CurrentDomain.BaseDirectory() & infoReader.Name, "") 'no sub-directory for items added from this folder.
                            If pw.debug Then log("ucback#133:: nehme folgende Datei:" & AppDomain.CurrentDomain.BaseDirectory() & infoReader.Name)

                            ' The temp folder is set on every pass, always to the same system temp
                            ' path, and is used while the archive is saved.
                            zip1.TempFileFolder = System.IO.Path.GetTempPath() 'Temp-location for long runs. Works best for scheduled autos.)
                            If pw.debug Then log("ucback#137:: zip Temp-pfad:" & zip1.TempFileFolder)
                        Next
                        Try
                            ' The relative name is resolved against the current working directory.
                            ' If the file cannot be added, the error is logged and the backup
                            ' continues without the logo.
                            zip1.AddFile("logo.bmp") 'zieh das Logo.bmp für den Ausdruck dazu.
                            If pw.debug Then log("ucback#145:: zippe logo.bmp dazu")
                        Catch ex As Exception
                            If pw.debug Then log("ucback#150:: zip -logo Fehler!:" & ex.Message)
                        End Try

                        System.Windows.Forms.Application.DoEvents()
                        If pw.debug Then log("ucback#157:: jetzt wird die zip zusammengebaut")
                        ' A value of -1 turns off the library's parallel deflate, so compression
                        ' runs on a single thread.
                        zip1.ParallelDeflateThreshold = -1
                        'save the zip archive
                        zip1.Save(TextBox1.Text)
                    End Using
                    ' Reached only after Save succeeded and the Using block has disposed the
                    ' archive. Any exception while building or saving skips this and lands in the
                    ' catch below.
                    MsgBox("Datei gespeichert.")
                    If pw.debug Then log("ucback#165:: zip-datei erfolgreich gespeichert")
                Catch ex As Exception
                    If pw.debug Then log("ucback#169:: FEHLER: zip-datei nicht erfolgreich gespeichert." & ex.Message)
                    MsgBox("Es trat ein Fehler beim speichern auf:" & ex.Message)
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Presets both path boxes to the backup folder, creates the shared connection and command, and
    ''' fills the automatic-backup and online-backup controls from row ID 4.
    ''' </summary>
    Private Sub ucbackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pw.debug Then log("ucback#177:: lade UCBackup")
        TextBox1.Text = AppDomain.CurrentDomain.BaseDirectory() & "sicherung"
        TextBox2.Text = AppDomain.CurrentDomain.BaseDirectory() & "sicherung"

        sAppPath = System.IO.Path.GetDirectoryName(
                     System.Reflection.Assembly.GetExecutingAssembly.Location)
        '###########################
        '## Datenbank DB.sdf
        '###########################

        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"

        dbfile = sAppPath & "db.sdf"
        cmd = New System.Data.SqlServerCe.SqlCeCommand

        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        'Hinweis: Wenn beim Connection Open die Datenbank nicht gefunden wird, einfach in die Projektmappe klicken! Führt Ziel kopieren durch.
        'Verweise hinzufügen System.data.sqlserverce und system.data und system.data.common

        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        ' The picker's current value, and "0" for both flags, stay in place whenever a column is
        ' null, no row matches or the read fails.
        Dim abackupzeit As DateTime
        abackupzeit = DateTimePicker1.Value
        Dim autobackup As String = "0"
        Dim autobackupNetz As String = "0"
        Try
            Application.DoEvents()
            ' Zeilen auslesen und in die Labels bzw. Textboxen schreiben
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            ' Should several rows match, the last one read wins. No row at all leaves the defaults
            ' above untouched.
            While reader.Read

                If IsDBNull(reader("autobackupzeit")) = False Then abackupzeit = reader("autobackupzeit")
                If IsDBNull(reader("autobackup")) = False Then autobackup = reader("autobackup")
                If IsDBNull(reader("autobackupnetz")) = False Then autobackupNetz = reader("autobackupnetz")

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        DateTimePicker1.Value = abackupzeit
        ' Only the text "1" ticks a box; any other stored value leaves the box in its designer
        ' state.
        If autobackup = "1" Then CheckBox1.Checked = True
        If autobackupNetz = "1" Then CheckBox2.Checked = True


        '#####################################
        con.Open()
        Try
            ' Zeilen auslesen und in die Labels bzw. Textboxen schreiben
            cmd.CommandText = "select * from einstellungen where ID = 4"
            reader = cmd.ExecuteReader
            While reader.Read

                ' User (d) and password (e) are filled before flag c. Setting CheckBox3 raises
                ' CheckBox3_CheckedChanged, and that handler checks these two text boxes.
                If IsDBNull(reader("d")) = False Then tbbenutzer.Text = reader("d")
                If IsDBNull(reader("e")) = False Then tbpasswort.Text = reader("e")
                ' Column c holds the text Button5 writes from CheckBox3.Checked, "True" or
                ' "False", which VB converts back to Boolean here.
                If IsDBNull(reader("c")) = False Then CheckBox3.Checked = reader("c")
                ' The stored encryption key for online backups is shown in tbpass, and Button5
                ' writes it back from there.
                If IsDBNull(reader("passwortschl")) = False Then tbpass.Text = reader("passwortschl")

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        If pw.debug Then log("ucback#177:: UCBackup geladen")

    End Sub

    ''' <summary>
    ''' Restores a backup in two passes over the chosen zip. The first pass only checks the entry
    ''' names, and the second extracts the entries and restarts the program.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If pw.debug Then log("ucback#187:: auf  ->Daten einspielen<- geklickt")
        Dim strAppPath As String 'Variable für das Programmverzeichnis (immer vollständig)
        strAppPath = System.IO.Path.GetDirectoryName( _
                     System.Reflection.Assembly.GetExecutingAssembly.Location)

        If Not strAppPath.EndsWith("\") Then strAppPath &= "\"
        If pw.debug Then log("ucback#193:: Zeige openfileDialog an")
        With OpenFileDialog1
            .InitialDirectory = AppDomain.CurrentDomain.BaseDirectory() & "sicherung"
            If .ShowDialog() = DialogResult.OK Then 'Dateiauswahl wurde bestätigt: Öffne Datei!

                TextBox2.Text = .FileName
                '###########################
                'ZIP-Datei importieren
                Dim strZipFileName As String = TextBox2.Text
                Dim strPath As String
                Dim importok As Integer = 0

                If pw.debug Then log("ucback#207:: starte Test auf richtige Backupdatei")
                Try
                    ' First pass: only entry names are read, so the wrong file type is rejected
                    ' before anything is overwritten.
                    Using Zip4 As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(strZipFileName)
                        Zip4.Password = "<ZIP_PASSWORD>" ' falls password vergeben ist als  ZipFile.Password("Passwort");
                        Zip4.TempFileFolder = System.IO.Path.GetTempPath() 'Temp-location for long runs. Works best for scheduled autos.)
                        Dim file4 As Ionic.Zip.ZipEntry
                        For Each file4 In Zip4
                            ' Uses Contains, so any entry whose name includes "db.sdf", such as
                            ' "old_db.sdf", also counts as a match.
                            If file4.FileName.Contains("db.sdf") Then
                                importok = 1
                            End If
                        Next
                    End Using
                Catch ex1 As Exception
                    ' If the archive cannot be read, importok stays 0 and the check below ends the
                    ' handler after the error message.
                    If pw.debug Then log("ucback#228:: FEHLER: Es trat folgender Fehler beim einspielen der Datensicherung auf: " & ex1.Message)
                    MsgBox("-1- Es trat folgender Fehler beim einspielen der Datensicherung auf: " & ex1.Message)
                End Try

                If importok = 1 Then
                    If pw.debug Then log("ucback#234:: Format der Backupdatei ist ok")
                Else
                    If pw.debug Then log("ucback#239:: falsches Format der Backupdatei")
                    MsgBox("Dies scheint keine Datensicherung für dieses Programm zu sein.")
                    Exit Sub
                End If

                If pw.debug Then log("ucback#246:: starte entpacken")
                Try
                    ' Extraction target is the program directory, the same folder Button1 collects
                    ' the .sdf files from.
                    strPath = AppDomain.CurrentDomain.BaseDirectory()
                    Using Zip3 As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(strZipFileName)
                        Zip3.Password = "<ZIP_PASSWORD>" ' falls password vergeben ist als  ZipFile.Password("Passwort");
                        Zip3.TempFileFolder = System.IO.Path.GetTempPath() 'Temp-location for long runs. Works best for scheduled autos.)
                        Dim file5 As Ionic.Zip.ZipEntry
                        For Each file5 In Zip3
                            ' Each entry is extracted only if its resolved target stays inside
                            ' strPath; others are logged and skipped.
                            If LiegtImVerzeichnis(strPath, file5.FileName) Then
                                ' Existing files, including the live db.sdf, are replaced without
                                ' asking.
                                file5.Extract(strPath, ExtractExistingFileAction.OverwriteSilently)
                            Else
                                If pw.debug Then log("ucback#255:: Eintrag ausserhalb des Programmverzeichnisses übersprungen: " & file5.FileName)
                            End If
                        Next
                        Application.DoEvents()
                    End Using
                    If pw.debug Then log("ucback#270:: Datensicherung erfolgreich eingespielt. Programm wird neu gestartet.")
                    MsgBox("Datensicherung erfolgreich eingespielt." & vbCrLf & "Das Programm startet jetzt neu.")
                    ' The restart makes the program open the restored database files. It is
                    ' reached only if every extraction above succeeded.
                    Application.Restart()
                Catch ex As Exception
                    If pw.debug Then log("ucback#277:: FEHLER: Es trat folgender Fehler beim Einspielen der Datensicherung auf: " & ex.Message)
                    MsgBox("-2- Es trat folgender Fehler beim Einspielen der Datensicherung auf: " & ex.Message)
                End Try
                '###########################
            End If
        End With

    End Sub

    ''' <summary>
    ''' Returns True when entry name eintrag, resolved against folder basis, lands inside that
    ''' folder. The base gets a trailing separator first, so "C:\App\" does not accept
    ''' "C:\AppOld\x". GetFullPath collapses "..", so with base "C:\App\" the entry "..\x.sdf"
    ''' becomes "C:\x.sdf" and fails the prefix test. An absolute entry name replaces the base in
    ''' Combine and passes only if it already lies under the base. The comparison ignores case,
    ''' matching how Windows compares paths.
    ''' </summary>
    Private Function LiegtImVerzeichnis(ByVal basis As String, ByVal eintrag As String) As Boolean
        Dim basisVoll As String = System.IO.Path.GetFullPath(basis)
        If Not basisVoll.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then basisVoll &= System.IO.Path.DirectorySeparatorChar.ToString()
        Dim ziel As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(basisVoll, eintrag))
        Return ziel.StartsWith(basisVoll, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows the form's default instance without waiting for it to close.
        netzwerkeinstellungen.Show()
    End Sub


    ''' <summary>
    ''' Rebuilds the shared connection and command, then writes the automatic-backup flags and time
    ''' into row ID 4 with three separate updates.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        sAppPath = System.IO.Path.GetDirectoryName(
                      System.Reflection.Assembly.GetExecutingAssembly.Location)
        '###########################
        '## Datenbank DB.sdf
        '###########################

        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"

        dbfile = sAppPath & "db.sdf"

        cmd = New System.Data.SqlServerCe.SqlCeCommand
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        'Hinweis: Wenn beim Connection Open die Datenbank nicht gefunden wird, einfach in die Projektmappe klicken! Führt Ziel kopieren durch.
        'Verweise hinzufügen System.data.sqlserverce und system.data und system.data.common
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        Dim zeit As DateTime
        zeit = Nothing
        zeit = DateTimePicker1.Value
        Dim autobackup As String = "0"
        Dim autobackupnetz As String = "0"
        ' Flags are stored as the texts "1" and "0", the same values the Load handler compares
        ' against.
        If CheckBox1.Checked = True Then autobackup = "1"
        If CheckBox2.Checked = True Then autobackupnetz = "1"

        Try
            con.Open()


            ' Spalte in eine Zeile einsetzen
            cmd.CommandText = "UPDATE einstellungen SET autobackup = '" & autobackup & "' " & "  where ID = 4 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE einstellungen SET autobackupnetz = '" & autobackupnetz & "' " & "  where ID = 4 "
            cmd.ExecuteNonQuery()
            ' The time is concatenated as its culture-formatted text, which the Load handler reads
            ' back into a DateTime.
            cmd.CommandText = "UPDATE einstellungen SET autobackupzeit = '" & zeit & "' " & "  where ID = 4 "
            cmd.ExecuteNonQuery()

            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox("Es ist folgender Fehler beim abspeichern des Automatischen Backup aufgetreten:" & vbCrLf & ex.Message)
            ' On failure the handler ends here, so the success message below appears only when all
            ' three updates ran.
            Exit Sub
        End Try
        MsgBox("Automatisches Backup gespeichert." & vbCrLf & "Bitte starten Sie das Programm neu, um die Einstellung zu übernehmen.")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Starting a process with the link as its file name lets the shell open it in the default
        ' browser.
        Dim myProcess As New Process
        myProcess.StartInfo.FileName = ("http://www.datenhafen.example")
        myProcess.Start()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim myProcess As New Process
        myProcess.StartInfo.FileName = ("http://www.datenhafen.example")
        myProcess.Start()
    End Sub


    ''' <summary>
    ''' Ticking the box requires both user and password. Otherwise the box is reset, which raises
    ''' this handler again with Checked False and so stores False.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If (tbbenutzer.Text = "" Or tbpasswort.Text = "") And CheckBox3.Checked Then
            MsgBox("Bitte Benutzer und Passwort angeben.")
            CheckBox3.Checked = False
            Exit Sub
        End If

        ' Only unticking is stored right away. Ticking is stored by Button5, after a successful
        ' connection test.
        If CheckBox3.Checked = False Then
            con.Open()
            Try
                ' The Boolean is concatenated as its text "True" or "False", the form the Load
                ' handler converts back.
                cmd.CommandText = "UPDATE einstellungen SET c = '" & CheckBox3.Checked & "'  where ID = 4"
                cmd.ExecuteNonQuery()


            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try


            con.Close()
        End If
    End Sub

    Private Sub SetzeSqlWert(ByVal wert As String)
        cmd.Parameters.Clear()
        Dim para As DbParameter = cmd.CreateParameter()
        para.ParameterName = "@wert"
        para.Value = wert
        cmd.Parameters.Add(para)
    End Sub

    ''' <summary>
    ''' When CheckBox3 is ticked, tests the SFTP login before saving, and a failed test leaves
    ''' without saving. When it is not ticked, no connection is made. In both cases it then stores
    ''' the flag, user, password and key in row ID 4.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If (tbbenutzer.Text = "" Or tbpasswort.Text = "") And CheckBox3.Checked Then
            MsgBox("Bitte Benutzer und Passwort angeben.")
            CheckBox3.Checked = False
            Exit Sub
        End If


        If CheckBox3.Checked = True Then
            Dim strLogFile As String
            Me.Cursor = Cursors.WaitCursor
            Dim SFTP1 As New KellermanSoftware.NetSFtpLibrary.SFTP("<SFTP_LICENSE_USER>", "<SFTP_LICENSE_KEY>")

            Try

                ' Server address and port are fixed; only user and password come from the form.
                SFTP1.HostAddress = "securestore.datenhafen.example"
                SFTP1.UserName = tbbenutzer.Text
                SFTP1.Port = 2222
                SFTP1.Password = tbpasswort.Text

            Catch ex As Exception
                MsgBox("Bei den Servereinstellungen stimmt was nicht (alle Felder richtig ausgefüllt? Port, Server, Benutzer ,Passwort)" & vbCrLf & vbCrLf & ex.Message)
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try

            strLogFile = AppDomain.CurrentDomain.BaseDirectory() & "log.txt"

            ' The log in log.txt is cleared before logging is turned on, so it holds only this
            ' attempt.
            SFTP1.ClearLog(strLogFile)
            SFTP1.EnableLogging(strLogFile)

            Application.DoEvents()
            Try
                SFTP1.Connect()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox("Konnte keine Verbindung herstellen. Fehler:" & vbCrLf & vbCrLf & ex.Message)
                ' Unticking raises CheckBox3_CheckedChanged, which stores False in column c before
                ' this handler exits without saving anything else.
                CheckBox3.Checked = False
                Exit Sub
            End Try

            Try
                ' The login has already been proven, so errors while disconnecting are ignored.
                SFTP1.Disconnect()
            Catch ex As Exception
            End Try

            MsgBox("Verbindung erfolgreich getestet.")
        End If

        Try
            con.Open()
            ' The flag is written as text. The free-text fields below go through the @wert
            ' parameter, one update per column.
            cmd.CommandText = "UPDATE einstellungen SET c = '" & CheckBox3.Checked & "'  where ID = 4"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE einstellungen SET d = @wert  where ID = 4"
            SetzeSqlWert(tbbenutzer.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE einstellungen SET e = @wert  where ID = 4"
            SetzeSqlWert(tbpasswort.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE einstellungen SET passwortschl = @wert  where ID = 4"
            SetzeSqlWert(tbpass.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            con.Close()
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            ' Parameters are cleared on both the error path and the success path, so no stale
            ' @wert stays on the shared command.
            cmd.Parameters.Clear()
            Exit Sub
        End Try
        cmd.Parameters.Clear()


        con.Close()
        Me.Cursor = Cursors.Default
        MsgBox("Daten gespeichert.")

    End Sub

    ''' <summary>
    ''' Key used to decrypt downloaded backups, loaded by Button6. If the column is null, the value
    ''' from an earlier click, initially empty, stays in use.
    ''' </summary>
    Dim passwortschl As String = ""
    ''' <summary>
    ''' Reads the stored key, then fetches the remote local backup and the remote network backup
    ''' into the sicherung folder with two SFTP clients. Each file that was fetched and decrypted
    ''' gets reported, and the encrypted intermediate files are deleted afterwards.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Me.Cursor = Cursors.WaitCursor


        sAppPath = System.IO.Path.GetDirectoryName(
                      System.Reflection.Assembly.GetExecutingAssembly.Location)
        '###########################
        '## Datenbank DB.sdf
        '###########################

        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"

        dbfile = sAppPath & "db.sdf"
        cmd = New System.Data.SqlServerCe.SqlCeCommand
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        'Hinweis: Wenn beim Connection Open die Datenbank nicht gefunden wird, einfach in die Projektmappe klicken! Führt Ziel kopieren durch.
        'Verweise hinzufügen System.data.sqlserverce und system.data und system.data.common
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()
            ' Zeilen auslesen und in die Labels bzw. Textboxen schreiben
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                ' Only the key column is needed here; the SFTP credentials come from the text
                ' boxes.
                If IsDBNull(reader("passwortschl")) = False Then passwortschl = reader("passwortschl")

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
        End Try


        ' Two separate clients with the same settings, one per remote file. Only the first writes
        ' to log.txt, and the second connects inside its own Try block further down.
        Dim SFTP As New KellermanSoftware.NetSFtpLibrary.SFTP("<SFTP_LICENSE_USER>", "<SFTP_LICENSE_KEY>")
        Dim SFTP2 As New KellermanSoftware.NetSFtpLibrary.SFTP("<SFTP_LICENSE_USER>", "<SFTP_LICENSE_KEY>")
        Try
            SFTP.HostAddress = "securestore.datenhafen.example"
            SFTP.UserName = tbbenutzer.Text
            SFTP.Port = 2222
            SFTP.Password = tbpasswort.Text

            SFTP2.HostAddress = "securestore.datenhafen.example"
            SFTP2.UserName = tbbenutzer.Text
            SFTP2.Port = 2222
            SFTP2.Password = tbpasswort.Text

        Catch ex As Exception
            MsgBox("Bei den Servereinstellungen stimmt was nicht (alle Felder richtig ausgefüllt? Port, Server, Benutzer ,Passwort)" & vbCrLf & vbCrLf & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        Dim strLogFile = AppDomain.CurrentDomain.BaseDirectory() & "log.txt"

        SFTP.ClearLog(strLogFile)
        SFTP.EnableLogging(strLogFile)


        Dim versionlokal As Integer = 0
        Dim versionnetwerk As Integer = 0

        Application.DoEvents()
        Try
            ' If the first client cannot connect, the whole handler stops. It also unticks
            ' CheckBox3, whose handler then stores False.
            SFTP.Connect()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Konnte keine Verbindung herstellen. Fehler:" & vbCrLf & vbCrLf & ex.Message)
            CheckBox3.Checked = False
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        ' ## lokale datensicherung herunterladen
        Try
            If SFTP.FileExists("raltetorlokal.zip") Then
                SFTP.DownloadFileAsync(AppDomain.CurrentDomain.BaseDirectory() & "\sicherung\onlinesicherunglokals.zip", "raltetorlokal.zip")
                ' The download runs asynchronously. This loop keeps pumping UI messages until the
                ' client is idle, so the decode below sees the complete file.
                Do While (SFTP.IsBusy)
                    Application.DoEvents()
                Loop
                ' Without a stored key the encrypted file is downloaded but not decoded.
                ' versionlokal stays 0, the user is told no local backup was fetched, and the
                ' download is deleted below.
                If passwortschl <> "" Then
                    Try
                        Dim cg As New clsCryptography
                        ' Decrypts the downloaded "...lokals.zip" into "...lokal.zip" in the
                        ' sicherung folder, using Rijndael from clsCryptography.
                        cg.Decode(AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherunglokals.zip", AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherunglokal.zip", passwortschl, clsCryptography.ALGO.RIJNDAEL, 4096)
                        ' Set only when Decode returns without an exception, so a wrong key leaves
                        ' the flag at 0 after showing the error.
                        versionlokal = 1
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        MsgBox(ex.Message)
                    End Try
                End If

            End If
        Catch ez As Exception
            MsgBox(ez.Message)
        End Try

        ' ## Netzwerkdatensicherung herunterladen
        Try
            ' A failed connect of the second client only shows its message; the local result above
            ' is still reported.
            SFTP2.Connect()
            If SFTP2.FileExists("raltetornetzwerk.sql") Then
                SFTP2.DownloadFileAsync(AppDomain.CurrentDomain.BaseDirectory() & "\sicherung\onlinesicherungnetzwerks.sql", "raltetornetzwerk.sql")
                Do While (SFTP2.IsBusy)
                    Application.DoEvents()
                Loop
                If passwortschl <> "" Then
                    Try
                        Dim cg As New clsCryptography
                        cg.Decode(AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherungnetzwerks.sql", AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherungnetzwerk.sql", passwortschl, clsCryptography.ALGO.RIJNDAEL, 4096)
                        versionnetwerk = 1
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        MsgBox(ex.Message)
                    End Try
                End If
            End If
        Catch ez As Exception
            MsgBox(ez.Message)
        End Try


        Me.Cursor = Cursors.Default
        ' One combined message appears only when both backups arrived. Otherwise each kind gets
        ' its own message, so local 1 and network 0 gives two messages.
        If versionlokal = 1 And versionnetwerk = 1 Then
            MsgBox("Eine Netzwerkdatensicherung und eine lokale Datensicherungwurde heruntergeladen. Sie wurden im Programmverzeichnis -sicherung- als" & vbCrLf & "onlinesicherungnetzwerk.sql" & vbCrLf & "onlinesicherunglokal.zip" & vbCrLf & "abgespeichert.")
        Else
            If versionlokal = 0 Then
                MsgBox("Es wurde keine lokale Datensicherung heruntergeladen.")
            End If
            If versionlokal = 1 Then
                MsgBox("Eine lokale Datensicherung wurde heruntergeladen. Sie wurde im Programmverzeichnis -sicherung- als" & vbCrLf & "onlinesicherunglokal.zip" & vbCrLf & "abgespeichert.")
            End If
            If versionnetwerk = 0 Then
                MsgBox("Es wurde keine Netzwerkdatensicherung heruntergeladen.")
            End If
            If versionnetwerk = 1 Then
                MsgBox("Eine Netzwerkdatensicherung wurde heruntergeladen. Sie wurde im Programmverzeichnis -sicherung- als" & vbCrLf & "onlinesicherungnetzwerk.sql" & vbCrLf & "abgespeichert.")
            End If
        End If
        Try
            ' Deletes only the encrypted downloads, whose names end in "s". The decrypted files
            ' stay in the sicherung folder, and delete errors are ignored.
            If File.Exists(AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherungnetzwerks.sql") Then File.Delete(AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherungnetzwerks.sql")
            If File.Exists(AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherunglokals.zip") Then File.Delete(AppDomain.CurrentDomain.BaseDirectory() & "sicherung\onlinesicherunglokals.zip")

        Catch ex As Exception
        End Try

        'Disconnect us from the server after the transfer
        Try
            ' Errors while disconnecting, for example from a client that never connected, are
            ' ignored.
            SFTP.Disconnect()
            SFTP2.Disconnect()
        Catch ex As Exception
        End Try
    End Sub

End Class
