Partial Public Class ucPOS

    ' lblkassierer: Nummer (kassierer.id) des angemeldeten Benutzers, leer wenn er kein Kassierer ist.
    Private Sub kassierernummer(sender As Object, e As EventArgs) Handles lblkassierername.TextChanged, Me.VisibleChanged
        ' The handler runs for name changes and for visibility changes. Only the control's own
        ' VisibleChanged passes Me as sender, so hiding skips the lookup, but a name change while
        ' hidden still runs it.
        If Not Visible AndAlso sender Is Me Then Exit Sub
        Dim verbindung As Common.DbConnection
        ' Builds its own connection from pw's settings: MySQL when sqlauswahl is "mysql",
        ' otherwise the local db.sdf beside the executable.
        If pw.sqlauswahl = "mysql" Then
            verbindung = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
        Else
            verbindung = New SqlServerCe.SqlCeConnection("Data Source=" & IO.Path.Combine(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), "db.sdf") & " ; Database Password='<DB_PASSWORD>'")
        End If
        ' The label is cleared first, so any failure leaves it empty. ExecuteScalar gives Nothing
        ' when no cashier matches, and Convert.ToString turns that into an empty string as well.
        lblkassierer.Text = ""
        Try
            Dim befehl As Common.DbCommand = verbindung.CreateCommand()
            befehl.CommandText = "select id from kassierer where kassierername = @kassierer"
            ' The lookup key is the user name shown in Form1.tsslbluser.
            ParameterSetzen(befehl, "@kassierer", Form1.tsslbluser.Text)
            verbindung.Open()
            lblkassierer.Text = Convert.ToString(befehl.ExecuteScalar())
        Catch ex As Exception
        End Try
        verbindung.Close()
    End Sub

End Class
