' Reads the settings row with ID 4 from the local SQL Server CE file db.sdf to learn which
' database backend to use, a code value and the local terminal id. It then builds matching
' connection, command, adapter and parameter objects for SQL Server CE or MySQL into shared fields
' that the rest of the class uses. On MySQL it checks the netz table so that a code belongs to one
' terminal, and inserts this terminal when no row has the code. Finally it fills the customer and
' article grids and the users list. Two buttons show and hide the customer grid and the article
' group box.
Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports Ionic.Zip
Imports System.Net.Mail
Imports System.Text.Encoding
Imports System.Windows.Forms
Imports System.Threading
Imports System.Data.Common

Imports ComponentFactory.Krypton.Toolkit

Imports VIBlend.Utilities
Imports VIBlend.WinForms.Controls

Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlServerCe
Partial Public Class ucreparatur
    Inherits System.Windows.Forms.UserControl

    Private Sub ucreparatur_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' netzteil takes the code column of the settings row. It stays empty if the row is missing
        ' or the read fails, and an empty value later prevents the insert into netz.
        Dim netzteil As String
        netzteil = ""

        ' The settings database is expected next to the running assembly, so its directory is the
        ' base path.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        'Make sure we have a final backslash.
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"

        'unterscheidung zwischen sqlce und mysql
        cmd = New SqlCeCommand

        ' This first connection always uses SQL Server CE, whatever the backend, because the
        ' backend choice is itself stored in this local file.
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        ' cmd was just created, so its CommandText is still empty here; the point is to bind the
        ' command to con.
        cmd = New SqlCeCommand(cmd.CommandText, con)

        Try
            ' Lets the form handle pending messages before the blocking database calls.
            Application.DoEvents()

            ' If several rows matched, the last row's values would win, because each pass of the
            ' loop overwrites the fields.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("code")) = False Then
                    netzteil = reader("code")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = reader("lokaleid")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' A failure is swallowed, so pw.sqlauswahl keeps its earlier value; if that is neither
            ' sqlce nor mysql, neither branch below runs.
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' Both branches assign the same shared fields with provider-specific objects, so the code
        ' further down works unchanged for either backend.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand

            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand

            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            ' The select commands and adapters start empty; the grid loading below sets their
            ' connection and text.
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            cmd.Connection = con

            reppara = New SqlCeParameter
            reppara2 = New SqlCeParameter
            reppara3 = New SqlCeParameter
            reppara4 = New SqlCeParameter
            reppara5 = New SqlCeParameter

            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then      'nicht sqlce -> also mysql 

            cmd = New MySqlCommand

            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySqlCommand

            ' con2 and cmd2 mirror con and cmd, so a second command can run on its own connection.
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter

            cmd.Connection = con

            reppara = New MySqlParameter
            reppara2 = New MySqlParameter
            reppara3 = New MySqlParameter
            reppara4 = New MySqlParameter
            reppara5 = New MySqlParameter

            parameters = New MySqlParameter
        End If

        If pw.sqlauswahl = "mysql" Then
            Dim netznr, terminalid As String
            Dim ID As Integer
            netznr = ""
            terminalid = ""
            ' ID stays -1 while no netz row carries this terminal's code.
            ID = -1
            Try
                cmd.CommandText = "select * from netz "
                con.Open()
                reader = cmd.ExecuteReader
                While reader.Read
                    Try 'Netzteil nummer ar be auslesen 
                        If IsDBNull(reader("nr")) = False Then
                            netznr = reader("nr")
                        End If
                    Catch ex As Exception
                        ' If the nr column cannot be read, netznr becomes "0", so a stored code of
                        ' "0" would then count as a match.
                        netznr = "0"
                    End Try
                    Try 'Terminaid auslesen 
                        If IsDBNull(reader("terminal")) = False Then
                            terminalid = reader("terminal")
                        End If
                    Catch ex As Exception
                        terminalid = "0"
                    End Try
                    ' Example: code "A1" with lokaleid "7". A row nr "A1", terminal "7" only sets
                    ' ID. A row nr "A1", terminal "3" shows the message and leaves the handler, so
                    ' the grids are never filled.
                    If netzteil = netznr Then
                        Try 'vorhandene id auslesen
                            If IsDBNull(reader("id")) = False Then
                                ID = reader("id")
                            End If
                        Catch ex As Exception

                        End Try
                        If lokaleid <> terminalid Then
                            MsgBox("Der Freischaltcode von diesem Terminal wird schon im Netz benutzt.")
                            Exit Sub
                        End If
                    End If
                End While
                reader.Close()
                con.Close()
            Catch ex As Exception
                ' After an error ID may still be -1, so the insert below is still attempted.
                MsgBox(ex.Message)
                con.Close()
            End Try
            'Jetzt terminal eintragen
            If ID < 0 And netzteil <> "" Then
                cmd.CommandText = "insert into netz (nr,terminal) values (@nr, @terminal)"
                ' cmd is shared, so leftover parameters are cleared before this insert and again
                ' afterwards so they do not carry into later queries.
                cmd.Parameters.Clear()
                ' CreateParameter returns a parameter of the command's own provider, so this works
                ' with MySQL as well.
                Dim parNr As DbParameter = cmd.CreateParameter()
                parNr.ParameterName = "@nr"
                parNr.Value = netzteil
                cmd.Parameters.Add(parNr)
                Dim parTerminal As DbParameter = cmd.CreateParameter()
                parTerminal.ParameterName = "@terminal"
                ' If substitutes an empty string when lokaleid is Nothing, so the parameter always
                ' has a value.
                parTerminal.Value = If(lokaleid, "")
                cmd.Parameters.Add(parTerminal)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                cmd.Parameters.Clear()
            End If

        End If


        Try
            Application.DoEvents()
            ' When neither backend branch ran, con is still the SQL Server CE settings connection,
            ' so these selects go to the local file.
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kunden"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            ' A fresh DataSet on each load; the grid binds to the table through DataMember.
            Dim myDataSet As New DataSet()
            myOleDbDataAdapter.Fill(myDataSet, "kunden")
            Me.dgvkunden.DataSource = myDataSet
            Me.dgvkunden.DataMember = "kunden"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            ' The same select command and adapter are reused, with only the text changed.
            myOleDbSelectCommand.CommandText = "select * from artikel"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet()
            myOleDbDataAdapter.Fill(myDataSet, "artikel")
            Me.dgvartikel.DataSource = myDataSet
            Me.dgvartikel.DataMember = "artikel"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        'Angenommen von füllen
        tbangenommen.Items.Clear()
        Try

            Application.DoEvents()
            cmd.CommandText = "select * from users "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("users")) = False Then
                    tbangenommen.Items.Add(reader("users"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            ' On failure the handler leaves before the default user is set.
            Exit Sub
        End Try
        ' Preselects the user shown in the main form's status label.
        tbangenommen.Text = Form1.tsslbluser.Text

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The inner visibility check in the Else branch always holds, so each click just flips the
        ' customer grid and its caption.
        If dgvkunden.Visible = False Then
            dgvkunden.Visible = True
            Button1.Text = "vorhandene Kunden ausblenden <<"
        Else
            If dgvkunden.Visible = True Then
                dgvkunden.Visible = False
                Button1.Text = "vorhandene Kunden einblenden >>"
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Works the same way for the article group box.
        If GroupBox4.Visible = False Then
            GroupBox4.Visible = True
            Button2.Text = ">>  Artikelliste ausblenden"
        Else
            If GroupBox4.Visible = True Then
                GroupBox4.Visible = False
                Button2.Text = "<<  Artikelliste einblenden"
            End If
        End If
    End Sub

    Private Sub dgvkunden_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvkunden.CellContentClick

    End Sub

End Class
