' Reads and stores the online cash-book login, password, company and tax-advisor e-mail in the
' einstellungen row with id 4. On load it first reads the backend choice (sqlauswahl) and lokaleid
' from the local db.sdf SQL CE file. It then rebuilds its commands and connections for SQL CE or
' MySQL and fills the text boxes from that backend. Button1 writes the boxes back through the same
' cmd/con pair, so Load must have run first.
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Imports System.IO

Public Class kassenbuchonlineeinstellungen
    ''' <summary>
    ''' Fields are typed with the System.Data.Common base classes, so Load can put either SqlCe or
    ''' MySql instances into the same fields.
    ''' </summary>
    Public parameters As Common.DbParameter
    Public parameters2 As Common.DbParameter
    Public para1 As Common.DbParameter
    Public para2 As Common.DbParameter
    Public para3 As Common.DbParameter
    Public para4 As Common.DbParameter
    Public para5 As Common.DbParameter
    Public cmd As Common.DbCommand
    Public reader As Common.DbDataReader
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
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
    ''' Set from row 4 of the local file during Load, and stays empty if that column is null.
    ''' </summary>
    Public lokaleid As String = ""

    ''' <summary>
    ''' Sends four separate UPDATEs over one open connection, one column each. cmd and con are
    ''' whatever Load selected.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            con.Open()
            cmd.Parameters.Clear()
            ' One parameter named @wert serves every statement, and only its Value and the
            ' CommandText change between executions.
            Dim wert As Common.DbParameter = cmd.CreateParameter()
            wert.ParameterName = "@wert"
            cmd.Parameters.Add(wert)
            wert.Value = tbbenutzer.Text
            cmd.CommandText = "update einstellungen SET kbouser = @wert where id=4 "
            cmd.ExecuteNonQuery()
            wert.Value = tbpasswort.Text
            cmd.CommandText = "update einstellungen SET kbopasswort = @wert where id=4 "
            cmd.ExecuteNonQuery()
            wert.Value = tbfirma.Text
            cmd.CommandText = "update einstellungen SET kbofirma = @wert  where id=4"
            cmd.ExecuteNonQuery()
            wert.Value = tbemailsteuerberater.Text
            cmd.CommandText = "update einstellungen SET kboemailsteuerberater = @wert  where id=4"
            cmd.ExecuteNonQuery()
            ' Removes @wert so later uses of the shared cmd don't carry it along.
            cmd.Parameters.Clear()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("Daten gespeichert.")
    End Sub

    Private Sub kassenbuchonlineeinstellungen_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A trailing backslash is ensured before the file name is appended, e.g. C:\App becomes
        ' C:\App\db.sdf.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' The first read always goes to the local SQL CE file, because the backend choice itself
        ' is stored there.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
        cmd = New SqlCeCommand(cmd.CommandText, con)


        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            ' If several rows match, the last one wins. A null column leaves the earlier
            ' pw.sqlauswahl or lokaleid in place.
            Do While reader.Read()

                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = reader("lokaleid")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' If sqlauswahl is neither value, cmd and con stay bound to the local file from above.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlCeParameter
            parameters2 = New SqlCeParameter
            para1 = New SqlCeParameter
            para2 = New SqlCeParameter
            para3 = New SqlCeParameter
            para4 = New SqlCeParameter


        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            ' Built by plain concatenation of the pw settings, so each value lands in the
            ' connection string unchanged.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter
            cmd.Connection = con
            parameters = New MySqlParameter
            parameters2 = New MySqlParameter
            para1 = New MySqlParameter
            para2 = New MySqlParameter
            para3 = New MySqlParameter
            para4 = New MySqlParameter
        End If
        ' The second read uses the selected backend, and null columns leave their text box as it
        ' was.
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                If IsDBNull(reader("kbouser")) = False Then
                    tbbenutzer.Text = reader("kbouser")
                End If
                If IsDBNull(reader("kbopasswort")) = False Then
                    tbpasswort.Text = reader("kbopasswort")
                End If
                If IsDBNull(reader("kbofirma")) = False Then
                    tbfirma.Text = reader("kbofirma")
                End If
                If IsDBNull(reader("kboemailsteuerberater")) = False Then
                    tbemailsteuerberater.Text = reader("kboemailsteuerberater")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
            ' Saving is blocked when the settings could not be read from the selected backend.
            Button1.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
