Partial Public Class Form10

    ''' <summary>
    ''' Appends the current time and the text as one line to debug.txt next to the executable,
    ''' creating the file if it is missing. Always returns an empty string.
    ''' </summary>
    Public Function log(ByVal text As String) As String
        Dim sAppPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (sAppPath.EndsWith("\") = False) Then sAppPath &= "\"
        Dim sw As New System.IO.StreamWriter(sAppPath & "debug.txt", True)
        Try
            sw.WriteLine(Now & ":: " + text)
        Catch ex As Exception
        End Try
        sw.Close()
        Return ""
    End Function

End Class
