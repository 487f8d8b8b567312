Imports System.Data.Common

Public Class anmeldung
    Public con As DbConnection

    ''' <summary>
    ''' Opens the configured database and lists the user names in id order, skipping NULL names.
    ''' Errors are only shown.
    ''' </summary>
    Private Sub anmeldung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = verbindung()
        cbbenutzer.Items.Clear()
        Try
            For Each r As DataRow In abfrage(con, "select users from users order by id").Rows
                If Not IsDBNull(r(0)) Then cbbenutzer.Items.Add(r(0))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' richtig turns True only when a returned row matches both name and password exactly as
    ''' strings. No row leaves it False.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim richtig As Boolean = False
        Try
            For Each r As DataRow In abfrage(con, "select users, passwort from users where users = @p0", cbbenutzer.Text).Rows
                If feldwert(r("users")) = cbbenutzer.Text AndAlso feldwert(r("passwort")) = tbpasswort.Text Then richtig = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If Not richtig Then
            MsgBox("Benutzername oder Passwort ist falsch.")
            tbpasswort.Text = ""
            tbpasswort.Focus()
            Exit Sub
        End If
        ' After a good login the new name appears on the start page and in the status bar.
        Form1.Start2.lbluser.Text = cbbenutzer.Text
        Form1.tsslbluser.Text = cbbenutzer.Text
        ' wie beim Programmstart ist nur die Startseite offen; jeder Bereich prüft beim Öffnen die Rechte des neuen Benutzers
        For Each bereich As Control In Form1.Start2.Parent.Controls
            bereich.Visible = bereich Is Form1.Start2
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without changing the current user.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
