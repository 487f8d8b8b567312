''' <summary>
''' Records a cash withdrawal from the till as a form: the amount is negated through vorzeichen and
''' the entries are labelled with buchungsart. Load must run before the button handler, because it
''' reads settings row 4 into pw.sqlauswahl and lokaleid and creates the provider-specific commands,
''' connections, adapters and parameters that the handler uses. On click, the handler inserts a
''' kassenbestand row. It then finds the cashier's latest cash kassenbuch row to get the previous
''' balance and register-open date, lets the latest kasselokalspeicher row override that date, and
''' inserts a kassenbuch row carrying the new running balance. Finally it refreshes the
''' eingangsrechnungen grid and closes.
''' </summary>
Public Class geldausbarkasse
    Public parameters, para2 As System.Data.Common.DbParameter
    Public cmd As System.Data.Common.DbCommand
    Public reader As System.Data.Common.DbDataReader
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As System.Data.Common.DbConnection
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
    Public con2 As System.Data.Common.DbConnection
    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand
    Public lokaleid As String = ""
    ''' <summary>
    ''' vorzeichen multiplies the entered amount, so with -1 an input of 50 is booked as -50.
    ''' buchungsart becomes the kassenbonnummer and the prefix of the reason text. Being Protected,
    ''' both can be changed by a derived form.
    ''' </summary>
    Protected vorzeichen As Integer = -1, buchungsart As String = "Barentnahme"
    Private Sub geldausbarkasse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblkassierer.Text = Form1.tsslbluser.Text
        ' The trailing backslash added below lets the file name be appended directly, giving the
        ' database file next to the executable.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If sAppPath.EndsWith("\") = False Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath + "db.sdf"
        ' The throwaway command only supplies its empty CommandText to the constructor that binds
        ' the command to con.
        cmd = New System.Data.SqlServerCe.SqlCeCommand
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()
            ' Settings row 4 holds the database choice and the local id. A NULL column leaves the
            ' previous value in place.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = reader("lokaleid")
                End If
               
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
        End Try
        ' For any value other than "sqlce" or "mysql", neither branch runs, so cmd2, con2, the
        ' adapters and both parameter objects stay Nothing.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New System.Data.SqlServerCe.SqlCeCommand
            con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
          
            ' cmd2/con2 carry the lookup queries in the click handler, while cmd/con carry the two
            ' inserts.
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand
            con2 = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter
            cmd.Connection = con
            ' The parameter objects are created for the same provider as cmd, so they can be added
            ' to its Parameters collection.
            parameters = New System.Data.SqlServerCe.SqlCeParameter()
            para2 = New System.Data.SqlServerCe.SqlCeParameter()
        End If
        If pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & _
                                                  ";UID=" & pw.sqluid & _
                                                  ";Pwd=" & pw.sqlpasswort & _
                                                  ";Port=" & pw.sqlport & _
                                                  ";Protocol=" & pw.sqlprotocol & _
                                                  ";SslMode=" & pw.sqlsslmode & _
                                                  ";Connection Timeout=" & pw.sqltimeout & _
                                                  ";Database=" & pw.sqldb & _
                                                  ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & _
                                               ";UID=" & pw.sqluid & _
                                               ";Pwd=" & pw.sqlpasswort & _
                                               ";Port=" & pw.sqlport & _
                                               ";Protocol=" & pw.sqlprotocol & _
                                               ";SslMode=" & pw.sqlsslmode & _
                                               ";Connection Timeout=" & pw.sqltimeout & _
                                               ";Database=" & pw.sqldb & _
                                               ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter
            cmd.Connection = con
            parameters = New MySql.Data.MySqlClient.MySqlParameter()
            para2 = New MySql.Data.MySqlClient.MySqlParameter()
        End If



    End Sub

    ''' <summary>
    ''' CreateParameter yields a parameter of the command's own provider. Each call appends, so
    ''' adding the same name twice gives duplicates; this is why cmd2 is cleared between its
    ''' queries.
    ''' </summary>
    Private Sub AddTextParameter(ByVal command As System.Data.Common.DbCommand, ByVal name As String, ByVal value As String)
        Dim param As System.Data.Common.DbParameter = command.CreateParameter()
        param.ParameterName = name
        param.Value = value
        command.Parameters.Add(param)
    End Sub
   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim grund As String = TextBox1.Text()
        Dim jetzt As Date = Now()
        ' @datum, @kassierer, @pid and @grund stay on cmd after the first insert and are reused by
        ' the kassenbuch insert further down.
        parameters.ParameterName = "@datum"
        parameters.Value = jetzt
        cmd.Parameters.Add(parameters)
        AddTextParameter(cmd, "@kassierer", lblkassierer.Text)
        AddTextParameter(cmd, "@pid", lokaleid)
        AddTextParameter(cmd, "@grund", grund)

        ' Example: input 50 with vorzeichen -1 gives minus = -50.
        Dim minus As Double = Convert.ToDouble(vorzeichen * NumericUpDown1.Value)
        Try
            ' The signed amount is split across two columns: -50 gives kassenzunahme 0 and
            ' kassenentnahme -50, while a positive amount would land in kassenzunahme with 0 in
            ' kassenentnahme.
            cmd.CommandText = "insert into kassenbestand (datum, kassierername,kassenzunahme, kassenentnahme, pid,grund) values (@datum,@kassierer, '" & Math.Max(minus, 0) & "', '" & Math.Min(minus, 0) & "',@pid,@grund) "
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox("1" & ex.Message)
        End Try
        Dim maxZahl As Integer
        Dim letzterbarbestand As Double = 0
        Dim zahlList As New List(Of Integer)()
        Dim kasseaufd As Date
        AddTextParameter(cmd2, "@kassierer", lblkassierer.Text)
        AddTextParameter(cmd2, "@pid", lokaleid)
        Try


            ' Collects the ids of this cashier's cash entries for this local id, so that the
            ' highest one marks the latest booking.
            cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart= 'Bar' and pid= @pid"
            con2.Open()
            reader = cmd2.ExecuteReader
            Do While reader.Read
                Try
                    If IsDBNull(reader("id")) = False Then
                        zahlList.Add(reader("id"))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Loop
            reader.Close()
            con2.Close()
            ' Max throws on an empty list. The Catch then sets maxZahl to 0, and the following
            ' lookup by id 0 leaves letzterbarbestand at 0.
            maxZahl = zahlList.Max
        Catch
            con2.Close()
            reader.Close()
            maxZahl = 0
        End Try
        ' Removes @kassierer and @pid so the next query does not re-add them as duplicates.
        cmd2.Parameters.Clear()
        Try
            con2.Open()
            ' Reads the balance and register-open date of the latest cash entry found above.
            cmd2.CommandText = "select * from kassenbuch where id = '" & maxZahl & "'"
            reader2 = cmd2.ExecuteReader
            Do While reader2.Read
                If IsDBNull(reader2("kassenbestand")) = False Then
                    Try
                        ' A balance that cannot be converted is treated as 0, as a NULL balance
                        ' is.
                        letzterbarbestand = reader2("kassenbestand")
                    Catch ex As Exception
                        letzterbarbestand = 0
                    End Try
                Else
                    letzterbarbestand = 0
                End If
                If IsDBNull(reader2("kasseaufdate")) = False Then
                    kasseaufd = reader2("kasseaufdate")
                End If
            Loop
            reader2.Close()
            con2.Close()
        Catch
            con2.Close()
        End Try
        ' The list and maxZahl are reused for the kasselokalspeicher lookup.
        zahlList.Clear()
        AddTextParameter(cmd2, "@kassierer", lblkassierer.Text)
        AddTextParameter(cmd2, "@pid", lokaleid)
        Try


            ' The same latest-id search runs against kasselokalspeicher. Its kasseaufdate replaces
            ' the one taken from kassenbuch whenever that row has one.
            cmd2.CommandText = "select id from kasselokalspeicher where kassierer = @kassierer and pid = @pid"
            con2.Open()
            reader = cmd2.ExecuteReader
            Do While reader.Read
                Try
                    If IsDBNull(reader("id")) = False Then
                        zahlList.Add(reader("id"))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Loop
            reader.Close()
            con2.Close()
            maxZahl = zahlList.Max
        Catch
            con2.Close()
            reader.Close()
            maxZahl = 0
        End Try
        cmd2.Parameters.Clear()


        Try
            con2.Open()
            cmd2.CommandText = "select * from kasselokalspeicher where id = '" & maxZahl & "'"
            reader2 = cmd2.ExecuteReader
            Do While reader2.Read
                If IsDBNull(reader2("kasseaufdate")) = False Then
                    kasseaufd = reader2("kasseaufdate")
                End If
            Loop
            reader2.Close()
            con2.Close()
        Catch
            con2.Close()
        End Try
        ' New running balance: a previous 200 plus minus -50 gives 150, shown on Form1 with two
        ' decimals.
        letzterbarbestand = letzterbarbestand + minus
        Form1.UcPOSEinstellungen1.Label15.Text = letzterbarbestand.ToString("N2")
        grund = buchungsart & ": " & grund
        ' The existing @grund parameter is reused with a prefixed value, e.g. "Barentnahme:
        ' Wechselgeld", instead of adding a second one.
        cmd.Parameters("@grund").Value = grund
        para2.ParameterName = "@kasseauf"
        ' If neither lookup found a kasseaufdate, kasseaufd still holds the Date default of
        ' 1/1/0001.
        para2.Value = kasseaufd
        cmd.Parameters.Add(para2)
        ' Books the movement as a cash line. buchungsart goes in kassenbonnummer, the signed
        ' amount in preis, all quantity, total and tax columns are 0, and the running balance goes
        ' in kassenbestand.
        cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer,Artikel,preis,anzahl,gesamtnetto,gesamtbrutto,gesamtsteuer1,gesamtsteuer2,gesamtsteuer3,kasseaufdate, kassierer,zahlart,kassenbestand,pid) values (@datum,'" & buchungsart & "',@grund,'" & (vorzeichen * NumericUpDown1.Value) & "','0','0','0','0','0','0',@kasseauf,@kassierer, " & " 'Bar','" & letzterbarbestand & "',@pid) "
        con.Open()
        Try
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox("2" & ex.Message)
        End Try
        MsgBox(grund & vbNewLine + "wurde gebucht.")
        Try
            System.Windows.Forms.Application.DoEvents()
            con2.Open()
            myOleDbSelectCommand.Connection = con2

            ' Loads every purchase invoice, cash withdrawal and cash deposit entry, newest first.
            ' The mysql branch sets identical text.
            myOleDbSelectCommand.CommandText = "select * from kassenbuch where kassenbonnummer='Eingangsrechnung' or kassenbonnummer='Barentnahme' or kassenbonnummer='Bareinlage' order by id DESC"
            If pw.sqlauswahl = "mysql" Then
                myOleDbSelectCommand.CommandText = "select * from kassenbuch where kassenbonnummer='Eingangsrechnung' or kassenbonnummer='Barentnahme' or kassenbonnummer='Bareinlage' order by id DESC"
            End If
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet()
            myOleDbDataAdapter.Fill(myDataSet, "kasse")

            ' The grid on the eingangsrechnungen form shows the "kasse" table from the freshly
            ' filled DataSet.
            eingangsrechnungen.DataGridView1.DataSource = myDataSet
            eingangsrechnungen.DataGridView1.DataMember = "kasse"
            con2.Close()
        Catch ex As Exception
            con2.Close()
            MsgBox(ex.Message)
        End Try
        ' The form closes once the booking and the grid refresh have run, including after a failed
        ' insert, which is only reported by message box.
        Me.Close()
    End Sub
End Class
