Imports System.Data.Common

' bondruck: id 1-10 Bonkopf, 11 Bonende, 12 Logo-Datei (text), 13 Barcodes (fett), 14 Beträge mit "EUR" (fett).
Public Class boneinstellungen
    ''' <summary>
    ''' Opened once on load and used for reading and saving.
    ''' </summary>
    Public con As DbConnection

    Private Sub boneinstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = verbindung()
        laden()
    End Sub

    ''' <summary>
    ''' Always creates rows 1-11 first, so each id has a row even when bondruck is empty. id n fills
    ''' row n - 1, ids 12-14 fill the extra controls, and any other id is skipped.
    ''' </summary>
    Public Sub laden()
        DataGridView1.Rows.Clear()
        For i As Integer = 1 To 11
            DataGridView1.Rows.Add(i, "", False, False, False, False)
        Next
        Try
            For Each r As DataRow In abfrage(con, "select * from bondruck").Rows
                If IsDBNull(r("id")) Then Continue For
                Dim id As Integer = r("id")
                If id >= 1 And id <= 11 Then
                    DataGridView1.Rows(id - 1).SetValues(id, feldwert(r("text")), an(r("fett")), an(r("unterstrichen")), an(r("extrabreit")), an(r("links")))
                ElseIf id = 12 Then
                    tblogo.Text = feldwert(r("text"))
                ElseIf id = 13 Then
                    cbbarcode.Checked = an(r("fett"))
                ElseIf id = 14 Then
                    cbeur.Checked = an(r("fett"))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A flag counts as set when its value is neither empty nor "0".
    ''' </summary>
    Private Function an(ByVal v As Object) As Boolean
        Return feldwert(v) <> "" And feldwert(v) <> "0"
    End Function

    ''' <summary>
    ''' Checkbox cells hold Boolean values, False from Rows.Add until ticked. They are stored as "1"
    ''' or "0".
    ''' </summary>
    Private Function kz(ByVal v As Object) As String
        Return If(CBool(v), "1", "0")
    End Function

    Private Sub bonzeile(ByVal id As Integer, ByVal text As String, ByVal fett As String, ByVal unterstrichen As String, ByVal extrabreit As String, ByVal links As String)
        If ausfuehren(con, "UPDATE bondruck SET text = @p0, fett = @p1, unterstrichen = @p2, extrabreit = @p3, links = @p4 where id = @p5", text, fett, unterstrichen, extrabreit, links, id) = 0 Then
            ausfuehren(con, "insert into bondruck (id, text, fett, unterstrichen, extrabreit, links, pid) values (@p5, @p0, @p1, @p2, @p3, @p4, '0')", text, fett, unterstrichen, extrabreit, links, id)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' EndEdit commits a cell still being edited, so its value is saved as well.
        DataGridView1.EndEdit()
        Try
            For Each r As DataGridViewRow In DataGridView1.Rows
                bonzeile(r.Cells(0).Value, feldwert(r.Cells(1).Value), kz(r.Cells(2).Value), kz(r.Cells(3).Value), kz(r.Cells(4).Value), kz(r.Cells(5).Value))
            Next
            bonzeile(12, tblogo.Text, "0", "0", "0", "0")
            ' Rows 13 and 14 keep their switch in fett. Their text is a fixed label.
            bonzeile(13, "barcode", kz(cbbarcode.Checked), "0", "0", "0")
            bonzeile(14, "eurdrucken", kz(cbeur.Checked), "0", "0", "0")
            MsgBox("Boneinstellungen wurden gespeichert.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores only the chosen file's path. The image itself is not read here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then tblogo.Text = OpenFileDialog1.FileName
    End Sub

End Class
