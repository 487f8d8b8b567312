' Provides a form with an append-only debug log and a button that reads the gespendet value from
' the einstellungen table in the local database file. Both build their file paths from the running
' assembly's folder; the load handler writes a log line only when debug output is switched on.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Reflection

Public Class Form8

    ''' <summary>
    ''' Appends one line with the current date and time and "::" in front of the text to debug.txt;
    ''' the return value is always an empty string.
    ''' </summary>
    Public Function log(ByVal text As String) As String

        ' log funtion

        Dim sAppPath As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        Dim sFile As String = sAppPath & "debug.txt"

        Dim swa As New System.IO.StreamWriter(sFile, True)
        Try

            swa.WriteLine(Now & ":: " & text)
        Catch ex As Exception

        End Try
        swa.Close()

        Return ""

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sAppPath As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        Dim dbsdf As String = sAppPath & "db.sdf"
        Dim cmd As SqlCeCommand
        Dim con As SqlCeConnection

        cmd = New SqlCeCommand()
        ' The connection string points at db.sdf in the assembly folder.
        con = New SqlCeConnection("Data Source=" & dbsdf & " ; Database Password='YOUR_DB_PASSWORD'")

        cmd = New SqlCeCommand(cmd.CommandText, con)
        cmd.Connection = con
        Dim reader As Common.DbDataReader
        Dim gespendet As Integer
        Try
            cmd.CommandText = "select gespendet from einstellungen"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read()
                ' Every row is read and the last non-NULL value is kept; CInt converts it to an
                ' Integer.
                If Not IsDBNull(reader("gespendet")) Then gespendet = CInt(reader("gespendet"))
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pw.debug Then
            log("F8#95:: lade F8")
        End If
    End Sub
End Class
