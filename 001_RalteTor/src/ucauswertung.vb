''' <summary>
''' Opens the evaluation form from a button click and brings it to the front.
''' </summary>
Public Class ucauswertung

    Private Sub btnauswertung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnauswertung.Click
        Formauswertung.Show()
        Formauswertung.BringToFront()
    End Sub
End Class
