' Records outgoing invoices in a cash book and shows cash-book movements in a grid. On load, the
' form reads settings row 4 from the local SQL CE file to choose the backend, either the same file
' or a MySQL server. It then builds provider-specific commands, fills the grid and loads three tax
' rates into labels. Button1 works out taxes from the net fields, finds the latest balance for the
' current cashier, payment type and lokaleid, moves it by the gross amount, inserts the row,
' refreshes the grid and clears the inputs. The TextChanged handlers keep a live tax and gross
' preview from the same labels. Two connection pairs are shared: con/cmd handle settings reads and
' the insert, while con2/cmd2 handle the grid and the balance lookups.
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Reflection

Public Class eingangsrechnungen
    Public parameters As DbParameter
    Public para2 As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' Folder of the running assembly, always ending in a backslash, so that db.sdf can be appended
    ''' directly.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
    ''' <summary>
    ''' Value of the lokaleid setting, written into the pid column of each inserted row and used to
    ''' find that row's predecessor when the balance is looked up.
    ''' </summary>
    Public lokaleid As String = ""
    Private Sub eingangsrechnungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Kassenbuch1TableAdapter.Fill(Me.DbDataSet5.kassenbuch1)

        ' The settings file sits beside the executable, so the path comes from the assembly
        ' location and not from the working directory.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If (sAppPath.EndsWith("\") = False) Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        cmd = New SqlCeCommand
        ' Settings are always read from the local SQL CE file, even when MySQL is chosen, because
        ' the backend choice itself is stored there.
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        ' Recreates the command bound to con, so that the SELECT below runs on this connection.
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()

            cmd.CommandText = "select * from einstellungen where ID = '4'"

            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If Not IsDBNull(reader.Item("sqlauswahl")) Then
                    pw.sqlauswahl = reader.Item("sqlauswahl")
                End If
                If Not IsDBNull(reader.Item("lokaleid")) Then
                    lokaleid = reader.Item("lokaleid")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()

        End Try


        ' Each branch builds two connection/command pairs plus the adapters and parameter objects
        ' for one provider. Later code uses only the DbCommand/DbConnection base types, so it runs
        ' unchanged on either backend.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con
            'parametrisierten Command verwenden
            parameters = New SqlCeParameter
            para2 = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            ' MySQL connection string assembled from the server, user, port, protocol, SSL,
            ' timeout and database values held in pw.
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
            'parametrisierten Command verwenden
            parameters = New MySqlParameter
            para2 = New MySqlParameter
        End If




        '------------DataGridView ausgeben-------------------
        Try
            Application.DoEvents()

            con2.Open()
            myOleDbSelectCommand.Connection = con2
            ' Grid shows only incoming invoices, cash withdrawals and cash deposits, newest id
            ' first.
            myOleDbSelectCommand.CommandText = "select * from kassenbuch where kassenbonnummer='Eingangsrechnung' or kassenbonnummer='Barentnahme' or kassenbonnummer='Bareinlage' order by id DESC"
            If pw.sqlauswahl = "mysql" Then
                myOleDbSelectCommand.CommandText = "select * from kassenbuch where kassenbonnummer='Eingangsrechnung' or kassenbonnummer='Barentnahme' or kassenbonnummer='Bareinlage' order by id DESC"

            End If
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myData As New DataSet
            myOleDbDataAdapter.Fill(myData, "kasse")

            DataGridView1.DataSource = myData
            DataGridView1.DataMember = "kasse"
            con2.Close()

        Catch err As Exception
            con2.Close()
            MsgBox(err.Message)

        End Try
        Try
            Application.DoEvents()

            ' Second read of settings row 4, this time for the three tax rates. The label text
            ' later drives the column headers, the tax preview and the saved tax amounts.
            cmd.CommandText = "select * from einstellungen where ID = 4"

            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If Not IsDBNull(reader.Item("steuersatz1")) Then
                    lbl19.Text = reader.Item("steuersatz1")

                End If
                If Not IsDBNull(reader.Item("steuersatz2")) Then
                    lbl7.Text = reader.Item("steuersatz2")

                End If
                If Not IsDBNull(reader.Item("steuersatz3")) Then
                    lbl0.Text = reader.Item("steuersatz3")

                End If


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()

        End Try
        ' Must run after the grid is bound, because columns 11 to 13 only exist once the
        ' kassenbuch result set is attached; each header gets the matching rate from the labels.
        With DataGridView1
            .Columns(11).HeaderText = "Steuer " & lbl19.Text & "%"

            .Columns(12).HeaderText = "Steuer " & lbl7.Text & "%"

            .Columns(13).HeaderText = "Steuer " & lbl0.Text & "%"
        End With

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A description is required. Only the gross field (TextBox2) must parse as a number;
        ' unparsable net fields are treated as 0 further down.
        If TextBox1.Text = "" Then
            MsgBox("Bitte geben Sie eine Kennzeichnung an.")
            Exit Sub
        End If
        Try
            Dim tmp As Double = CDbl(TextBox2.Text)
        Catch err As Exception
            MsgBox("Bitte prüfen Sie Ihre Eingabe. Bitte füllen Sie die Felder Brutto und Netto aus.")
            Exit Sub
        End Try

        ' cmd keeps its parameters between saves, so they are cleared first. @datum is attached
        ' here, and the remaining insert parameters are added just before the INSERT.
        cmd.Parameters.Clear()
        parameters.ParameterName = "@datum"
        parameters.Value = DateTimePicker1.Value
        cmd.Parameters.Add(parameters)


        '---------------MwSt berechnen----------------
        Dim MwSt19 As Double = 0.0
        Dim MwSt7 As Double = 0.0
        Dim MwSt0 As Double = 0.0
        Dim pids As New List(Of Integer)
        Dim pid As Integer
        Dim alterstand As Double = 0.0

        Try
            Application.DoEvents()

            ' Re-reads lokaleid so the lookup and the insert use the current setting.
            cmd.CommandText = "select * from einstellungen where id='4'"

            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                Try
                    If Not IsDBNull(reader.Item("lokaleid")) Then
                        lokaleid = reader.Item("lokaleid")
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Not IsDBNull(reader.Item("steuersatz1")) Then
                        Dim lbl19 As Double = CDbl(reader.Item("steuersatz1"))
                    End If
                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader.Item("steuersatz2")) Then
                        Dim lbl7 As Double = CDbl(reader.Item("steuersatz2"))
                    End If
                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader.Item("steuersatz3")) Then
                        Dim lbl0 As Double = CDbl(reader.Item("steuersatz3"))
                    End If
                Catch ex As Exception

                End Try

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox("Probleme beim Steuer auslesen")
        End Try


        '----------------Mwst in Kassenbuch eintragen------------
        If cbstorno.Checked = True Then

            Try
                ' With cbstorno checked, taxes stay positive; otherwise they are negated as an
                ' outflow. Example: net 100 in TextBox3 at rate 19 gives 19, or -19 when
                ' unchecked. The rate is taken from the label text loaded on form load.
                MwSt19 = (CDbl(TextBox3.Text) / 100) * CDbl(lbl19.Text)

            Catch ex As Exception

            End Try
            Try
                MwSt7 = (CDbl(TextBox4.Text) / 100) * CDbl(lbl7.Text)

            Catch ex As Exception

            End Try
            Try
                MwSt0 = (CDbl(TextBox5.Text) / 100) * CDbl(lbl0.Text)

            Catch ex As Exception

            End Try
        Else
            Try
                ' Unchecked case: the same product with its sign flipped, so the tax is booked as
                ' money leaving the register.
                MwSt19 = 0 - ((CDbl(TextBox3.Text) / 100) * CDbl(lbl19.Text))

            Catch ex As Exception

            End Try
            Try
                MwSt7 = 0 - ((CDbl(TextBox4.Text) / 100) * CDbl(lbl7.Text))

            Catch ex As Exception

            End Try
            Try
                MwSt0 = 0 - ((CDbl(TextBox5.Text) / 100) * CDbl(lbl0.Text))

            Catch ex As Exception

            End Try

        End If

        '-----------------pid holen-----------------
        Try
            ' Looks up every row id for this cashier, payment type and pid, then keeps the
            ' largest, which is the newest matching entry.
            cmd2.Parameters.Clear()
            AddParameter(cmd2, "@kassierer", Form1.Start2.lbluser.Text)
            AddParameter(cmd2, "@zahlart", cbezahltper.Text)
            AddParameter(cmd2, "@pid", lokaleid)
            cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart = @zahlart and pid = @pid"
            con2.Open()
            reader = cmd2.ExecuteReader
            While reader.Read
                Try
                    If Not IsDBNull(reader.Item("id")) Then
                        pids.Add(CInt(reader.Item("id")))
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End While
            reader.Close()
            con2.Close()
            ' If nothing matched, Max throws on the empty list; the catch then leaves pid at 0.
            pid = pids.Max
        Catch ex As Exception
            con2.Close()
            reader.Close()
        End Try
        '-----------------------------alten kassenbestand holen---------------
        Try
            con2.Open()
            cmd2.Parameters.Clear()
            ' Reads the balance stored on that newest entry. An empty or non-numeric value, or no
            ' row at all, leaves the start balance at 0.
            cmd2.CommandText = "select kassenbestand from kassenbuch where id = '" & pid & "' "

            reader2 = cmd2.ExecuteReader
            While reader2.Read
                If Not IsDBNull(reader2.Item("kassenbestand")) Then
                    Try
                        alterstand = CDbl(reader2.Item("kassenbestand"))
                    Catch ex As Exception
                        alterstand = 0.0
                    End Try


                Else
                    alterstand = 0.0
                End If


            End While
            reader2.Close()
            con2.Close()

        Catch ex As Exception
            con2.Close()
            If reader2 IsNot Nothing Then reader2.Close()

            MsgBox(ex.Message)
        End Try
        ' New balance = old balance ± gross. Example: old 500, gross 119, unchecked gives 381;
        ' checked gives 619.
        If cbstorno.Checked = True Then
            alterstand += CDbl(TextBox2.Text)
        Else
            alterstand -= CDbl(TextBox2.Text)
        End If
        '------------------------eigentliches eintragen der Werte in die DB-----------
        Dim verlaufstd As Double = 0.0
        Dim a1 As Double = 0.0
        Dim g1 As Double = 0.0
        Dim b1 As Double = 0.0
        Dim g2 As Double = 0.0
        Dim g3 As Double = 0.0
        Dim gesamtnetto As Double = 0.0

        Try
            a1 = CDbl(TextBox3.Text)
        Catch ex As Exception

        End Try
        Try
            b1 = CDbl(TextBox4.Text)
        Catch ex As Exception

        End Try
        Try
            g3 = CDbl(TextBox5.Text)
        Catch ex As Exception

        End Try

        ' g1 and g2 are written as price and total, gesamtnetto as the sum of the three net
        ' fields, and verlaufstd as the gross. All four share the sign rule used for the taxes.
        If cbstorno.Checked = True Then

            g1 = CDbl(TextBox2.Text)
            g2 = CDbl(TextBox2.Text)

            gesamtnetto = a1 + b1 + g3

            verlaufstd = CDbl(TextBox2.Text)

        Else

            g1 = 0.0 - CDbl(TextBox2.Text)
            g2 = 0.0 - CDbl(TextBox2.Text)


            gesamtnetto = 0.0 - (a1 + b1 + g3)

            verlaufstd = 0.0 - CDbl(TextBox2.Text)

        End If

        Try
            con.Open()
            AddParameter(cmd, "@artikel", "AUSGABE: " & TextBox1.Text)
            AddParameter(cmd, "@kassierer", Form1.Start2.lbluser.Text)
            AddParameter(cmd, "@zahlart", cbezahltper.Text)
            AddParameter(cmd, "@pid", lokaleid)
            ' Quantity is fixed at 1, artikelid at -1, kassierernr at 0 and rueckgeld at the text
            ' 0,00. The new balance goes into both kassenbestand and gegeben. Numeric values are
            ' inlined as text through the current culture's Double formatting. @pid equals the
            ' lookup key, so the next save continues from this row's balance.
            cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer, artikel,preis,anzahl,gesamt,artikelnummer,artikelid,gesamtnetto,gesamtbrutto,gesamtsteuer1,gesamtsteuer2,gesamtsteuer3, kassierernr, kassierer,  zahlart,kassenbestand,pid,gegeben,rueckgeld) values (@datum ,'Eingangsrechnung' , @artikel, '" & g1 & "', '1', '" & g2 & "', '" & "" & "',  '-1','" & gesamtnetto & "','" & verlaufstd & "','" & MwSt19 & "','" & MwSt7 & "','" & MwSt0 & "','" & "0" & "',@kassierer,@zahlart ,'" & alterstand & "',@pid,'" & alterstand & "','" & "0,00" & "') "

            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            ' A failed insert shows the error and keeps the entered values; the grid refresh and
            ' the field reset below are skipped.
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try


        '------------DataGridView ausgeben-------------------
        Try
            ' Reloads the grid so the new row shows at the top.
            Application.DoEvents()

            con2.Open()
            myOleDbSelectCommand.Connection = con2
            myOleDbSelectCommand.CommandText = "select * from kassenbuch where kassenbonnummer='Eingangsrechnung' or kassenbonnummer='Barentnahme' or kassenbonnummer='Bareinlage' order by id DESC"
            If pw.sqlauswahl = "mysql" Then
                myOleDbSelectCommand.CommandText = "select * from kassenbuch where kassenbonnummer='Eingangsrechnung' or kassenbonnummer='Barentnahme' or kassenbonnummer='Bareinlage' order by id DESC"

            End If
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myData As New DataSet
            myOleDbDataAdapter.Fill(myData, "kasse")

            DataGridView1.DataSource = myData
            DataGridView1.DataMember = "kasse"
            con2.Close()

        Catch err As Exception
            con2.Close()
            MsgBox(err.Message)

        End Try


        '---------------------------------------------------------inhalt leeren---------
        TextBox1.Text = ""
        ' Clearing the net fields fires their TextChanged handlers; once all three are empty, the
        ' total preview shows zero.
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        cbstorno.Checked = False

    End Sub

    ''' <summary>
    ''' Uses command.CreateParameter so the parameter type always matches the command's provider,
    ''' SQL CE or MySQL.
    ''' </summary>
    Private Sub AddParameter(command As DbCommand, name As String, value As Object)
        Dim p As DbParameter = command.CreateParameter()
        p.ParameterName = name
        p.Value = value
        command.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' Lets through comma (44), period (46), digits (48–57) and backspace (8); any other typed key
    ''' is swallowed. Both separators are allowed because CDbl parses with the current culture.
    ''' </summary>
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46, 48 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Same key filter as TextBox2, used on each amount field.
    ''' </summary>
    Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46, 48 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        Try
            ' Tax preview for the first rate, in the culture's currency format. Conversion errors,
            ' such as an empty field, leave the label unchanged.
            lbl19geld.Text = (CDbl(TextBox3.Text) / 100 * CDbl(lbl19.Text)).ToString("c2")
        Catch ex As Exception

        End Try
        '-----------------Steuern berechnen----------------

        Try
            ' Gross preview is the net plus its tax for each filled field, summed. Example: 100 at
            ' 19 plus 50 at 7 gives 119 + 53.5 = 172.50. Empty fields count as 0, but a
            ' non-numeric field or rate label abandons the whole update.
            Dim mitsteuer19 As Double = 0.0
            Dim mitsteuer7 As Double = 0.0
            Dim mitsteuer0 As Double = 0.0
            If Not TextBox3.Text = "" Then
                mitsteuer19 = (CDbl(TextBox3.Text) / 100 * CDbl(lbl19.Text)) + CDbl(TextBox3.Text)

            End If
            If Not TextBox4.Text = "" Then
                mitsteuer7 = (CDbl(TextBox4.Text) / 100 * CDbl(lbl7.Text)) + CDbl(TextBox4.Text)
            End If
            If Not TextBox5.Text = "" Then
                mitsteuer0 = (CDbl(TextBox5.Text) / 100 * CDbl(lbl0.Text)) + CDbl(TextBox5.Text)
            End If

            lblgesamt.Text = (mitsteuer19 + mitsteuer7 + mitsteuer0).ToString("c2")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_KeyPress(sender As Object, e As KeyPressEventArgs)
        Select Case Asc(e.KeyChar)
            Case 44, 46, 48 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Key filter for the second net field, identical to the other amount boxes.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox4.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46, 48 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        Try
            ' Tax preview for the second rate, with the same silent fallback as the first.
            lbl7geld.Text = (CDbl(TextBox4.Text) / 100 * CDbl(lbl7.Text)).ToString("c2")
        Catch ex As Exception

        End Try
        '-----------------Steuern berechnen----------------

        Try
            ' Recomputes all three fields, not just this one, so the total is right whichever box
            ' changed last.
            Dim mitsteuer19 As Double = 0.0
            Dim mitsteuer7 As Double = 0.0
            Dim mitsteuer0 As Double = 0.0
            If Not TextBox3.Text = "" Then
                mitsteuer19 = (CDbl(TextBox3.Text) / 100 * CDbl(lbl19.Text)) + CDbl(TextBox3.Text)

            End If
            If Not TextBox4.Text = "" Then
                mitsteuer7 = (CDbl(TextBox4.Text) / 100 * CDbl(lbl7.Text)) + CDbl(TextBox4.Text)
            End If
            If Not TextBox5.Text = "" Then
                mitsteuer0 = (CDbl(TextBox5.Text) / 100 * CDbl(lbl0.Text)) + CDbl(TextBox5.Text)
            End If

            lblgesamt.Text = (mitsteuer19 + mitsteuer7 + mitsteuer0).ToString("c2")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Key filter for the third net field, identical to the other amount boxes.
    ''' </summary>
    Private Sub TextBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox5.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46, 48 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        Try
            ' Tax preview for the third rate, with the same silent fallback as the others.
            lbl0geld.Text = (CDbl(TextBox5.Text) / 100 * CDbl(lbl0.Text)).ToString("c2")
        Catch ex As Exception

        End Try
        '-----------------Steuern berechnen----------------

        Try
            ' Same full recomputation of the gross total as in the other two net-field handlers.
            Dim mitsteuer19 As Double = 0.0
            Dim mitsteuer7 As Double = 0.0
            Dim mitsteuer0 As Double = 0.0
            If Not TextBox3.Text = "" Then
                mitsteuer19 = (CDbl(TextBox3.Text) / 100 * CDbl(lbl19.Text)) + CDbl(TextBox3.Text)

            End If
            If Not TextBox4.Text = "" Then
                mitsteuer7 = (CDbl(TextBox4.Text) / 100 * CDbl(lbl7.Text)) + CDbl(TextBox4.Text)
            End If
            If Not TextBox5.Text = "" Then
                mitsteuer0 = (CDbl(TextBox5.Text) / 100 * CDbl(lbl0.Text)) + CDbl(TextBox5.Text)
            End If

            lblgesamt.Text = (mitsteuer19 + mitsteuer7 + mitsteuer0).ToString("c2")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens the geldausbarkasse form without waiting for it to close; the grid here is not
        ' reloaded afterwards.
        geldausbarkasse.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Opens the geldinbarkasse form the same way; rows it adds appear here only after the next
        ' save or reload.
        geldinbarkasse.Show()

    End Sub
End Class
