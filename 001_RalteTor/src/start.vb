Imports System.IO
Imports System.IO.File
Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports MySqlLib3
Imports System.Data.SqlServerCe
Imports System.Globalization
Imports System.Threading

Public Class start

    ''' <summary>
    ''' Shared ADO.NET objects: start_Load reassigns cmd and reader for every query and
    ''' Button1_Click_1 replaces cmd too, so none of them carries a meaningful value from one call
    ''' to the next.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader

    ''' <summary>
    ''' Both start as a placeholder and are overwritten in start_Load with the assembly folder
    ''' (ending in a backslash) and the full path of db.sdf inside it; Button1_Click_1 relies on
    ''' dbfile having been set there first.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' The connection every step of start_Load opens and closes; it is rebuilt once in the middle
    ''' of the handler, so the probes after the expiry check use a second connection object to the
    ''' same file.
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
    ''' Set to "definitiv" by start_Load right before it closes Form1 because the stored end date
    ''' has passed; nothing else in this class writes it.
    ''' </summary>
    Public beenden As String = ""


    Private db As New MySqlLib3.MySqlLib("http://www.product.example/code/query.php", True)


    ''' <summary>
    ''' Appends one timestamped line to debug.txt in the executable's folder and always returns an
    ''' empty string. The writer is opened in append mode outside the Try, so a failure to open the
    ''' file, such as missing write access, reaches the caller, while an error during the write
    ''' itself is swallowed and the file is still closed. Now is formatted with the thread's current
    ''' culture, so lines written after start_Load applies landesformat follow that stored format.
    ''' </summary>
    Public Function log(text As String) As String

        Dim fileName As String
        Dim filePath As StreamWriter

        fileName = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        ' GetDirectoryName normally drops the trailing backslash but keeps it for a drive root, so
        ' this check yields "C:\App\debug.txt" for "C:\App" and "C:\debug.txt" for "C:\" instead
        ' of a doubled separator.
        If Not fileName.EndsWith("\") Then fileName &= "\"
        Dim logFile As String = fileName & "debug.txt"
        filePath = New StreamWriter(logFile, True)


        Try
            filePath.WriteLine(Now & ":: " & text)

        Catch ex As Exception

        End Try
        ' Closing flushes the buffered line to disk; each call opens and closes the file, so no
        ' handle is held between log entries.
        filePath.Close()
        Return ""
    End Function

    ''' <summary>
    ''' Opens the download page: with only FileName set to a web address, Process.Start goes through
    ''' the shell (UseShellExecute defaults to True on .NET Framework), which hands the address to
    ''' the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If pw.debug = True Then log("ucstart#21:: auf Link vendor.example geklickt")

        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "https://vendor.example/download/sylerix-auftrag/"
        myProcess.Start()
    End Sub

 
    ''' <summary>
    ''' Runs once when the control loads and does all startup work synchronously on the UI thread.
    ''' The order is fixed: locale, code and flag writes, navigation visibility, expiry check, then
    ''' the schema probes. The repeated Application.DoEvents calls let pending paint and input
    ''' messages through between queries so the window keeps redrawing while the database is read.
    ''' </summary>
    Private Sub start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If pw.debug = True Then log("ucstart#39:: lade UCStart ")

        Application.DoEvents()
        ' Installs a freshly constructed culture with the same name as the current one before any
        ' settings are read, so the thread has a defined culture even when row ID 4 carries no
        ' landesformat.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(CultureInfo.CurrentCulture.Name)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Hinzufügen von \ wenn nicht vorhanden
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        ' The connection string below uses this absolute path, so the database is found next to
        ' the executable whatever the process's working directory is.
        dbfile = sAppPath & "db.sdf"

        'updates zählen
        Dim a As Int32 = 0
        ' spende is reused for three things in turn: the stored gespendet flag, a fixed value, and
        ' the reparatur flag. The counter a declared just above collects every failed check in
        ' this handler; at the end only whether it is above zero matters.
        Dim spende As Integer = 0

        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        ' The first SqlCeCommand only supplies an empty CommandText; this command, bound to con,
        ' is the one every query in the first half of the handler reuses by changing CommandText.
        cmd = New SqlCeCommand(cmd.CommandText, DirectCast(con, SqlCeConnection))
        cmd.Connection = con

        Dim landesformat As String = ""
        Dim kbourl As String = ""
        ' Filled from settings row ID 4 and left empty when the row, the column or the value is
        ' missing; an empty code both triggers generation of a new code and disables the expiry
        ' check further down.
        Dim code As String = ""


        Try
            If pw.debug = True Then log("ucstart#56:: Test ob gespendet ")
            ' Row ID 4 is the settings row throughout this class, and every UPDATE below targets
            ' the same row.
            cmd.CommandText = "select * from einstellungen where ID ='4' "
            con.Open()
            reader = cmd.ExecuteReader()
            ' Should several rows come back, the last non-null value of each column wins; IsDBNull
            ' guards each read because assigning DBNull to a String would throw.
            While reader.Read()
                If Not IsDBNull(reader("landesformat")) Then landesformat = reader("landesformat")
                If Not IsDBNull(reader("kbourl")) Then kbourl = reader("kbourl")
                If Not IsDBNull(reader("code")) Then code = reader("code")

            End While
            ' The reader is closed before anything else runs on this connection, since the
            ' fallback UPDATE in the inner Catch executes while con is still open.
            reader.Close()

            If landesformat <> "" Then
                Try
                    ' An unknown culture name makes the CultureInfo constructor throw; the inner
                    ' Catch then tells the user, falls back to the current culture and writes its
                    ' name back to row ID 4 so the next start does not fail the same way. Example:
                    ' a stored name the runtime does not know is replaced by the current name,
                    ' such as "de-DE".
                    Thread.CurrentThread.CurrentCulture = New CultureInfo(landesformat)

                Catch ex As Exception
                    MsgBox(ex.Message & vbNewLine & vbNewLine & "Die Landestypische Formatvorlagen werden auf den passenden Standard zurückgesetzt." & vbNewLine & "-->>  ( " & CultureInfo.CurrentCulture.Name & " )")
                    Thread.CurrentThread.CurrentCulture = New CultureInfo(CultureInfo.CurrentCulture.Name)
                    cmd.CommandText = "UPDATE einstellungen SET landesformat = '" & CultureInfo.CurrentCulture.Name & "'   where ID = '4' "
                    cmd.ExecuteNonQuery()
                End Try

            End If
            ' con is closed only after the possible fallback UPDATE, because that UPDATE needs the
            ' connection opened above.
            con.Close()

        Catch ex As Exception
            ' Closing the reader is wrapped separately because the failure may have come from
            ' ExecuteReader itself, before reader held a usable object; in every case con is
            ' closed and a is raised so the update form is shown later.
            Try
                reader.Close()
            Catch ex2 As Exception

            End Try

            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#76:: FEHLER beim einlesen aus der DB nach landesformat " & ex.Message)
        End Try

        Try
            If pw.debug = True Then log("ucstart#56:: Test ob gespendet ")
            ' Reads gespendet from all settings rows; the last non-null value ends up in spende,
            ' and any failure leaves it at 0.
            cmd.CommandText = "select gespendet from einstellungen"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("gespendet")) Then spende = reader("gespendet")

            End While
            reader.Close()

            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#76:: FEHLER beim einlesen aus der DB ob schon gespendet wurde " & ex.Message)
        End Try

        ' One open connection serves both UPDATEs below; each has an empty Catch, so a missing
        ' column or failed write does not stop startup.
        con.Open()
        If code Is Nothing Or code = "" Then

            Dim Zufall As New System.Random
            ' Random.Next excludes its upper bound, so Zahl is a nine-digit number from 100000000
            ' to 999999999, stored as text. Only the database row is updated; the local code stays
            ' empty for the rest of this handler, so on the run that generates a code the expiry
            ' check below is still skipped.
            Dim Zahl As Integer = Zufall.Next(100000000, 1000000000)
            Dim Erg As String = Zahl

            Try

                cmd.CommandText = "UPDATE einstellungen SET code = '" & Erg & "'   where ID = '4' "
                cmd.ExecuteNonQuery()

            Catch

            End Try
        End If

        ' Writes the flag as 1 into row ID 4 whenever the value read was anything else, including
        ' the 0 left by a failed read.
        If spende <> 1 Then
            Try
                cmd.CommandText = "UPDATE einstellungen SET gespendet = '1'   where ID = '4' "
                cmd.ExecuteNonQuery()

            Catch

            End Try
        End If
        ' The connection opened for the two UPDATEs is closed here so the next Try can open it
        ' again without an already-open error.
        con.Close()
        spende = 1

        If spende = 1 Then
            If pw.debug = True Then log("ucstart#83:: Vollversion ")
            ' In this branch Form1's Timer2 is stopped, the e-mail menu item in Uckalender2 and
            ' CheckBox4 in Ucauftragzwei are enabled, and the status bar shows a thank-you text.
            Form1.Timer2.Enabled = False

            Form1.Uckalender2.PerEMailToolStripMenuItem.Enabled = True
            Form1.Ucauftragzwei.CheckBox4.Enabled = True

            Form1.ToolStripStatusLabel1.Text = "Vielen Dank das Sie SYLERIX-Auftrag nutzen."
        Else
            If pw.debug = True Then log("ucstart#89:: Testversion ")
            Form1.IchHabeGespendetToolStripMenuItem.Enabled = True
            Form1.Uckalender2.PerEMailToolStripMenuItem.Enabled = False
            Form1.Ucauftragzwei.CheckBox4.Enabled = False
            LinkLabel2.Visible = True
            Try

                If pw.debug = True Then log("F1#439:: WERB - starte Webbrowser")

            Catch ex As Exception
                If pw.debug = True Then log("F1#442:: FEHLER:  WERB - starte Webbrowser " & ex.Message)
            End Try

        End If

        ' spende is reset first so that a failed read or a null column counts as not enabled; the
        ' value read here only decides which debug line is written.
        spende = 0
        Try
            If pw.debug = True Then log("ucstart#56:: Test ob reparatur freigeschaltet ")
            cmd.CommandText = "select reparatur from einstellungen"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("reparatur")) Then spende = reader("reparatur")
            End While
            reader.Close()

            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#76:: FEHLER beim einlesen aus der DB ob reparatur freigeschaltet wurde " & ex.Message)
        End Try
        If spende = 1 Then
            If pw.debug = True Then log("ucstart#83:: Benutzer hat reparatur freigeschaltet ")

        Else
            If pw.debug = True Then log("ucstart#89:: Benutzer hat reparatur nicht freigeschaltet ")
        End If


        Application.DoEvents()

        Dim endval As String = ""

        ' Visibility defaults are True, so a null value, a missing row or a failed read leaves the
        ' matching navigation item visible. Because select * is read column by column, a missing
        ' column throws at that read: settings read before it keep their values and the later ones
        ' keep their defaults.
        Dim stdgsichtbarimport As Boolean = True
        Dim stdgsichtbarkalender As Boolean = True
        Dim stdgsichtbarreparaturauftrag As Boolean = True
        Dim stdgsichtbarpos As Boolean = True
        Dim stdgsichtbarfinanz As Boolean = True
        Try
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("sichtbarimport")) Then stdgsichtbarimport = reader("sichtbarimport")
                If Not IsDBNull(reader("sichtbarkalender")) Then stdgsichtbarkalender = reader("sichtbarkalender")
                If Not IsDBNull(reader("sichtbarreparaturauftrag")) Then stdgsichtbarreparaturauftrag = reader("sichtbarreparaturauftrag")
                If Not IsDBNull(reader("sichtbarpos")) Then stdgsichtbarpos = reader("sichtbarpos")

                ' endval holds gueltigbis as text; it stays empty when the value is null, the row
                ' is missing or the read fails.
                If Not IsDBNull(reader("gueltigbis")) Then endval = reader("gueltigbis")
                If Not IsDBNull(reader("sichtbarfinanz")) Then stdgsichtbarfinanz = reader("sichtbarfinanz")

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            ' Here con is closed before the reader; both happen whether the failure came from
            ' opening, executing or reading.
            reader.Close()
        End Try
        ' Each flag drives one item of Form1's navigation pane: import to VNavPaneItem4, kalender
        ' to VNavPaneItem6, reparaturauftrag to VNavPaneItem7, pos to VNavPaneItem8 and finanz to
        ' VNavPaneItem9.
        If stdgsichtbarimport = True Then
            Form1.VNavPaneItem4.Visible = True
        Else
            Form1.VNavPaneItem4.Visible = False
        End If


        If stdgsichtbarkalender = True Then
            Form1.VNavPaneItem6.Visible = True
        Else
            Form1.VNavPaneItem6.Visible = False
        End If

        If stdgsichtbarreparaturauftrag = True Then
            Form1.VNavPaneItem7.Visible = True
        Else
            Form1.VNavPaneItem7.Visible = False
        End If

        If stdgsichtbarpos = True Then
            Form1.VNavPaneItem8.Visible = True
        Else
            Form1.VNavPaneItem8.Visible = False
        End If


        If stdgsichtbarfinanz = True Then
            Form1.VNavPaneItem9.Visible = True
        Else
            Form1.VNavPaneItem9.Visible = False
        End If


        ' With no code stored, the end date is replaced by one far in the future, so the
        ' comparison below cannot report expiry.
        If code = "" Then
            endval = "2999-01-01 00:00:00"

        End If


        Try

            ' The String is compared with a Date by converting it with the current thread culture,
            ' the one just taken from landesformat. An empty or unparsable endval makes the
            ' conversion throw, the empty Catch swallows it and no expiry message appears.
            ' Example: "2999-01-01 00:00:00" parses, is later than Now, and nothing happens.
            If endval < Now Then

                MsgBox("Ihr Softwareabonnement ist abgelaufen." + vbNewLine + "Um es zu erneuern besuchen Sie uns im Internet unter:" + vbNewLine + "https ://product.example")
                ' beenden already holds "definitiv" when Form1.Close is called, so Form1's closing
                ' sees it; no Exit Sub follows, so the remainder of this handler still runs.
                beenden = "definitiv"
                Form1.Close()

            End If
        Catch ex As Exception

        End Try

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Hinzufügen von \ wenn nicht vorhanden
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"

        cmd = New SqlCeCommand
        ' From here a new connection and command replace the fields, and every probe below uses
        ' this pair. Each probe sets CommandText, opens con, reads, then closes the reader and
        ' con, so con must be closed again before the next probe opens it.
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, DirectCast(con, SqlCeConnection))
        cmd.Connection = con


        If pw.debug = True Then log("ucstart#143:: auf notwendige Datenbankupdates prüfen ")

        'Seite1.zählt die up dates

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"


        ' l2 receives whatever each probe reads; for most probes the value itself is ignored and
        ' only whether the query raised an exception matters.
        Dim l2 As String = ""


        '********************** Version 1.52 ***************************
        If pw.debug = True Then log("ucstart#157:: teste auf Version 1.52 ")
        Try
            ' A probe that names a column fails at ExecuteReader when the column or its table is
            ' absent, whatever the row count; the Catch closes con and adds one to a. An existing
            ' but empty table counts as present, because the column list is checked when the
            ' command runs, not when rows are read.
            cmd.CommandText = "select projektnummer from auftrag "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("projektnummer")) Then l2 = reader("projektnummer")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#178:: 1.52 vorhanden ")
        Catch
            con.Close()
            If pw.debug = True Then log("ucstart#184:: 1.52 nicht vorhanden ")
            a = a + 1
        End Try


        '********************** Version 1.55 ***************************
        Application.DoEvents()
        ' l2 is cleared before each probe so a value from the previous probe cannot pass for this
        ' one.
        l2 = ""
        If pw.debug = True Then log("ucstart#193:: teste auf Version 1.55 ")
        Try

            Application.DoEvents()

            cmd.CommandText = "select fensterx from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("fensterx")) Then l2 = reader("fensterx")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#214:: 1.55 vorhanden ")
        Catch
            con.Close()
            If pw.debug = True Then log("ucstart#219:: 1.55 nicht vorhanden ")
            a = a + 1
        End Try

        '********************** Version 1.56 ***************************
        Application.DoEvents()
        l2 = ""
        If pw.debug = True Then log("ucstart#230:: teste auf Version 1.56 ")
        Try

            Application.DoEvents()

            cmd.CommandText = "select tbzusatztext from auftrag "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("tbzusatztext")) Then l2 = reader("tbzusatztext")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#251:: 1.56 vorhanden ")
        Catch
            con.Close()
            If pw.debug = True Then log("ucstart#257:: 1.56 nicht vorhanden ")
            a = a + 1
        End Try


        '********************** Version 1.58 ***************************
        Application.DoEvents()
        l2 = ""
        If pw.debug = True Then log("ucstart#230:: teste auf Version 1.58")
        Try

            Application.DoEvents()

            cmd.CommandText = "select sg1 from auftrag "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("sg1")) Then l2 = reader("sg1")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#289:: 1.58 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#296:: 1.58 nicht vorhanden ")
        End Try


        '********************** Version 1.59 ***************************
        Application.DoEvents()
        l2 = ""
        If pw.debug = True Then log("ucstart#307:: teste auf Version 1.59")
        Try

            Application.DoEvents()

            ' Here the table and column are known to exist; what is tested is whether a formular
            ' row with this name is present.
            cmd.CommandText = "select * from formular where name='leeresextratextfeld'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()
            Dim chad1 As Double
            ' The Double conversion is the actual test: if no formular row with that name exists,
            ' l2 is still "" and converting it throws, so the Catch counts the row as missing.
            ' Example: l2 = "17" converts to 17.0 and passes; l2 = "" raises InvalidCastException
            ' and adds one to a.
            chad1 = l2
            If pw.debug = True Then log("ucstart#330:: 1.59 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#337:: 1.59 nicht vorhanden ")
        End Try


        '********************** Version 1.61 ***************************
        Application.DoEvents()
        If pw.debug = True Then log("ucstart#344:: teste auf Version 1.61")
        l2 = ""
        Try

            Application.DoEvents()

            cmd.CommandText = "select * from formular where name='falz1'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()

            Dim chad1 As Double
            ' The same conversion test as above, here for the formular row named falz1.
            chad1 = l2
            If pw.debug = True Then log("ucstart#370:: 1.61 nicht vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#377:: 1.61 nicht vorhanden ")
        End Try


        '********************** Version 1.62 ***************************
        Application.DoEvents()
        l2 = ""
        If pw.debug = True Then log("ucstart#386:: teste auf Version 1.62")
        Try

            Application.DoEvents()

            cmd.CommandText = "select * from formular where name='pos'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()
            Dim chad1 As Double
            ' The same conversion test, here for the formular row named pos.
            chad1 = l2
            If pw.debug = True Then log("ucstart#410:: 1.62 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#418:: 1.62 nicht vorhanden ")
        End Try


        '********************** Version 1.63 ***************************
        l2 = ""
        If pw.debug = True Then log("ucstart#386:: teste auf Version 1.63")
        Try

            Application.DoEvents()

            ' With select * the probe only fails if the kalender table itself cannot be queried;
            ' reader("id") would throw if the table lacked that column.
            cmd.CommandText = "select * from kalender "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#453:: 1.63 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#460:: 1.63 nicht vorhanden ")
        End Try

        Application.DoEvents()
        l2 = ""

        '********************** Version 1.63 ***************************
        l2 = ""
        If pw.debug = True Then log("ucstart#386:: teste auf Version 1.63")
        Try

            Application.DoEvents()

            cmd.CommandText = "select * from kalender "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#505:: 1.63 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#512:: 1.63 nicht vorhanden ")
        End Try


        '********************** Version 1.64 ***************************
        Application.DoEvents()
        l2 = ""
        If pw.debug = True Then log("ucstart#521:: teste auf Version 1.64")
        Try

            Application.DoEvents()

            ' With select * a missing anrede column is only noticed when reader("anrede") is read
            ' inside the loop, which throws into the Catch; if einstellungen had no rows at all
            ' the loop would not run and the probe would pass.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("anrede")) Then l2 = reader("anrede")
            End While
            reader.Close()
            con.Close()

            If pw.debug = True Then log("ucstart#547:: 1.64 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 1.64 nicht vorhanden ")
        End Try


        '********************** Version 1.65 ***************************
        Application.DoEvents()
        l2 = ""

        Try

            Application.DoEvents()

            ' Only checks that the kostenvoranschlag table can be queried: an existing table
            ' without a row of ID 1 still passes, and this probe writes no debug line.
            cmd.CommandText = "select * from kostenvoranschlag where ID=1"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")

            End While
            reader.Close()
            con.Close()
        Catch
            con.Close()
            a = a + 1

        End Try

        '********************** Version 1.65 ***************************
        l2 = ""
        If pw.debug = True Then log("ucstart#521:: teste auf Version 1.65")
        Try

            Application.DoEvents()

            cmd.CommandText = "select * from formular where name = 'einheittext' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()

            Dim chad1 As Double
            ' The same conversion test, here for the formular row named einheittext.
            chad1 = l2
            If pw.debug = True Then log("ucstart#547:: 1.65 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 1.65 nicht vorhanden ")
        End Try
        Try

            Application.DoEvents()
            ' Only the payment terms box is cleared here; the four unit lists filled below only
            ' receive added items.
            Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Items.Clear()
            Application.DoEvents()
            cmd.CommandText = "select * from einheit order by einheit asc"
            con.Open()

            reader = cmd.ExecuteReader()
            While reader.Read()

                ' Each unit from einheit is added in ascending order to four separate lists:
                ' Ucallg2, Ucartikelverwaltung2, Ucauftragzwei and Ucreparatur1.
                If Not IsDBNull(reader("einheit")) Then Form1.Ucallg2.ListBox1.Items.Add(reader("einheit"))
                If Not IsDBNull(reader("einheit")) Then Form1.Ucartikelverwaltung2.cbeinheit.Items.Add(reader("einheit"))
                If Not IsDBNull(reader("einheit")) Then Form1.Ucauftragzwei.cbeinheit.Items.Add(reader("einheit"))
                If Not IsDBNull(reader("einheit")) Then Form1.Ucreparatur1.cbeinheit.Items.Add(reader("einheit"))

            End While
            ' "Textzeile" is appended after all database units and only to the Ucauftragzwei list,
            ' so it is always the last entry there.
            Form1.Ucauftragzwei.cbeinheit.Items.Add("Textzeile")
            reader.Close()
            con.Close()

        Catch
            ' A failure while loading units is counted in a just like a missing schema piece.
            a = a + 1

        End Try


        '********************** Version 1.68***************************
        If pw.debug = True Then log("ucstart#521:: teste auf Version 1.68")
        Try

            Application.DoEvents()

            ' This probe and the formularangebot probe below are both tagged 1.68 in the log; each
            ' failure adds one to a on its own.
            cmd.CommandText = "select bezahlt from auftragzwei  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("bezahlt")) Then l2 = reader("bezahlt")
            End While
            reader.Close()
            con.Close()


            If pw.debug = True Then log("ucstart#547:: 1.68 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 1.68 nicht vorhanden ")
        End Try


        Try

            Application.DoEvents()

            cmd.CommandText = "select id from formularangebot  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()


            If pw.debug = True Then log("ucstart#547:: 1.68 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 1.68 nicht vorhanden ")
        End Try


        '********************** Version 2.01***************************
        Try

            Application.DoEvents()

            cmd.CommandText = "select kurzbezeichnung from einstellungen  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("kurzbezeichnung")) Then l2 = reader("kurzbezeichnung")
            End While
            reader.Close()
            con.Close()
            ' On success the stored kurzbezeichnung is appended to Form1's title after a spaced
            ' dash.
            Form1.Text = Form1.Text & "     -     " & l2

            If pw.debug = True Then log("ucstart#547:: 2.01 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 2.01 nicht vorhanden ")
        End Try


        If pw.debug = True Then log("ucstart#157:: teste auf Version 2.01 ")

        '********************** Version 2.02***************************
        Try

            Application.DoEvents()

            cmd.CommandText = "select id from reparaturstart  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()

            If pw.debug = True Then log("ucstart#547:: 2.02 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 2.02 nicht vorhanden ")
        End Try

        '********************** Version 2.04***************************
        l2 = ""


        If pw.debug = True Then log("ucstart#157:: teste auf Version 2.04 ")
        Try

            Application.DoEvents()

            cmd.CommandText = "select waehrung from einstellungen  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("waehrung")) Then l2 = reader("waehrung")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#547:: 2.04 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 2.04 nicht vorhanden ")
        End Try
        Try

            Application.DoEvents()

            cmd.CommandText = "select id from formular where name = 'gesamtbruttounterstreichen'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()

            Dim chad1 As Double
            ' The same conversion test, here for the formular row named
            ' gesamtbruttounterstreichen.
            chad1 = l2

            If pw.debug = True Then log("ucstart#547:: 2.04 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#554:: 2.04 nicht vorhanden ")
        End Try


        '********************** Version 2.06***************************
        l2 = ""
        If pw.debug = True Then log("ucstart#1157:: teste auf Version 2.06 ")
        Try

            Application.DoEvents()

            cmd.CommandText = "select sqlauswahl from einstellungen  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("sqlauswahl")) Then l2 = reader("sqlauswahl")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#1144:: 2.06 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#1154:: 2.06 nicht vorhanden ")
        End Try

        '********************** Version 2.08***************************
        l2 = ""
        If pw.debug = True Then log("ucstart#1157:: teste auf Version 2.08 ")
        Try

            Application.DoEvents()

            cmd.CommandText = "select kategorie from artikel  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("kategorie")) Then l2 = reader("kategorie")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#1196:: 2.08 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#1203:: 2.08 nicht vorhanden ")
        End Try

        '********************** Version 3.00***************************
        l2 = ""
        If pw.debug = True Then log("ucstart#1157:: teste auf Version 3.00 ")
        Try

            Application.DoEvents()

            cmd.CommandText = "select meldebestand from artikel  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("meldebestand")) Then l2 = reader("meldebestand")
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("ucstart#1196:: 3.00 vorhanden ")
        Catch
            con.Close()
            a = a + 1
            If pw.debug = True Then log("ucstart#1203:: 3.00 nicht vorhanden ")
        End Try


        '********************** Version 3.01***************************
        l2 = ""
        Try

            ' This read has no counting of its own in its Catch; the lokaleid value is judged by
            ' the check that follows.
            cmd.CommandText = "select lokaleid from einstellungen"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lokaleid")) Then l2 = reader("lokaleid")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

        End Try
        Try
            ' lokaleid must convert to an integer of at least 1. An empty l2 (null value, no rows
            ' or failed read) makes CInt throw, and "0" or a negative value fail the comparison;
            ' both add one to a, while "3" passes.
            If CInt(l2) < 1 Then
                a = a + 1
            End If
        Catch ex As Exception
            a = a + 1
        End Try

        '********************** Version 3.10 ***************************
        l2 = ""
        Try

            ' From here the probes also close the reader in their Catch blocks, besides closing
            ' con and counting.
            cmd.CommandText = "select wz from auftragzwei"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("wz")) Then l2 = reader("wz")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            a = a + 1

        End Try

        '********************** Version 3.11 ***************************
        l2 = ""

        Try

            cmd.CommandText = "select pin from kassenlade"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("pin")) Then l2 = reader("pin")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            a = a + 1

        End Try

        '********************** Version 3.11 ***************************
        l2 = ""

        Try

            cmd.CommandText = "select smsrep from auftrag"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("smsrep")) Then l2 = reader("smsrep")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            a = a + 1

        End Try


        '********************** Version 3.20 ***************************
        l2 = ""

        Try

            cmd.CommandText = "select mobil from reparaturauftrag"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("mobil")) Then l2 = reader("mobil")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            a = a + 1

        End Try


        Dim lix2 As Int32 = -1

        Try


            ' lix2 starts at -1 and only changes when a formular row named dynamic has a non-null
            ' lix; a value still at -1 after the loop counts as a missing row. The check sits
            ' inside the Try, before the reader is closed.
            cmd.CommandText = "select lix from formular where name = 'dynamic'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lix")) Then lix2 = reader("lix")
            End While
            If lix2 = -1 Then a = a + 1
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        '*********************UPDATE 3.30 *********************
        l2 = ""
        lix2 = -1
        Try

            ' Probes the users table for the bearbeitbar column; a missing column or table is
            ' counted like every other failed probe.
            cmd.CommandText = "select bearbeitbar from users "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("bearbeitbar")) Then l2 = reader("bearbeitbar")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try
        '*********************UPDATE 3.30 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select rgname from users "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("rgname")) Then l2 = reader("rgname")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        Try

            cmd.CommandText = "select mitarbeiter from woerterbuch "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("mitarbeiter")) Then l2 = reader("mitarbeiter")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '*********************UPDATE 3.50 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select id from onlinekassenbuch "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then l2 = reader("id")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '*********************UPDATE 3.50 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select kbourl from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("kbourl")) Then l2 = reader("kbourl")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        '*********************UPDATE 3.51 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select artikelstatistik from users "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("artikelstatistik")) Then l2 = reader("artikelstatistik")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '*********************UPDATE 3.51 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select lieferant from statistik "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lieferant")) Then l2 = reader("lieferant")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        l2 = ""
        lix2 = -1
        If pw.debug = True Then log("ucstart#674:: UCStart geladen ")

        '*********************UPDATE 3.52 *********************
        l2 = ""
        lix2 = -1
        Try

            ' Restricted to row ID 4, but counting depends only on whether passwortschl can be
            ' selected at all.
            cmd.CommandText = "select passwortschl from einstellungen where ID = '4' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("passwortschl")) Then l2 = reader("passwortschl")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        l2 = ""
        lix2 = -1
        If pw.debug = True Then log("ucstart#674:: UCStart geladen ")

        '*********************UPDATE 3.52 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select ecauf from kasselokal  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("ecauf")) Then l2 = reader("ecauf")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        l2 = ""
        lix2 = -1
        If pw.debug = True Then log("ucstart#674:: UCStart geladen ")

        '*********************UPDATE 3.52*********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select lix from formular  where name = 'empfaengermobil'  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lix")) Then l2 = reader("lix")
            End While
            reader.Close()
            con.Close()
            ' An empty l2 after the loop means no formular row named empfaengermobil or a null
            ' lix, which is counted the same as a failed query.
            If l2 = "" Then
                a = a + 1
            End If
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '*********************UPDATE 3.52 *********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select firma from lieferanten "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("firma")) Then l2 = reader("firma")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select uc9rg from einstellungen where id='4' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("uc9rg")) Then l2 = reader("uc9rg")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '*********************UPDATE 3.60*********************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select lix from formular  where name = 'lochmarke' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lix")) Then l2 = reader("lix")
            End While
            reader.Close()
            con.Close()
            ' Same row test as above, for the formular row named lochmarke.
            If l2 = "" Then
                a = a + 1
            End If
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        '*******************AB HIER

        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select steuerp from kassenbuch  "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("steuerp")) Then l2 = reader("steuerp")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '*********************UPDATE 3.80 *********************
        l2 = ""
        Try

            cmd.CommandText = "select lix from formular where name = 'gesamtbetragvonlinks' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lix")) Then l2 = reader("lix")
            End While
            reader.Close()
            con.Close()
            ' Same row test, for the formular row named gesamtbetragvonlinks.
            If l2 = "" Then
                a = a + 1
            End If
        Catch ex As Exception
            reader.Close()
            con.Close()
            a = a + 1
        End Try

        '********************** Version 3.21 ***************************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select einheit from artikel "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("einheit")) Then l2 = reader("einheit")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try


        '********************** Version 3.21 ***************************
        l2 = ""
        lix2 = -1
        Try

            cmd.CommandText = "select keinwarenbestandabziehen from artikel "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("keinwarenbestandabziehen")) Then l2 = reader("keinwarenbestandabziehen")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            a = a + 1
        End Try

        '********************** Version 3.22 ***************************
        l2 = ""
        lix2 = -1

        Try

            cmd.CommandText = "select lix from formular where name = 'produktbild' "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("lix")) Then l2 = reader("lix")
            End While
            reader.Close()
            con.Close()
            ' Same row test, for the formular row named produktbild.
            If l2 = "" Then
                a = a + 1
            End If
        Catch ex As Exception
            reader.Close()
            con.Close()
            a = a + 1
        End Try

        l2 = ""
        lix2 = -1


        If pw.debug = True Then log("ucstart#674:: UCStart geladen ")


        ' The size of a does not matter, only that at least one settings read or probe failed; the
        ' debug log names this case as an update being needed before Form10 is shown.
        If a > 0 Then
            Form10.Show()
            If pw.debug = True Then log("ucstart#456:: Update notwendig ")
        Else
            If pw.debug = True Then log("ucstart#460:: kein Update notwendig ")
        End If


    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "http://www.partner.example/"

        myProcess.Start()

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs)
        If pw.debug = True Then log("ucstart#478:: Partner-Bild geklickt ")

        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "http://www.advertiser.example"

        myProcess.Start()
    End Sub

    ''' <summary>
    ''' "setup.exe" is a relative path, so the delete, download and start all use the process's
    ''' current directory, not the assembly folder used for db.sdf. An old copy is removed before
    ''' the download; a failed download resets the cursor, shows a message and leaves without
    ''' closing pw, while a failed start only shows a message and pw.Close still runs.
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs)

        Cursor = Cursors.WaitCursor
        Application.DoEvents()

        Try
            If System.IO.File.Exists("setup.exe") Then
                System.IO.File.Delete("setup.exe")
            End If
            My.Computer.Network.DownloadFile("https://www.product.example/downloads/setup.exe", "setup.exe")
        Catch
            Cursor = Cursors.Default
            MsgBox("Es ist ein Fehler beim Download aufgetreten. Bitte versuchen Sie es später noch einmal.")
            Exit Sub
        End Try

        Try
            Dim myProcess As New System.Diagnostics.Process
            myProcess.StartInfo.FileName = "setup.exe"
            myProcess.Start()
        Catch
            MsgBox("Update fehlgeschlagen. Bitte versuchen Sie es erneut.")
        End Try
        pw.Close()


    End Sub

    ''' <summary>
    ''' Opens the manual page in the default browser through the shell, after a debug line when
    ''' logging is on.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        If pw.debug = True Then log("ucstart#494:: Link SYLERIX-Auftrag Handbuch angeklickt ")

        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "http://www.vendor.example/sylerix-auftrag/handbuch.html"
        myProcess.Start()
    End Sub

    ''' <summary>
    ''' Counts rows in Information_Schema.Columns whose table name equals TableName and whose column
    ''' name matches FieldName with LIKE, so % and _ in FieldName act as wildcards. Any error,
    ''' including a missing database file, gives False, and so does a Nothing result. Example:
    ''' ("artikel", "meldebestand") returns True when that column exists, and ("artikel", "mel%")
    ''' matches any column starting with mel.
    ''' </summary>
    Public Function dbFieldExists(TableName As String, FieldName As String) As Boolean
        Application.DoEvents()
        If pw.debug = True Then log("ucstart#506:: dbFieldexists ausgeführt ")
        Dim fileName As String
        Dim tempFile As String
        fileName = ""
        tempFile = ""

        fileName = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Hinzufügen von \ wenn nicht vorhanden
        If Not fileName.EndsWith("\") Then fileName &= "\"
        ' The path is built the same way as in start_Load, so this method finds the same db.sdf
        ' next to the executable.
        tempFile = fileName & "db.sdf"
        Dim bReturnValue As Boolean

        Try
            ' Using disposes, and so closes, the connection even when a query throws; this method
            ' opens its own connection and never touches the shared con or cmd fields.
            Using cn As New SqlCeConnection()
            cn.ConnectionString = "datasource = " & tempFile & " ; Database Password='DB_PASSWORD'"
            cn.Open()

            Dim cmd As New SqlCeCommand("Select Count(COLUMN_NAME) " _
            & "FROM Information_Schema.Columns " _
            & "WHERE TABLE_NAME= @TableName AND " _
            & "Column_Name LIKE @FieldName ", cn)

            ' The names are passed as parameters, so TableName and FieldName are never spliced
            ' into the SQL text.
            cmd.Parameters.AddWithValue("@TableName", TableName)
            cmd.Parameters.AddWithValue("@FieldName", FieldName)


            Dim count As Object = cmd.ExecuteScalar()

            If count IsNot Nothing Then
                ' ExecuteScalar returns the COUNT as an object; Convert.ToInt32 turns it into an
                ' integer, and any value above zero means at least one matching column exists.
                bReturnValue = Convert.ToInt32(count) > 0

            Else
                bReturnValue = False

            End If
            End Using

        Catch ex As Exception
            bReturnValue = False

        End Try

        Return bReturnValue
    End Function

    ''' <summary>
    ''' Opens the online backup page through the shell after writing a debug line when logging is
    ''' on.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        If pw.debug = True Then log("ucstart#544:: Link SYLERIX-Onlinebackup angeklickt ")

        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "http://www.vendor.example/onlinebackup.html"
        myProcess.Start()
    End Sub


    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Handles LinkLabel2, the label start_Load makes visible in its else branch, and opens the
    ''' shop page in the default browser.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked_2(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "http://shop.vendor.example"

        myProcess.Start()
    End Sub

    ''' <summary>
    ''' Shows the netzwerktest form, then runs a trial query on einheit through a separate
    ''' connection built from dbfile, which start_Load must already have set. Errors are logged when
    ''' debugging and shown in a message box; the value read into l is not used further.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

        netzwerktest.Show()

        Dim l As String = ""
        cmd = New SqlCeCommand
        Try

            ' This local con hides the shared field, so the connection used by start_Load is left
            ' alone; the shared cmd field is replaced, though.
            Dim con As DbConnection = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")

            cmd.CommandText = "select * from einheit"
            con.Open()
            ' The command is recreated with the same text after con.Open so it is bound to the
            ' local connection; the earlier SqlCeCommand only carried the query text.
            cmd = New SqlCeCommand(cmd.CommandText, DirectCast(con, SqlCeConnection))
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("einheit")) Then l = reader("einheit")

            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            If pw.debug = True Then log("ucstart#76:: FEHLER beim einlesen aus der DB nach landesformat " & ex.Message)
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the setup download address through the shell, which passes it to the default browser
    ''' or download handler.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)

        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "http://www.vendor.example/sylerix-auftrag/setup.exe"

        myProcess.Start()

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub start_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Opens a hosted donation page in the default browser through the shell.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        Dim myProcess As New System.Diagnostics.Process

        myProcess.StartInfo.FileName = "https://www.paypal.com/donate/?hosted_button_id=PAYPAL_BUTTON_ID"
        myProcess.Start()

    End Sub
End Class
