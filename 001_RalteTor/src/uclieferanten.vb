Imports System.Data.Common

Public Class uclieferanten
    Public con As DbConnection
    Private ReadOnly spalten() As String = {"lieferantennummer", "firma", "ansprechpartner", "strasse", "hausnr", "plz", "ort", "land", "telefona", "telefonb", "faxa", "faxb", "emaila", "emailb", "interneta", "internetb", "steuernummer", "bank", "bic", "iban", "skonto", "zahlungsbedingungen", "eigenekundennummer", "bemerkung"}

    Private Function feld(ByVal spalte As String) As TextBox
        Return Me.Controls("tb" & spalte)
    End Function

    Private Sub uclieferanten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = verbindung()
        liste()
    End Sub

    Public Sub liste()
        Try
            Dim t As DataTable = abfrage(con, "select * from lieferanten order by id DESC")
            t.TableName = "lieferanten"
            DataGridView1.DataSource = t
            lblanzahl.Text = "(" & t.Rows.Count & " Lieferanten)"
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Try
            Form1.Ucartikelverwaltung2.LieferantennummerTextBox.Items.Clear()
            For Each r As DataRowView In CType(DataGridView1.DataSource, DataTable).DefaultView
                If Not IsDBNull(r("firma")) Then Form1.Ucartikelverwaltung2.LieferantennummerTextBox.Items.Add(r("firma"))
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r As DataRowView = DataGridView1.Rows(e.RowIndex).DataBoundItem
        lblid.Text = r("id")
        For Each s As String In spalten
            feld(s).Text = feldwert(r(s))
        Next
    End Sub

    Private Sub btnneu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnneu.Click
        lblid.Text = ""
        For Each s As String In spalten
            feld(s).Text = ""
        Next
        feld("firma").Focus()
    End Sub

    Private Sub btnspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnspeichern.Click
        If tbfirma.Text = "" Then
            MsgBox("Bitte geben Sie eine Firma ein.")
            Exit Sub
        End If
        Try
            If tblieferantennummer.Text = "" Then tblieferantennummer.Text = naechstenummer()
            Dim werte As New List(Of Object)
            Dim teile As New List(Of String)
            For i As Integer = 0 To spalten.Length - 1
                werte.Add(feld(spalten(i)).Text)
                teile.Add(spalten(i) & " = @p" & i)
            Next
            If lblid.Text = "" Then
                werte.Add(Now)
                ausfuehren(con, "insert into lieferanten (" & String.Join(",", spalten) & ",datum) values (@p" & String.Join(",@p", Enumerable.Range(0, werte.Count).Select(Function(n) n.ToString).ToArray) & ")", werte.ToArray)
                lblid.Text = abfrage(con, "select max(id) from lieferanten").Rows(0)(0)
            Else
                werte.Add(lblid.Text)
                ausfuehren(con, "UPDATE lieferanten SET " & String.Join(", ", teile.ToArray) & " where id = @p" & spalten.Length, werte.ToArray)
            End If
            liste()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function naechstenummer() As String
        Dim nr As Long = 0
        Dim t As DataTable = abfrage(con, "select lieferantennrstart from einstellungen where ID = '4'")
        If t.Rows.Count > 0 AndAlso IsNumeric(feldwert(t.Rows(0)(0))) Then nr = CLng(t.Rows(0)(0)) - 1
        For Each r As DataRow In abfrage(con, "select lieferantennummer from lieferanten").Rows
            If IsNumeric(feldwert(r(0))) AndAlso CLng(r(0)) > nr Then nr = CLng(r(0))
        Next
        Return nr + 1
    End Function

    Private Sub btnloeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnloeschen.Click
        If lblid.Text = "" Then Exit Sub
        If MsgBox("Möchten Sie den Lieferanten " & tbfirma.Text & " wirklich löschen?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            ausfuehren(con, "delete from lieferanten where id = @p0", lblid.Text)
            btnneu.PerformClick()
            liste()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
