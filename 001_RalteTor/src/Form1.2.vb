' Saves and restores Form1's screen layout and sets up the shared database objects, and on a
' confirmed close it makes a zip backup. On load it reads row ID 4 of the einstellungen table in
' the local db.sdf to get the backend choice (pw.sqlauswahl), the backup settings and a window
' size. It sizes every hosted user control to that size and then builds the shared
' cmd/con/cmd2/con2, adapter and parameter fields for SQL Server CE or MySQL. On closing it writes
' grid column widths to .ini files beside the executable and asks for confirmation. For SQL CE it
' then clears *.tmp files and zips every *.sdf into the sicherung folder.
Imports System.Net.Mail
Imports System.Drawing.Drawing2D

Imports System.Security.Cryptography



Imports IDEAL.VPE

Imports System.Data.OleDb
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Column widths are saved before the confirmation prompt, so they are written even when the
    ''' user cancels closing or the close is forced through Start2.beenden.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim mypath As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not mypath.EndsWith("\") Then mypath &= "\"

        Try
            Dim dateiname As String = mypath & "uc6-2.ini"
            ' The False argument truncates any existing file, so a grid that now has fewer columns
            ' leaves no stale lines behind.
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Ucauftragzwei.ArtikelDataGridView.ColumnCount - 1
                datei.WriteLine(Ucauftragzwei.ArtikelDataGridView.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        ' Same pattern for the first detail grid of Ucauftragzwei, stored in uc6-1.ini.
        Try
            Dim dateiname As String = mypath & "uc6-1.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Ucauftragzwei.DataGridView1.ColumnCount - 1
                datei.WriteLine(Ucauftragzwei.DataGridView1.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        Try
            Dim dateiname As String = mypath & "uc6-3.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Ucauftragzwei.DataGridView2.ColumnCount - 1
                datei.WriteLine(Ucauftragzwei.DataGridView2.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        ' Widths of the order overview grid on Ucuebersicht2 go to uc9.ini.
        Try
            Dim dateiname As String = mypath & "uc9.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Ucuebersicht2.auftragzweiDataGridView.ColumnCount - 1
                datei.WriteLine(Ucuebersicht2.auftragzweiDataGridView.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        ' UcPOS1 has two grids, saved separately as ucpos-1.ini (dgv2) and ucpos-2.ini
        ' (DataGridView1).
        Try
            Dim dateiname As String = mypath & "ucpos-1.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To UcPOS1.dgv2.ColumnCount - 1
                datei.WriteLine(UcPOS1.dgv2.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        Try
            Dim dateiname As String = mypath & "ucpos-2.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To UcPOS1.DataGridView1.ColumnCount - 1
                datei.WriteLine(UcPOS1.DataGridView1.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        ' The customer grid (uc1.ini), article grid (uc2.ini) and repair order grid (ucrepa.ini)
        ' follow.
        Try
            Dim dateiname As String = mypath & "uc1.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Uckundenverwaltung1.DataGridView1.ColumnCount - 1
                datei.WriteLine(Uckundenverwaltung1.DataGridView1.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        Try
            Dim dateiname As String = mypath & "uc2.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Ucartikelverwaltung2.DataGridView1.ColumnCount - 1
                datei.WriteLine(Ucartikelverwaltung2.DataGridView1.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        Try
            Dim dateiname As String = mypath & "ucrepa.ini"
            Dim datei As New System.IO.StreamWriter(dateiname, False)
            For i As Integer = 0 To Ucreparaturauftraege1.DataGridView1.ColumnCount - 1
                datei.WriteLine(Ucreparaturauftraege1.DataGridView1.Columns(i).Width)
            Next
            datei.Close()
        Catch ex As Exception

        End Try

        ' When Start2.beenden is "definitiv", the close happens without a prompt and without the
        ' tmp cleanup or zip backup. Only Timer2 and pw are shut down.
        If Start2.beenden = "definitiv" Then
            Timer2.Stop()

            pw.Close()
            Exit Sub
        Else
            ' The Yes branch is empty on purpose: answering Yes falls through to the backup below,
            ' and any other answer cancels.
            If MessageBox.Show("Möchten Sie SYLERIX-Auftrag wirklich beenden?" & vbNewLine & vbNewLine & "Es wird dann eine automatische Sicherung Ihrer lokalen Datenbank gemacht.", "SYLERIX-Auftrag beenden?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

            Else

                ' Setting e.Cancel keeps the form open. The .ini files written above stay as they
                ' are.
                e.Cancel = True
                If pw.debug = True Then log("F1#32:: Programmende abgebrochen")
                Exit Sub
            End If
        End If

        ' The backup runs only for the SQL CE backend, whose data lives in .sdf files in the
        ' program folder. With MySQL the method goes straight to stopping Timer2.
        If pw.sqlauswahl = "sqlce" Then

            '###########################################################################################################################
            '############################## Datensicherung und löschen aller tmp-Dateien ###############################################
            '###########################################################################################################################
            'es wird ein Datenbank-Backup erstellt und in einer ZIP-Datei verpackt
            '###########################################################################################################################

            mypath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
            If Not mypath.EndsWith("\") Then mypath &= "\"

            If pw.debug = True Then log("F1#69:: starte Speichern")

            ' The archive name carries the day, month, year, hour and minute, so two closes within
            ' the same minute produce the same file name.
            Dim zip7 As String = System.AppDomain.CurrentDomain.BaseDirectory & "sicherung\" & "Sicherung-SYLERIX-Auftrag-" & Now.ToString("dd.MM.yyyy_HH.mm") & ".zip"

            ' The sicherung folder is created first because zip1.Save needs its target directory
            ' to exist.
            If (Not System.IO.Directory.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "sicherung")) Then
                System.IO.Directory.CreateDirectory(System.AppDomain.CurrentDomain.BaseDirectory & "sicherung")
            End If

            ' This searches the program folder and all subfolders for *.tmp and deletes them
            ' permanently. The whole loop is inside one Try, so the first file that cannot be
            ' deleted ends the cleanup without any message.
            Try
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
    mypath, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.tmp")
                    'verarbeiten 
                    My.Computer.FileSystem.DeleteFile(
(foundFile), Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                Next
            Catch ex As Exception
                ' Dialog KEINE ANZEIGE
            End Try


            If pw.debug = True Then log("f1#82:: Programmpfad registriert")

            Dim myFolder As String
            myFolder = System.AppDomain.CurrentDomain.BaseDirectory()

            ' This drops a trailing backslash except on a drive root: "C:\App\" becomes "C:\App",
            ' but "C:\" (length 3) stays as it is.
            If myFolder.EndsWith("\") And myFolder.Length > 3 Then
                myFolder = myFolder.Substring(0, myFolder.Length - 1)
            End If

            Dim dInfo As New System.IO.DirectoryInfo(myFolder)
            If pw.debug = True Then log("f1#93:: Directory Object erstellen")

            ' Only the top level of the program folder is searched for *.sdf; databases in
            ' subfolders are not backed up.
            Dim fileInfos() = dInfo.GetFiles("*.sdf")

            ' DoEvents lets the window repaint while the tmp cleanup and zipping keep the UI
            ' thread busy.
            Application.DoEvents()

            If pw.debug = True Then log("ucback#109:: suche alle *.sdf")

            If pw.debug = True Then log("f1#107:: Fileinfo registriert.")
            Try
                Dim zip1 As Ionic.Zip.ZipFile = New Ionic.Zip.ZipFile
                Using zip1


                    If pw.debug = True Then log("f1#122:: zipfile initialisiert")
                    ' The password is set before any AddFile, because DotNetZip applies
                    ' ZipFile.Password to entries added after it is set.
                    zip1.Password = "<ZIP_PASSWORD>"
                    If pw.debug = True Then log("f1#122:: zip-Passwort gesetzt")
                    For Each ThisFile As System.IO.FileInfo In fileInfos
                        ' The empty directory argument puts each database at the root of the
                        ' archive instead of under its full folder path.
                        zip1.AddFile(System.AppDomain.CurrentDomain.BaseDirectory & ThisFile.Name, "")
                        If pw.debug = True Then log("f1#133:: nehme folgende Datei:" & System.AppDomain.CurrentDomain.BaseDirectory & ThisFile.Name)
                        ' TempFileFolder is where Save stages the archive before writing it. It
                        ' gets the same system temp path on every pass of the loop.
                        zip1.TempFileFolder = System.IO.Path.GetTempPath()
                        If pw.debug = True Then log("f1#137:: zip Temp-pfad:" & zip1.TempFileFolder)
                    Next

                    Try
                        ' "logo.bmp" is a relative path, so it resolves against the current
                        ' working directory rather than BaseDirectory. Its own Try means a failure
                        ' here is only logged and the backup still continues.
                        If File.Exists("logo.bmp") = True Then
                            zip1.AddFile("logo.bmp")
                            If pw.debug = True Then log("f1#145:: zippe logo.bmp dazu")
                        End If
                    Catch ex As Exception
                        If pw.debug = True Then log("f1#150:: zip -logo Fehler!:" & ex.Message)
                    End Try

                    Application.DoEvents()
                    If pw.debug = True Then log("f1#157:: jetzt wird die zip zusammengebaut")

                    ' A threshold of -1 turns off DotNetZip's parallel deflate, so compression
                    ' runs on a single thread.
                    zip1.ParallelDeflateThreshold = -1
                    ' Save writes the whole archive in one step. Leaving the Using block then
                    ' disposes zip1.
                    zip1.Save(zip7)
                End Using
                If pw.debug = True Then log("f1#165:: zip-datei erfolgreich gespeichert")
            Catch ex As Exception
                If pw.debug = True Then log("f1#169:: FEHLER: zip-datei nicht erfolgreich gespeichert." & ex.Message)
                ' A failed backup is reported to the user, but the form still closes afterwards
                ' because e.Cancel is not set.
                MsgBox("Es trat ein Fehler bei der Datensicherung auf:" & ex.Message)
            End Try


        End If ' sqlce

        Application.DoEvents()

        If pw.debug = True Then log("F1#37:: ##### PROGRAMMENDE #####")

        ' On the confirmed path Timer2 is stopped only after the backup, so it keeps running while
        ' the archive is built.
        Timer2.Stop()

    End Sub

    ''' <summary>
    ''' The load order matters: the backend choice must be read before the shared command objects
    ''' are built, and the window size must be read before the user controls are sized.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pw.Visible = False

        Dim x As Integer
        Dim y As Integer

        If pw.debug = True Then log("F1#37:: wird geladen")

        ' sAppPath and dbfile are shared fields. The local db.sdf is always read first, because it
        ' stores the backend choice itself.
        sAppPath = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"

        cmd = New SqlServerCe.SqlCeCommand
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        ' Rebuilding the command from cmd.CommandText copies the still-empty text of the fresh
        ' command and binds the new connection.
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        Try
            ' The first read fetches only sqlauswahl. If row ID 4 is missing or the query fails,
            ' pw.sqlauswahl keeps its previous value.
            cmd.CommandText = "select * from einstellungen where ID = 4"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                ' Each column is checked for DBNull, so a NULL leaves the current value in place
                ' instead of raising an invalid cast.
                If Not IsDBNull(reader("sqlauswahl")) Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' The same row is read again for the backup time and the values of columns d, e and c. A
        ' column name the table lacks makes reader() throw, which skips the remaining assignments
        ' for that row.
        Try
            cmd.CommandText = "select * from einstellungen where ID = 4"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()


                If Not IsDBNull(reader("autobackupzeit")) Then

                    autobackupzeit = reader("autobackupzeit")
                End If

                If Not IsDBNull(reader("d")) Then

                    obbenutzer = reader("d")
                End If
                If Not IsDBNull(reader("e")) Then

                    obpasswort = reader("e")
                End If
                If Not IsDBNull(reader("c")) Then

                    ob = reader("c")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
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
            ' The MySQL connection string is assembled from the pw server, user, port, protocol,
            ' SSL mode, timeout and database fields, all read as they stand at this moment.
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


        ' Whatever the backend, the shared objects are reset to SQL CE on db.sdf so that the
        ' window size query below always reads the local file.
        cmd = New SqlServerCe.SqlCeCommand
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        cmd2 = New SqlServerCe.SqlCeCommand
        con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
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

        ' These are the default width and height, used when the row, the columns or the query is
        ' unavailable.
        x = 1017
        y = 708

        '###############################################
        '##### Fensterposition ###########################
        '###############################################

        If pw.debug = True Then log("F1#69:: rechte original Fensterposition bestimmt")

        'lesen
        Try
            ' The connection and command are rebuilt here: the text is set on the old cmd, the
            ' connection is opened, and then a new cmd is made carrying that text and con. Only
            ' the new cmd runs the reader.
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd.Connection = con
            cmd.CommandText = ("select * from einstellungen where ID=4")
            con.Open()
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            reader = cmd.ExecuteReader()

            While reader.Read()

                If Not IsDBNull(reader("fensterx")) Then
                    ' The database value is converted to Integer implicitly, so a stored value
                    ' that cannot be converted raises an error, which the Catch below only logs.
                    x = reader("fensterx")

                End If
                If Not IsDBNull(reader("fenstery")) Then
                    y = reader("fenstery")

                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F1#97:: rechte Fensterposition aus DB geladen")
        Catch Ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            If pw.debug = True Then log("F1#104:: FEHLER: beim rechte Fensterposition aus DB geladen. " & Ex.Message)
        End Try

        ' Every hosted control gets the same size. If the stored values are 1200 and 800, each
        ' control becomes 1200×800; otherwise each is 1017×708.
        Ucartikelverwaltung2.Size = New Drawing.Size(x, y)
        Start2.Size = New Drawing.Size(x, y)
        Ucallg2.Size = New Drawing.Size(x, y)

        Ucartikelimport2.Size = New Drawing.Size(x, y)

        Uckundenverwaltung1.Size = New Drawing.Size(x, y)
        Uckundenimport2.Size = New Drawing.Size(x, y)
        Ucauftragzwei.Size = New Drawing.Size(x, y)
        UCexport2.Size = New Drawing.Size(x, y)
        UserInventur2.Size = New Drawing.Size(x, y)
        Ucuebersicht2.Size = New Drawing.Size(x, y)
        Ucbackup1.Size = New Drawing.Size(x, y)
        Uceinstellungen2.Size = New Drawing.Size(x, y)
        Uckalender2.Size = New Drawing.Size(x, y)
        Ucreparatur1.Size = New Drawing.Size(x, y)
        Ucreparaturauftraege1.Size = New Drawing.Size(x, y)
        Ucauswertung1.Size = New Drawing.Size(x, y)
        UcPOS1.Size = New Drawing.Size(x, y)
        UcPOSEinstellungen1.Size = New Drawing.Size(x, y)
        Boneinstellungen1.Size = New Drawing.Size(x, y)
        Benutzerverwaltung1.Size = New Drawing.Size(x, y)
        Uconline1.Size = New Drawing.Size(x, y)
        Ucartikelstatistik1.Size = New Drawing.Size(x, y)
        Uclieferanten1.Size = New Drawing.Size(x, y)

        ' From here on the sizes are fixed for the session; nothing in this method reapplies them.
        If pw.debug = True Then log("F1#123:: alle rechte Fensterpositionen gesetzt")




        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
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
            ' The MySQL connection is built but not opened here; the first command that uses it is
            ' what contacts the server.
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
End Class
