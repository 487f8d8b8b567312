Imports System.IO

Partial Public Class uckundenimport
    Inherits System.Windows.Forms.UserControl

    Public abr As Integer = 0

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then dateiwaehlen(OpenFileDialog1.FileName)
    End Sub

    Public Sub dateiwaehlen(ByVal datei As String)
        Dim zeilen() As String = File.ReadAllLines(datei, System.Text.Encoding.Default)
        tbdateiname.Text = datei
        tbline1.Text = If(zeilen.Length > 0, zeilen(0), "")
        tbline2.Text = If(zeilen.Length > 1, zeilen(1), "")
        lblanzahldatensätze.Text = zeilen.Length
        ComboBox1.Text = "1"
        Label5.Visible = True
        ComboBox1.Visible = True
        Label6.Visible = True
        ComboBox2.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        abr = 1
    End Sub

End Class
