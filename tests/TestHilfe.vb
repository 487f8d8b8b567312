Imports System.IO
Imports System.Reflection

' Shared by the tests: a fresh db.sdf beside RalteTor.exe made from the shipped script, reflection access to designer fields, sqlite3 queries.
Public Module TestHilfe
    Public ReadOnly Programmordner As String = Path.GetDirectoryName(GetType(RalteTor.pw).Assembly.Location)

    Public Function Quellordner() As String
        Dim src = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(src, "001_RalteTor/src/db.sql"))
            src = Path.GetDirectoryName(src.TrimEnd("/"c))
        Loop
        Return src
    End Function

    Public Sub NeueDb(Optional ByVal zusatz As String = "", Optional ByVal ordner As String = Nothing)
        ordner = If(ordner, Programmordner)
        For Each datei In {"db.sdf", "db.sdf-wal", "db.sdf-shm"}
            File.Delete(Path.Combine(ordner, datei))
        Next
        Using p = Process.Start(New ProcessStartInfo("sqlite3", Path.Combine(ordner, "db.sdf")) With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
            p.StandardInput.Write(File.ReadAllText(Path.Combine(Quellordner(), "001_RalteTor/src/db.sql")) & zusatz)
            p.StandardInput.Close()
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    Public Function Sql(ByVal abfrage As String, Optional ByVal datei As String = Nothing) As String
        Using p = Process.Start(New ProcessStartInfo("sqlite3", "-separator | """ & If(datei, Path.Combine(Programmordner, "db.sdf")) & """ """ & abfrage & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim aus = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return aus.Trim()
        End Using
    End Function

    Public Function Teil(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(o)
    End Function

    Public Function Enthaelt(ByVal bytes As Byte(), ByVal teil As Byte()) As Boolean
        Return Enumerable.Range(0, bytes.Length - teil.Length + 1).Any(Function(i) bytes.Skip(i).Take(teil.Length).SequenceEqual(teil))
    End Function
End Module
