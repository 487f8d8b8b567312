Imports System.Data.Common

''' <summary>
''' Each name in spalten and module_ needs a control on this one named "tb" or "cb" plus that name,
''' because both handlers look controls up by that built name. If one is missing, the lookup fails
''' inside the Try and only a message box appears.
''' </summary>
Public Class uceinstellungen
    ''' <summary>
    ''' Opened at load and reused by the save handler for the text fields.
    ''' </summary>
    Public con As DbConnection
    Private ReadOnly spalten() As String = {"firma", "vorname", "nachname", "strasse", "hausnummer", "plz", "stadt", "land", "ansprechpartner", "kurzbezeichnung", "telefon", "fax", "email", "internet", "steuernummer", "ustid", "bank", "blz", "kontonummer", "Feld1", "smsbenutzer", "smspasswort", "smsnummer", "emailbenutzer"}
    Private ReadOnly module_() As String = {"sichtbarimport", "sichtbarkalender", "sichtbarreparaturauftrag", "sichtbarpos", "sichtbarfinanz"}

    Private Sub uceinstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con = verbindung()
        Try
            Dim t As DataTable = abfrage(con, "select * from einstellungen where ID = '4'")
            ' If there is no row with ID 4, the text boxes keep their designer values.
            If t.Rows.Count > 0 Then
                For Each s As String In spalten
                    Me.Controls("tb" & s).Text = feldwert(t.Rows(0)(s))
                Next
            End If
            t = abfrage(verbindung(True), "select * from einstellungen where ID = '4'")
            For Each s As String In module_
                ' A box is checked when no row exists or the stored value is anything other than
                ' the text "False". For example, "True" checks it and "False" clears it.
                CType(Me.Controls("cb" & s), CheckBox).Checked = t.Rows.Count = 0 OrElse feldwert(t.Rows(0)(s)) <> "False"
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnspeichern.Click
        Try
            Dim werte As New List(Of Object)
            For Each s As String In spalten
                werte.Add(Me.Controls("tb" & s).Text)
            Next
            ' Index-based Select yields "firma = @p0, vorname = @p1, ..., emailbenutzer = @p23",
            ' and the 24 texts are passed in the same order.
            ausfuehren(con, "UPDATE einstellungen SET " & String.Join(", ", spalten.Select(Function(s, n) s & " = @p" & n).ToArray) & " where ID = '4'", werte.ToArray)
            ' The list is reused, so clearing it makes the module flags start again at @p0.
            werte.Clear()
            For Each s As String In module_
                ' Stored as the text "True" or "False", which the load handler compares against
                ' "False".
                werte.Add(CType(Me.Controls("cb" & s), CheckBox).Checked.ToString)
            Next
            ' An UPDATE changes nothing if row ID 4 does not exist.
            ausfuehren(verbindung(True), "UPDATE einstellungen SET " & String.Join(", ", module_.Select(Function(s, n) s & " = @p" & n).ToArray) & " where ID = '4'", werte.ToArray)
            ' Only reached when both updates succeed, and it shows the choices on the main form at
            ' once.
            Form1.VNavPaneItem4.Visible = cbsichtbarimport.Checked
            Form1.VNavPaneItem6.Visible = cbsichtbarkalender.Checked
            Form1.VNavPaneItem7.Visible = cbsichtbarreparaturauftrag.Checked
            Form1.VNavPaneItem8.Visible = cbsichtbarpos.Checked
            Form1.VNavPaneItem9.Visible = cbsichtbarfinanz.Checked
            MsgBox("Stammdaten wurden gespeichert.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnformulareditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnformulareditor.Click
        Form9.Show()
    End Sub

    Private Sub btnweitere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweitere.Click
        weitereeinstellungen.Show()
    End Sub

    Private Sub btnwoerterbuch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwoerterbuch.Click
        Wörterbuch.Show()
    End Sub

    Private Sub btnagb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnagb.Click
        agb.Show()
    End Sub

    Private Sub btnkassenbuchonline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkassenbuchonline.Click
        kassenbuchonlineeinstellungen.Show()
    End Sub

End Class
