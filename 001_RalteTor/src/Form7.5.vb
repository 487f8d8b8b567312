Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ' Druckvorschau: the document goes into the order editor as "weiterbearbeiten" loads it, then is printed as it is stored, without saving.
    Private Sub DruckenToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DruckenToolStripMenuItem1.Click
        WeiterbearbeitenToolStripMenuItem_Click(sender, e)
        If DGV.CurrentRow Is Nothing OrElse DGV.CurrentRow.Cells(1).Value Is Nothing Then Exit Sub
        Form1.Ucauftragzwei.ausdrucken()
    End Sub
End Class
