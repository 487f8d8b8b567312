Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient

Partial Public Class uckundenverwaltung
    Inherits System.Windows.Forms.UserControl

    Private Sub uckundenverwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath & "\"
        dbfile = sAppPath & "db.sdf"
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("sqlauswahl")) Then pw.sqlauswahl = reader("sqlauswahl")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
        End Try
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter
            cmd.Connection = con
            parameters = New MySqlParameter
        End If
        Try
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kunden order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "kunden")
            DataGridView1.DataSource = myDataSet
            DataGridView1.DataMember = "kunden"
            lblanzahlkunden.Text = "(" & DataGridView1.Rows.Count.ToString & " Kunden)"
        Catch ex As Exception
        End Try
        Try
            Dim sr As New System.IO.StreamReader(sAppPath & "uc1.ini", True)
            For i As Integer = 0 To DataGridView1.ColumnCount - 1
                DataGridView1.Columns(i).Width = sr.ReadLine()
            Next
            sr.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
