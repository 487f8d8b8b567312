''' <summary>
''' Form class whose Button1 click handler has an empty body, so clicking does nothing.
''' </summary>
Public Class Kassiervorgang

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

End Class
