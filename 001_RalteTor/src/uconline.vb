Imports System.IO

''' <summary>
''' User control that checks the configured online account against a remote user table. It lists the
''' company's users, loads a chosen user's unbilled entries from the remote daten table into
''' DataGridView1, and copies them into the local onlinekassenbuch table. Local access runs through
''' the shared cmd/con pair, whose provider is picked in uconline_Load; remote access runs through
''' db.
''' </summary>
Public Class uconline
    Public parameters As Data.Common.DbParameter
    Public parameters2 As Data.Common.DbParameter
    Public para1 As Data.Common.DbParameter
    Public para2 As Data.Common.DbParameter
    Public para3 As Data.Common.DbParameter
    Public para4 As Data.Common.DbParameter
    Public para5 As Data.Common.DbParameter
    ''' <summary>
    ''' cmd and con are shared by every handler. Each block opens con, runs cmd and closes con
    ''' again, so a block that leaves con open makes the next con.Open in another block throw.
    ''' </summary>
    Public cmd As Data.Common.DbCommand
    Public reader As Data.Common.DbDataReader
    ''' <summary>
    ''' Both hold "x" until uconline_Load replaces them with the executable's folder and the db.sdf
    ''' path inside it.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"



    ''' <summary>
    ''' Bound to the local file at first, then possibly rebound to MySQL in uconline_Load depending
    ''' on pw.sqlauswahl.
    ''' </summary>
    Public con As Data.Common.DbConnection
    Public myOleDbSelectCommand2 As Data.Common.DbCommand
    Public myOleDbDataAdapter2 As Data.Common.DbDataAdapter

    Public myOleDbSelectCommand As Data.Common.DbCommand
    Public myOleDbDataAdapter As Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As Data.Common.DbCommand
    Public myOleDbDataAdapter3 As Data.Common.DbDataAdapter

    ''' <summary>
    ''' A second connection/command pair on the same backend as con, created in uconline_Load so it
    ''' can be used while con is busy.
    ''' </summary>
    Public con2 As Data.Common.DbConnection
    Public reader2 As Data.Common.DbDataReader
    Public cmd2 As Data.Common.DbCommand


    ''' <summary>
    ''' Filled from the lokaleid column of settings row 4 during uconline_Load; stays empty if that
    ''' column is null or the read fails.
    ''' </summary>
    Public lokaleid As String = ""

    ''' <summary>
    ''' Remote query client used for every user and daten query. uconline_Load replaces it when
    ''' settings row 4 has a non-empty kbourl, so the endpoint given here applies only when no URL
    ''' is configured.
    ''' </summary>
    Private db As New MySqlLib3.MySqlLib("http://kassenbuch.example/db/query.php", True)

    ''' <summary>
    ''' Builds the parameter through cmd.CreateParameter, so it matches whichever provider cmd
    ''' currently is. It attaches the parameter to cmd as it is at call time. Callers clear
    ''' cmd.Parameters first, or parameters from the previous statement would stay on the command.
    ''' </summary>
    Private Sub ParameterSetzen(ByVal name As String, ByVal wert As Object)
        Dim para As Data.Common.DbParameter = cmd.CreateParameter()
        para.ParameterName = name
        para.Value = wert
        cmd.Parameters.Add(para)
    End Sub

    ''' <summary>
    ''' Makes a value fit inside a single-quoted SQL literal for db.Query by doubling backslashes
    ''' and single quotes. Nothing becomes an empty string, so the query compares against ''.
    ''' </summary>
    Private Function SqlText(ByVal wert As String) As String
        If wert Is Nothing Then
            Return ""
        End If
        ' Example: O'Neil becomes O''Neil, and a\b becomes a\\b.
        Return wert.Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub uconline_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub uconline_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Takes the directory of the running assembly; the local database file is expected to sit
        ' beside it.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location())
        ' Path.GetDirectoryName returns the folder without a trailing separator. Adding one makes
        ' C:\App plus db.sdf give C:\App\db.sdf rather than C:\Appdb.sdf.
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' The parameterless command exists only to supply its empty CommandText to the constructor
        ' on the following lines, which binds the command to con.
        cmd = New System.Data.SqlServerCe.SqlCeCommand
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB-PASSWORT>'")
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, CType(con, System.Data.SqlServerCe.SqlCeConnection))
        Dim kbon As String = ""
        Try
            Application.DoEvents()


            ' All configuration is read from the einstellungen row with ID 4. If several rows
            ' match, the last non-null value of each column wins.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = CStr(reader("sqlauswahl"))
                End If


                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = CStr(reader("lokaleid"))
                End If

                If IsDBNull(reader("kbourl")) = False Then
                    kbon = CStr(reader("kbourl"))

                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()

        End Try
        ' An empty or missing kbourl keeps the client created in the field initializer.
        If kbon <> "" Then
            db = New MySqlLib3.MySqlLib(kbon, True)
        End If

        ' Rebuilds every command, connection, adapter and parameter for the chosen backend. For
        ' any value other than sqlce or mysql, nothing here runs: cmd and con stay bound to the
        ' local file from the block above, and the parameter and adapter fields stay Nothing.
        If pw.sqlauswahl = "sqlce" Then

            cmd = New System.Data.SqlServerCe.SqlCeCommand
            con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB-PASSWORT>'")
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, CType(con, System.Data.SqlServerCe.SqlCeConnection))

            cmd2 = New System.Data.SqlServerCe.SqlCeCommand
            con2 = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB-PASSWORT>'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, CType(con2, System.Data.SqlServerCe.SqlCeConnection))


            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter


            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter


            cmd.Connection = con

            ' These are created as provider-specific objects so they can be added to cmd, which
            ' has the same provider.
            parameters = New System.Data.SqlServerCe.SqlCeParameter
            parameters2 = New System.Data.SqlServerCe.SqlCeParameter
            para1 = New System.Data.SqlServerCe.SqlCeParameter
            para2 = New System.Data.SqlServerCe.SqlCeParameter
            para3 = New System.Data.SqlServerCe.SqlCeParameter
            para4 = New System.Data.SqlServerCe.SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The connection string is assembled from the pw settings fields. Empty fields produce
            ' empty key values, such as Port=;.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, CType(con, MySql.Data.MySqlClient.MySqlConnection))

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, CType(con2, MySql.Data.MySqlClient.MySqlConnection))


            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter


            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter


            cmd.Connection = con

            parameters = New MySql.Data.MySqlClient.MySqlParameter
            parameters2 = New MySql.Data.MySqlClient.MySqlParameter
            para1 = New MySql.Data.MySqlClient.MySqlParameter
            para2 = New MySql.Data.MySqlClient.MySqlParameter
            para3 = New MySql.Data.MySqlClient.MySqlParameter
            para4 = New MySql.Data.MySqlClient.MySqlParameter

        End If

    End Sub

    ''' <summary>
    ''' Verifies the configured online account, then fills cbfahrer with every user of the same
    ''' company and mirrors each into the local onlineuser table.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim benutzer As String = ""
        Dim passwort As String = ""
        Dim firma As String = ""
        ' UTF-8 is set on the client before each query so non-ASCII names round-trip to the remote
        ' table.
        db.Encoding = System.Text.Encoding.UTF8
        Dim user As Integer = 0
        Dim nun As Date = Now
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If IsDBNull(reader("kbouser")) = False Then
                    benutzer = CStr(reader("kbouser"))
                End If
                If IsDBNull(reader("kbopasswort")) = False Then
                    passwort = CStr(reader("kbopasswort"))
                End If
                If IsDBNull(reader("kbofirma")) = False Then
                    firma = CStr(reader("kbofirma"))
                End If


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Only checks the login when both a user name and a password are configured; otherwise
        ' user stays 0 and the handler stops below.
        If benutzer <> "" And passwort <> "" Then
            ' The stored plain password goes through clsHash.HashString with the SHA512 option and
            ' is lowercased, so it matches the passwort column as stored remotely.
            passwort = clsHash.HashString(passwort, clsHash.HASH.SHA512).ToLower()
            Try
                ' A match needs firma, user and the hashed password to agree in one row.
                Dim results As MySqlLib3.MySqlLib.ResultCollection = db.Query("SELECT * FROM `user` where firma='" & SqlText(firma) & "' AND user='" & SqlText(benutzer) & "' AND passwort='" & SqlText(passwort) & "' ")

                ' Any returned row whose id converts to a number above 0 sets user to 1. A
                ' non-numeric id makes CDbl throw, which lands in the general catch with user
                ' unchanged.
                For i As Integer = 0 To results.Row.Count - 1
                    If results.Row.Count > 0 Then
                        For Each column As KeyValuePair(Of String, String) In results.Row(i).Columns
                            Application.DoEvents()
                            If column.Key = "id" Then
                                If CDbl(column.Value) > 0 Then
                                    user = 1
                                End If
                            End If

                        Next
                    End If
                Next

            Catch ex As MySqlLib3.MySqlLib.ScriptException
                MessageBox.Show(ex.Message, "Script Fehler")
            Catch ex As MySqlLib3.MySqlLib.MySqlException
                MessageBox.Show(ex.ToShortString(), "MySql Fehler")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Allgemeiner Fehler")
            End Try
        End If

        ' The grid is cleared before the login result is checked, so a failed check still leaves
        ' an empty grid.
        DataGridView1.Rows.Clear()

        If user <> 1 Then
            MsgBox("Unbekannter Benutzer")

            Exit Sub
        End If
        ' The list is rebuilt from scratch on each click, so repeated clicks do not duplicate
        ' entries.
        cbfahrer.Items.Clear()
        Dim lid As Integer = 0
        Dim aktiv As String = "nein"
        Try

            ' This second query returns every user of the company, not just the configured
            ' account.
            Dim results As MySqlLib3.MySqlLib.ResultCollection = db.Query("SELECT * FROM `user` where firma='" & SqlText(firma) & "'")

            For i As Integer = 0 To results.Row.Count - 1
                If results.Row.Count > 0 Then
                    For Each column As KeyValuePair(Of String, String) In results.Row(i).Columns

                        ' If a row repeats a key, the last value read wins.
                        If column.Key = "user" Then
                            benutzer = column.Value

                        End If
                        If column.Key = "aktiv" Then
                            aktiv = column.Value

                        End If

                    Next
                    ' The name is added even when the row had no user column; it then appears as
                    ' an empty entry, but the insert and update below skip it because of the
                    ' benutzer check.
                    cbfahrer.Items.Add(benutzer)
                    Try
                        ' The local lookup sets lid to the matching onlineuser id, or leaves it at
                        ' 0 when the user is unknown locally.
                        cmd.Parameters.Clear()
                        ParameterSetzen("@benutzer", benutzer)
                        cmd.CommandText = "select * from onlineuser where benutzer = @benutzer"
                        con.Open()
                        reader = cmd.ExecuteReader()
                        While reader.Read()
                            If IsDBNull(reader("id")) = False Then
                                lid = CInt(reader("id"))
                            End If

                        End While
                        reader.Close()
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        If reader IsNot Nothing Then reader.Close()
                        MsgBox(ex.Message)
                    End Try
                    Try
                        ' Example: a user with no local row (lid 0) is inserted with extra set to
                        ' aktiv; a user found with id 7 only has extra updated. So each remote
                        ' user maps to at most one insert per click.
                        If lid = 0 And benutzer <> "" Then
                            con.Open()
                            cmd.Parameters.Clear()
                            ParameterSetzen("@benutzer", benutzer)
                            ParameterSetzen("@extra", aktiv)
                            cmd.CommandText = "insert into onlineuser (benutzer,extra) values (@benutzer,@extra)"

                            cmd.ExecuteNonQuery()
                            con.Close()
                        End If

                        If lid > 0 And benutzer <> "" Then
                            con.Open()
                            cmd.Parameters.Clear()
                            ParameterSetzen("@extra", aktiv)
                            ParameterSetzen("@benutzer", benutzer)
                            cmd.CommandText = "update onlineuser set extra=@extra where benutzer=@benutzer"

                            cmd.ExecuteNonQuery()
                            con.Close()
                        End If

                    Catch ex As Exception
                        con.Close()
                        MsgBox(ex.Message)
                    End Try
                    ' lid and benutzer are reset so the next row cannot inherit them. aktiv is not
                    ' reset, so a row without an aktiv column reuses the previous row's value.
                    lid = 0
                    benutzer = ""
                End If

            Next
            ' This placeholder text is what btnuserladen_Click and cbfahrer_SelectedIndexChanged
            ' compare against to detect that no user is chosen.
            cbfahrer.Text = "Benutzer auswählen:"
        Catch ex As MySqlLib3.MySqlLib.ScriptException
            MessageBox.Show(ex.Message, "Script Fehler")
        Catch ex As MySqlLib3.MySqlLib.MySqlException
            MessageBox.Show(ex.ToShortString(), "MySql Fehler")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Allgemeiner Fehler")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected user's entries that are not yet billed into DataGridView1 and shows
    ''' income, expense and kilometre totals. It repeats the login check so each click verifies the
    ''' account again.
    ''' </summary>
    Private Sub btnuserladen_Click(sender As Object, e As EventArgs) Handles btnuserladen.Click
        If cbfahrer.Text = "Benutzer auswählen:" Then
            MsgBox("Bitte Benutzer auswählen")

            Exit Sub
        End If
        Dim benutzer As String = ""
        Dim passwort As String = ""
        Dim firma As String = ""

        db.Encoding = System.Text.Encoding.UTF8

        Dim text As String = ""
        Dim user As Integer = 0

        Dim lid As String = ""
        Dim datum As Date = Now
        Dim fehler As Boolean = False

        Dim fahrer As String = ""
        Dim von As String = ""
        Dim nach As String = ""

        ' These defaults are literal strings and are not culture-formatted, unlike the n2 values
        ' parsed below.
        Dim einzahlung As String = "0,00"
        Dim wechselgeld As String = "0,00"
        Dim einnahme As String = "0,00"
        Dim ausgabe As String = "0,00"

        Dim abgerechnet As String = ""

        Dim einnahmegesamt As Double = 0.0
        Dim ausgabegesamt As Double = 0.0
        Dim rkm As Integer = 0

        Dim steuer As String = ""

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()

                If IsDBNull(reader("kbouser")) = False Then
                    benutzer = CStr(reader("kbouser"))
                End If
                If IsDBNull(reader("kbopasswort")) = False Then
                    passwort = CStr(reader("kbopasswort"))
                End If
                If IsDBNull(reader("kbofirma")) = False Then
                    firma = CStr(reader("kbofirma"))
                End If


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Same account check as Button1_Click; the entry query only runs when it sets user to 1.
        If benutzer <> "" And passwort <> "" Then
            passwort = clsHash.HashString(passwort, clsHash.HASH.SHA512).ToLower()
            Try
                Dim results As MySqlLib3.MySqlLib.ResultCollection = db.Query("SELECT * FROM `user` where firma='" & SqlText(firma) & "' AND user='" & SqlText(benutzer) & "' AND passwort='" & SqlText(passwort) & "' ")

                For i As Integer = 0 To results.Row.Count - 1
                    If results.Row.Count > 0 Then
                        For Each column As KeyValuePair(Of String, String) In results.Row(i).Columns
                            Application.DoEvents()
                            If column.Key = "id" Then
                                If CDbl(column.Value) > 0 Then
                                    user = 1
                                End If
                            End If

                        Next
                    End If
                Next

            Catch ex As MySqlLib3.MySqlLib.ScriptException
                MessageBox.Show(ex.Message, "Script Fehler")
            Catch ex As MySqlLib3.MySqlLib.MySqlException
                MessageBox.Show(ex.ToShortString(), "MySql Fehler")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Allgemeiner Fehler")
            End Try
        End If


        DataGridView1.Rows.Clear()

        If user <> 1 Then
            MsgBox("Unbekannter Benutzer")

            Exit Sub
        End If
        Try

            ' Selects rows by company, the name shown in cbfahrer and abgerechnet='nein'. Rows
            ' that Button2_Click has marked 'ja' therefore drop out of later loads.
            Dim results As MySqlLib3.MySqlLib.ResultCollection = db.Query("SELECT * FROM `daten` where firma='" & SqlText(firma) & "' and user='" & SqlText(cbfahrer.Text) & "' " & " and abgerechnet='nein'")

            For i As Integer = 0 To results.Row.Count - 1
                If results.Row.Count > 0 Then
                    For Each column As KeyValuePair(Of String, String) In results.Row(i).Columns


                        If column.Key = "id" Then
                            lid = column.Value

                        End If
                        If column.Key = "fahrer" Then
                            benutzer = column.Value

                        End If
                        If column.Key = "text" Then
                            text = column.Value


                        End If
                        ' An unparseable date marks the row as faulty. A row without a datum
                        ' column keeps the previous row's date, because datum is not reset per
                        ' row.
                        If column.Key = "datum" Then
                            Try
                                datum = CDate(column.Value)
                            Catch ex As Exception
                                fehler = True
                            End Try
                        End If

                        If column.Key = "von" Then
                            fahrer = column.Value

                        End If
                        If column.Key = "nach" Then
                            von = column.Value

                        End If
                        ' km is summed across all rows into rkm. A non-integer value is skipped
                        ' silently and does not mark the row as faulty.
                        If column.Key = "km" Then
                            nach = column.Value
                            Try
                                rkm = rkm + CInt(column.Value)
                            Catch ex As Exception

                            End Try

                        End If
                        ' Amounts are reformatted with n2: a value of 3.456 becomes 3.46, using
                        ' the current culture's separators. An empty value keeps the default,
                        ' while a non-empty value that cannot be parsed marks the row as faulty.
                        If column.Key = "einzahlung" Then
                            Try
                                einzahlung = CDbl(column.Value).ToString("n2")
                            Catch ex As Exception
                                If column.Value <> "" Then fehler = True
                            End Try
                        End If
                        If column.Key = "wechselgeld" Then
                            Try
                                wechselgeld = CDbl(column.Value).ToString("n2")
                            Catch ex As Exception
                                If column.Value <> "" Then fehler = True
                            End Try
                        End If

                        If column.Key = "steuer" Then
                            Try
                                steuer = CDbl(column.Value).ToString("n2")
                            Catch ex As Exception
                                If column.Value <> "" Then fehler = True
                            End Try
                        End If
                        If column.Key = "entnahme" Then
                            Try
                                ausgabe = CDbl(column.Value).ToString("n2")
                                ' The total adds the already rounded string parsed back, so totals
                                ' are sums of the two-decimal values shown, not of the raw server
                                ' values.
                                ausgabegesamt = ausgabegesamt + CDbl(ausgabe)
                            Catch ex As Exception
                                If column.Value <> "" Then fehler = True
                            End Try
                        End If
                        If column.Key = "einnahme" Then
                            Try
                                einnahme = CDbl(column.Value).ToString("n2")
                                einnahmegesamt = einnahmegesamt + CDbl(einnahme)
                            Catch ex As Exception
                                If column.Value <> "" Then fehler = True
                            End Try
                        End If

                        If column.Key = "abgerechnet" Then
                            abgerechnet = column.Value

                        End If


                    Next
                    ' A faulty row is reported by its id and left out of the grid. It is not
                    ' marked billed, so it stays unbilled on the server.
                    If fehler Then
                        MsgBox("Datensatz " & lid & " konnte nicht gelesen werden und wurde nicht übernommen.")
                    Else
                        ' The cell order here is what Button2_Click reads back by index (0 id, 1
                        ' date, 2 to 11 the remaining values), so changing one requires changing
                        ' the other.
                        DataGridView1.Rows.Add(lid, datum, benutzer, text, fahrer, von, nach, einzahlung, wechselgeld, steuer, einnahme, ausgabe, abgerechnet)
                    End If
                    ' Only these values are reset per row; fahrer, von, nach and abgerechnet carry
                    ' over when a later row lacks the column.
                    fehler = False
                    lid = ""
                    benutzer = ""
                    text = ""
                    einzahlung = "0,00"
                    wechselgeld = "0,00"
                    einnahme = "0,00"
                    ausgabe = "0,00"
                    steuer = ""
                End If

            Next
            ' Totals are shown with n2 formatting; rkm is a plain integer.
            lbleinnahmen.Text = "Einnahmen: " & einnahmegesamt.ToString("n2")
            lblausgaben.Text = "Ausgaben: " & ausgabegesamt.ToString("n2")
            lblkm.Text = "km: " & rkm.ToString


        Catch ex As MySqlLib3.MySqlLib.ScriptException
            MessageBox.Show(ex.Message, "Script Fehler")
        Catch ex As MySqlLib3.MySqlLib.MySqlException
            MessageBox.Show(ex.ToShortString(), "MySql Fehler")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Allgemeiner Fehler")
        End Try
    End Sub

    ''' <summary>
    ''' Deleting works only through clicks in Column11. The row id comes from the first cell of the
    ''' current row, and the server record with that id is removed from daten.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim current As Integer = 0
        If e.ColumnIndex = Column11.Index Then
            Try

                ' An empty or non-numeric id cell makes CInt throw, and the click is ignored.
                current = CInt(DataGridView1.CurrentRow.Cells.Item(0).Value)
            Catch ex As Exception
                Exit Sub
            End Try
            If current > 0 Then
                db.Encoding = System.Text.Encoding.UTF8
                Try

                    ' The grid row is removed only after the remote delete returns without an
                    ' exception, so a failed delete leaves the row visible.
                    Dim results As MySqlLib3.MySqlLib.ResultCollection = db.Query("delete " & " FROM `daten` where id='" & current & "' ")
                    DataGridView1.Rows.RemoveAt(e.RowIndex)


                Catch ex As MySqlLib3.MySqlLib.ScriptException
                    MessageBox.Show(ex.Message, "Script Fehler")
                Catch ex As MySqlLib3.MySqlLib.MySqlException
                    MessageBox.Show(ex.ToShortString(), "MySql Fehler")
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Allgemeiner Fehler")
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every grid row into the local onlinekassenbuch table under the name in lblbenutzer,
    ''' then marks each copied record billed on the server. Nothing happens until a user has been
    ''' chosen in cbfahrer.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lblbenutzer.Text <> "" Then
            Cursor = Cursors.WaitCursor
            Application.DoEvents()
            Dim user As String = lblbenutzer.Text

            ' The connection is opened once for the whole loop; the state check inside the loop
            ' reopens it after a failed row closed it.
            con.Open()


            For I As Integer = 0 To DataGridView1.RowCount - 1 Step 1
                Dim lid As String = DataGridView1.Rows(I).Cells(0).Value.ToString
                Dim datum As Date = CDate(DataGridView1.Rows(I).Cells(1).Value)

                cmd.Parameters.Clear()


                ' The shared parameters object is reused for @datum. It must be added again after
                ' each Parameters.Clear, and it carries the date as a Date rather than text.
                parameters.ParameterName = "@datum"

                parameters.Value = datum
                cmd.Parameters.Add(parameters)

                Dim fahrer As String = DataGridView1.Rows(I).Cells(2).Value.ToString
                Dim text As String = DataGridView1.Rows(I).Cells(3).Value.ToString
                Dim von As String = DataGridView1.Rows(I).Cells(4).Value.ToString
                Dim nach As String = DataGridView1.Rows(I).Cells(5).Value.ToString
                Dim km As String = DataGridView1.Rows(I).Cells(6).Value.ToString

                Dim einzahlung As String = DataGridView1.Rows(I).Cells(7).Value.ToString
                Dim wechselgeld As String = DataGridView1.Rows(I).Cells(8).Value.ToString
                Dim steuer As String = DataGridView1.Rows(I).Cells(9).Value.ToString
                Dim einnahme As String = DataGridView1.Rows(I).Cells(10).Value.ToString
                Dim ausgabe As String = DataGridView1.Rows(I).Cells(11).Value.ToString

                Try
                    If con.State <> Data.ConnectionState.Open Then con.Open()
                    ParameterSetzen("@benutzer", user)
                    ParameterSetzen("@fahrer", fahrer)
                    ParameterSetzen("@text", text)
                    ParameterSetzen("@von", von)
                    ParameterSetzen("@nach", nach)
                    ParameterSetzen("@km", km)
                    ParameterSetzen("@einzahlung", einzahlung)
                    ParameterSetzen("@wechselgeld", wechselgeld)
                    ParameterSetzen("@steuer", steuer)
                    ParameterSetzen("@einnahme", einnahme)
                    ParameterSetzen("@ausgabe", ausgabe)
                    ' The local insert runs before the remote update. If ExecuteNonQuery throws,
                    ' control skips to the outer catch, and the server record stays unbilled and
                    ' can be loaded again.
                    cmd.CommandText = "insert into onlinekassenbuch (benutzer, datum, fahrer, text,von,nach,km,einzahlung,wechselgeld,steuer,einnahme,ausgabe) values (@benutzer, @datum , @fahrer , @text, @von, @nach, @km, @einzahlung, @wechselgeld, @steuer, @einnahme, @ausgabe) "
                    cmd.ExecuteNonQuery()



                    ' When only the remote update fails, the row is already stored locally. The
                    ' message asks the user to remove the entry by hand so it is not loaded and
                    ' stored a second time.
                    Try

                        'update

                        Dim results As MySqlLib3.MySqlLib.ResultCollection = db.Query("update `daten` set abgerechnet='ja' where id='" & SqlText(lid) & "'  ")


                    Catch ex As MySqlLib3.MySqlLib.ScriptException
                        MessageBox.Show(ex.Message, "Script Fehler")
                        MsgBox("Konnte folgenden Datensatz nicht auf dem Server ändern:" & vbCrLf & "Benutzer: " & user & vbCrLf & "Datum: " & datum & vbCrLf & "Fahrer: " & fahrer & vbCrLf & "Grund:" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Bitte löschen Sie  diesen Eintrag in der Übersicht manuell heraus.")
                    Catch ex As MySqlLib3.MySqlLib.MySqlException
                        MessageBox.Show(ex.ToShortString(), "MySql Fehler")
                        MsgBox("Konnte folgenden Datensatz nicht auf dem Server ändern:" & vbCrLf & "Benutzer: " & user & vbCrLf & "Datum: " & datum & vbCrLf & "Fahrer: " & fahrer & vbCrLf & "Grund:" & vbCrLf & ex.ToShortString & vbCrLf & vbCrLf & "Bitte löschen Sie  diesen Eintrag in der Übersicht manuell heraus.")
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Allgemeiner Fehler")
                        MsgBox("Konnte folgenden Datensatz nicht auf dem Server ändern:" & vbCrLf & "Benutzer: " & user & vbCrLf & "Datum: " & datum & vbCrLf & "Fahrer: " & fahrer & vbCrLf & "Grund:" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Bitte löschen Sie  diesen Eintrag in der Übersicht manuell heraus.")
                    End Try
                Catch ex As Exception
                    ' After a local failure the connection is closed and the loop goes on to the
                    ' next row.
                    con.Close()
                    MsgBox(ex.Message)
                End Try

            Next

            ' The grid is cleared and success is reported even if single rows failed; those
            ' failures were already shown one by one.
            con.Close()
            Cursor = Cursors.Default
            DataGridView1.Rows.Clear()
            MsgBox("Daten übernommen.")
        End If
    End Sub

    ''' <summary>
    ''' Copies the chosen name into lblbenutzer, which Button2_Click uses as the benutzer value. The
    ''' placeholder text is never copied.
    ''' </summary>
    Private Sub cbfahrer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbfahrer.SelectedIndexChanged
        If cbfahrer.Text <> "Benutzer auswählen:" Then
            lblbenutzer.Text = cbfahrer.Text
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The heading is stored in pw before the grid is handed to the print routine.
        pw.ueberschrift = "Kassenbuch/Fahrtenbuch - noch nicht gespeichert"
        PrintDGV.Print_DataGridView(Me.DataGridView1)
    End Sub

    Private Sub btmvorhandenedaten_Click(sender As Object, e As EventArgs) Handles btmvorhandenedaten.Click
        kassenbuchonline.Show()
    End Sub

    ''' <summary>
    ''' Attachments and recipients are queued on the MAPI object before SendMailPopup, which opens
    ''' the mail for sending.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Dim mapi As New SendFileTo.MAPI
        mapi.AddAttachment("C:\TestDir\test.html")
        mapi.AddRecipientTo("person1@mail.example")
        mapi.AddRecipientTo("person2@mail.example")
        mapi.SendMailPopup("testing", "body text")
    End Sub
End Class
