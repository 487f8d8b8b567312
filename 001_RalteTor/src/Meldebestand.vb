' Finds articles whose warenbestand is below their meldebestand, lists them in a grid, and can
' print that grid. On load, it reads the database choice from settings row 4 of the db.sdf file
' beside the executable. It then builds the connections, commands and adapters for either SQL
' Server Compact or MySQL, held as DbConnection and DbCommand so the search code runs unchanged on
' both. Button1 scans every article row, Button2 asks that scan to stop, and Button3 prints the
' grid. The load handler must run before a search, because cmd and con are only assigned there.
Imports System.Data.SqlClient

Imports System.Data.Common
Imports System.Dynamic
Imports System.Data.OleDb
Imports System.IO
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports IDEALSoftware.VpeStandard
Public Class Meldebestand


    ''' <summary>
    ''' These shared fields are typed by the ADO.NET base classes, and the load handler fills them
    ''' with provider-specific objects.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader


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

    Public con3 As DbConnection
    Public reader3 As DbDataReader
    Public cmd3 As DbCommand

    Public search As Integer = 0

    ''' <summary>
    ''' Reads the provider choice from the local file first, because the MySQL connection string is
    ''' built from settings values that the later branch reads.
    ''' </summary>
    Private Sub Meldebestand_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Application.DoEvents()

        'Datenbankpfad und Datenbankname ermitteln
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Adds a trailing backslash so the file name joins into a path, for example C:\App becomes
        ' C:\App\db.sdf.
        If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath & "\"
        dbfile = sAppPath & "db.sdf"
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, CType(con, SqlCeConnection))

        Try
            Application.DoEvents()
            ' If several rows match, the last one with a non-null sqlauswahl wins. If there is no
            ' match or the query fails, pw.sqlauswahl keeps whatever value it already had.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = CType(reader("sqlauswahl"), String)
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' For any value other than sqlce or mysql, neither branch runs, and cmd and con stay bound
        ' to the local SqlCe file from the settings read.
        If pw.sqlauswahl = "sqlce" Then
            'Datenbankpfad und Datenbankname ermitteln
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, CType(con, SqlCeConnection))

            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, CType(con2, SqlCeConnection))

            cmd3 = New SqlCeCommand
            con3 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd3 = New SqlCeCommand(cmd3.CommandText, CType(con2, SqlCeConnection))

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            cmd.Connection = con

            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";" & "UID=" & pw.sqluid & ";" & "Pwd=" & pw.sqlpasswort & ";" & "Port" & "=" & pw.sqlport & ";" & "Protocol" & "=" & pw.sqlprotocol & ";" & "SslMode" & "=" & pw.sqlsslmode & ";" & "Connection Timeout" & "=" & pw.sqltimeout & ";" & "Database" & "=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, CType(con, MySqlConnection))

            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";" & "UID=" & pw.sqluid & ";" & "Pwd=" & pw.sqlpasswort & ";" & "Port" & "=" & pw.sqlport & ";" & "Protocol" & "=" & pw.sqlprotocol & ";" & "SslMode" & "=" & pw.sqlsslmode & ";" & "Connection Timeout" & "=" & pw.sqltimeout & ";" & "Database" & "=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, CType(con2, MySqlConnection))

            cmd3 = New MySqlCommand
            con3 = New MySqlConnection("Data Source=" & pw.sqlserver & ";" & "UID=" & pw.sqluid & ";" & "Pwd=" & pw.sqlpasswort & ";" & "Port" & "=" & pw.sqlport & ";" & "Protocol" & "=" & pw.sqlprotocol & ";" & "SslMode" & "=" & pw.sqlsslmode & ";" & "Connection Timeout" & "=" & pw.sqltimeout & ";" & "Database" & "=" & pw.sqldb & ";")
            cmd3 = New MySqlCommand(cmd3.CommandText, CType(con3, MySqlConnection))

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter

            cmd.Connection = con

            parameters = New MySqlParameter

        End If

    End Sub

    ''' <summary>
    ''' Starts a full scan of the artikel table on cmd and con and fills DataGridView1 with rows
    ''' whose stock is below their meldebestand.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Resets the stop flag polled inside the loop, so a stop requested during an earlier
        ' search does not end this one at once.
        Label2.Text = "0"
        Button2.Visible = True

        Dim artikel As String = ""
        Dim artikelnummer As String = ""
        Dim ean As String = ""
        Dim warenbestand As Double = 0.0
        Dim meldebestand As Double = 0.0

        Dim lnumber As String = ""
        Dim suchmode As String
        suchmode = "1"

        DataGridView1.Rows.Clear()

        Me.Cursor = Cursors.WaitCursor
        Label1.Visible = True

        ' Counts every row read, matching or not, so the label shows progress through the table
        ' rather than the number of hits.
        Dim count As Integer = 0

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from artikel "
            con.Open()
            reader = cmd.ExecuteReader
            ' All article values are reset for each row.
            While reader.Read
                ' These values are reset so that a null column in this row cannot inherit the
                ' value from the previous row.
                suchmode = "1"
                meldebestand = 0.0
                warenbestand = 0.0
                artikel = ""
                artikelnummer = ""
                ean = ""
                lnumber = ""

                If IsDBNull(reader("artikel")) = False Then
                    artikel = reader("artikel")
                End If

                If IsDBNull(reader("artikelnummer")) = False Then
                    artikelnummer = reader("artikelnummer")
                End If

                If IsDBNull(reader("ean")) = False Then
                    ean = reader("ean")
                End If

                If IsDBNull(reader("Lieferantennummer")) = False Then
                    lnumber = reader("Lieferantennummer")
                End If

                If IsDBNull(reader("warenbestand")) = False Then
                    ' A value that cannot convert to Double, such as text, sets suchmode to 0. The
                    ' row is then left out instead of being compared with a partial value.
                    Try
                        warenbestand = CType(reader("warenbestand"), Double)
                    Catch ex As Exception
                        suchmode = "0"
                    End Try
                End If

                If IsDBNull(reader("meldebestand")) = False Then
                    Try
                        meldebestand = CType(reader("meldebestand"), Double)
                    Catch ex As Exception
                        suchmode = "0"
                    End Try
                End If

                If suchmode = "1" Then
                    ' The comparison is strict. With meldebestand 5, a stock of 5 is not listed
                    ' but a stock of 4 is. A null meldebestand counts as 0, so that row is listed
                    ' only if its stock is negative.
                    If meldebestand > warenbestand Then
                        DataGridView1.Rows.Add(New Object() {artikelnummer, artikel, warenbestand, meldebestand, lnumber, ean})
                    End If

                End If

                ' Processes pending messages so a Button2 click can change Label2 while the loop
                ' runs.
                Application.DoEvents()

                count = count + 1
                Label1.Text = "suche: " & count

                ' Stops when Button2 has set the flag. Rows already added stay in the grid, and
                ' the cursor, label and stop button are restored.
                If Label2.Text = "1" Then
                    con.Close()
                    reader.Close()
                    Me.Cursor = Cursors.Default
                    Label1.Visible = False
                    Button2.Visible = False
                    Exit While
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()

            Me.Cursor = Cursors.Default
            Label1.Visible = False
            Button2.Visible = False
            MessageBox.Show(ex.Message)
        End Try

        ' Restores the UI on every path, including a finished scan with no hits.
        Me.Cursor = Cursors.Default
        Label1.Visible = False
        Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Only sets the flag, and the running scan acts on it the next time it checks the label.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label2.Text = "1"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Stores the form caption plus a line break in pw.ueberschrift before the grid is passed
        ' to the print routine.
        pw.ueberschrift = Me.Text & vbNewLine
        PrintDGV.Print_DataGridView(DataGridView1)
    End Sub
End Class
