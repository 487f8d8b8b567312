' Opens and closes a till session for the local till id lokaleid and records its start time and
' closing balances. The caption of btnkassenstart, "Starte Kasse" or "Kassenabschluß", is the
' state the handler branches on, and it changes only after the database writes succeed. All
' database work goes through the shared cmd, con and reader, so each step clears parameters, opens
' the connection, runs its statements and closes again. The session start time shown on the POS
' label is parsed back later to find the session row to close. Typing a receipt number lists the
' dates of matching kassenbuch rows in cbdatumsauswahl.
Imports System.Data.SqlServerCe
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Net.Mail
Imports HttpPostRequestLib4
Imports MySql.Data.MySqlClient
Imports System
Imports MySqlBackup
Imports Zen.Barcode
Imports Ionic.Zip

Partial Public Class ucPOSEinstellungen
    Inherits System.Windows.Forms.UserControl

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' The copied name is what gets stored as @kassierer when a session starts.
        Form1.UcPOS1.lblkassierername.Text = ComboBox2.Text

    End Sub

    ''' <summary>
    ''' CreateParameter lets the command make a parameter of its own provider type, so the same
    ''' helper serves the shared cmd and the OleDb select command; a Nothing value becomes an empty
    ''' string.
    ''' </summary>
    Private Sub ParameterAnfuegen(ByVal befehl As System.Data.Common.DbCommand, ByVal name As String, ByVal wert As Object)
        Dim p As System.Data.Common.DbParameter = befehl.CreateParameter()
        p.ParameterName = name
        p.Value = If(wert, CObj(""))
        befehl.Parameters.Add(p)
    End Sub

    Private Sub btnkassenstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkassenstart.Click
        ' While a session is open, an enabled Button2 on the POS control makes the click do
        ' nothing, so the till cannot be closed.
        If btnkassenstart.Text = "Kassenabschluß" Then
            If Form1.UcPOS1.Button2.Enabled = True Then
                Exit Sub
            End If
        End If

        ' Both opening and closing need a receipt printer and a cashier; "keiner" counts as no
        ' printer.
        If Form1.UcPOS1.lbldrucker.Text = "keiner" Or Form1.UcPOS1.lbldrucker.Text = "" Then
            MsgBox("Bitte einen Bondrucker angeben.")
            Exit Sub

        End If

        If Form1.UcPOS1.lblkassierer.Text = "" Then
            MsgBox("Bitte einen Kassierer angeben.")
            Exit Sub

        End If

        Dim pidwert As String = ""
        Dim eintragvorhanden As Boolean = False

        ' Scans every kasselokal row for one whose pid equals lokaleid; the result decides between
        ' update and insert when starting.
        Try
            cmd.CommandText = "select * from kasselokal "
            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                If Not IsDBNull(reader("pid")) Then
                    pidwert = reader("pid")
                End If
                If pidwert = lokaleid Then
                    eintragvorhanden = True
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try

        ' One timestamp serves as the label text and as @datum, so the stored open time and the
        ' shown text come from the same value.
        Dim jetzt As Date = Now

        Dim id As Integer
        Dim idliste As New List(Of Integer)

        If btnkassenstart.Text = "Starte Kasse" Then

            Form1.UcPOS1.lblkasseaufdate.Text = jetzt.ToString
            ' The parameter list is cleared because cmd is shared with the other handlers; the
            ' shared parameters object carries @datum.
            cmd.Parameters.Clear()

            parameters.ParameterName = "@datum"
            parameters.Value = jetzt
            cmd.Parameters.Add(parameters)
            ParameterAnfuegen(cmd, "@pid", lokaleid)
            ParameterAnfuegen(cmd, "@kassierer", Form1.UcPOS1.lblkassierername.Text)
            ParameterAnfuegen(cmd, "@bondrucker", Form1.UcPOS1.lbldrucker.Text)
            ParameterAnfuegen(cmd, "@barbestand", Form1.UcPOSEinstellungen1.Label15.Text)
            ParameterAnfuegen(cmd, "@ecbestand", Form1.UcPOSEinstellungen1.Label21.Text)

            Try
                con.Open()
                ' Without an existing row for this till, one is inserted first, and then the same
                ' date update runs as in the existing case.
                If eintragvorhanden = True Then
                    cmd.CommandText = "update kasselokal SET kasseauf = '1' where pid=@pid  "
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "update kasselokal SET kasseaufdate = @datum  where pid=@pid "
                    cmd.ExecuteNonQuery()
                Else
                    cmd.CommandText = "insert into kasselokal (kasseauf,pid) values ('1',@pid ) "
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "update kasselokal SET kasseaufdate = @datum  where pid=@pid "
                    cmd.ExecuteNonQuery()
                End If

                ' Every start adds a new history row with the opening balances from Label15 and
                ' Label21.
                cmd.CommandText = "insert into kasselokalspeicher ( kassierer,kasseaufdate, bondrucker,pid,barbestand,ecbestand) values (@kassierer , @datum , @bondrucker,@pid,@barbestand,@ecbestand  ) "
                cmd.ExecuteNonQuery()
                ' If any statement fails, the caption stays "Starte Kasse", so the next click
                ' tries the start again.
                btnkassenstart.Text = "Kassenabschluß"
                con.Close()
            Catch ex As Exception

                con.Close()
                MsgBox(ex.Message)
            End Try

        ElseIf btnkassenstart.Text = "Kassenabschluß" Then

            cmd.Parameters.Clear()

            parameters.ParameterName = "@datum"
            parameters.Value = jetzt
            cmd.Parameters.Add(parameters)
            ParameterAnfuegen(cmd, "@pid", lokaleid)
            ParameterAnfuegen(cmd, "@barbestand", Form1.UcPOSEinstellungen1.Label15.Text)
            ParameterAnfuegen(cmd, "@ecbestand", Form1.UcPOSEinstellungen1.Label21.Text)
            Dim sqlsql As String = ""
            ' Under sqlce the query returns all of this till's rows and the open time is matched
            ' in the loop below; under mysql the open time is part of the SQL.
            If pw.sqlauswahl = "sqlce" Then
                sqlsql = Format(CDate(Form1.UcPOS1.lblkasseaufdate.Text), "yyyy-MM-dd HH:mm:ss")

                cmd.CommandText = "select * from kasselokalspeicher where pid=@pid"

            End If
            If pw.sqlauswahl = "mysql" Then
                sqlsql = Format(CDate(Form1.UcPOS1.lblkasseaufdate.Text), "yyyy-MM-dd HH:mm:ss")

                cmd.CommandText = "select * from kasselokalspeicher where pid=@pid and kasseaufdate ='" & sqlsql & "'"

            End If


            Try
                Dim geoeffnetam As Date = CDate(Form1.UcPOS1.lblkasseaufdate.Text)
                Dim kasseaufdate As Date
                Dim sitzunggefunden As Boolean = False
                Try
                    con.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' A failing row shows its message and the loop goes on with the next row.
                        Try


                            If Not IsDBNull(reader("kasseaufdate")) Then
                                kasseaufdate = reader("kasseaufdate")
                            End If
                            If pw.sqlauswahl = "sqlce" Then
                                ' The match works only when the label text has the same dd.MM.yyyy
                                ' HH:mm:ss form, which depends on the culture Now.ToString used
                                ' when the session started.
                                If Format(kasseaufdate, "dd.MM.yyyy HH:mm:ss") = Form1.UcPOS1.lblkasseaufdate.Text Then
                                    If Not IsDBNull(reader("id")) Then
                                        idliste.Add(reader("id"))
                                    End If

                                End If
                            Else
                                If Not IsDBNull(reader("id")) Then
                                    idliste.Add(reader("id"))

                                End If

                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                    End While
                    reader.Close()
                    con.Close()

                    ' The highest id is the newest session with this open time. On an empty list
                    ' Max throws, the message is shown with the prefix kls, and the till stays open.
                    id = idliste.Max
                    sitzunggefunden = True

                Catch ex As Exception
                    MsgBox("kls" & ex.Message)
                    reader.Close()
                    con.Close()
                End Try
                ' With no session id, nothing is closed: kasselokal keeps kasseauf and the caption
                ' stays "Kassenabschluß".
                If Not sitzunggefunden Then Exit Try

                con.Open()
                ' Only this till's row in kasselokal is marked closed.
                cmd.CommandText = "update kasselokal SET kasseauf = '0' where pid=@pid  "

                cmd.ExecuteNonQuery()
                ' The closing balances and close time go only to the row with the chosen id; for
                ' ids 12 and 17, row 17 gets them.
                cmd.CommandText = "update kasselokalspeicher SET barbestand = @barbestand where id = '" & id & "'  "
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update kasselokalspeicher SET ecbestand = @ecbestand  where id = '" & id & "' "
                cmd.ExecuteNonQuery()


                cmd.CommandText = "update kasselokalspeicher set kassezudate =  @datum  where id = '" & id & "'   "

                cmd.ExecuteNonQuery()
                ' The label is cleared and the caption reset only after all four updates have run,
                ' so a failure leaves the session open on screen.
                Form1.UcPOS1.lblkasseaufdate.Text = ""
                btnkassenstart.Text = "Starte Kasse"
                con.Close()
            Catch ex As Exception

                con.Close()
                MsgBox(ex.Message)
            End Try

        End If

        ' The grid refresh runs after either branch, whether or not that branch succeeded.
        Try

            ' Lets pending UI messages run before the query blocks.
            Application.DoEvents()

            con.Open()

            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.Parameters.Clear()
            ParameterAnfuegen(myOleDbSelectCommand, "@pid", lokaleid)
            ' Newest sessions come first because of the descending id order.
            myOleDbSelectCommand.CommandText = "select * from kasselokalspeicher where pid=@pid order by id DESC"

            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim d1 As New DataSet()
            myOleDbDataAdapter.Fill(d1, "kasse")

            ' DataMember "kasse" must match the table name given to Fill.
            Form1.UcPOSEinstellungen1.DataGridView1.DataSource = d1
            Form1.UcPOSEinstellungen1.DataGridView1.DataMember = "kasse"


            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try


        farbe()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim c As Integer = Asc(e.KeyChar)
        If c < 48 OrElse c > 57 Then 'nur Ziffern zulassen
            If c <> 8 Then 'BackSpace-Taste zulassen
                e.Handled = True 'andere Taste -> Verwerfen
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim datum As String = ""
        Dim datumalt As String = ""


        ' Every text change clears the combo box and queries again, so the list always reflects
        ' the current receipt number.
        cbdatumsauswahl.Items.Clear()
        cbdatumsauswahl.Text = ""
        Dim zähler As Integer = 0
        Try
            cmd.Parameters.Clear()
            ParameterAnfuegen(cmd, "@kassenbonnummer", TextBox1.Text)
            cmd.CommandText = "select datum from kassenbuch where kassenbonnummer=@kassenbonnummer"
            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                If Not IsDBNull(reader("datum")) Then
                    datum = CStr(reader("datum"))
                End If
                ' The combo text ends up as the last row's date.
                cbdatumsauswahl.Text = datum


                ' Only repeats of the previous row are skipped; dates A, A, B, A give the entries
                ' A, B, A.
                If datumalt <> datum Then
                    cbdatumsauswahl.Items.Add(datum)

                End If

                datumalt = datum
                zähler = zähler + 1
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            MsgBox(ex.Message)
        End Try
    End Sub

End Class
