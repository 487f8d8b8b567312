' Stand-in for MySqlBackup.NET's MySqlBackup class (dump and restore of a schema) over MySql.Data; it sits in
' MySql.Data.MySqlClient so `New MySqlBackup(cmd)` resolves where that namespace is imported.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace MySql.Data.MySqlClient
    Public Class MySqlBackup
        Implements IDisposable
        Public ReadOnly Property Command As MySqlCommand

        Public Sub New(cmd As MySqlCommand)
            Command = cmd
        End Sub

        Private Function Liste(sql As String) As List(Of String())
            Dim l As New List(Of String())
            Using c As New MySqlCommand(sql, Command.Connection), r = c.ExecuteReader()
                While r.Read()
                    Dim z(r.FieldCount - 1) As String
                    For i = 0 To r.FieldCount - 1
                        z(i) = Convert.ToString(r.GetValue(i))
                    Next
                    l.Add(z)
                End While
            End Using
            Return l
        End Function

        ''' <summary>
        ''' Only base tables and views are dumped here. MySqlBackup.NET, by default, also writes
        ''' stored procedures, functions, triggers and events.
        ''' </summary>
        Public Sub ExportToFile(pfad As String)
            Using w As New StreamWriter(pfad, False, New UTF8Encoding(False))
                w.WriteLine("-- MySqlBackup dump " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
                w.WriteLine("SET NAMES utf8mb4;")
                w.WriteLine("SET @ALT_SQL_MODE=@@SQL_MODE, SQL_MODE='NO_AUTO_VALUE_ON_ZERO', FOREIGN_KEY_CHECKS=0;")
                Dim tabellen = Liste("SHOW FULL TABLES")
                For Each t In tabellen.Where(Function(x) x(1) <> "VIEW")
                    w.WriteLine()
                    w.WriteLine("DROP TABLE IF EXISTS `" & t(0) & "`;")
                    w.WriteLine(Liste("SHOW CREATE TABLE `" & t(0) & "`")(0)(1) & ";")
                    Zeilen(w, t(0))
                Next
                For Each t In tabellen.Where(Function(x) x(1) = "VIEW")
                    w.WriteLine()
                    w.WriteLine("DROP VIEW IF EXISTS `" & t(0) & "`;")
                    w.WriteLine(Liste("SHOW CREATE VIEW `" & t(0) & "`")(0)(1) & ";")
                Next
                w.WriteLine()
                w.WriteLine("SET SQL_MODE=@ALT_SQL_MODE, FOREIGN_KEY_CHECKS=1;")
            End Using
        End Sub

        Private Sub Zeilen(w As StreamWriter, tabelle As String)
            Using c As New MySqlCommand("SELECT * FROM `" & tabelle & "`", Command.Connection), r = c.ExecuteReader()
                Dim kopf As String = Nothing
                Dim sb As New StringBuilder()
                While r.Read()
                    If kopf Is Nothing Then
                        kopf = "INSERT INTO `" & tabelle & "` (" & String.Join(",", Enumerable.Range(0, r.FieldCount).Select(Function(i) "`" & r.GetName(i) & "`")) & ") VALUES" & vbLf
                    End If
                    sb.Append(If(sb.Length = 0, kopf, "," & vbLf)).Append("(")
                    For i = 0 To r.FieldCount - 1
                        If i > 0 Then sb.Append(",")
                        sb.Append(Wert(r, i))
                    Next
                    sb.Append(")")
                    If sb.Length > 500000 Then w.WriteLine(sb.ToString() & ";") : sb.Clear()
                End While
                If sb.Length > 0 Then w.WriteLine(sb.ToString() & ";")
            End Using
        End Sub

        Private Shared Function Wert(r As MySqlDataReader, i As Integer) As String
            If r.GetFieldType(i) Is GetType(DateTime) Then
                Try
                    If r.IsDBNull(i) Then Return "NULL"
                Catch ex As Types.MySqlConversionException
                End Try
                Dim d = r.GetMySqlDateTime(i)
                Dim t = d.Year.ToString("0000") & "-" & d.Month.ToString("00") & "-" & d.Day.ToString("00")
                If r.GetDataTypeName(i) <> "DATE" Then t &= " " & d.Hour.ToString("00") & ":" & d.Minute.ToString("00") & ":" & d.Second.ToString("00")
                Return "'" & t & "'"
            End If
            If r.IsDBNull(i) Then Return "NULL"
            Dim v = r.GetValue(i)
            Select Case True
                Case TypeOf v Is Byte()
                    Dim b = DirectCast(v, Byte())
                    Return If(b.Length = 0, "''", "0x" & BitConverter.ToString(b).Replace("-", ""))
                Case TypeOf v Is String, TypeOf v Is Guid
                    Return "'" & v.ToString().Replace("\", "\\").Replace("'", "\'").Replace(vbNullChar, "\0").Replace(vbLf, "\n").Replace(vbCr, "\r").Replace(ChrW(26), "\Z") & "'"
                Case TypeOf v Is TimeSpan
                    Return "'" & v.ToString() & "'"
                Case TypeOf v Is Boolean
                    Return If(CBool(v), "1", "0")
                Case TypeOf v Is Double
                    Return DirectCast(v, Double).ToString("R", CultureInfo.InvariantCulture)
                Case TypeOf v Is Single
                    Return DirectCast(v, Single).ToString("R", CultureInfo.InvariantCulture)
                Case TypeOf v Is IFormattable
                    Return DirectCast(v, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
                Case Else
                    Return "'" & v.ToString().Replace("\", "\\").Replace("'", "\'") & "'"
            End Select
        End Function

        Public Sub ImportFromFile(pfad As String)
            Dim s As New MySqlScript(Command.Connection, File.ReadAllText(pfad, Encoding.UTF8))
            s.Execute()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
