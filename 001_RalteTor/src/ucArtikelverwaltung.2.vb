' Checks whether any open form in the application has a given name, using a linear scan of the
' open forms.
Partial Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl


    Public Function FormIsLoaded(ByVal sName As String) As Boolean
        For Each f As Form In Application.OpenForms
            ' Lowercasing both names makes the match case-insensitive, so "Main" matches "MAIN".
            If f.Name.ToLower() = sName.ToLower() Then
                Return True
            End If
        Next
        Return False
    End Function
End Class
