' Copies one year's inventory rows into the year shown in Label3, then shows the refreshed
' inventory grid on Form1. Form6_Load must run first, because it picks SQL Server CE or MySQL from
' pw.sqlauswahl and stores provider objects in the shared base-type fields. Button1_Click reads
' the rows for the year in ComboBox1 through con and inserts each one through con2, so the inserts
' can run while the reader still holds con open. It then fills a DataSet through con and binds it
' to Form1's InventurDataGridView before closing the form; log writes trace lines when pw.debug is
' set.
Imports System.Data.OleDb
Imports System.Threading
Imports System.IO

Public Class Form6
    Public parameters As Common.DbParameter
    Public cmd As Common.DbCommand
    Public reader As Common.DbDataReader
    ''' <summary>
    ''' Replaced in Form6_Load by the assembly folder with a trailing backslash; log and
    ''' Button1_Click declare their own local sAppPath and do not read this field.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Carries the read of the source year and the grid refresh; con2 carries only the per-row
    ''' inserts.
    ''' </summary>
    Public con As Common.DbConnection
    Public myOleDbSelectCommand2 As Common.DbCommand
    Public myOleDbDataAdapter2 As Common.DbDataAdapter
    Public myOleDbSelectCommand As Common.DbCommand
    Public myOleDbDataAdapter As Common.DbDataAdapter
    Public myOleDbSelectCommand3 As Common.DbCommand
    Public myOleDbDataAdapter3 As Common.DbDataAdapter

    Public con2 As Common.DbConnection
    Public reader2 As Common.DbDataReader

    Public cmd2 As Common.DbCommand

    ''' <summary>
    ''' Appends one timestamped line to debug.txt in the assembly folder, creating the file if it is
    ''' missing; a failed write is swallowed, and the result is always an empty string.
    ''' </summary>
    Function log(ByVal text As String) As String
        Dim sAppPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If
        Dim logFile As String = sAppPath & "debug.txt"   'always to the same file
        Dim myIO As System.IO.StreamWriter
        myIO = New System.IO.StreamWriter(logFile, True)
        Try
            myIO.WriteLine(Now() & ":: " & text)
        Catch ex As Exception
        End Try
        myIO.Close()
        log = ""
    End Function

    Private Sub AddParameter(ByVal command As Common.DbCommand, ByVal name As String, ByVal value As Object)
        Dim parameter As Common.DbParameter = command.CreateParameter()
        parameter.ParameterName = name
        ' Nothing becomes DBNull.Value, so a column that was NULL in the source row (left as
        ' Nothing in Button1_Click) is inserted as NULL and not as an empty string.
        parameter.Value = If(value, DBNull.Value)
        command.Parameters.Add(parameter)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim nummer As String = ""
        ' These values are reset to Nothing for each row and change only when a column is not NULL,
        ' so a NULL column is inserted as NULL.
        Dim artikel As String = ""
        Dim beschreibung As String = ""
        Dim steuer As String = ""
        Dim preis As String = ""
        Dim lieferant As String = ""


        Dim bild As String = ""
        Dim ekpreis As String = ""
        Dim warenbestand As String = ""

        Dim sAppPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If

        Dim dbfile As String = sAppPath & "db.sdf"

        Dim mJahr As String
        mJahr = Label3.Text
        Try

            ' Source year comes from ComboBox1, while inserted rows take the target year from
            ' Label3 (mJahr).
            cmd.CommandText = "select * from inventur where jahr = @jahr"
            cmd.Parameters.Clear()
            AddParameter(cmd, "@jahr", ComboBox1.Text)
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                artikel = Nothing : nummer = Nothing : beschreibung = Nothing : steuer = Nothing : preis = Nothing : lieferant = Nothing : bild = Nothing : ekpreis = Nothing : warenbestand = Nothing
                If IsDBNull(reader("Artikel")) = False Then
                    ' Assigning to String converts each column value implicitly, so numeric
                    ' columns such as VKPreis or ekpreis are sent to the insert as text.
                    artikel = reader("Artikel")
                End If
                If IsDBNull(reader("Artikelnummer")) = False Then
                    nummer = reader("Artikelnummer")
                End If
                If IsDBNull(reader("Beschreibung")) = False Then
                    beschreibung = reader("Beschreibung")
                End If
                If IsDBNull(reader("Steuer")) = False Then
                    steuer = reader("Steuer")
                End If
                If IsDBNull(reader("VKPreis")) = False Then
                    preis = reader("VKPreis")
                End If
                If IsDBNull(reader("Lieferantennummer")) = False Then
                    lieferant = reader("Lieferantennummer")
                End If
                If IsDBNull(reader("Bild")) = False Then
                    bild = reader("Bild")
                End If
                If IsDBNull(reader("ekpreis")) = False Then
                    ekpreis = reader("ekpreis")
                End If
                If IsDBNull(reader("warenbestand")) = False Then
                    warenbestand = reader("warenbestand")
                End If
                If IsDBNull(reader("jahr")) = False Then
                    Dim mjahr2 As String = reader("jahr")
                End If

                Try
                    cmd2.CommandText = "select * from inventur where jahr = '" & ComboBox1.Text & "'"
                    ' con2 is opened and closed once per source row; the Catch also closes it, so
                    ' the next row can open it again after a failure.
                    con2.Open()
                    cmd2.CommandText = "insert into inventur (artikel, artikelnummer, beschreibung,Steuer,VKPreis,lieferantennummer,bild,ekpreis,warenbestand,jahr) values (@artikel, @artikelnummer, @beschreibung, @steuer, @vkpreis, @lieferantennummer, @bild, @ekpreis, @warenbestand, @jahr) "
                    cmd2.Parameters.Clear()
                    AddParameter(cmd2, "@artikel", artikel)
                    AddParameter(cmd2, "@artikelnummer", nummer)
                    AddParameter(cmd2, "@beschreibung", beschreibung)
                    AddParameter(cmd2, "@steuer", steuer)
                    AddParameter(cmd2, "@vkpreis", preis)
                    AddParameter(cmd2, "@lieferantennummer", lieferant)
                    AddParameter(cmd2, "@bild", bild)
                    AddParameter(cmd2, "@ekpreis", ekpreis)
                    AddParameter(cmd2, "@warenbestand", warenbestand)
                    ' The copy gets the target year, not the source year. Example: ComboBox1 =
                    ' 2022 and Label3 = 2023 inserts each 2022 row again with jahr 2023, leaving
                    ' the 2022 rows in place.
                    AddParameter(cmd2, "@jahr", mJahr)
                    cmd2.ExecuteNonQuery()
                    con2.Close()
                    If pw.debug Then log("F6#100:: Inventurdaten aus Jahr " & ComboBox1.Text & " in aktuelle Inventur kopiert")


                Catch ex As Exception
                    ' A failed insert reports only that row and the loop goes on with the next
                    ' one.
                    MsgBox(ex.Message)
                    If pw.debug Then log("F6#106:: FEHLER: Inventurdaten aus Jahr " & ComboBox1.Text & " nicht ins aktuelle Inventur kopiert " & ex.Message)
                    con2.Close()
                End Try

            End While

            ' Lets the window process pending messages after the copy loop before the connection
            ' is closed.
            Application.DoEvents()
            con.Close()
            If pw.debug Then log("F6#124:: Inventurdaten aus Jahr " & ComboBox1.Text & " geladen")

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Reached when the select or the loop fails outside the per-row Try; the reader may
            ' still be open then, so it is closed before con.
            If reader IsNot Nothing Then reader.Close()
            con.Close()

        End Try


        ' The select command gets its connection only here; Form6_Load does not assign it.
        myOleDbSelectCommand.Connection = con
        myOleDbSelectCommand.CommandText = "select * from inventur where Jahr=@jahr"
        myOleDbSelectCommand.Parameters.Clear()
        ' The grid reloads the year chosen in Form1's cbjahr, which need not match Label3, so the
        ' copied rows appear only if both show the same year.
        AddParameter(myOleDbSelectCommand, "@jahr", Form1.UserInventur2.cbjahr.Text)
        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

        Dim testdata As New DataSet
        testdata.Clear()
        ' Fill opens and closes con if it is closed; the Close below leaves con closed in any
        ' case.
        myOleDbDataAdapter.Fill(testdata, "artikel")
        ' Binding by DataMember "artikel" matches the table name given to Fill above.
        Form1.UserInventur2.InventurDataGridView.DataSource = testdata
        Form1.UserInventur2.InventurDataGridView.DataMember = "artikel"
        con.Close()
        ' The form closes right after the grid is rebound; the debug log line below runs during
        ' that call.
        Me.Close()
        If pw.debug Then log("F6#152:: Ansicht Inventur aktualisiert ")
    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles Me.Load
        If pw.debug Then log("F6#158:: lade F6 ")
        ' The assembly folder is normalised to end in a backslash so that "db.sdf" can be appended
        ' directly.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & "db.sdf"


        ' Only "sqlce" and "mysql" are handled; with any other value every command, connection and
        ' adapter field stays Nothing.
        If pw.sqlauswahl = "sqlce" Then

            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            ' The new command takes the empty CommandText of the throwaway command and binds to
            ' con; Button1_Click sets the real text later.
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            ' Same pattern for the insert command, bound to the separate con2.
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlServerCe.SqlCeParameter


        End If

        If pw.sqlauswahl = "mysql" Then

            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' Both MySQL connections are built from the same pw settings, so con and con2 reach
            ' the same server and database.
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
            ' Repeats the binding already made by the constructor above; cmd stays on con either
            ' way.
            cmd.Connection = con
            parameters = New MySql.Data.MySqlClient.MySqlParameter

        End If

    End Sub
End Class
