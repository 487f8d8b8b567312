' Stand-in for HttpPostRequestLib (HTTPPostRequest): a real HTTP(S) form POST through WebClient.
Imports System.Collections.Specialized

Namespace HttpPostRequestLib.Net
    Public Class HTTPPostRequest
        Public ReadOnly Property Url As String
        Public ReadOnly Property Post As New NameValueCollection()

        Public Sub New(url As String)
            Me.Url = url
        End Sub

        Public Function Submit() As String
            Using wc As New System.Net.WebClient()
                Return System.Text.Encoding.UTF8.GetString(wc.UploadValues(Url, "POST", Post))
            End Using
        End Function
    End Class
End Namespace
