Imports System.Data.Common
Imports System.Runtime.CompilerServices

' Parameters.AddWithValue auf einem DbCommand ruft die AddWithValue-Methode des jeweiligen Providers (MySql, SqlCe).
Module DbErweiterungen

    <Extension()>
    Public Function AddWithValue(ByVal parameter As DbParameterCollection, ByVal name As String, ByVal wert As Object) As DbParameter
        Return CObj(parameter).AddWithValue(name, wert)
    End Function

End Module
