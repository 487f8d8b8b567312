''' <summary>
''' Loads the connection settings that pw read at start-up into the form's controls. cbnetz is
''' checked when sqlauswahl is "mysql", and cblokal is checked otherwise. Port, database, SSL mode,
''' protocol and timeout fall back to their defaults only when pw holds Nothing; an empty string is
''' kept. Button1 closes sqlinstallation and shows it again.
''' </summary>
Public Class netzwerkeinstellungen

    Private Sub netzwerkeinstellungen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cbnetz.Checked = (pw.sqlauswahl = "mysql")
        cblokal.Checked = Not cbnetz.Checked
        tbserveradresse.Text = pw.sqlserver
        tbuser.Text = pw.sqluid
        tbpasswort.Text = pw.sqlpasswort
        tbport.Text = If(pw.sqlport, "3306")
        tbdb.Text = If(pw.sqldb, "raltetor")
        cbssl.Text = If(pw.sqlsslmode, "None")
        cbprotokoll.Text = If(pw.sqlprotocol, "Socket")
        cbtimeout.Text = If(pw.sqltimeout, "30")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        sqlinstallation.Close()
        sqlinstallation.Show()
    End Sub

End Class
