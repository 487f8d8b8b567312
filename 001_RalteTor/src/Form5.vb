''' <summary>
''' On load, when pw.debug is True, the form appends a timestamped line to debug.txt beside the
''' executable through log.
''' </summary>
Public Class Form5

    '##################################################################
    Function log(ByVal text As String) As String

        'https://www.mycsharp.de/wbb2/thread.php?threadid=39378

        'pfad meiner exe
        Dim Pfad As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        'Wenn der Pfad nicht mit einem Backslash abschließt, wird noch einer dazugesetzt.
        If Pfad.EndsWith("\") = False Then Pfad = Pfad & "\"
        Dim dbg As String = Pfad & "debug.txt"

        ' Passing True opens in append mode, creating the file if missing; this constructor sits
        ' outside the Try, so open failures reach the caller.
        Dim SW1 As IO.StreamWriter = New IO.StreamWriter(dbg, True)

        Try
            SW1.WriteLine(Now() & ":: " & text)
        Catch ex As Exception
        End Try

        ' Runs even when WriteLine failed, because that exception is swallowed.
        SW1.Close()

        ' Always returns an empty string.
        Return ""
    End Function
    '##################################################################


    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '##################################################################
        If pw.debug = True Then
            log("F5#21:: lade F5")
        End If
        '##################################################################
    End Sub

End Class
