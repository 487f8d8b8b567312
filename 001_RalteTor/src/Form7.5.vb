Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ' Druckvorschau: the document goes into the order editor as "weiterbearbeiten" loads it, then its "Speichern und Drucken" (as wiederkehrendezahlungen does).
    Private Sub DruckenToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DruckenToolStripMenuItem1.Click
        WeiterbearbeitenToolStripMenuItem_Click(sender, e)
        Form1.Ucauftragzwei.TabControl1.SelectTab(2)
        Application.DoEvents()
        Form1.Ucauftragzwei.Button5.PerformClick()
    End Sub
End Class
