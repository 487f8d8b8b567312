' Writes debug text to the Kassiervorgang text box and appends it, with a timestamp, to
' debugkasse.txt beside the running assembly; gaining focus hides pntastatur.
Imports VIBlend.Utilities
Imports VIBlend.WinForms.DataGridView
Imports VIBlend.WinForms.Controls
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Reflection
Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    Public Function log(ByVal text As String) As String
        ' Log-Datei festlegen
        Dim Path As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' Adds the separator so the file name forms its own path segment.
        If Not Path.EndsWith("\") Then
            Path = Path & "\"
        End If
        Dim dateiPfad As String = (Path & "debugkasse.txt")
        ' Append mode keeps earlier entries.
        Dim LogDateiStream = New StreamWriter(dateiPfad, True)
        ' text in Datei und Kassenfenster ausgeben
        Try
            ' If this append throws, the file write below is skipped too.
            Kassiervorgang.TextBox1.AppendText(text & vbNewLine)
            LogDateiStream.WriteLine(Now() & ":: " & text)
        Catch ex As Exception

        End Try
        LogDateiStream.Close()
        ' The result is always empty.
        Return ""
    End Function

    Private Sub ucPOS_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        pntastatur.Visible = False
    End Sub

End Class
