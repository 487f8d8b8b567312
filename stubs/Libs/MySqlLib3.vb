' Stand-in for MySqlLib3 (SQL over HTTP): posts query=<sql> to the endpoint URL and reads the rows from its XML reply
' (<result><row><column name="..">value</column></row></result> or <error number="..">message</error>).
Imports System.Xml

Namespace MySqlLib3
    Public Class MySqlLib
        Public ReadOnly Property Url As String
        Public Property Flag As Boolean
        Public Property Encoding As System.Text.Encoding = System.Text.Encoding.UTF8

        Public Sub New(url As String, flag As Boolean)
            Me.Url = url
            Me.Flag = flag
        End Sub

        Public Function Query(sql As String) As ResultCollection
            Dim sb As New System.Text.StringBuilder("query=")
            For Each b In Encoding.GetBytes(sql)
                If (b >= 48 AndAlso b <= 57) OrElse (b >= 65 AndAlso b <= 90) OrElse (b >= 97 AndAlso b <= 122) Then sb.Append(ChrW(b)) Else sb.Append("%" & b.ToString("X2"))
            Next
            Dim antwort As String
            Using wc As New System.Net.WebClient()
                wc.Headers(System.Net.HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded; charset=" & Encoding.WebName
                Try
                    antwort = Encoding.GetString(wc.UploadData(Url, "POST", System.Text.Encoding.ASCII.GetBytes(sb.ToString())))
                Catch ex As System.Net.WebException When ex.Response IsNot Nothing
                    Throw New ScriptException(ex.Message)
                End Try
            End Using
            Dim doc As New XmlDocument()
            Try
                doc.LoadXml(antwort)
            Catch ex As XmlException
                Throw New ScriptException(antwort)
            End Try
            If doc.DocumentElement.Name = "error" Then
                Throw New MySqlException(CInt(Val(doc.DocumentElement.GetAttribute("number"))), doc.DocumentElement.InnerText)
            End If
            Dim rc As New ResultCollection()
            For Each r As XmlElement In doc.DocumentElement.SelectNodes("row")
                Dim zeile As New ResultRow()
                For Each c As XmlElement In r.SelectNodes("column")
                    zeile.Columns(c.GetAttribute("name")) = If(c.HasAttribute("null"), Nothing, c.InnerText)
                Next
                rc.Row.Add(zeile)
            Next
            Return rc
        End Function

        Public Class ResultCollection
            Public ReadOnly Property Row As New List(Of ResultRow)
        End Class

        Public Class ResultRow
            Public ReadOnly Property Columns As New Dictionary(Of String, String)
        End Class

        Public Class ScriptException
            Inherits Exception
            Public Sub New(text As String)
                MyBase.New(text)
            End Sub
        End Class

        Public Class MySqlException
            Inherits Exception
            Public ReadOnly Property Number As Integer
            Public Sub New(number As Integer, text As String)
                MyBase.New(text)
                Me.Number = number
            End Sub
            Public Function ToShortString() As String
                Return "#" & Number & ": " & Message
            End Function
        End Class
    End Class
End Namespace
