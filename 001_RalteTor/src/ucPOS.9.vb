' Books the current sale as a card ("EC") payment and prints its receipt. The handler first
' allocates a receipt number. It then writes each grid row to kassenbuch and statistik, lowers the
' article stock and adds the sale total to the terminal's stored register amount. Next it reads
' shop settings and receipt layout rows, builds an ESC/POS byte buffer in memory, optionally adds
' a cash-drawer pulse and sends everything as one raw job to the chosen printer. The two shared
' connection/command pairs (con/cmd, con2/cmd2) and the shared reader fields are reused step after
' step, so the steps must run strictly in this order. AddParameter attaches named values to
' whichever command needs them.
Imports System.Data.SqlServerCe
Imports RalteTor.BonPrinterUtilities

Partial Public Class ucPOS
    Inherits UserControl

    ''' <summary>
    ''' Runs the whole checkout in one pass: numbering, booking, stock, register total, printing,
    ''' drawer and UI reset. A failing step mostly shows a message or is swallowed, and the later
    ''' steps still run.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Both the printer name and the cashier number must be present, because the printer name
        ' is used at the very end and the cashier number is written to every booked row.
        If lbldrucker.Text = "" Or lblkassierer.Text = "" Then
            MsgBox("Bitte einen Kassierer und einen Bondrucker angeben.")
            Exit Sub
        End If
        ' The button is disabled while DoEvents pumps messages, so a second click cannot start
        ' another checkout of the same grid while this one is still running.
        Cursor = Cursors.WaitCursor
        Button7.Enabled = False
        Application.DoEvents()

        Dim id As Integer
        ' Stays 0 if neither database branch below assigns a number, and that 0 is then written to
        ' every booked row.
        Dim kassenbonnummer As Integer = 0
        Dim liste As New List(Of Integer)

        ' SQL CE numbering works in two steps. It finds the highest id in kassenbonnummer, then
        ' takes the number stored on that row plus one.
        If My.Forms.pw.sqlauswahl = "sqlce" Then

            Try
                cmd2.CommandText = "select id from kassenbonnummer "
                con2.Open()
                reader = cmd2.ExecuteReader()

                While reader.Read()
                    Try
                        If IsDBNull(reader("id")) = False Then
                            liste.Add(reader("id"))
                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End While
                reader.Close()
                con2.Close()
                ' Max throws on an empty list. The Catch then leaves id at 0, the next query finds
                ' no row, and the receipt number stays 0.
                id = liste.Max()
            Catch ex As Exception
                con2.Close()
                reader.Close()
            End Try


            Try
                Application.DoEvents()
                ' The id is compared as a quoted text literal. Only the row with the highest id is
                ' read, so the number comes from the most recently inserted row.
                cmd.CommandText = "select kassenbonnummer from kassenbonnummer where id='" & id & "'"
                con.Open()
                reader = cmd.ExecuteReader
                While reader.Read

                    Try
                        If IsDBNull(reader("kassenbonnummer")) = False Then
                            ' Example: the newest row stores 41, so this sale gets 42. A null
                            ' value leaves the number at 0.
                            kassenbonnummer = reader("kassenbonnummer") + 1
                        End If

                    Catch ex As Exception
                        ' A value that cannot be converted falls back to receipt number 1 instead
                        ' of aborting the sale.
                        kassenbonnummer = 1
                        MsgBox(ex.Message)
                    End Try
                End While
                reader.Close()
                con.Close()
            Catch ex As Exception
                con.Close()
                reader.Close()
                MsgBox(ex.Message)
                Exit Sub
            End Try
        End If

        ' MySQL numbering inserts a placeholder row and uses the new auto-increment id as the
        ' receipt number. This branch therefore never reads the stored numbers.
        If My.Forms.pw.sqlauswahl = "mysql" Then
            If My.Forms.pw.sqlauswahl = "mysql" Then
                Try
                    con.Open()
                    cmd.CommandText = "insert into kassenbonnummer (kassenbonnummer) values ('0')"
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "SELECT LAST_INSERT_ID()"
                    ' ExecuteScalar returns an Object, which is converted to Integer implicitly
                    ' here.
                    kassenbonnummer = cmd.ExecuteScalar
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
        End If

        Dim bar As String = ""
        Try
            ' The gross total is stored as the amount handed over ("gegeben"). It round-trips
            ' through Double into text, so it uses the current culture's number format. An
            ' unparseable label leaves it empty.
            bar = CDbl(lblbrutto.Text)
        Catch ex As Exception

        End Try
        ' Written as rueckgeld on every booked row. This card path never changes it from "0".
        Dim rück As String = "0"
        Dim dat As DateTime
        dat = Now
        Dim lief As String = ""
        Dim listell As New List(Of Integer)
        Dim kb As Double = 0

        ' The @datum and @kasseauf parameter objects are created once and added back to cmd after
        ' every Clear, so every insert in this method shares the same timestamp and register-open
        ' date.
        cmd.Parameters.Clear()
        parameters.ParameterName = "@datum"
        parameters.Value = dat
        cmd.Parameters.Add(parameters)
        Dim kasseauf As Date
        ' The label text is converted to Date implicitly, outside any Try. Text that cannot be
        ' parsed ends the handler with an unhandled exception before anything is booked.
        kasseauf = lblkasseaufdate.Text
        para2.ParameterName = "@kasseauf"
        para2.Value = kasseauf
        cmd.Parameters.Add(para2)


        Dim i As Integer = 0

        'kassenbestand ermitteln
        Dim idloop As Integer

        Dim kassengelb As Double = 0

        ' con stays open for the whole row loop. Lookups and stock updates use con2, which is
        ' opened and closed around each query inside the loop.
        Try
            con.Open()

            ' Each row gets a running register balance. The code finds the newest EC kassenbuch
            ' entry for this cashier and terminal, reads its kassenbestand and adds the row total.
            For i = 0 To DataGridView1.Rows.Count - 1 Step +1

                Try
                    cmd2.Parameters.Clear()
                    AddParameter(cmd2, "@kassierer", lblkassierername.Text)
                    ' listell is declared outside the loop and keeps growing. Max still returns
                    ' the newest id, because each pass re-reads every id, including the row
                    ' inserted on the previous pass.
                    cmd2.CommandText = "select id from kassenbuch where kassierer = @kassierer and zahlart = 'EC' and pid = '" & lokaleid & "'"
                    con2.Open()
                    reader = cmd2.ExecuteReader()

                    While reader.Read()
                        Try
                            If IsDBNull(reader("id")) = False Then
                                listell.Add(reader("id"))
                            End If

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End While
                    reader.Close()
                    con2.Close()
                    ' Example: the last entry holds 100 and the rows total 10 and 5. The first row
                    ' stores 110; the second finds that new row and stores 115. If no EC entry
                    ' exists, Max throws and idloop keeps its previous value.
                    idloop = listell.Max()
                Catch ex As Exception
                    con2.Close()
                    reader.Close()

                End Try

                Try
                    con2.Open()
                    ' If no row matches, kb keeps the value from the previous pass (0 on the first
                    ' pass), so the chain still continues within this sale.
                    cmd2.CommandText = "select kassenbestand from kassenbuch where id = '" & idloop & "' "


                    reader2 = cmd2.ExecuteReader()

                    While reader2.Read()
                        If IsDBNull(reader2("kassenbestand")) = False Then

                            Try
                                kb = reader2("kassenbestand")
                            Catch ex As Exception
                                kb = 0
                            End Try

                        Else
                            kb = 0
                        End If
                    End While
                    reader2.Close()
                    con2.Close()

                Catch ex As Exception
                    con2.Close()
                    reader2.Close()
                    MsgBox(ex.Message)
                End Try

                ' Column 3 is the row total, the same value bound to @gesamt. The new balance is
                ' also shown on the settings control together with the cashier name.
                kb = kb + CDbl(DataGridView1.Item(3, i).Value)
                Form1.UcPOSEinstellungen1.Label15.Text = kb.ToString("N2")
                Form1.UcPOSEinstellungen1.cbkassiererkassenbestand.Text = lblkassierername.Text

                ' Computes the row total minus the three tax amounts in columns 8–10. Each
                ' subtraction is skipped on its own if its cell is not numeric. Example: 11.90
                ' minus a tax of 1.90 with the other cells empty gives 10.00.
                Dim kassenbestand As Double = 0
                kassenbestand = DataGridView1.Item(3, i).Value
                Try
                    kassenbestand -= CDbl(DataGridView1.Item(8, i).Value)
                Catch ex As Exception
                End Try
                Try
                    kassenbestand -= CDbl(DataGridView1.Item(9, i).Value)
                Catch ex As Exception
                End Try
                Try
                    kassenbestand -= CDbl(DataGridView1.Item(10, i).Value)
                Catch ex As Exception
                End Try

                Try
                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''Kasse'''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''getrennt brutto netto''''''''''''''''''''''''''''''''''''

                    cmd.Parameters.Clear()
                    ' Clear removed the shared @datum/@kasseauf objects, so they are re-added
                    ' before the row-specific parameters.
                    cmd.Parameters.Add(parameters)
                    cmd.Parameters.Add(para2)
                    ' Calling ToString on an empty cell throws. The Catch below then skips only
                    ' this row's kassenbuch insert, and stock and statistics for the row are still
                    ' processed.
                    AddParameter(cmd, "@artikel", DataGridView1.Item(0, i).Value.ToString)
                    AddParameter(cmd, "@preis", DataGridView1.Item(1, i).Value.ToString)
                    AddParameter(cmd, "@anzahl", DataGridView1.Item(2, i).Value.ToString)
                    AddParameter(cmd, "@gesamt", DataGridView1.Item(3, i).Value.ToString)
                    AddParameter(cmd, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                    AddParameter(cmd, "@steuer", DataGridView1.Item(6, i).Value.ToString)
                    AddParameter(cmd, "@artikelid", DataGridView1.Item(7, i).Value.ToString)
                    AddParameter(cmd, "@gesamtnetto", lblnetto.Text)
                    AddParameter(cmd, "@gesamtbrutto", lblbrutto.Text)
                    AddParameter(cmd, "@gesamtsteuer1", DataGridView1.Item(8, i).Value.ToString)
                    AddParameter(cmd, "@gesamtsteuer2", DataGridView1.Item(9, i).Value.ToString)
                    AddParameter(cmd, "@gesamtsteuer3", DataGridView1.Item(10, i).Value.ToString)
                    AddParameter(cmd, "@kassierernr", lblkassierer.Text)
                    AddParameter(cmd, "@kassierer", lblkassierername.Text)
                    ' Values map by position: kb goes to kassenbestand, bar to gegeben, rück to
                    ' rueckgeld and the net amount from above to steuerp. The receipt number,
                    ' "EC", kb, lokaleid and these values are concatenated as quoted text; the
                    ' rest are parameters.
                    cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer, artikel,preis,anzahl,gesamt,artikelnummer,steuer,artikelid,gesamtnetto,gesamtbrutto,gesamtsteuer1,gesamtsteuer2,gesamtsteuer3, kassierernr, kassierer, kasseaufdate, zahlart,kassenbestand,pid,gegeben,rueckgeld,steuerp) values (@datum ,'" & kassenbonnummer & "' , @artikel, @preis, @anzahl, @gesamt, @artikelnummer, @steuer, @artikelid, @gesamtnetto, @gesamtbrutto, @gesamtsteuer1, @gesamtsteuer2, @gesamtsteuer3, @kassierernr, @kassierer, @kasseauf  ,'" & "EC" & "' ,'" & kb & "','" & lokaleid & "','" & bar & "','" & rück & "','" & kassenbestand.ToString("n2") & "') "
                    cmd.ExecuteNonQuery()
                    Application.DoEvents()
                Catch ex As Exception
                    MsgBox("db " & ex.Message)
                End Try

                Dim warenbestand As Double = 0
                Dim keinwarenbestandabziehen As String = ""
                Dim ekp As Double = 0
                Dim kategorie As String = ""
                ' Reads the article's stock settings by article number. If several rows match, the
                ' last one read wins for every field.
                Try
                    con2.Open()
                    cmd2.Parameters.Clear()
                    AddParameter(cmd2, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                    cmd2.CommandText = "select * from artikel where Artikelnummer = @artikelnummer"
                    reader2 = cmd2.ExecuteReader()
                    While reader2.Read()
                        If IsDBNull(reader2("keinwarenbestandabziehen")) = False Then
                            keinwarenbestandabziehen = reader2("keinwarenbestandabziehen")
                        End If
                        If IsDBNull(reader2("Warenbestand")) = False Then

                            Try
                                warenbestand = reader2("Warenbestand")
                            Catch ex As Exception
                                warenbestand = 0
                            End Try

                        Else
                            warenbestand = 0
                        End If
                        If IsDBNull(reader2("EKPreis")) = False Then

                            Try
                                ekp = reader2("EKPreis")
                            Catch ex As Exception
                                ekp = 0
                            End Try

                        Else
                            ekp = 0
                        End If
                        If IsDBNull(reader2("kategorie")) = False Then

                            Try
                                kategorie = reader2("kategorie")
                            Catch ex As Exception
                                kategorie = ""
                            End Try

                        Else
                            kategorie = ""
                        End If
                        If IsDBNull(reader2("Lieferantennummer")) = False Then

                            Try
                                lief = reader2("Lieferantennummer")
                            Catch ex As Exception
                                lief = ""
                            End Try

                        Else
                            lief = ""
                        End If
                    End While
                    reader2.Close()
                    con2.Close()

                    ' The new stock is the old stock minus the quantity in column 2. Example: 12
                    ' minus 3 gives 9. The UPDATE below reuses the @artikelnummer parameter still
                    ' attached to cmd2.
                    warenbestand = warenbestand - CDbl(DataGridView1.Item(2, i).Value)
                    ' Any non-empty keinwarenbestandabziehen value skips the update. The reduced
                    ' figure is still recorded in the statistics.
                    If keinwarenbestandabziehen = "" Then
                        con2.Open()
                        cmd2.CommandText = "UPDATE artikel SET Warenbestand = '" & warenbestand & "'   where Artikelnummer = @artikelnummer "
                        cmd2.ExecuteNonQuery()
                        con2.Close()
                        Application.DoEvents()
                    End If

                Catch ex As Exception
                    con2.Close()
                    reader2.Close()
                    MsgBox("Konnte den Warenbestand nicht zurückbuchen. Bitte setzen Sie ihn manuell zurück." & vbNewLine & ex.Message)
                End Try

                'STATISTIK
                Try
                    ' Each statistic is computed in its own Try, so a bad cell leaves only that
                    ' figure at 0 and the insert still happens.
                    Dim menge As Double = 0
                    Dim netto As Double = 0
                    Dim nettogesamt As Double = 0
                    Dim steuerprozent As Double = 0
                    Dim steuergeld As Double = 0
                    Dim brutto As Double = 0
                    Dim bruttogesamt As Double = 0
                    Dim warenbstan As Double = 0
                    Dim rabattprozent As Double = 0
                    Dim rabattgeld As Double = 0
                    Dim eksg As Double = 0

                    Try
                        menge = DataGridView1.Item(2, i).Value
                    Catch ex As Exception
                    End Try

                    Try
                        ' Net unit price is gross divided by one plus the rate. Example: 11.90 at
                        ' 19 gives 10.00. With quantity 2, nettogesamt is 20.00, steuergeld is
                        ' 3.80 and bruttogesamt is 23.80.
                        netto = (CDbl(DataGridView1.Item(1, i).Value) / (1 + CDbl(DataGridView1.Item(6, i).Value) / 100))
                    Catch ex As Exception
                    End Try

                    Try
                        nettogesamt = (CDbl(DataGridView1.Item(1, i).Value) / (1 + CDbl(DataGridView1.Item(6, i).Value) / 100)) * menge
                    Catch ex As Exception
                    End Try

                    Try
                        steuerprozent = DataGridView1.Item(6, i).Value
                    Catch ex As Exception
                    End Try

                    Try
                        steuergeld = (CDbl(DataGridView1.Item(1, i).Value) - (CDbl(DataGridView1.Item(1, i).Value) / (1 + CDbl(DataGridView1.Item(6, i).Value) / 100))) * menge
                    Catch ex As Exception
                    End Try

                    Try
                        brutto = DataGridView1.Item(1, i).Value
                    Catch ex As Exception
                    End Try

                    Try
                        bruttogesamt = CDbl(DataGridView1.Item(1, i).Value) * menge
                    Catch ex As Exception
                    End Try


                    Try
                        ' The stock after this sale's deduction, as computed above. It is 0 if the
                        ' article lookup failed, because warenbestand is reset for every row.
                        warenbstan = warenbestand
                    Catch ex As Exception
                    End Try

                    Try
                        ' Column 12 holds the discount percent. rabattgeld is taken from
                        ' bruttogesamt: 23.80 with 10 gives 2.38.
                        rabattprozent = DataGridView1.Item(12, i).Value
                    Catch ex As Exception
                    End Try

                    Try
                        rabattgeld = bruttogesamt / 100 * rabattprozent
                    Catch ex As Exception
                    End Try

                    Try
                        eksg = ekp * menge
                    Catch ex As Exception
                    End Try

                    'ausführen
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add(parameters)
                    cmd.Parameters.Add(para2)
                    AddParameter(cmd, "@artikelnummer", DataGridView1.Item(5, i).Value.ToString)
                    AddParameter(cmd, "@artikel", DataGridView1.Item(0, i).Value.ToString)
                    AddParameter(cmd, "@verkaeufer", Form1.Start2.lbluser.Text)
                    AddParameter(cmd, "@kategorie", kategorie)
                    AddParameter(cmd, "@lieferant", lief)
                    ' Rows are tagged art "POS", zahlart "EC", with an empty customer. The receipt
                    ' number is the belegnummer and lokaleid the terminal. A failure here is
                    ' swallowed silently.
                    cmd.CommandText = "insert into statistik (datum, artikelnummer, artikel,anzahl,nettoeinzeln,nettogesamt,steuerprozent,steuergeld,brutto,bruttogesamt,warenbestand,rabattprozent,rabattgeld, art, kunde, zahlart, belegnummer, terminal, verkaeufer, ek, ekgesamt, kategorie, lieferant ) values (@datum , @artikelnummer , @artikel, '" & CDbl(DataGridView1.Item(2, i).Value) & "', '" & netto & "', '" & nettogesamt & "', '" & steuerprozent.ToString("n2") & "', '" & steuergeld & "', '" & brutto & "','" & bruttogesamt & "','" & warenbstan & "','" & rabattprozent.ToString("n2") & "','" & rabattgeld & "','" & "POS" & "','" & "','" & "EC" & "','" & kassenbonnummer & "','" & lokaleid & "', @verkaeufer,'" & ekp & "','" & eksg & "', @kategorie, @lieferant) "
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            Next
            ' Leaves cmd with only the two shared parameters, so later queries on cmd start from a
            ' known parameter set.
            cmd.Parameters.Clear()
            cmd.Parameters.Add(parameters)
            cmd.Parameters.Add(para2)
            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        'kassenbestand setzen
        Dim kassengeld As Double = 0
        Dim kassengeldid As Integer = 0
        Dim datstr As String = ""
        Dim daten As Boolean = False

        ' Adds the sale's gross total to each stored register row of this terminal. The row's
        ' kasseaufdate text must exactly equal the label text, so a differently formatted date is
        ' never updated.
        Try
            cmd.CommandText = "select * from kasselokalspeicher where pid='" & lokaleid & "'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("gesamtbetrag")) = False Then
                    kassengeld = reader("gesamtbetrag")
                Else
                    kassengeld = 0
                End If

                If IsDBNull(reader("id")) = False Then
                    kassengeldid = reader("id")
                Else
                    kassengeld = 0
                End If
                If IsDBNull(reader("kasseaufdate")) = False Then
                    datstr = reader("kasseaufdate")
                End If


                If lblkasseaufdate.Text = datstr Then
                    Try
                        con2.Open()
                        ' con2 is used because con is busy with the open reader. Example: a stored
                        ' 250.00 plus 23.80 is written back as 273.80.
                        cmd2.CommandText = "UPDATE kasselokalspeicher SET gesamtbetrag = '" & kassengeld + CDbl(lblbrutto.Text) & "'  where id = '" & kassengeldid & "' "

                        cmd2.ExecuteNonQuery()
                        con2.Close()
                    Catch ex As Exception
                        con2.Close()
                        MsgBox(ex.Message)
                    End Try
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try



        ' bon drucken
        Try

            ' The ecauf flag decides at the end whether card sales open the drawer. If several
            ' rows exist, the last one wins.
            cmd.CommandText = "select * from kasselokal where pid='" & lokaleid & "'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("ecauf")) = False Then
                    daten = reader("ecauf")
                End If

            End While

            reader.Close()
            con.Close()

        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try

        'Kassenbonnummer schreiben
        If My.Forms.pw.sqlauswahl = "sqlce" Then
            ' SQL CE only: the receipt number is inserted once per grid row. The highest id then
            ' carries this number, so the next sale gets number plus one. An empty grid inserts
            ' nothing, and the next sale gets the same number.
            Try
                con.Open()
                For i = 0 To DataGridView1.Rows.Count - 1 Step +1
                    cmd.CommandText = "insert into kassenbonnummer ( kassenbonnummer) values ('" & kassenbonnummer & "'  ) "
                    cmd.ExecuteNonQuery()
                Next
                con.Close()

            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If

        Dim kassierer2 As String = lblkassierer.Text
        Dim kassierer2name As String = lblkassierername.Text

        Dim firma1 As String = ""
        Dim vname1 As String = ""
        Dim nname1 As String = ""
        Dim strasse1 As String = ""
        Dim hausnummer1 As String = ""
        Dim plz1 As String = ""
        Dim stadt1 As String = ""
        Dim land1 As String = ""
        Dim telefon1 As String = ""
        Dim fax1 As String = ""
        Dim email1 As String = ""
        Dim internet1 As String = ""
        Dim ustid1 As String = ""
        Dim steuernummer As String = ""
        Dim steuersatz1 As String = ""
        Dim steuersatz2 As String = ""
        Dim steuersatz3 As String = ""
        ' Captured now because the label is not read again before the raw print job.
        Dim drucker1 As String = lbldrucker.Text

        'einstellungen abfragen
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("firma")) = False Then
                    firma1 = reader("firma")
                End If

                If IsDBNull(reader("vorname")) = False Then
                    vname1 = reader("vorname")
                End If

                If IsDBNull(reader("nachname")) = False Then
                    nname1 = reader("nachname")
                End If

                If IsDBNull(reader("strasse")) = False Then
                    strasse1 = reader("strasse")
                End If

                If IsDBNull(reader("hausnummer")) = False Then
                    hausnummer1 = reader("hausnummer")
                End If

                If IsDBNull(reader("plz")) = False Then
                    plz1 = reader("plz")
                End If

                If IsDBNull(reader("stadt")) = False Then
                    stadt1 = reader("stadt")
                End If

                If IsDBNull(reader("land")) = False Then
                    land1 = reader("land")
                End If

                If IsDBNull(reader("telefon")) = False Then
                    telefon1 = reader("telefon")
                End If

                If IsDBNull(reader("fax")) = False Then
                    fax1 = reader("fax")
                End If

                If IsDBNull(reader("email")) = False Then
                    email1 = reader("email")
                End If

                If IsDBNull(reader("internet")) = False Then
                    internet1 = reader("internet")
                End If

                If IsDBNull(reader("ustid")) = False Then
                    ustid1 = reader("ustid")
                End If

                If IsDBNull(reader("steuernummer")) = False Then
                    steuernummer = reader("steuernummer")
                End If

                If IsDBNull(reader("steuersatz1")) = False Then
                    steuersatz1 = reader("steuersatz1")
                End If
                If IsDBNull(reader("steuersatz2")) = False Then
                    steuersatz2 = reader("steuersatz2")
                End If
                If IsDBNull(reader("steuersatz3")) = False Then
                    steuersatz3 = reader("steuersatz3")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()

        End Try


        ' bondruck rows are picked by id. Ids 1–10 are header lines and 11 is the footer line,
        ' each with underline, left and wide flags. Id 12 is the logo path. The fett flag of id 13
        ' turns on barcodes, and that of id 14 switches amounts to "n2"+"EUR" formatting.
        Dim dieeins As String = ""
        Dim dieeinsunter As Boolean = False
        Dim dieeinslinks As Boolean = False
        Dim diezwei As String = ""
        Dim diezweiunter As Boolean = False
        Dim diezweilinks As Boolean = False
        Dim diedrei As String = ""
        Dim diedreiunter As Boolean = False
        Dim diedreilinks As Boolean = False
        Dim diefier As String = ""
        Dim diefierunter As Boolean = False
        Dim diefierlinks As Boolean = False
        Dim diefuenf As String = ""
        Dim diefuenfunter As Boolean = False
        Dim diefuenflinks As Boolean = False
        Dim diesechs As String = ""
        Dim diesechsunter As Boolean = False
        Dim diesechslinks As Boolean = False
        Dim diesieben As String = ""
        Dim diesiebenunter As Boolean = False
        Dim diesiebenlinks As Boolean = False
        Dim dieacht As String = ""
        Dim dieachtunter As Boolean = False
        Dim dieachtlinks As Boolean = False
        Dim dieneun As String = ""
        Dim dieneununter As Boolean = False
        Dim dieneunlinks As Boolean = False
        Dim diezehn As String = ""
        Dim diezehnunter As Boolean = False
        Dim diezehnlinks As Boolean = False
        Dim dieelf As String = ""
        Dim dieelfunter As Boolean = False
        Dim dieelflinks As Boolean = False
        Dim dielogo As String = ""
        Dim dieeinsextrabreit As Boolean = False
        Dim diezweiextrabreit As Boolean = False
        Dim diedreiextrabreit As Boolean = False
        Dim diefierextrabreit As Boolean = False
        Dim diefuenfextrabreit As Boolean = False
        Dim diesechsextrabreit As Boolean = False
        Dim diesiebenextrabreit As Boolean = False
        Dim dieachtextrabreit As Boolean = False
        Dim dieneunextrabreit As Boolean = False
        Dim diezehnextrabreit As Boolean = False
        Dim dieelfextrabreit As Boolean = False
        Dim nummerfett As Boolean = False
        Dim nummerunterstrichen As Boolean = False
        Dim bontext As String = ""
        Dim fettstr As String = "0"
        Dim unterstufentext As String = "0"
        Dim links As String = "0"
        Dim extrabreit As String = "0"
        Dim si As Integer

        ' The field variables are not reset per row. A row with null columns, or a null id,
        ' inherits the values of the previous row.
        si = 1

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from bondruck"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader("text")) = False Then
                    bontext = reader("text")
                End If
                If IsDBNull(reader("fett")) = False Then
                    fettstr = reader("fett")
                End If
                If IsDBNull(reader("unterstrichen")) = False Then
                    unterstufentext = reader("unterstrichen")
                End If
                If IsDBNull(reader("links")) = False Then
                    links = reader("links")
                End If
                If IsDBNull(reader("extrabreit")) = False Then
                    extrabreit = reader("extrabreit")
                End If
                If IsDBNull(reader("id")) = False Then
                    si = reader("id")
                End If


                If si = 1 Then
                    dieeins = bontext
                    ' Any stored value other than the text "0" counts as on. The same rule applies
                    ' to every flag below.
                    If unterstufentext = "0" Then
                        dieeinsunter = False
                    Else
                        dieeinsunter = True
                    End If
                    If links = "0" Then
                        dieeinslinks = False
                    Else
                        dieeinslinks = True
                    End If
                    If extrabreit = "0" Then
                        dieeinsextrabreit = False
                    Else
                        dieeinsextrabreit = True
                    End If
                End If


                If si = 2 Then
                    diezwei = bontext
                    If unterstufentext = "0" Then
                        diezweiunter = False
                    Else
                        diezweiunter = True
                    End If
                    If links = "0" Then
                        diezweilinks = False
                    Else
                        diezweilinks = True
                    End If
                    If extrabreit = "0" Then
                        diezweiextrabreit = False
                    Else
                        diezweiextrabreit = True
                    End If
                End If


                If si = 3 Then
                    diedrei = bontext
                    If unterstufentext = "0" Then
                        diedreiunter = False
                    Else
                        diedreiunter = True
                    End If
                    If links = "0" Then
                        diedreilinks = False
                    Else
                        diedreilinks = True
                    End If
                    If extrabreit = "0" Then
                        diedreiextrabreit = False
                    Else
                        diedreiextrabreit = True
                    End If
                End If


                If si = 4 Then
                    diefier = bontext
                    If unterstufentext = "0" Then
                        diefierunter = False
                    Else
                        diefierunter = True
                    End If
                    If links = "0" Then
                        diefierlinks = False
                    Else
                        diefierlinks = True
                    End If
                    If extrabreit = "0" Then
                        diefierextrabreit = False
                    Else
                        diefierextrabreit = True
                    End If
                End If


                If si = 5 Then
                    diefuenf = bontext
                    If unterstufentext = "0" Then
                        diefuenfunter = False
                    Else
                        diefuenfunter = True
                    End If
                    If links = "0" Then
                        diefuenflinks = False
                    Else
                        diefuenflinks = True
                    End If
                    If extrabreit = "0" Then
                        diefuenfextrabreit = False
                    Else
                        diefuenfextrabreit = True
                    End If
                End If


                If si = 6 Then
                    diesechs = bontext
                    If unterstufentext = "0" Then
                        diesechsunter = False
                    Else
                        diesechsunter = True
                    End If
                    If links = "0" Then
                        diesechslinks = False
                    Else
                        diesechslinks = True
                    End If
                    If extrabreit = "0" Then
                        diesechsextrabreit = False
                    Else
                        diesechsextrabreit = True
                    End If
                End If


                If si = 7 Then
                    diesieben = bontext
                    If unterstufentext = "0" Then
                        diesiebenunter = False
                    Else
                        diesiebenunter = True
                    End If
                    If links = "0" Then
                        diesiebenlinks = False
                    Else
                        diesiebenlinks = True
                    End If
                    If extrabreit = "0" Then
                        diesiebenextrabreit = False
                    Else
                        diesiebenextrabreit = True
                    End If
                End If


                If si = 8 Then
                    dieacht = bontext
                    If unterstufentext = "0" Then
                        dieachtunter = False
                    Else
                        dieachtunter = True
                    End If
                    If links = "0" Then
                        dieachtlinks = False
                    Else
                        dieachtlinks = True
                    End If
                    If extrabreit = "0" Then
                        dieachtextrabreit = False
                    Else
                        dieachtextrabreit = True
                    End If
                End If


                If si = 9 Then
                    dieneun = bontext
                    If unterstufentext = "0" Then
                        dieneununter = False
                    Else
                        dieneununter = True
                    End If
                    If links = "0" Then
                        dieneunlinks = False
                    Else
                        dieneunlinks = True
                    End If
                    If extrabreit = "0" Then
                        dieneunextrabreit = False
                    Else
                        dieneunextrabreit = True
                    End If
                End If


                If si = 10 Then
                    diezehn = bontext
                    If unterstufentext = "0" Then
                        diezehnunter = False
                    Else
                        diezehnunter = True
                    End If
                    If links = "0" Then
                        diezehnlinks = False
                    Else
                        diezehnlinks = True
                    End If
                    If extrabreit = "0" Then
                        diezehnextrabreit = False
                    Else
                        diezehnextrabreit = True
                    End If
                End If


                If si = 11 Then
                    dieelf = bontext
                    If unterstufentext = "0" Then
                        dieelfunter = False
                    Else
                        dieelfunter = True
                    End If
                    If links = "0" Then
                        dieelflinks = False
                    Else
                        dieelflinks = True
                    End If
                    If extrabreit = "0" Then
                        dieelfextrabreit = False
                    Else
                        dieelfextrabreit = True
                    End If
                End If


                If si = 12 Then
                    dielogo = bontext
                End If

                ' When set, nummerfett prints each article's EAN barcode and a barcode of the
                ' receipt number at the end.
                If si = 13 Then
                    If fettstr = "0" Then
                        nummerfett = False
                    Else
                        nummerfett = True
                    End If
                End If

                ' When set, nummerunterstrichen prints amounts as plain numbers followed by "EUR"
                ' instead of currency-formatted values.
                If si = 14 Then
                    If fettstr = "0" Then
                        nummerunterstrichen = False
                    Else
                        nummerunterstrichen = True
                    End If
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' A Code 128 drawer with checksum, used both for article EANs and for the receipt number
        ' barcode.
        Dim barcodevar As Zen.Barcode.Code128BarcodeDraw = Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum
        Dim esc As New BonPrinterUtilities.EscPosPrinter()


        ' Selects code page 1252 so the printer and the string encoding agree on characters beyond
        ' ASCII, such as umlauts.
        esc.SetCodepage(EscPosPrinter.PrinterCodepage.Cp1252)

        ' The logo is loaded from a file path. A missing or unreadable file is skipped silently
        ' and printing continues.
        If Not dielogo = "" Then
            Try
                Using img As New System.Drawing.Bitmap(dielogo)
                    esc.SetAlignment(EscPosPrinter.Alignment.Center)
                    esc.PrintImage(img)
                    Application.DoEvents()
                    esc.WriteLine()
                End Using
            Catch ex As Exception
            End Try
        End If


        ' The barcode height is set once for the whole receipt, before any header line is written.
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetBarcodeHeight(40)

        ' Each header line sets its own underline, centring and size, writes the text, then resets
        ' to left, normal and no underline. An empty text still produces a blank line.
        If dieeinsunter = True Then
            esc.SetUnderline(True, True)
        End If
        If dieeinslinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If dieeinsextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(dieeins)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)

        If diezweiunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diezweilinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diezweiextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diezwei)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If diedreiunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diedreilinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diedreiextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diedrei)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If diefierunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diefierlinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diefierextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diefier)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If diefuenfunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diefuenflinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diefuenfextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diefuenf)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If diesechsunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diesechslinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diesechsextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diesechs)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If diesiebenunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diesiebenlinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diesiebenextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diesieben)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If dieachtunter = True Then
            esc.SetUnderline(True, True)
        End If
        If dieachtlinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If dieachtextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(dieacht)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If dieneununter = True Then
            esc.SetUnderline(True, True)
        End If
        If dieneunlinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If dieneunextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(dieneun)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        If diezehnunter = True Then
            esc.SetUnderline(True, True)
        End If
        If diezehnlinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If diezehnextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(diezehn)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        esc.WriteLine()

        ' Date and time use the current culture's format and are followed by the receipt number.
        esc.WriteLine(dat.ToString & "Uhr   Bon: " & kassenbonnummer)
        esc.WriteLine()
        esc.WriteLine()

        'Berechnung Berechnung Berechnung Berechnung Berechnung Berechnung Berechnung
        'Deklaration
        Dim steuer1 As Double = 0
        Dim netto1 As Double = 0
        Dim steuer2 As Double = 0
        Dim netto2 As Double = 0
        Dim steuer3 As Double = 0
        Dim netto3 As Double = 0
        Dim brutto2 As Double = 0
        Dim brutto1 As Double = 0
        Dim counter1 As Integer = 0
        Dim counter2 As Integer = 0
        Dim counter3 As Integer = 0
        Dim counter0 As Integer = 0
        'Berechnung
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            esc.WriteLine(DataGridView1.Item(0, i).Value.ToString)
            If nummerfett = True Then
                ' bar is reused here to hold the EAN. Its earlier value, the gross amount, is no
                ' longer needed at this point.
                bar = ""
                'ean abfragen
                Try
                    con2.Open()
                    cmd2.Parameters.Clear()
                    AddParameter(cmd2, "@id", DataGridView1.Item(7, i).Value.ToString)
                    cmd2.CommandText = "select ean from artikel where id=@id"
                    reader2 = cmd2.ExecuteReader()
                    While reader2.Read()
                        If IsDBNull(reader2("ean")) = False Then
                            bar = reader2("ean")
                        End If
                    End While
                    con2.Close()
                    reader2.Close()
                Catch ex As Exception
                    bar = ""
                    con2.Close()
                    reader2.Close()
                End Try

                'drucken
                If bar = "" Then
                Else
                    Try
                        ' The barcode is drawn 48 high from the EAN text. Any drawing or printing
                        ' failure skips only the barcode, and the item line still prints.
                        Using img As New System.Drawing.Bitmap(barcodevar.Draw(bar, 48))
                            esc.SetAlignment(EscPosPrinter.Alignment.Left)
                            esc.PrintImage(img)
                            Application.DoEvents()
                            esc.WriteLine(bar)
                        End Using
                    Catch ex As Exception
                    End Try
                End If


            End If

            If nummerunterstrichen = False Then
                ' "C2" uses the current culture's currency format. The other branch prints the
                ' number with a literal "EUR".
                esc.WriteLine("  " & DataGridView1.Item(2, i).Value.ToString & "X      " & CDbl(DataGridView1.Item(1, i).Value).ToString("C2") & "      " & CDbl(DataGridView1.Item(3, i).Value).ToString("c2"))
            Else
                esc.WriteLine("  " & DataGridView1.Item(2, i).Value.ToString & "X      " & CDbl(DataGridView1.Item(1, i).Value).ToString("n2") & "EUR      " & CDbl(DataGridView1.Item(3, i).Value).ToString("n2") & "EUR")
            End If
            ' CInt rounds, so a discount of 0.4 counts as 0 and prints no discount note.
            If CInt(DataGridView1.Item(12, i).Value) = 0 Then
            Else
                esc.WriteLine("  (inklusive " & DataGridView1.Item(12, i).Value.ToString & "% Rabatt)")
            End If

            esc.WriteLine()
            'steuersatz 1
            If DataGridView1.Item(6, i).Value.ToString = steuersatz1 Then
                steuer1 = steuer1 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                netto1 = netto1 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value)) / ((CDbl(steuersatz1) / 100) + 1)
                counter1 = 1
            End If
            'steuersatz 2
            If DataGridView1.Item(6, i).Value.ToString = steuersatz2 Then
                steuer2 = steuer2 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                netto2 = netto2 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value)) / ((CDbl(steuersatz2) / 100) + 1)
                counter2 = 1
            End If
            'steuersatz3
            If DataGridView1.Item(6, i).Value.ToString = steuersatz3 Then
                steuer3 = steuer3 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                netto3 = netto3 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value)) / ((CDbl(steuersatz3) / 100) + 1)
                counter3 = 1
            End If
            'steuersatz0
            If DataGridView1.Item(6, i).Value.ToString = "0" Then
                ' Both sums receive the same amount, so the 0 % line prints net equal to gross and
                ' a tax of 0.
                brutto2 = brutto2 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                brutto1 = brutto1 + (CDbl(DataGridView1.Item(1, i).Value) * CDbl(DataGridView1.Item(2, i).Value))
                counter0 = 1
            End If

            bar = ""
        Next
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine()
        ' Each following line shows the rate, the net sum, the tax (gross minus net) and the gross
        ' sum.
        esc.WriteLine("Steuer Netto     MwST.     Brutto")

        If nummerunterstrichen = False Then
            If counter1 = 1 Then
                esc.WriteLine(steuersatz1 & "%    " & netto1.ToString("c2") & "   " & (steuer1 - netto1).ToString("c2") & "   " & (steuer1).ToString("c2"))
            End If
            If counter2 = 1 Then
                esc.WriteLine(steuersatz2 & "%    " & netto2.ToString("c2") & "   " & (steuer2 - netto2).ToString("c2") & "   " & (steuer2).ToString("c2"))
            End If
            If counter3 = 1 Then
                esc.WriteLine(steuersatz3 & "%    " & netto3.ToString("c2") & "   " & (steuer3 - netto3).ToString("c2") & "   " & (steuer3).ToString("c2"))
            End If
            If counter0 = 1 Then
                ' The 0 % line is printed only when no configured rate is itself "0", as those
                ' items already appear on that rate's line.
                If steuersatz1 = "0" Or steuersatz2 = "0" Or steuersatz3 = "0" Then
                Else
                    esc.WriteLine("0%    " & brutto1.ToString("c2") & "    " & (brutto2 - brutto1).ToString("c2") & "   " & (brutto2).ToString("c2"))
                End If
            End If
        Else
            If counter1 = 1 Then
                esc.WriteLine(steuersatz1 & "%    " & netto1.ToString("n2") & "EUR  " & (steuer1 - netto1).ToString("n2") & "EUR  " & (steuer1).ToString("n2") & "EUR")
            End If
            If counter2 = 1 Then
                esc.WriteLine(steuersatz2 & "%    " & netto2.ToString("n2") & "EUR  " & (steuer2 - netto2).ToString("n2") & "EUR  " & (steuer2).ToString("n2") & "EUR")
            End If
            If counter3 = 1 Then
                esc.WriteLine(steuersatz3 & "%    " & netto3.ToString("n2") & "EUR  " & (steuer3 - netto3).ToString("n2") & "EUR  " & (steuer3).ToString("n2") & "EUR")
            End If
            If counter0 = 1 Then
                If steuersatz1 = "0" Or steuersatz2 = "0" Or steuersatz3 = "0" Then
                Else
                    esc.WriteLine("0%    " & brutto1.ToString("n2") & "EUR   " & (brutto2 - brutto1).ToString("n2") & "EUR  " & (brutto2).ToString("n2") & "EUR")
                End If
            End If
        End If


        esc.WriteLine()
        esc.WriteLine()
        ' Write keeps the amount on the same line as "Gesamt: " in larger, underlined type. The
        ' formatting is reset after the amount.
        esc.SetFontSize(1, 1)
        esc.Write("Gesamt: ")
        esc.SetUnderline(True, True)
        Dim ges As Double = 0
        Try
            ' The label text is converted implicitly. Text that cannot be parsed prints a total of
            ' 0.
            ges = lblbrutto.Text
        Catch ex As Exception
            ges = 0
        End Try
        esc.SetAlignment(EscPosPrinter.Alignment.Right)
        If nummerunterstrichen = False Then
            esc.Write(ges.ToString("c2"))
        Else
            esc.Write(ges.ToString("n2") & "EUR")
        End If

        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)
        esc.SetUnderline(False, False)
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine("EC-Zahlung")
        esc.WriteLine()
        Dim bediener1 As String = ""
        Try
            ' Added without clearing, so cmd also still carries @datum and @kasseauf. If the
            ' lookup fails, an empty operator name is printed.
            AddParameter(cmd, "@users", Form1.tsslbluser.Text)
            cmd.CommandText = "select * from users  where users= @users "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("rgname")) = False Then
                    bediener1 = reader("rgname")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception

        End Try
        esc.WriteLine("Es bediente Sie: " & bediener1)
        esc.WriteLine()

        If dieelfunter = True Then
            esc.SetUnderline(True, True)
        End If
        If dieelflinks = False Then
            esc.SetAlignment(EscPosPrinter.Alignment.Center)
        End If
        If dieelfextrabreit = True Then
            esc.SetFontSize(0, 1)
        End If
        esc.WriteLine(dieelf)
        esc.SetUnderline(False, False)
        esc.SetAlignment(EscPosPrinter.Alignment.Left)
        esc.SetFontSize(0, 0)

        esc.WriteLine()
        If nummerfett = True Then
            ' The Integer receipt number becomes text and is drawn 96 high, centred, with the
            ' number printed under it.
            Dim bonnummertext As String = kassenbonnummer
            Try
                Using img As New System.Drawing.Bitmap(barcodevar.Draw(bonnummertext, 96))
                    esc.SetAlignment(EscPosPrinter.Alignment.Center)
                    esc.PrintImage(img)
                    Application.DoEvents()
                    esc.WriteLine(bonnummertext)
                End Using
            Catch ex As Exception
            End Try
            esc.SetAlignment(EscPosPrinter.Alignment.Left)
        End If
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine()
        esc.WriteLine()

        esc.CutPaper(True)

        'kassenlade auslösen starten
        Dim kassenladepin As String = "2"
        Dim schalt As Boolean = True
        Dim kassenladeontime As Byte
        Dim kassenladeofftime As Byte

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kassenlade where terminalid='" & lokaleid & "' "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("pin")) = False Then
                    kassenladepin = reader("pin")
                End If
                If IsDBNull(reader("ontime")) = False Then
                    kassenladeontime = reader("ontime")
                End If
                If IsDBNull(reader("offtime")) = False Then
                    kassenladeofftime = reader("offtime")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try


        If kassenladepin = "2" Then
            schalt = False
        End If

        Try
            ' The pulse is added to the same buffer as the receipt, so the drawer opens within the
            ' same print job, and only when ecauf is set.
            If daten = True Then
                esc.SendDrawerKickoutPulse(schalt, kassenladeontime, kassenladeofftime)
            End If
        Catch ex As Exception
        End Try

        ' Nothing has reached the printer yet. The complete receipt exists only as this byte
        ' array.
        Dim printBuffer As Byte() = esc.GetCurrentBuffer()




        Try

            ' Sends the buffer raw to the named printer as a document called "Kassenbon". If this
            ' fails, the sale stays booked and only the message is shown.
            Using fac As New RawPrinter(drucker1)
                Using rawDocument As RawPrinter.RawDocumentStream = fac.CreateDocument("Kassenbon")
                    rawDocument.Write(printBuffer, 0, printBuffer.Length)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Bitte wählen Sie einen passenden Bon-Drucker.")
        End Try

        'refresh
        Try
            ' Reloads the terminal's stored register rows, newest first, into the settings grid so
            ' it shows the updated total.
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kasselokalspeicher where pid= '" & lokaleid & "' order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "kasse")
            Form1.UcPOSEinstellungen1.DataGridView1.DataSource = myDataSet
            Form1.UcPOSEinstellungen1.DataGridView1.DataMember = "kasse"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The cursor and button are restored only here, so every path that reaches this point
        ' gives control back to the cashier.
        Cursor = Cursors.Default
        Button7.Enabled = True
        Application.DoEvents()
        Panel2.Visible = False
        Try
            ' Clears the sale grid and resets the totals and tax labels, ready for the next sale.
            DataGridView1.Rows.Clear()
            lblsteuer3.Text = "0"
            lblsteuer2.Text = "0"
            lblsteuer1.Text = "0"
            lblsteuer1.Visible = False
            lblsteuer2.Visible = False
            lblsteuer3.Visible = False
            Label10.Visible = False
            Label9.Visible = False
            Label13.Visible = False
            lblnetto.Text = "0"
            lblbrutto.Text = "0"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        pntastatur.Visible = False
        Button2.Enabled = False
        Button12.Enabled = False
        tbkundengeld.Text = ""
        tbrückgeld.Text = ""
        cbausgabe.Checked = False
        cbausgabe.Visible = False
        kasseaktualisieren()

        farbe()

    End Sub

    ''' <summary>
    ''' Uses the command's own CreateParameter, so the SQL CE and MySQL commands each get their
    ''' provider's parameter type. Parameters are only appended, never replaced, so callers clear
    ''' first when reusing a name.
    ''' </summary>
    Private Shared Sub AddParameter(command As System.Data.IDbCommand, name As String, value As Object)
        Dim p As System.Data.IDbDataParameter = command.CreateParameter()
        p.ParameterName = name
        p.Value = value
        command.Parameters.Add(p)
    End Sub

End Class
