' When a row of DataGridView1 is clicked, the control reads the three tax rates, the stored local
' cash and card balances for the row's date, and the kassenbuch rows of that date. It writes those
' rows into tbzbon and fills the total, tax, cash and card labels, then shows the register balance
' of the row's cashier. That balance is found by taking the highest kassenbuch id for the cashier
' per payment type, Bar first and then EC, and reading kassenbestand from that row; the combo-box
' handler repeats the same two lookups for a chosen cashier. cmd/con serve the settings and day
' queries and cmd2/con2 the balance queries, while the shared reader and reader2 are reopened per
' query, so each reader must be closed before the next query on its connection. imTagesabfrage
' drops grid clicks that arrive while the day query yields to the message loop; the two buttons
' only open other forms.
Partial Public Class ucPOSEinstellungen
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Holds the reader for the lookup of a single kassenbuch row by id in both handlers, while the
    ''' shared reader holds the id list; it is closed after each loop so con2 can be closed and
    ''' reopened.
    ''' </summary>
    Public reader2 As Common.DbDataReader

    ''' <summary>
    ''' Set to True only around the Application.DoEvents calls in the day query, so a click handled
    ''' during those calls returns at once instead of reusing cmd and con while they are busy.
    ''' </summary>
    Private imTagesabfrage As Boolean

    ''' <summary>
    ''' Uses column 1 of the current row as cashier, column 3 as the day, and compares column 3 with
    ''' column 5 to choose between receipt totals and single items; most failures end in empty
    ''' catches, so labels may keep values from an earlier click.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If imTagesabfrage Then Return
        ' The database path is rebuilt from the folder of the running assembly, with a backslash
        ' appended when missing, so a folder C:\Kasse yields C:\Kasse\db.sdf.
        sAppPath = System.IO.Path.GetDirectoryName _
   (System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"
        Dim rowcount As Integer = 0


        Dim zeilennetto As Double = 0.0
        Dim zeilenbrutto As Double = 0.0

        Dim steuern1 As Double = 0.0
        Dim steuern2 As Double = 0.0
        Dim steuern3 As Double = 0.0
        Dim steuersatz1 As Double = 0.0
        Dim steuersatz2 As Double = 0.0
        Dim steuersatz3 As Double = 0.0



        ' Cleared first because both branches below only append lines to tbzbon.
        tbzbon.Text = ""

        'Steuersätze

        Try
            Application.DoEvents()

            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader()
            ' Each rate is read in its own Try, so a value that CDbl cannot convert leaves only
            ' that rate at 0; if einstellungen has several rows, the last row read wins.
            While reader.Read
                Try
                    If Not IsDBNull(reader("steuersatz1")) Then
                        steuersatz1 = CDbl(reader("steuersatz1"))
                    End If
                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader("steuersatz2")) Then
                        steuersatz2 = CDbl(reader("steuersatz2"))
                    End If
                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader("steuersatz3")) Then
                        steuersatz3 = CDbl(reader("steuersatz3"))
                    End If
                Catch ex As Exception

                End Try
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' On a failed query all three rates stay 0, so the labels below show "0% :".
            con.Close()
        End Try


        ' Rate 3 goes to Label10, rate 2 to Label9 and rate 1 to Label13.
        Label10.Text = steuersatz3 & "% :"
        Label9.Text = steuersatz2 & "% :"
        Label13.Text = steuersatz1 & "% :"

        'Bonanzeige

        Dim preis As Double = 0.0
        Dim menge As String = ""
        Dim bbrutto As Double = 0.0
        Dim bezeichnung As String = ""
        Dim zahlweise As String = ""
        Dim barsumme As Double = 0.0
        Dim ecsumme As Double = 0.0
        Dim bsamt As Double = 0.0
        Dim gesamtnetto As Double = 0.0

        Dim bontext As String = ""
        Dim bontext2 As String = ""

        ' cmd still carries parameters from the previous click, so they are cleared before @datum
        ' and @pid are added; both day queries below reuse this parameter set.
        cmd.Parameters.Clear()

        Try
            parameters.ParameterName = "@datum"
            ' CDate converts the text of column 3; if that cell is empty or not a date, the
            ' exception is swallowed and the command holds only @pid.
            parameters.Value = CDate(DataGridView1.CurrentRow.Cells(3).Value.ToString)
            cmd.Parameters.Add(parameters)
        Catch ex As Exception

        End Try

        Dim pidParameter As Common.DbParameter = cmd.CreateParameter()
        pidParameter.ParameterName = "@pid"
        ' An empty string stands in when lokaleid is Nothing.
        pidParameter.Value = If(lokaleid, "")
        cmd.Parameters.Add(pidParameter)


        con.Open()

        Try
            ' If several rows match, the last one sets the labels; with no match, lblbarlokal and
            ' lbleclokal keep their previous text.
            cmd.CommandText = "select * from kasselokalspeicher where kasseaufdate =  @datum  and pid=@pid"
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("barbestand")) Then
                    lblbarlokal.Text = reader("barbestand")
                End If
                If Not IsDBNull(reader("ecbestand")) Then
                    lbleclokal.Text = reader("ecbestand")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        Try
            con.Open()
            ' Equal values in columns 3 and 5 select the receipt view, which adds gesamtnetto and
            ' gesamtbrutto once per receipt number; otherwise every item row is listed with its
            ' quantity, price and taxes.
            If DataGridView1.CurrentRow.Cells(3).Value.ToString = DataGridView1.CurrentRow.Cells(5).Value.ToString Then

                Try
                    cmd.CommandText = "select * from kassenbuch where kasseaufdate =  @datum  and pid=@pid"
                    ' The flag is raised only around DoEvents, so the click handler ignores grid
                    ' clicks processed during this call.
                    imTagesabfrage = True
                    Application.DoEvents()
                    imTagesabfrage = False


                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        rowcount += 1


                        ' A null receipt number keeps the value from the previous row.
                        If Not IsDBNull(reader("kassenbonnummer")) Then
                            bontext = reader("kassenbonnummer")
                        End If

                        If Not IsDBNull(reader("gesamtnetto")) Then
                            zeilennetto = CDbl(reader("gesamtnetto"))
                            ' bontext2 holds the previous row's receipt number, so a receipt is
                            ' counted only on its first row; rows A, A, B with gross 10, 10, 5
                            ' give bbrutto 15. Repeats are skipped only when they come one after
                            ' another in reader order.
                            If Not bontext = bontext2 Then
                                gesamtnetto = CDbl(reader("gesamtnetto")) + gesamtnetto
                            End If

                        End If
                        ' Reset on each row so later rows of the same receipt add 0 to the Bar and
                        ' EC sums.
                        bsamt = 0.0
                        If Not IsDBNull(reader("gesamtbrutto")) Then
                            zeilenbrutto = CDbl(reader("gesamtbrutto"))
                            If Not bontext = bontext2 Then
                                bbrutto = CDbl(reader("gesamtbrutto")) + bbrutto
                                bsamt = CDbl(reader("gesamtbrutto"))
                            End If
                        End If

                        If Not IsDBNull(reader("artikel")) Then
                            bezeichnung = reader("artikel")
                        End If

                        If Not IsDBNull(reader("zahlart")) Then
                            zahlweise = reader("zahlart")
                        End If
                        ' A null zahlart keeps the previous row's payment type; types other than
                        ' Bar and EC go into neither sum.
                        If zahlweise = "Bar" Then
                            barsumme += bsamt
                        ElseIf zahlweise = "EC" Then
                            ecsumme += bsamt
                        End If

                        ' The quantity is written as 1, and the amounts are the row's own net and
                        ' gross, not the running totals.
                        tbzbon.AppendText("1" & "    " & bezeichnung & "  /  " & zeilennetto.ToString("c2") & "  /  " & zeilenbrutto.ToString("c2") & "  /  " & zahlweise & vbNewLine)

                        ' Remembered so the next row can tell whether it starts a new receipt.
                        bontext2 = bontext


                    End While

                    lblzbar.Text = barsumme.ToString("c2")
                    lblzec.Text = ecsumme.ToString("c2")

                    reader.Close()
                    con.Close()

                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    MsgBox(ex.Message)
                    ' Returning here skips the total labels and both balance lookups.
                    Return

                End Try
            Else




                Try
                    cmd.CommandText = "select * from kassenbuch where kasseaufdate =  @datum  and pid=@pid"
                    imTagesabfrage = True
                    Application.DoEvents()
                    imTagesabfrage = False

                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        rowcount += 1


                        If Not IsDBNull(reader("kassenbonnummer")) Then
                            bontext = reader("kassenbonnummer")
                        End If

                        If Not IsDBNull(reader("gesamtnetto")) Then
                            zeilennetto = CDbl(reader("gesamtnetto"))
                            If Not bontext = bontext2 Then
                                gesamtnetto = CDbl(reader("gesamtnetto")) + gesamtnetto
                            End If

                        End If
                        ' In the item view, gross per row is only shown, never summed; the total
                        ' comes from the gesamt column below.
                        If Not IsDBNull(reader("gesamtbrutto")) Then
                            zeilenbrutto = CDbl(reader("gesamtbrutto"))
                        End If
                        ' Tax sums add every row, with no check against repeated receipt numbers.
                        If Not IsDBNull(reader("gesamtsteuer1")) Then
                            steuern1 = CDbl(reader("gesamtsteuer1")) + steuern1
                        End If

                        If Not IsDBNull(reader("gesamtsteuer2")) Then
                            steuern2 = CDbl(reader("gesamtsteuer2")) + steuern2
                        End If

                        If Not IsDBNull(reader("gesamtsteuer3")) Then
                            steuern3 = CDbl(reader("gesamtsteuer3")) + steuern3
                        End If

                        If Not IsDBNull(reader("artikel")) Then
                            bezeichnung = reader("artikel")
                        End If

                        If Not IsDBNull(reader("anzahl")) Then
                            menge = reader("anzahl")
                        End If
                        ' bbrutto is a running total, and the list line below prints it, so items
                        ' of 3 and 4 show 3.00 and then 7.00.
                        If Not IsDBNull(reader("gesamt")) Then
                            bbrutto = CDbl(reader("gesamt")) + bbrutto
                            bsamt = CDbl(reader("gesamt"))
                        End If
                        If Not IsDBNull(reader("preis")) Then
                            preis = CDbl(reader("preis"))
                        End If

                        If Not IsDBNull(reader("zahlart")) Then
                            zahlweise = reader("zahlart")
                        End If
                        ' bsamt is not reset in this branch, so a row with null gesamt adds the
                        ' previous row's amount.
                        If zahlweise = "Bar" Then
                            barsumme += bsamt
                        ElseIf zahlweise = "EC" Then
                            ecsumme += bsamt
                        End If

                        tbzbon.AppendText(menge & "    " & bezeichnung & "  /  " & preis.ToString("c2") & "  /  " & bbrutto.ToString("c2") & "  /  " & zahlweise & vbNewLine)

                        bontext2 = bontext


                    End While

                    lblzbar.Text = barsumme.ToString("c2")
                    lblzec.Text = ecsumme.ToString("c2")
                    reader.Close()
                    con.Close()

                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    MsgBox(ex.Message)
                    Return

                End Try

            End If

            ' Counts every row read, including repeated rows of one receipt.
            tbx.Text = rowcount.ToString
            ' Net is gross minus the three tax sums. In the whole-receipt branch the taxes stay 0,
            ' so net equals the summed gross.
            lblnetto.Text = (bbrutto - steuern1 - steuern2 - steuern3).ToString("c2")
            lblbrutto.Text = bbrutto.ToString("c2")
            lblsteuer1.Text = steuern1.ToString("c2")
            lblsteuer2.Text = steuern2.ToString("c2")
            lblsteuer3.Text = steuern3.ToString("c2")

            ' bid3 collects the cashier's kassenbuch ids; gesamte becomes the highest one and
            ' picks the row whose kassenbestand is shown.
            Dim bid3 As New List(Of Int32)
            Dim geldbestand3 As Double = 0.0
            Dim gesamte As Integer


            Try
                cmd2.Parameters.Clear()
                Dim kassiererParameter As Common.DbParameter = cmd2.CreateParameter()
                kassiererParameter.ParameterName = "@kassierer"
                ' The cashier name comes from column 1 of the clicked row.
                kassiererParameter.Value = DataGridView1.CurrentRow.Cells(1).Value.ToString
                cmd2.Parameters.Add(kassiererParameter)
                Dim kassenPidParameter As Common.DbParameter = cmd2.CreateParameter()
                kassenPidParameter.ParameterName = "@pid"
                kassenPidParameter.Value = If(lokaleid, "")
                cmd2.Parameters.Add(kassenPidParameter)
                ' Searches all dates for this cashier and pid, not just the clicked day, so the
                ' latest Bar entry overall is found.
                cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart='Bar' and pid=@pid"
                con2.Open()
                reader = cmd2.ExecuteReader()

                While reader.Read()

                    Try
                        If Not IsDBNull(reader("id")) Then
                            bid3.Add(reader("id"))
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End While
                reader.Close()
                con2.Close()
                ' Max on an empty list throws InvalidOperationException, which the catch turns
                ' into gesamte = 0.
                gesamte = bid3.Max 'Rückgabewert=höchster Wert aus der Liste
            Catch ex As Exception
                con2.Close()
                reader.Close()
                gesamte = 0
            End Try


            Try
                Dim date3 As Date
                con2.Open()
                cmd2.Parameters.Clear()
                ' When gesamte is 0 and no row has that id, the loop does not run and geldbestand3
                ' stays 0.0.
                cmd2.CommandText = "select * from kassenbuch where id = '" & gesamte & "'"
                reader2 = cmd2.ExecuteReader()
                While reader2.Read()
                    If Not IsDBNull(reader2("kassenbestand")) Then
                        Try
                            ' A kassenbestand that CDbl cannot convert is shown as 0.
                            geldbestand3 = CDbl(reader2("kassenbestand"))

                        Catch ex As Exception
                            geldbestand3 = 0.0
                        End Try
                    Else
                        geldbestand3 = 0.0
                    End If
                    If Not IsDBNull(reader2("kasseaufdate")) Then
                        date3 = CDate(reader2("kasseaufdate"))
                    End If

                End While
                reader2.Close()
                con2.Close()
            Catch ex As Exception
                con2.Close()
            End Try

            ' N2 shows two decimals without a currency symbol, unlike the c2 labels above.
            Label15.Text = geldbestand3.ToString("N2")

            ' Reset so the EC lookup does not show the Bar balance when it finds no row.
            geldbestand3 = 0.0

            Try
                ' Cleared so the EC maximum is not taken over the Bar ids from the first lookup.
                bid3.Clear()
                cmd2.Parameters.Clear()
                Dim kassiererParameter As Common.DbParameter = cmd2.CreateParameter()
                kassiererParameter.ParameterName = "@kassierer"
                kassiererParameter.Value = DataGridView1.CurrentRow.Cells(1).Value.ToString
                cmd2.Parameters.Add(kassiererParameter)
                Dim kassenPidParameter As Common.DbParameter = cmd2.CreateParameter()
                kassenPidParameter.ParameterName = "@pid"
                kassenPidParameter.Value = If(lokaleid, "")
                cmd2.Parameters.Add(kassenPidParameter)
                ' Same lookup as above, restricted to EC entries.
                cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart='EC' and pid=@pid"
                con2.Open()
                reader = cmd2.ExecuteReader()

                While reader.Read()

                    Try
                        If Not IsDBNull(reader("id")) Then
                            bid3.Add(reader("id"))
                        End If
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End While
                reader.Close()
                con2.Close()
                gesamte = bid3.Max 'Rückgabewert=höchster Wert aus der Liste
            Catch ex As Exception
                con2.Close()
                reader.Close()
                gesamte = 0
            End Try


            Try
                Dim date3 As Date
                con2.Open()
                cmd2.Parameters.Clear()
                cmd2.CommandText = "select * from kassenbuch where id = '" & gesamte & "'"
                reader2 = cmd2.ExecuteReader()
                While reader2.Read()
                    If Not IsDBNull(reader2("kassenbestand")) Then
                        Try
                            geldbestand3 = CDbl(reader2("kassenbestand"))

                        Catch ex As Exception
                            geldbestand3 = 0.0
                        End Try
                    Else
                        geldbestand3 = 0.0
                    End If
                    If Not IsDBNull(reader2("kasseaufdate")) Then
                        date3 = CDate(reader2("kasseaufdate"))
                    End If

                End While
                reader2.Close()
                con2.Close()


            Catch ex As Exception

                con2.Close()

            End Try

            ' Label21 shows the EC balance, next to the Bar balance in Label15.
            Label21.Text = geldbestand3.ToString("N2")
            ' Puts the clicked cashier's name into the combo box, so it matches the balances just
            ' shown.
            cbkassiererkassenbestand.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Opens geldinbarkasse with Show, so the handler returns at once and the balance labels are
    ''' not refreshed afterwards.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        geldinbarkasse.Show()


    End Sub

    ''' <summary>
    ''' Opens geldausbarkasse the same way, without waiting or refreshing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        geldausbarkasse.Show()


    End Sub


    ''' <summary>
    ''' Shows the Bar and EC balances of the cashier in the combo box, using the same queries as the
    ''' click handler but taking the name from the combo text.
    ''' </summary>
    Private Sub cbkassiererkassenbestand_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkassiererkassenbestand.SelectedIndexChanged
        ' An empty selection clears only the Bar balance in Label15; Label21 keeps its text.
        If cbkassiererkassenbestand.Text = "" Then
            Label15.Text = ""
            Return
        End If
        ' A user may view only their own balances, unless the logged-in name is exactly "Admin".
        If Not cbkassiererkassenbestand.Text = Form1.tsslbluser.Text Then

            If Not Form1.tsslbluser.Text = "Admin" Then
                MsgBox("Sie können nur auf Ihren eigenen Benutzer zugreifen")
                Return

            End If


        End If


        'Kassenbestand

        Dim gesamte As Integer
        Dim bid3 As New List(Of Int32)
        Dim geldbestand3 As Double = 0.0

        Try
            ' cmd2 may still hold parameters from the previous query, so they are cleared before
            ' the cashier and pid are added.
            cmd2.Parameters.Clear()
            Dim kassiererParameter As Common.DbParameter = cmd2.CreateParameter()
            kassiererParameter.ParameterName = "@kassierer"
            kassiererParameter.Value = cbkassiererkassenbestand.Text
            cmd2.Parameters.Add(kassiererParameter)
            Dim pidParameter As Common.DbParameter = cmd2.CreateParameter()
            pidParameter.ParameterName = "@pid"
            pidParameter.Value = If(lokaleid, "")
            cmd2.Parameters.Add(pidParameter)
            ' Takes all Bar entries of the cashier for this pid across all dates.
            cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart='Bar' and pid=@pid"
            con2.Open()
            reader = cmd2.ExecuteReader()

            While reader.Read()

                Try
                    If Not IsDBNull(reader("id")) Then
                        bid3.Add(reader("id"))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End While
            reader.Close()
            con2.Close()
            ' An empty id list makes Max throw, and the catch sets gesamte to 0.
            gesamte = bid3.Max 'Rückgabewert=höchster Wert aus der Liste
        Catch ex As Exception
            con2.Close()
            reader.Close()
            gesamte = 0
        End Try


        Try
            Dim date3 As Date
            con2.Open()
            cmd2.Parameters.Clear()
            ' If no row has id gesamte, geldbestand3 stays 0.0 and the label shows 0.00.
            cmd2.CommandText = "select * from kassenbuch where id = '" & gesamte & "'"
            reader2 = cmd2.ExecuteReader()
            While reader2.Read()
                If Not IsDBNull(reader2("kassenbestand")) Then
                    Try
                        geldbestand3 = CDbl(reader2("kassenbestand"))

                    Catch ex As Exception
                        geldbestand3 = 0.0
                    End Try
                Else
                    geldbestand3 = 0.0
                End If
                If Not IsDBNull(reader2("kasseaufdate")) Then
                    date3 = CDate(reader2("kasseaufdate"))
                End If

            End While
            reader2.Close()
            con2.Close()
        Catch ex As Exception
            con2.Close()
        End Try
        ' Shown with N2, two decimals and no currency symbol.
        Label15.Text = geldbestand3.ToString("N2")

        ' Cleared so the EC maximum is taken only over EC ids.
        bid3.Clear()

        Try
            ' Reset so a missing EC row shows 0.00 rather than the Bar balance.
            geldbestand3 = 0.0

            cmd2.Parameters.Clear()
            Dim kassiererParameter As Common.DbParameter = cmd2.CreateParameter()
            kassiererParameter.ParameterName = "@kassierer"
            kassiererParameter.Value = cbkassiererkassenbestand.Text
            cmd2.Parameters.Add(kassiererParameter)
            Dim pidParameter As Common.DbParameter = cmd2.CreateParameter()
            pidParameter.ParameterName = "@pid"
            pidParameter.Value = If(lokaleid, "")
            cmd2.Parameters.Add(pidParameter)
            ' Same lookup as above, restricted to EC entries.
            cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart='EC' and pid=@pid"
            con2.Open()
            reader = cmd2.ExecuteReader()

            While reader.Read()

                Try
                    If Not IsDBNull(reader("id")) Then
                        bid3.Add(reader("id"))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End While
            reader.Close()
            con2.Close()
            gesamte = bid3.Max 'Rückgabewert=höchster Wert aus der Liste
        Catch ex As Exception
            con2.Close()
            reader.Close()
            gesamte = 0
        End Try


        Try
            Dim date3 As Date
            con2.Open()
            cmd2.Parameters.Clear()
            ' Reads kassenbestand from the newest EC entry; a null or unconvertible value becomes
            ' 0.
            cmd2.CommandText = "select * from kassenbuch where id = '" & gesamte & "'"
            reader2 = cmd2.ExecuteReader()
            While reader2.Read()
                If Not IsDBNull(reader2("kassenbestand")) Then
                    Try
                        geldbestand3 = CDbl(reader2("kassenbestand"))

                    Catch ex As Exception
                        geldbestand3 = 0.0
                    End Try
                Else
                    geldbestand3 = 0.0
                End If
                If Not IsDBNull(reader2("kasseaufdate")) Then
                    date3 = CDate(reader2("kasseaufdate"))
                End If

            End While
            reader2.Close()
            con2.Close()

        Catch ex As Exception

            con2.Close()


        End Try

        ' Label21 receives the EC balance, matching the click handler's layout.
        Label21.Text = geldbestand3.ToString("N2")

    End Sub


End Class
