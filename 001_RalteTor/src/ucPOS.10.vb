' Part of the point-of-sale control. It refreshes the shown cash and card register balances, lets
' the cashier add a free-text item or an expense to the receipt, and hands the whole receipt over
' to the order control as an invoice. A line item goes from the entry panel (TextBox1 name,
' TextBox2 quantity, TextBox3 price, ComboBox1 tax rate) through Button11 into DataGridView1.
' Button12 later reads that grid back by fixed column index. Button9 and Button11 read the three
' tax rates from einstellungen over con/cmd, while kasseaktualisieren uses con2/cmd2 and the
' shared reader fields. Button12 ends by clearing the receipt and calling kasseaktualisieren, so
' the balances are reloaded after every transfer.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System
Partial Public Class ucPOS
    Inherits UserControl

#Region "kasse aktualisieren"
    ''' <summary>
    ''' Shows the latest recorded balance for the current cashier and register, first for cash (Bar)
    ''' into Label15 and then for card (EC) into Label21 of the settings control. For each payment
    ''' type it collects all matching kassenbuch ids, takes the highest as the newest entry and
    ''' reads kassenbestand from that row.
    ''' </summary>
    Public Sub kasseaktualisieren()
        Dim lastid As Integer
        Dim idliste As New List(Of Integer)
        ' Starts at 0.0, so the cash label shows zero when no row is found or the balance column
        ' is null.
        Dim bestand As Double = 0.0

        Try
            cmd2.Parameters.Clear()
            ' Filters by the cashier name shown in lblkassierername and by lokaleid, so each
            ' cashier and register pair has its own balance history.
            cmd2.CommandText = ("select id from kassenbuch where kassierer = @kassierer and zahlart='Bar' and pid=@pid")
            cmd2.Parameters.AddWithValue("@kassierer", lblkassierername.Text)
            cmd2.Parameters.AddWithValue("@pid", lokaleid)
            con2.Open()

            reader = cmd2.ExecuteReader

            While reader.Read
                Try
                    If IsDBNull(reader("id")) = False Then
                        idliste.Add(reader("id"))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End While

            reader.Close()
            con2.Close()

            ' Max on an empty list throws, which jumps to the Catch below, and lastid keeps its
            ' default 0. The EC pass uses DefaultIfEmpty(0) and gets the same 0 without an
            ' exception.
            lastid = idliste.Max


        Catch ex As Exception

            ' Closing here matters because the next Try opens con2 again, and Open on a connection
            ' that is already open throws.
            con2.Close()
            reader.Close()
        End Try
        Try
            con2.Open()
            cmd2.Parameters.Clear()
            ' lastid is an Integer, so only its digits go into the SQL text. The Clear above
            ' removes the @kassierer and @pid parameters left from the id query.
            cmd2.CommandText = ("select * from kassenbuch where id = '" & lastid & "'")

            reader2 = cmd2.ExecuteReader

            ' If no row has this id, bestand keeps the value it already had.
            While reader2.Read
                If IsDBNull(reader2("kassenbestand")) = False Then
                    Try
                        ' Implicit conversion to Double. If the stored value cannot be converted,
                        ' the balance shows as 0.
                        bestand = reader2("kassenbestand")
                    Catch ex As Exception
                        bestand = 0.0
                    End Try

                Else
                    bestand = 0.0
                End If


                If IsDBNull(reader2("kasseaufdate")) = False Then
                    Dim kauf As Date = reader2("kasseaufdate")
                End If


            End While

            reader2.Close()
            con2.Close()
        Catch ex As Exception
            con2.Close()

        End Try

        ' N2 formats with two decimals and the group separator of the current culture, for example
        ' 1234.5 becomes 1.234,50 under German settings.
        Form1.UcPOSEinstellungen1.Label15.Text = bestand.ToString("N2")

        ' Emptied so the EC pass does not pick up cash ids. Otherwise Max would return the newest
        ' entry of either type.
        idliste.Clear()
        Try

            ' Reset so a cash balance read above cannot show as the card balance when no EC row is
            ' found.
            bestand = 0.0
            cmd2.Parameters.Clear()
            cmd2.CommandText = ("select id from kassenbuch where kassierer = @kassierer and zahlart='EC' and pid=@pid")
            cmd2.Parameters.AddWithValue("@kassierer", lblkassierername.Text)
            cmd2.Parameters.AddWithValue("@pid", lokaleid)
            con2.Open()

            reader = cmd2.ExecuteReader

            While reader.Read
                Try
                    If IsDBNull(reader("id")) = False Then
                        idliste.Add(reader("id"))
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End While

            reader.Close()
            con2.Close()

            lastid = idliste.DefaultIfEmpty(0).Max


        Catch ex As Exception

            con2.Close()
            reader.Close()
        End Try
        Try
            con2.Open()
            cmd2.Parameters.Clear()
            cmd2.CommandText = ("select * from kassenbuch where id = '" & lastid & "'")

            reader2 = cmd2.ExecuteReader

            While reader2.Read
                If IsDBNull(reader2("kassenbestand")) = False Then
                    Try
                        bestand = reader2("kassenbestand")
                    Catch ex As Exception
                        bestand = 0.0
                    End Try

                Else
                    bestand = 0.0
                End If


                If IsDBNull(reader2("kasseaufdate")) = False Then
                    Dim kauf As Date = reader2("kasseaufdate")
                End If


            End While

            reader2.Close()
            con2.Close()
        Catch ex As Exception
            con2.Close()

        End Try

        Form1.UcPOSEinstellungen1.Label21.Text = bestand.ToString("N2")
    End Sub
#End Region

    ''' <summary>
    ''' Opens the panel for entering a free-text item. The caption of the start button on the
    ''' settings control serves as the state flag. While it still reads "Starte Kasse", the register
    ''' is not running, so the item fields are cleared, the price and quantity controls are hidden,
    ''' and berechnen runs instead.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Form1.UcPOSEinstellungen1.btnkassenstart.Text = "Starte Kasse" Then
            MsgBox("Sie müssen erst die Kasse starten, um mit dem kassieren beginnen zu können.")
            tbartikel.Text = ""
            tbbeschreibung.Text = ""
            tbgeld.Text = ""
            tbanzahl.Text = ""
            PictureBox1.ImageLocation = ""
            Button1.Enabled = False
            berechnen()
            Button1.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            tbgeld.Visible = False
            tbanzahl.Visible = False
            Label28.Visible = False
            cbrabatt.Visible = False

        Else


            ' cbausgabe lets the item be booked as an expense. Button10 and Button11 hide it again
            ' when the panel closes.
            cbausgabe.Visible = True


            'Combobox update mit steuersätzen
            ComboBox1.Items.Clear()
            Try
                ' DoEvents lets pending UI messages, such as repainting, run before the database
                ' call blocks the thread.
                Application.DoEvents()
                cmd.CommandText = "select * from einstellungen "

                con.Open()
                reader = cmd.ExecuteReader

                While reader.Read
                    ' Each rate sits in its own Try, so a rate that cannot be converted is skipped
                    ' quietly and the other rates still load.
                    Try
                        If IsDBNull(reader("steuersatz1")) = False Then
                            ComboBox1.Items.Add(CDbl(reader("steuersatz1")))
                            ' Setting Text from the Double uses the current culture's number
                            ' format. Button11 compares against steuer1.ToString in the same
                            ' format, so the preselected first rate matches.
                            ComboBox1.Text = CDbl(reader("steuersatz1"))
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("steuersatz2")) = False Then
                            ComboBox1.Items.Add(CDbl(reader("steuersatz2")))
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("steuersatz3")) = False Then
                            ComboBox1.Items.Add(CDbl(reader("steuersatz3")))
                        End If
                    Catch ex As Exception

                    End Try

                End While
                reader.Close()
                con.Close()

            Catch ex As Exception
                reader.Close()
                con.Close()
            End Try
            '/Combobox update

            Panel3.Visible = True
            Label22.Text = ""
            ' Focusing the name field starts the Enter-key chain TextBox1, TextBox2, TextBox3,
            ' ComboBox1.
            TextBox1.Focus()

        End If
    End Sub

  
    ''' <summary>
    ''' Cancels entry. It closes the panel and resets the inputs to the same defaults Button11
    ''' leaves after adding an item, with quantity "1".
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Panel3.Visible = False
        TextBox1.Text = ""
        TextBox2.Text = "1"
        TextBox3.Text = ""
        Label22.Text = ""
        cbausgabe.Checked = False
        cbausgabe.Visible = False
        dgv2.Visible = True
    End Sub

    ''' <summary>
    ''' Adds the entered item to DataGridView1. It validates the input, applies the expense sign and
    ''' discount, and puts the net amount into the column of the chosen tax rate. Button12 reads the
    ''' row layout back by index: 0 text, 1 unit price, 2 quantity, 3 line total, 5 article number,
    ''' 6 rate, 7 pos marker, 8 to 10 net per rate, 12 discount percent.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If lbldrucker.Text = "" Or lblkassierer.Text = "" Then
            MsgBox("Bitte einen Kassierer und einen Bondrucker angeben.")
        Else

            ' Only the quantity is checked with IsNumeric. The price is converted later inside a
            ' Try, so a price that cannot be converted leaves betragsumme at 0.
            If TextBox1.Text = "" Or TextBox2.Text = "" Or Not IsNumeric(TextBox2.Text) Or TextBox3.Text = "" Or ComboBox1.Text = "" Then
                MsgBox("Bitte alle Felder ausfüllen.")
            Else
                Dim gesamt As Double = 0
                Dim netto1 As Double = 0
                Dim netto2 As Double = 0
                Dim netto3 As Double = 0
                Dim preis As Double = 0
                Dim steuer1 As Double = 0
                Dim steuer2 As Double = 0
                Dim steuer3 As Double = 0

                ' Stored in column 7: -2 for an ordinary manual item, -1 for an expense.
                Dim pos As Integer = -2
                If cbausgabe.Checked = True Then
                    ' x - x - x equals -x. With "12,50" the text converts implicitly to 12.5, and
                    ' 12.5 - 12.5 - 12.5 = -12.5, which is written back as "-12,50" under German
                    ' settings.
                    TextBox3.Text = (TextBox3.Text - TextBox3.Text - TextBox3.Text).ToString("n2")
                    TextBox1.Text = "AUSGABE: " & TextBox1.Text
                    pos = -1
                End If

                Application.DoEvents()
                Dim prozentzahl As Integer = 0
                Try
                    ' Implicit conversion of the discount text to Integer. Empty or non-numeric
                    ' text throws and leaves 0, which means no discount.
                    prozentzahl = cbrabattmanuell.Text
                Catch ex As Exception

                End Try

                Dim betragsumme As Double = 0

                Try
                    betragsumme = TextBox3.Text
                Catch ex As Exception

                End Try

                If prozentzahl > 0 Then
                    ' Percent discount on the unit price, rounded to cents. For example, 20,00
                    ' with 10 gives 20 - (20 / 100 × 10) = 18,00.
                    betragsumme = Math.Round(betragsumme - ((betragsumme / 100) * prozentzahl), 2)
                End If


                'steuersätze
                Try
                    Application.DoEvents()
                    ' Only these reloaded values are compared with ComboBox1.Text below. A typed
                    ' rate that equals none of them leaves all three net columns at 0.
                    cmd.CommandText = "select * from einstellungen "

                    con.Open()
                    reader = cmd.ExecuteReader

                    While reader.Read
                        Try
                            If IsDBNull(reader("steuersatz1")) = False Then
                                steuer1 = reader("steuersatz1")
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            If IsDBNull(reader("steuersatz2")) = False Then
                                steuer2 = reader("steuersatz2")
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            If IsDBNull(reader("steuersatz3")) = False Then
                                steuer3 = reader("steuersatz3")
                            End If
                        Catch ex As Exception

                        End Try
                    End While
                    reader.Close()
                    con.Close()

                Catch ex As Exception
                    reader.Close()
                    con.Close()
                End Try
                '/steuersätze

                If ComboBox1.Text = steuer1.ToString Then
                    ' Net part of the line is the discounted price times the quantity, divided by
                    ' 1 + rate/100. For example, 18,00 × 2 at 19 gives 36 / 1,19 ≈ 30,25. Only a
                    ' column whose rate text equals ComboBox1.Text is filled, and two slots with
                    ' the same rate both get the value.
                    netto1 = (betragsumme * TextBox2.Text) / ((steuer1 / 100) + 1)
                Else
                    netto1 = 0
                End If

                If ComboBox1.Text = steuer2.ToString Then
                    netto2 = (betragsumme * TextBox2.Text) / ((steuer2 / 100) + 1)
                Else
                    netto2 = 0
                End If

                If ComboBox1.Text = steuer3.ToString Then
                    netto3 = (betragsumme * TextBox2.Text) / ((steuer3 / 100) + 1)
                Else
                    netto3 = 0
                End If

                Application.DoEvents()
                ' Columns 4, 5 and 11 are written as empty strings. Button12 reads column 5 as the
                ' article number for its lookup.
                DataGridView1.Rows.Add(TextBox1.Text, betragsumme, TextBox2.Text, betragsumme * TextBox2.Text, "", "", ComboBox1.Text, pos, netto1, netto2, netto3, "", prozentzahl)
                cbausgabe.Visible = False
                Panel3.Visible = False
                TextBox1.Text = ""
                TextBox2.Text = "1"
                TextBox3.Text = ""
                Label22.Text = ""

                ' Enabled now that the receipt has a row. Button12 disables both again after the
                ' transfer.
                Button2.Enabled = True
                Button12.Enabled = True

                ' berechnen runs after the new row is in the grid, so anything it derives from
                ' DataGridView1 includes this item.
                berechnen()
                dgv2.Visible = True
            End If
        End If

    End Sub


    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        If e.KeyCode = Keys.Enter Then
            TextBox2.Focus()
        End If
    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Allows only digits, the comma as decimal separator, minus, and Backspace (char code 8). Any
    ''' other key is marked handled and never reaches the box.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim charcode As Integer = Asc(e.KeyChar)

        If charcode >= Asc("0") AndAlso charcode <= Asc("9") Then

        ElseIf charcode = Asc(",") OrElse charcode = Asc("-") Then

        ElseIf charcode = 8 Then

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        If e.KeyCode = Keys.Enter Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
    ''' <summary>
    ''' Same filter for the price. The minus lets a negative price be typed directly, without the
    ''' expense checkbox.
    ''' </summary>
    Private Sub TextBox3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim charcode As Integer = Asc(e.KeyChar)

        If charcode >= Asc("0") AndAlso charcode <= Asc("9") Then

        ElseIf charcode = Asc(",") OrElse charcode = Asc("-") Then

        ElseIf charcode = 8 Then

        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter on the price moves to the tax rate, the last field before Button11.
    ''' </summary>
    Private Sub TextBox3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyUp
        If e.KeyCode = Keys.Enter Then
            ComboBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Preview of price × quantity, for example 2,50 and 3 give 7,50. Text that cannot be converted
    ''' yet, such as "" or "-", throws and the label keeps its previous value. Only price changes
    ''' refresh it.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            Label22.Text = (TextBox3.Text * TextBox2.Text).ToString("N2")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same digit, comma, minus and Backspace filter as TextBox2 and TextBox3.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim charcode As Integer = Asc(e.KeyChar)

        If charcode >= Asc("0") AndAlso charcode <= Asc("9") Then

        ElseIf charcode = Asc(",") OrElse charcode = Asc("-") Then

        ElseIf charcode = 8 Then

        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to Button11.
    ''' </summary>
    Private Sub TextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Button11.Focus()
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Transfers the receipt to the order control Ucauftragzwei as a "Rechnung". Each grid row is
    ''' converted from gross to net, then the POS screen is reset and the balances are reloaded. The
    ''' order control's grid and some fields are cleared first, and that control replaces this one
    ''' on screen.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If DataGridView1.Rows.Count < 1 Then
            Exit Sub
        End If

        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""

        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()
        Form1.Ucauftragzwei.Button5.Enabled = True

        'kundendaten übertragen
        Form1.UcPOS1.Visible = False

        Form1.Ucauftragzwei.Visible = True

        Application.DoEvents()
        Dim poscounter As Integer = 0
        Dim artikelnummer As String = ""
        Dim Menge As String = ""
        Dim beschreibung As String = ""
        Dim einzelpreis As Double = 0.0
        Dim anzahl As Double = 0.0
        Dim mwst As Double = 0.0
        Dim rabatt As Double = 0.0
        Dim summenettos As Double = 0.0
        Dim gesamt As Double = 0.0
        Dim mwstgesamt As Double = 0.0
        Dim bruttoges As Double = 0.0
        Dim rabprozent As Double = 0.0
        Dim bild As String = ""
        Dim vpe As Double = 0.0
        Dim anfang As Integer = -1

        Dim einheit As String = ""

        Dim barcode As String = ""
        Dim kategorie As String = "ohne Kategorie"

        Dim steuergruppe As Double = 0
        Dim rabatt1 As Double = 0

        Dim preisgruppe As Double = 0
        Form1.Ucauftragzwei.Label29.Visible = False
        Form1.Ucauftragzwei.DateTimePicker1.Value = Now
        Form1.Ucauftragzwei.ComboBox1.Items.Clear()

        ' Document types offered on the order control. Rechnung is preselected below.
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Angebot")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Auftragsbestätigung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Rechnung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Lieferschein")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Gutschrift")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Bestellung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Kostenvoranschlag")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Mahnung")

        Form1.Ucauftragzwei.ComboBox1.Text = "Rechnung"

        For i = 0 To DataGridView1.Rows.Count - 1

            ' Fixed column indexes matching the layout Button11 writes. Column 0, the item text,
            ' goes into the order row's third column.
            artikelnummer = DataGridView1.Item(5, i).Value.ToString
            Menge = DataGridView1.Item(0, i).Value.ToString
            anzahl = DataGridView1.Item(2, i).Value
            rabatt1 = DataGridView1.Item(12, i).Value
            ' Reset on each row. Without it, a row whose lookup fails would take the previous
            ' row's image, text, barcode, category and price group.
            bild = ""
            beschreibung = ""
            barcode = ""
            kategorie = "ohne Kategorie"
            preisgruppe = 0
            Try
                ' Whenever the conversion in the next Try succeeds, it overwrites this value.
                einzelpreis = CDbl(DataGridView1.Item(1, i).Value) - CDbl(DataGridView1.Item(6, i).Value) 'einzelpreis brutto
            Catch ex As Exception

            End Try

            mwst = DataGridView1.Item(6, i).Value

            Try
                ' Net unit price from the gross price, which already includes any discount. For
                ' example, 11,90 at 19 gives 11,90 / 1,19 = 10,00.
                einzelpreis = CDbl(DataGridView1.Item(1, i).Value) / ((mwst / 100) + 1)
            Catch ex As Exception
                MsgBox("1" & ex.Message)
            End Try



            ' Without a matching article, bild, beschreibung and barcode stay empty, and
            ' preisgruppe and kategorie keep their initial values.
            Try
                ' A found article can replace mwst with its Steuergruppe. einzelpreis was already
                ' worked out with the grid's rate, so the tax below uses the new rate on the old
                ' net price.
                cmd.Parameters.Clear()
                cmd.CommandText = "select * from artikel where artikelnummer=@artikelnummer "
                cmd.Parameters.AddWithValue("@artikelnummer", artikelnummer)
                con.Open()
                reader = cmd.ExecuteReader

                While reader.Read
                    Try
                        If IsDBNull(reader("Bild")) = False Then

                            bild = reader("Bild")
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("beschreibung")) = False Then
                            beschreibung = reader("beschreibung")
                        End If


                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("kategorie")) = False Then
                            kategorie = reader("kategorie")
                        End If


                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("Preisgruppe")) = False Then
                            preisgruppe = reader("Preisgruppe")
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("Steuergruppe")) = False Then
                            mwst = reader("Steuergruppe")
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader("ean")) = False Then
                            barcode = reader("ean").ToString
                        End If
                    Catch ex As Exception

                    End Try
                End While
                reader.Close()
                con.Close()

            Catch ex As Exception
                con.Close()
            End Try
            ' Clears the parameter so later commands on cmd do not carry a leftover
            ' @artikelnummer.
            cmd.Parameters.Clear()

            ' rabatt here holds the line's tax amount, net × (1 + rate/100) − net. With net unit
            ' 10,00, quantity 2 and 19 this is 23,80 − 20,00 = 3,80, and bruttoges becomes 23,80.
            rabatt = (einzelpreis * anzahl) * ((mwst / 100) + 1) - (einzelpreis * anzahl)
            bruttoges = (einzelpreis * anzahl) * ((mwst / 100) + 1)
            ' Price group times quantity minus the net total. With preisgruppe 0 this is the
            ' negative net total, for example −20,00.
            mwstgesamt = (((preisgruppe) * anzahl) - (einzelpreis * anzahl))
            ' einheit is never set in this method, so the unit column always receives an empty
            ' string.
            Form1.Ucauftragzwei.DataGridView2.Rows.Add(poscounter, artikelnummer, Menge, beschreibung, preisgruppe, anzahl, mwst.ToString("n2"), rabatt, (einzelpreis * anzahl), bruttoges, rabatt1, mwstgesamt, bild, einheit, barcode, kategorie)
            poscounter = poscounter + 1

            ' gesamt sums the net totals and summenettos sums the tax amounts over all rows.
            gesamt = gesamt + (einzelpreis * anzahl)
            summenettos = summenettos + rabatt
        Next

        bruttoges = summenettos + gesamt

        ' "#,###0.00" groups thousands and always shows two decimals. The net total goes to both
        ' gesamtpreislabel and tbnetto.
        Form1.Ucauftragzwei.tbsteuer.Text = summenettos.ToString("#,###0.00")
        Form1.Ucauftragzwei.gesamtpreislabel.Text = gesamt.ToString("#,###0.00")
        Form1.Ucauftragzwei.tbnetto.Text = gesamt.ToString("#,###0.00")
        Form1.Ucauftragzwei.tbrgbetrag.Text = bruttoges.ToString("#,###0.00")
        Panel2.Visible = False
        Try
            ' The digit prefixes in the message boxes, "1" and "3", show which step raised the
            ' error.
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
            MsgBox("3" & ex.Message)
        End Try
        pntastatur.Visible = False
        Button2.Enabled = False
        Button12.Enabled = False
        tbkundengeld.Text = ""
        tbrückgeld.Text = ""

        ' Reloads the cash and card balances on the settings control after the receipt has been
        ' handed over.
        kasseaktualisieren()
    End Sub

End Class
