' A form for switching between company data sets, each kept as a password-protected zip archive in
' the "firma" folder beside the executable. On load it shows the current short name from the
' einstellungen table of db.sdf and lists the files in that folder. Switching first packs all .sdf
' files in the program folder, plus logo.bmp, into firma\<current short name>.zip. It then
' extracts the selected archive over the program folder and restarts. Creating a company writes
' the typed short name into the template database under sicherung and zips it with its logo, and
' deleting removes one archive.
Imports System.Data.SqlServerCe
Imports IonicZip = Ionic.Zip
Public Class firmawechseln


    Private Sub firmawechseln_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlconn As New SqlCeConnection
        Dim sqlcomm As New SqlCeCommand
        Dim reader As SqlCeDataReader
        Dim pfad As String

        ' Folder of the running assembly; every database, logo and archive path in this form is
        ' built from it.
        pfad = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Pfad immer mit Backslash abschließen
        If pfad.EndsWith("\") = False Then
            pfad = pfad & "\"
        End If

        Dim dbpfad As String = pfad & "db.sdf"

        sqlconn = New SqlCeConnection("Data Source=" & dbpfad & " ; Database Password='ctm5000'")

        Dim firmenname As String = ""

        Try
            sqlconn = New SqlCeConnection("Data Source=" & dbpfad & " ; Database Password='ctm5000'")
            Application.DoEvents()
            sqlcomm.Connection = sqlconn
            sqlcomm.CommandText = "select kurzbezeichnung from einstellungen  "
            sqlconn.Open()
            ' The command is rebuilt from the same text on the opened connection, so this new
            ' object is the one that executes.
            sqlcomm = New SqlCeCommand(sqlcomm.CommandText, sqlconn)

            reader = sqlcomm.ExecuteReader
            ' With several rows the last non-null kurzbezeichnung wins; with no rows or only nulls
            ' the name stays empty.
            While reader.Read
                If Not IsDBNull(reader("kurzbezeichnung")) Then firmenname = reader("kurzbezeichnung")
            End While
            reader.Close()
            sqlconn.Close()
        Catch ex As Exception
            ' Errors are swallowed so the form still opens, just with an empty name label.
            sqlconn.Close()
        End Try

        Label2.Text = firmenname


        Dim Verzeichnis1 As New System.IO.DirectoryInfo(pfad & "firma")
        Dim Datei1 As System.IO.FileInfo

        ' Every file name in firma is listed, not only .zip files; the switch and delete handlers
        ' join these names back onto the firma path.
        For Each Datei1 In Verzeichnis1.GetFiles()
            ListBox1.Items.Add(Datei1.Name)
        Next

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' SelectedItem is Nothing when the list is cleared, and the empty catch then leaves
            ' Label5 as it was.
            Label5.Text = ListBox1.SelectedItem.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Label5 holds the chosen archive's file name and stays empty until the user picks a list
        ' entry.
        If Label5.Text = "" Then
            MsgBox("Bitte erst eine Firma auswählen")
            Exit Sub
        End If

        Dim sqlconn As New SqlCeConnection
        Dim sqlcomm As New SqlCeCommand
        Dim reader As SqlCeDataReader
        Dim pfad As String

        pfad = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Pfad immer mit Backslash abschließen
        If pfad.EndsWith("\") = False Then
            pfad = pfad & "\"
        End If

        Dim dbpfad As String = pfad & "db.sdf"

        sqlconn = New SqlCeConnection("Data Source=" & dbpfad & " ; Database Password='ctm5000'")

        Dim aktfirmenname As String = ""

        Try
            sqlconn = New SqlCeConnection("Data Source=" & dbpfad & " ; Database Password='ctm5000'")
            Application.DoEvents()
            sqlcomm.Connection = sqlconn
            sqlcomm.CommandText = "select kurzbezeichnung from einstellungen "
            sqlconn.Open()
            sqlcomm = New SqlCeCommand(sqlcomm.CommandText, sqlconn)

            ' Same read as on load, but here the name decides which archive receives the current
            ' data; a read error is only shown, so with no name the backup becomes firma\.zip.
            reader = sqlcomm.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kurzbezeichnung")) Then aktfirmenname = reader("kurzbezeichnung")
            End While
            reader.Close()
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try





        Dim Datei1 As System.IO.FileInfo
        Dim Filenamen() As System.IO.FileInfo

        ' ********************   alle Datenbanken sichern   ********************************
        Dim Verzeichnis1 As New System.IO.DirectoryInfo(pfad)
        ' Takes every .sdf in the program folder, not just db.sdf.
        Filenamen = Verzeichnis1.GetFiles("*.sdf")

        Application.DoEvents()

        ' -----------------  jetzt die .zip zusammenstellen  ------------------
        Try
            Using zip As New IonicZip.ZipFile()

                zip.TempFileFolder = System.IO.Path.GetTempPath()
                zip.Password = "@r8UU-2!dfgo)hdmm--1t6Z4"

                ' in der Variablen Filenamen() sind uns nun alle Dateien aus der Dir...
                For Each Datei1 In Filenamen
                    ' The empty archive directory puts each file at the archive root, so a later
                    ' extraction lands it directly in the program folder.
                    zip.AddFile(AppDomain.CurrentDomain.BaseDirectory + Datei1.Name, "")
                Next

                ' logo mit einpacken
                Try
                    ' Any failure adding the logo is ignored and the backup goes on without it.
                    zip.AddFile(pfad & "logo.bmp", "")
                Catch ex As Exception

                End Try


                Application.DoEvents()

                zip.ParallelDeflateThreshold = -1 'May get around some problems with some zip utils.  (if files are already compressed)

                ' Example: a current short name of Nord gives <program folder>\firma\Nord.zip.
                Dim destfile As String = pfad & "firma\" & aktfirmenname & ".zip"

                zip.Save(destfile)

            End Using
        Catch ex As Exception
            sqlconn.Close()
            MsgBox("Es trat ein Fehler beim speichern auf:" & ex.Message)
            ' A failed backup stops here, before anything is extracted, so the current data stays
            ' in place.
            Exit Sub
        End Try

        Application.DoEvents()


        Dim ZielPath As String
        Dim z As IonicZip.ZipEntry
        Try
            ' If the selected archive carries the current short name, this reads the backup just
            ' written and restores the same data.
            Dim ExtractPath As String = pfad & "firma\" & Label5.Text
            ZielPath = pfad
            Using stagesImport As IonicZip.ZipFile = IonicZip.ZipFile.Read(ExtractPath)

                ' The archive password must match the one used when saving, or extraction fails
                ' into the catch below.
                stagesImport.Password = "@r8UU-2!dfgo)hdmm--1t6Z4"
                stagesImport.TempFileFolder = System.IO.Path.GetTempPath()


                For Each z In stagesImport
                    ' Existing files such as db.sdf in the program folder are replaced without
                    ' asking.
                    z.Extract(ZielPath, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
                Next

                Application.DoEvents()
            End Using

            MsgBox("Firma erfolgreich gewechselt." & vbCrLf & "Das Programm startet jetzt neu.")
            ' The restart makes the program reopen with the database just extracted.
            Application.Restart()

        Catch ex As Exception
            MsgBox("Es trat folgender Fehler beim Einspielen der Firma auf: " & ex.Message)
        End Try


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim sqlconn As New SqlCeConnection
        Dim sqlcomm As New SqlCeCommand
        Dim pfad As String

        pfad = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Pfad immer mit Backslash abschließen
        If pfad.EndsWith("\") = False Then
            pfad = pfad & "\"
        End If

        Dim dbpfad As String = pfad & "db.sdf"

        ' This opens the template database under sicherung, not the live db.sdf; dbpfad is unused
        ' in this handler.
        sqlconn = New SqlCeConnection("Data Source=" & pfad & "sicherung\db.sdf ; Database Password='ctm5000'")

        Dim aktfirmenname As String = TextBox1.Text

        ' Checked before the connection is opened, so an empty name touches neither the database
        ' nor the folder.
        If TextBox1.Text = "" Then
            MsgBox("Bitte eine Kurzbezeichnung angeben.")
            Exit Sub
        End If

        Try

            sqlcomm.Connection = sqlconn

            sqlconn.Open()
            ' Only the row with ID 4 is renamed; if no such row exists nothing changes and no
            ' error is raised.
            sqlcomm.CommandText = "UPDATE einstellungen SET kurzbezeichnung = @kurzbezeichnung   where ID = 4 "
            ' The typed name goes in as a parameter instead of being joined into the SQL text.
            sqlcomm.Parameters.AddWithValue("@kurzbezeichnung", aktfirmenname)
            sqlcomm.ExecuteNonQuery()
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            sqlconn.Close()
            Exit Sub
        End Try


        Application.DoEvents()

        Dim Datei1 As System.IO.FileInfo
        Dim Filenamen() As System.IO.FileInfo

        ' ********************   alle Datenbanken sichern   ********************************
        Dim Verzeichnis1 As New System.IO.DirectoryInfo(pfad)
        ' Filenamen is filled, but the archive below is built only from the two sicherung files.
        Filenamen = Verzeichnis1.GetFiles("*.sdf")

        Application.DoEvents()

        ' -----------------  jetzt die .zip zusammenstellen  ------------------
        Try
            Using zip As New IonicZip.ZipFile()

                zip.TempFileFolder = System.IO.Path.GetTempPath()
                zip.Password = "@r8UU-2!dfgo)hdmm--1t6Z4"

                Try
                    ' A missing template db.sdf has already stopped at the update above; a
                    ' missing logo is skipped.
                    zip.AddFile(pfad & "sicherung\db.sdf", "")
                Catch ex As Exception

                End Try

                Try
                    zip.AddFile(pfad & "sicherung\logo.bmp", "")
                Catch ex As Exception

                End Try

                Application.DoEvents()

                zip.ParallelDeflateThreshold = -1 'May get around some problems with some zip utils.  (if files are already compressed)

                ' Example: typing Sued produces firma\Sued.zip holding the renamed template db.sdf
                ' and logo.bmp at its root.
                Dim destfile As String = pfad & "firma\" & aktfirmenname & ".zip"

                zip.Save(destfile)
            End Using

            ' The list is rebuilt from disk so the new archive appears; clearing it also clears
            ' the selection.
            ListBox1.Items.Clear()

            Dim Verzeichnis2 As New System.IO.DirectoryInfo(pfad & "firma")
            For Each Datei1 In Verzeichnis2.GetFiles()
                ListBox1.Items.Add(Datei1.Name)
            Next
        Catch ex As Exception
            sqlconn.Close()
            MsgBox("Es trat ein Fehler beim speichern auf:" & ex.Message)
        End Try

    End Sub

    Private Sub LöschenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LöschenToolStripMenuItem.Click
        Dim vbAntwort As MsgBoxResult

        Dim pfad As String

        pfad = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Pfad immer mit Backslash abschließen
        If pfad.EndsWith("\") = False Then
            pfad = pfad & "\"
        End If

        ' Without a selection there is nothing to delete, and the dialog is not shown.
        If ListBox1.SelectedItem Is Nothing Then Exit Sub

        vbAntwort = MsgBox("Soll folgende Firma wirklich gelöscht werden?" & vbCrLf & ListBox1.SelectedItem.ToString, MsgBoxStyle.YesNo, "Artikel löschen?") ' Frage bei User

        If vbAntwort = vbNo Then Exit Sub ' wenn Nein gedrückt, Raus

        Dim Datei1 As System.IO.FileInfo

        Try

            ' Only the archive file is removed; the data currently extracted in the program folder
            ' stays.
            My.Computer.FileSystem.DeleteFile(pfad & "firma\" & ListBox1.SelectedItem.ToString)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The list is reloaded from disk even when the deletion failed, so it always reflects the
        ' folder's actual contents.
        ListBox1.Items.Clear()

        Dim Verzeichnis1 As New System.IO.DirectoryInfo(pfad & "firma")
        For Each Datei1 In Verzeichnis1.GetFiles()
            ListBox1.Items.Add(Datei1.Name)
        Next
    End Sub
End Class
