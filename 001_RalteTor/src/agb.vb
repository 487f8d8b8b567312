' Lets the user view and edit one text value: the agb column of row 4 in the einstellungen table.
' On load, the form opens the SQL Server Compact file db.sdf beside the executable and reads which
' backend row 4 names in sqlauswahl, storing it in pw.sqlauswahl. It then rebuilds the shared
' connection, command, adapter and parameter fields for either SQL Server Compact or MySQL, and
' loads the agb text into tbagb through that connection. The save button writes tbagb back to the
' same row through the connection Load prepared, so Load must run before any save.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports VIBlend.WinForms.Controls
Imports SpreadsheetLight
Imports System.Data.Common
Imports System.Windows.Forms.DataVisualization.Charting
Imports MySql.Data.MySqlClient
Public Class agb
    ''' <summary>
    ''' The fields use the provider-neutral Db base types, so Load can fill them with either SqlCe
    ''' or MySql objects and the rest of the form can work with both.
    ''' </summary>
    Public parameters As DbParameter
    Public para2 As DbParameter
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
    ''' <summary>
    ''' con2 and cmd2 are a second connection and command pair, built next to the first in each
    ''' backend branch.
    ''' </summary>
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Relies on con and cmd having been set up by agb_Load for the chosen backend.
            con.Open()
            cmd.CommandText = "UPDATE einstellungen SET agb = @agb  where ID = 4" & ""
            ' Clears parameters left on the shared cmd so that @agb is added only once.
            cmd.Parameters.Clear()
            Dim agbParameter As DbParameter = cmd.CreateParameter()
            agbParameter.ParameterName = "@agb"
            agbParameter.Value = tbagb.Text
            cmd.Parameters.Add(agbParameter)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            MsgBox("AGB gespeichert.")
            con.Close()
        Catch ex As Exception
            ' Closing here as well lets a later save open the connection again after an error.
            con.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub agb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sAppPath = Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location)

        ' Adds a trailing backslash so the file name lands inside the folder: folder X becomes
        ' X\db.sdf rather than Xdb.sdf.
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"


        cmd = New System.Data.SqlServerCe.SqlCeCommand()


        ' The first connection is always the local SQL Server Compact file, because the backend
        ' choice is stored in that file.
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        'Hier die Auswahl abfragen, welche SQL geladen werden soll.
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read
                ' If the column is null, pw.sqlauswahl keeps its earlier value; if several rows
                ' matched, the last one read would win.
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = CStr(reader("sqlauswahl"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' Errors here are not shown, so the form continues with whatever pw.sqlauswahl already
            ' holds.
            con.Close()
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try

        'Hier nachdem die Auswahl abgefragt wurde, die Connection-Strings zur richtigen DB aufbauen.
        If pw.sqlauswahl = "sqlce" Then
            ' Replaces every shared command, connection, adapter and parameter with SqlCe types.
            ' If sqlauswahl matches neither branch, only the con and cmd from above exist.
            cmd = New System.Data.SqlServerCe.SqlCeCommand()


            con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)


            cmd2 = New System.Data.SqlServerCe.SqlCeCommand()
            con2 = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter

            cmd.Connection = con
            parameters = New System.Data.SqlServerCe.SqlCeParameter
            para2 = New System.Data.SqlServerCe.SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand()

            ' The MySQL connection string is assembled from the pw settings: server, user,
            ' password, port, protocol, SSL mode, timeout and database.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)


            cmd2 = New MySqlCommand()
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
            para2 = New MySqlParameter
        End If

        ' This second query runs on whichever backend was chosen above, so it reads the agb text
        ' from that database.
        Try
            Application.DoEvents()
            ' Only row 4 is read, which is the row saving targets.
            cmd.CommandText = "select * from einstellungen where ID = 4"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read
                ' A null agb leaves tbagb with its designer text.
                If IsDBNull(reader("agb")) = False Then
                    Me.tbagb.Text = CStr(reader("agb"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
