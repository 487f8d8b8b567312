Imports System.Security.Cryptography

Public Class clsHash

    Public Enum HASH
        SHA512
    End Enum

    ' Hexadezimaler Hash des UTF-8-Textes.
    Public Shared Function HashString(ByVal eingabe As String, ByVal verfahren As HASH) As String
        Using sha As New SHA512Managed()
            Return BitConverter.ToString(sha.ComputeHash(Text.Encoding.UTF8.GetBytes(eingabe))).Replace("-", "")
        End Using
    End Function

End Class
