Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient

' Datenzugriff der Bildschirme Lieferanten, Benutzerverwaltung, Anmeldung, Boneinstellungen, Stammdaten und Artikelimport.
Module Stammdatenzugriff

    ''' <summary>
    ''' db.sdf in the executable's folder, with a trailing backslash added when missing.
    ''' </summary>
    Public Function lokaleDatenbank() As String
        Dim sAppPath As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        Return sAppPath & "db.sdf"
    End Function

    ' sqlauswahl steht in db.sdf (einstellungen ID 4); danach MySQL oder SQL CE. lokal = True: immer db.sdf.
    Public Function verbindung(Optional ByVal lokal As Boolean = False) As DbConnection
        Dim ce As New SqlCeConnection("Data Source=" & lokaleDatenbank() & " ; Database Password='DB_PASSWORD'")
        If lokal Then Return ce
        Try
            ' Reads the setting through the local connection. A NULL value, a missing row or any
            ' error leaves pw.sqlauswahl as it was.
            Dim t As DataTable = abfrage(ce, "select sqlauswahl from einstellungen where ID = '4'")
            If t.Rows.Count > 0 AndAlso Not IsDBNull(t.Rows(0)(0)) Then pw.sqlauswahl = t.Rows(0)(0)
        Catch ex As Exception
        End Try
        ' Only the value "mysql" selects the server. Any other value returns the local database
        ' connection.
        If pw.sqlauswahl = "mysql" Then
            Return New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
        End If
        Return ce
    End Function

    ' Werte gehen als Parameter @p0, @p1, ... in den Befehl.
    Public Function befehl(ByVal con As DbConnection, ByVal sql As String, ByVal werte() As Object) As DbCommand
        ' Builds but does not run the command. Nothing becomes DBNull so empty values are stored
        ' as NULL, and the connection is not opened here.
        Dim cmd As DbCommand = con.CreateCommand()
        cmd.CommandText = sql
        For i As Integer = 0 To werte.Length - 1
            Dim p As DbParameter = cmd.CreateParameter()
            p.ParameterName = "@p" & i
            p.Value = If(werte(i) Is Nothing, DBNull.Value, werte(i))
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function

    Public Function abfrage(ByVal con As DbConnection, ByVal sql As String, ByVal ParamArray werte() As Object) As DataTable
        Dim adapter As DbDataAdapter
        ' The adapter type follows the connection type: MySQL connections get the MySQL adapter,
        ' everything else the SQL CE one.
        If TypeOf con Is MySqlConnection Then adapter = New MySqlDataAdapter Else adapter = New SqlCeDataAdapter
        adapter.SelectCommand = befehl(con, sql, werte)
        Dim t As New DataTable
        ' Fill opens a closed connection itself and closes it again afterwards.
        adapter.Fill(t)
        Return t
    End Function

    ''' <summary>
    ''' Returns the number of affected rows. Callers use 0 to decide that a row has to be inserted
    ''' instead. Finally closes the connection even when the statement fails.
    ''' </summary>
    Public Function ausfuehren(ByVal con As DbConnection, ByVal sql As String, ByVal ParamArray werte() As Object) As Integer
        Dim cmd As DbCommand = befehl(con, sql, werte)
        con.Open()
        Try
            Return cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Function

    ''' <summary>
    ''' Nothing and DBNull both become "", so callers can compare field values as strings.
    ''' </summary>
    Public Function feldwert(ByVal v As Object) As String
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        Return CStr(v)
    End Function

End Module
