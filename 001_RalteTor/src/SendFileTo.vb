Imports System.Diagnostics

Namespace SendFileTo

    ' Übergibt Empfänger, Betreff, Text und Anhänge an das Mailprogramm des Desktops (xdg-email).
    Public Class MAPI

        Private ReadOnly empfaenger As New List(Of String)
        Private ReadOnly anhaenge As New List(Of String)

        Public Sub AddRecipientTo(ByVal adresse As String)
            empfaenger.Add(adresse)
        End Sub

        Public Sub AddAttachment(ByVal datei As String)
            anhaenge.Add(datei)
        End Sub

        ''' <summary>
        ''' Passes --utf8, subject, body, one --attach per file with backslashes turned into
        ''' slashes, then every non-empty recipient as a trailing argument. Blocks until xdg-email
        ''' exits.
        ''' </summary>
        Public Sub SendMailPopup(ByVal betreff As String, ByVal text As String)
            Dim args As String = "--utf8 --subject " & Q(betreff) & " --body " & Q(text)
            For Each datei In anhaenge
                args &= " --attach " & Q(datei.Replace("\", "/"))
            Next
            For Each adresse In empfaenger.Where(Function(a) a <> "")
                args &= " " & Q(adresse)
            Next
            Using mail As Process = Process.Start(New ProcessStartInfo("xdg-email", args) With {.UseShellExecute = False})
                mail.WaitForExit()
            End Using
        End Sub

        ''' <summary>
        ''' Wraps the text in single quotes and writes each inner quote as '\''. For example, it's
        ''' becomes 'it'\''s'.
        ''' </summary>
        Private Shared Function Q(ByVal s As String) As String
            Return "'" & s.Replace("'", "'\''") & "'"
        End Function

    End Class

End Namespace
