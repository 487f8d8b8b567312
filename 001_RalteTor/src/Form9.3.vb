' Writes timestamped debug lines to a file beside the program and, when Form9 closes, stops its
' timer, closes zeilenabstand and logs the close.
Imports RalteTor.SharedClass
Imports System.IO
Imports System.Data.SqlClient
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Public Function log(ByVal text As String) As String
        Dim directory As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not directory.EndsWith("\") Then
            directory = directory & "\"
        End If
        Dim logFilePath = directory & "debug.txt"
        ' True opens debug.txt for appending, so earlier entries are kept and the file is created
        ' if absent.
        Dim fs As System.IO.StreamWriter = New System.IO.StreamWriter(logFilePath, True)
        ' Errors while writing are swallowed, and the writer is closed afterwards either way.
        Try
            fs.WriteLine(Now & ":: " & text)
        Catch ex As Exception
        End Try
        fs.Close()

        Return ""
    End Function
    Private Sub Form9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False

        zeilenabstand.Close()
        If pw.debug = True Then
            log("F9#24:: schliesse F9")
        End If
    End Sub

End Class
