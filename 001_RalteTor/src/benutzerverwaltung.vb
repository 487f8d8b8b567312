Imports System.Data.Common

Public Class benutzerverwaltung
    Public con As DbConnection
    ''' <summary>
    ''' Each name is a column of users and also, with "cb" in front, the name of its checkbox on
    ''' this form.
    ''' </summary>
    Private ReadOnly rechte() As String = {"kassenbuch", "boneinstellungen", "importexport", "stammdaten", "allgemeines", "auswertung", "smsrep", "bearbeitbar", "artikelstatistik", "backupp"}
    ''' <summary>
    ''' The user name as last loaded or saved. It finds the matching kassierer row and guards
    ''' against deleting Admin.
    ''' </summary>
    Private altername As String = ""

    ''' <summary>
    ''' Controls(key) searches only the form's direct children and returns Nothing when no such
    ''' checkbox exists.
    ''' </summary>
    Private Function recht(ByVal spalte As String) As CheckBox
        Return Me.Controls("cb" & spalte)
    End Function

    Private Sub benutzerverwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = verbindung()
        liste()
    End Sub

    ''' <summary>
    ''' Reloads all users into the grid and hides the password column.
    ''' </summary>
    Public Sub liste()
        Try
            Dim t As DataTable = abfrage(con, "select * from users order by id")
            DataGridView1.DataSource = t
            DataGridView1.Columns("passwort").Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Header clicks (RowIndex -1) are ignored. A right counts as granted when its value is neither
    ''' empty nor "0".
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r As DataRowView = DataGridView1.Rows(e.RowIndex).DataBoundItem
        lblid.Text = r("id")
        tbusers.Text = feldwert(r("users"))
        altername = tbusers.Text
        tbpasswort.Text = feldwert(r("passwort"))
        tbgruppe.Text = feldwert(r("gruppe"))
        tbrgname.Text = feldwert(r("rgname"))
        For Each s As String In rechte
            recht(s).Checked = feldwert(r(s)) <> "" And feldwert(r(s)) <> "0"
        Next
    End Sub

    ''' <summary>
    ''' An empty lblid makes the next save insert a new user instead of updating one.
    ''' </summary>
    Private Sub btnneu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnneu.Click
        lblid.Text = ""
        altername = ""
        tbusers.Text = ""
        tbpasswort.Text = ""
        tbgruppe.Text = ""
        tbrgname.Text = ""
        For Each s As String In rechte
            recht(s).Checked = False
        Next
        tbusers.Focus()
    End Sub

    Private Sub btnspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnspeichern.Click
        If tbusers.Text = "" Then
            MsgBox("Bitte geben Sie einen Benutzernamen ein.")
            Exit Sub
        End If
        Try
            Dim vorhanden As DataTable = abfrage(con, "select id from users where users = @p0", tbusers.Text)
            ' Blocks the save only when another id already uses the name, so saving an unchanged
            ' user passes.
            If vorhanden.Rows.Count > 0 AndAlso CStr(vorhanden.Rows(0)(0)) <> lblid.Text Then
                MsgBox("Den Benutzer " & tbusers.Text & " gibt es schon.")
                Exit Sub
            End If
            ' Values are ordered users, passwort, gruppe, rgname, then one "1" or "0" per right,
            ' matching spalten position by position.
            Dim werte As New List(Of Object) From {tbusers.Text, tbpasswort.Text, tbgruppe.Text, tbrgname.Text}
            Dim spalten As New List(Of String) From {"users", "passwort", "gruppe", "rgname"}
            For Each s As String In rechte
                spalten.Add(s)
                werte.Add(If(recht(s).Checked, "1", "0"))
            Next
            If lblid.Text = "" Then
                ' The placeholders follow the value count: 14 values give @p0,@p1,...,@p13.
                ausfuehren(con, "insert into users (" & String.Join(",", spalten.ToArray) & ") values (@p" & String.Join(",@p", Enumerable.Range(0, werte.Count).Select(Function(n) n.ToString).ToArray) & ")", werte.ToArray)
                ' The new user's id is taken as the highest id. Later saves of this form update
                ' that row.
                lblid.Text = abfrage(con, "select max(id) from users").Rows(0)(0)
                ' Each user also gets a kassierer entry with the same name and password.
                ausfuehren(con, "insert into kassierer (kassierername, kassiererpasswort) values (@p0, @p1)", tbusers.Text, tbpasswort.Text)
            Else
                werte.Add(lblid.Text)
                ' Sets each column to @p0..@p13. The id was appended last, so it is @p14
                ' (spalten.Count).
                ausfuehren(con, "UPDATE users SET " & String.Join(", ", spalten.Select(Function(s, n) s & " = @p" & n).ToArray) & " where id = @p" & spalten.Count, werte.ToArray)
                ' Finds the cashier entry by the old name, so a rename carries over. If no row
                ' changes, one is inserted.
                If ausfuehren(con, "UPDATE kassierer SET kassierername = @p0, kassiererpasswort = @p1 where kassierername = @p2", tbusers.Text, tbpasswort.Text, altername) = 0 Then
                    ausfuehren(con, "insert into kassierer (kassierername, kassiererpasswort) values (@p0, @p1)", tbusers.Text, tbpasswort.Text)
                End If
            End If
            altername = tbusers.Text
            liste()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Admin is protected by name. Deleting removes both the user and the cashier entry, then
    ''' clears the form and reloads the list.
    ''' </summary>
    Private Sub btnloeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnloeschen.Click
        If lblid.Text = "" Then Exit Sub
        If altername = "Admin" Then
            MsgBox("Der Benutzer Admin kann nicht gelöscht werden.")
            Exit Sub
        End If
        If MsgBox("Möchten Sie den Benutzer " & altername & " wirklich löschen?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            ausfuehren(con, "delete from users where id = @p0", lblid.Text)
            ausfuehren(con, "delete from kassierer where kassierername = @p0", altername)
            btnneu.PerformClick()
            liste()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
