' Builds the line items of a repair order in the dgvauftrag grid from the input fields, and keeps
' the order totals in gesamtpreislabel, tbnetto, tbsteuer and tbrgbetrag in step with those rows.
' Button4 and Button5 check the inputs, price one line from quantity, discount and tax rate, and
' then either append a row or overwrite the current one. Clicking a grid row loads it back into
' the fields and shows Button5, Button6, Label29 and Label30 for editing or deleting. Column 0 of
' each row holds its position, which the edit and delete paths rely on, and columns 7, 8 and 9
' hold each line's tax, discounted net and gross amounts that all totals are built from. Button4
' can also store an unnumbered item as a new row in the artikel table and rebind the article grids
' on the other forms.
Partial Public Class ucreparatur
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Prices the entered line, or replaces the current row when the caption reads "ändern", and
    ''' updates the running totals by adding the new amounts and subtracting the replaced row's
    ''' columns 7 to 9; afterwards it may register the item as an article and resets the inputs.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ArtikelTextBox.Text = "" Then
            MsgBox("Bitte einen Artikelname eintragen.")
            Exit Sub
        End If
        If PreisgruppeTextBox.Text = "" Then
            MsgBox("Bitte einen Preis eintragen.")
            Exit Sub
        End If
        If tbanzahl.Text = "" Then
            MsgBox("Bitte die Artikelanzahl eintragen.")
            Exit Sub
        End If
        If SteuergruppeComboBox.Text = "" Then
            MsgBox("Bitte den Steuersatz eintragen.")
            Exit Sub
        End If
        If PreisgruppeTextBox.Text = "" Then
            MsgBox("Bitte eine Preis eintragen.")
            Exit Sub
        End If
        ' An empty discount becomes 0 so that the CDbl conversions below can parse it.
        If RabattTextBox.Text = "" Then
            RabattTextBox.Text = "0"
        End If

        Dim steuer As Double
        Dim rabattpreis As Double
        Dim rabattbetrag As Double

        Dim anzahl As Double = CDbl(tbanzahl.Text)
        ' A quantity of 0 is priced as 1, but cell 5 still receives the typed text "0".
        If anzahl = 0 Then
            anzahl = 1
        End If
        Dim tmp, tmp2 As Double
        Dim textgesamtpreislabel As String
        Dim preis2, preis3 As String
        Dim preis4 As Double

        Try
            ' Net after discount is price * quantity * (1 - discount / 100); formatting with "N10"
            ' and parsing back rounds it to ten decimals using the current culture. Example: price
            ' 100, quantity 2, discount 10 gives 200 - 20 = 180.
            rabattpreis = CDbl((CDbl(PreisgruppeTextBox.Text) * anzahl - CDbl(PreisgruppeTextBox.Text) * anzahl / 100 * CDbl(RabattTextBox.Text)).ToString("N10"))
            ' Discount amount alone, 20 in the example, stored in column 11.
            rabattbetrag = CDbl((CDbl(PreisgruppeTextBox.Text) * anzahl / 100 * CDbl(RabattTextBox.Text)).ToString("N10"))

            ' Gross after discount: with tax rate 19 the gross is 1.19 * 200 = 238, and removing
            ' 10 percent leaves 214.2.
            tmp2 = CDbl((((100 + CDbl(SteuergruppeComboBox.Text)) / 100 * CDbl(PreisgruppeTextBox.Text) * anzahl) - ((100 + CDbl(SteuergruppeComboBox.Text)) / 100 * CDbl(PreisgruppeTextBox.Text) * anzahl) / 100 * CDbl(RabattTextBox.Text)).ToString("N10"))

            ' The line's net is added to the running net total, and gesamtpreislabel and tbnetto
            ' receive the same two-decimal text.
            tmp = CDbl((CDbl(gesamtpreislabel.Text) + rabattpreis).ToString("N10"))
            textgesamtpreislabel = tmp.ToString("N2")
            gesamtpreislabel.Text = textgesamtpreislabel
            tbnetto.Text = textgesamtpreislabel

            tmp = CDbl(tbrgbetrag.Text) + tmp2
            textgesamtpreislabel = tmp.ToString("N2")
            tbrgbetrag.Text = textgesamtpreislabel

            preis4 = CDbl(rabattpreis.ToString("N10"))
            ' Tax amount is gross minus net, 214.2 - 180 = 34.2 in the example; this value, not a
            ' net price, ends up in column 7.
            steuer = tmp2 - preis4
            tmp = steuer + CDbl(tbsteuer.Text)
            textgesamtpreislabel = tmp.ToString("#,###0.00")
            tbsteuer.Text = textgesamtpreislabel

            ' preis2 is the tax rate with two decimals for column 6, and preis3 is the unit price
            ' with ten decimals for column 4.
            preis2 = CDbl(SteuergruppeComboBox.Text).ToString("#,###0.00")
            preis3 = CDbl(PreisgruppeTextBox.Text).ToString("N10")


            ' tmpbrutto is the gross rounded to two decimals for column 9, and tmpnetto is the tax
            ' amount rounded for column 7.
            Dim tmpbrutto As Double = CDbl(tmp2.ToString("#,###0.00"))
            Dim tmpnetto As Double = CDbl(steuer.ToString("#,###0.00"))


            ' A new row is numbered with the current row count, so the numbers run 0, 1, 2 in step
            ' with row positions.
            Dim rowindex As Integer = dgvauftrag.RowCount

            If Button4.Text = "ändern" Then
                ' In edit mode the row keeps the number it already holds in column 0.
                rowindex = dgvauftrag.CurrentRow.Cells(0).Value

                ' The replaced row's old tax, net and gross are taken back out of the totals, so
                ' the amounts added above count only the new values. A failure here shows the
                ' message, but the row is still overwritten.
                Try
                    tmp = dgvauftrag.Item(7, dgvauftrag.CurrentRow.Index).Value
                    tmp = CDbl(tbsteuer.Text) - tmp
                    textgesamtpreislabel = tmp.ToString("#,###0.00")
                    tbsteuer.Text = textgesamtpreislabel

                    tmp = dgvauftrag.Item(8, dgvauftrag.CurrentRow.Index).Value
                    ' gesamtpreislabel gets the Double unformatted here, while tbnetto below gets
                    ' the two-decimal form.
                    gesamtpreislabel.Text = CDbl(gesamtpreislabel.Text) - tmp

                    tmp = CDbl(tbnetto.Text) - tmp
                    textgesamtpreislabel = tmp.ToString("#,###0.00")
                    tbnetto.Text = textgesamtpreislabel

                    tmp = dgvauftrag.Item(9, dgvauftrag.CurrentRow.Index).Value
                    tmp = CDbl(tbrgbetrag.Text) - tmp
                    textgesamtpreislabel = tmp.ToString("#,###0.00")
                    tbrgbetrag.Text = textgesamtpreislabel


                Catch ex As Exception

                    MsgBox(ex.Message)
                End Try

                dgvauftrag.CurrentRow.Cells(0).Value = rowindex
                dgvauftrag.CurrentRow.Cells(1).Value = ArtikelnummerTextBox.Text
                dgvauftrag.CurrentRow.Cells(2).Value = ArtikelTextBox.Text
                dgvauftrag.CurrentRow.Cells(3).Value = BeschreibungTextBox.Text
                dgvauftrag.CurrentRow.Cells(4).Value = preis3
                dgvauftrag.CurrentRow.Cells(5).Value = tbanzahl.Text
                dgvauftrag.CurrentRow.Cells(6).Value = preis2
                dgvauftrag.CurrentRow.Cells(7).Value = tmpnetto
                dgvauftrag.CurrentRow.Cells(8).Value = preis4
                dgvauftrag.CurrentRow.Cells(9).Value = tmpbrutto
                dgvauftrag.CurrentRow.Cells(10).Value = RabattTextBox.Text
                dgvauftrag.CurrentRow.Cells(11).Value = rabattbetrag
                dgvauftrag.CurrentRow.Cells(12).Value = PictureBox1.ImageLocation
                dgvauftrag.CurrentRow.Cells(13).Value = cbeinheit.Text
            Else
                ' The column order must match the edit branch above and the cell indexes read in
                ' dgvauftrag_CellMouseClick.
                dgvauftrag.Rows.Add(rowindex, ArtikelnummerTextBox.Text, ArtikelTextBox.Text, BeschreibungTextBox.Text, preis3, tbanzahl.Text, preis2, tmpnetto, preis4, tmpbrutto, RabattTextBox.Text, rabattbetrag, PictureBox1.ImageLocation, cbeinheit.Text)

            End If

        Catch ex As Exception
            ' A conversion error anywhere in the block exits before edit mode ends and before the
            ' fields are cleared. Total boxes that were already updated before the error keep
            ' their new values.
            MsgBox("Es ist ein Fehler aufgetreten.  Bitte überprüfen Sie Ihre Angaben. Hier der genaue Fehler:" & vbNewLine & ex.Message)
            Exit Sub
        End Try


        ' Leaves edit mode by hiding the edit and delete controls.
        Button5.Visible = False
        Button6.Visible = False
        Label29.Visible = False
        Label30.Visible = False


        ' Only when CheckBox2 is ticked and no article number was entered is the item stored as a
        ' new article.
        If Me.CheckBox2.Checked = True Then
            If Me.ArtikelnummerTextBox.Text = "" Then
                ' Sets dbfile to db.sdf in the directory of the running assembly.
                sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                If Not sAppPath.EndsWith("\") Then
                    sAppPath &= "\"
                End If

                dbfile = sAppPath & "db.sdf"
                Dim neueArtikelnummer As Integer = 0

                Try
                    ' An upper bound of Rows.Count gives one slot more than there are rows, and
                    ' cells that are not numeric leave their slot at 0. Max is therefore at least
                    ' 0, and an empty grid yields number 1. Example: column values 3, 7 and "x"
                    ' give {3, 7, 0, 0}, so the next number is 8.
                    Dim numbers(dgvartikel.Rows.Count) As Integer
                    Dim i As Integer
                    Dim wert As Integer
                    For i = 0 To dgvartikel.Rows.Count - 1
                        If Integer.TryParse(Convert.ToString(dgvartikel.Item(0, i).Value), wert) Then
                            numbers(i) = wert
                        End If
                    Next
                    Array.Sort(numbers)

                    ' Any failure while reading the numbers leaves neueArtikelnummer at 0.
                    neueArtikelnummer = numbers.Max + 1

                Catch ex As Exception

                End Try
                ' The new number is shown only until the fields are cleared at the end of the
                ' method.
                ArtikelnummerTextBox.Text = neueArtikelnummer
                Try
                    ' con and cmd are shared fields; the parameter list is cleared so that
                    ' parameters from an earlier command do not carry over.
                    con.Open()
                    cmd.Parameters.Clear()
                    ' Supplier number, purchase price and stock are stored as empty strings, and
                    ' the image is a fixed file name.
                    cmd.CommandText = "insert into artikel (artikel, artikelnummer, beschreibung,steuergruppe,preisgruppe,lieferantennummer,bild,ekpreis,warenbestand,einheit) values (@artikel ,@artikelnummer , @beschreibung,@steuergruppe ,@preisgruppe ,'' ,'folder_delete_256.png','' ,'',@einheit ) "
                    AddInsertParameter("@artikel", ArtikelTextBox.Text)
                    AddInsertParameter("@artikelnummer", CStr(neueArtikelnummer))
                    AddInsertParameter("@beschreibung", BeschreibungTextBox.Text)
                    AddInsertParameter("@steuergruppe", SteuergruppeComboBox.Text)
                    AddInsertParameter("@preisgruppe", PreisgruppeTextBox.Text)
                    AddInsertParameter("@einheit", cbeinheit.Text)
                    ' The confirmation appears only if at least one row was written.
                    If (cmd.ExecuteNonQuery() > 0) Then
                        MsgBox("Artikel wurde angelegt.")
                    End If
                    cmd.Parameters.Clear()
                    Application.DoEvents()
                    ' Reloads the whole artikel table into a fresh DataSet and binds that same
                    ' DataSet to every article grid so the new item appears. Form3 is bound only
                    ' while it is open; the Form1 grids are bound without that check.
                    myOleDbSelectCommand.Connection = con
                    myOleDbSelectCommand.CommandText = "select * from artikel"
                    myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                    Dim myDataSet As New DataSet

                    myOleDbDataAdapter.Fill(myDataSet, "artikel")
                    If FormIsLoaded("form3") Then
                        Form3.DataGridView1.DataSource = myDataSet
                        Form3.DataGridView1.DataMember = "artikel"

                    End If

                    Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myDataSet
                    Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"

                    Form1.UserInventur2.ArtikelDataGridView.DataSource = myDataSet
                    Form1.UserInventur2.ArtikelDataGridView.DataMember = "artikel"

                    Form1.Ucartikelverwaltung2.DataGridView1.DataSource = myDataSet
                    Form1.Ucartikelverwaltung2.DataGridView1.DataMember = "artikel"

                    Form1.Ucreparatur1.dgvartikel.DataSource = myDataSet
                    Form1.Ucreparatur1.dgvartikel.DataMember = "artikel"


                    Application.DoEvents()

                    con.Close()
                Catch ex As Exception
                    MsgBox("Ein Fehler beim Anlegen des Artikels ist aufgetreten." & vbNewLine & vbNewLine & "Genaue Fehlermeldung:" & vbNewLine & ex.Message)
                Finally
                    ' Closes the connection on the error path as well.
                    con.Close()
                End Try
            End If
        End If


        ' Resets the inputs for the next line, with quantity 1 and discount 0.
        cbeinheit.Text = ""
        PreisgruppeTextBox.Text = ""
        ArtikelnummerTextBox.Text = ""
        ArtikelTextBox.Text = ""
        BeschreibungTextBox.Text = ""
        tbanzahl.Text = "1"
        RabattTextBox.Text = "0"

    End Sub

    ''' <summary>
    ''' Creates the parameter through cmd so it matches that command's provider, then appends it;
    ''' callers clear cmd.Parameters before adding a new set.
    ''' </summary>
    Private Sub AddInsertParameter(ByVal name As String, ByVal value As Object)
        Dim param As Common.DbParameter = cmd.CreateParameter()
        param.ParameterName = name
        param.Value = value
        cmd.Parameters.Add(param)
    End Sub

    ''' <summary>
    ''' Compares each open form's Name to sName case-insensitively and returns False when none
    ''' matches.
    ''' </summary>
    Function FormIsLoaded(ByVal sName As String) As Boolean
        Dim frm As Form
        Dim bResponse As Boolean = False
        For Each frm In Application.OpenForms
            If frm.Name.ToLower = sName.ToLower Then
                bResponse = True
                Exit For
            End If
        Next
        Return bResponse
    End Function
    ''' <summary>
    ''' Shows the edit and delete controls, then copies the clicked row into the input fields, with
    ''' Label30 showing the row number. If a cell is empty, calling ToString on Nothing throws; the
    ''' error is swallowed, and the fields after that cell keep their old text.
    ''' </summary>
    Private Sub dgvauftrag_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvauftrag.CellMouseClick
        Button5.Visible = True
        Button6.Visible = True
        Label29.Visible = True
        Label30.Visible = True
        Try


            ArtikelnummerTextBox.Text = dgvauftrag.CurrentRow.Cells(1).Value.ToString
            Application.DoEvents()
            Label30.Text = dgvauftrag.CurrentRow.Cells(0).Value.ToString
            ArtikelTextBox.Text = dgvauftrag.CurrentRow.Cells(2).Value.ToString
            BeschreibungTextBox.Text = dgvauftrag.CurrentRow.Cells(3).Value.ToString
            PreisgruppeTextBox.Text = dgvauftrag.CurrentRow.Cells(4).Value.ToString
            tbanzahl.Text = dgvauftrag.CurrentRow.Cells(5).Value.ToString
            SteuergruppeComboBox.Text = dgvauftrag.CurrentRow.Cells(6).Value.ToString
            RabattTextBox.Text = dgvauftrag.CurrentRow.Cells(10).Value.ToString
            cbeinheit.Text = dgvauftrag.CurrentRow.Cells(13).Value.ToString

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button5.Visible = False
        Button6.Visible = False
        Label29.Visible = False
        Label30.Visible = False
        ' The number in column 0 is used as the position to remove, which works only while numbers
        ' equal positions; the loop below renumbers the rows to keep that true.
        dgvauftrag.Rows.RemoveAt(CInt(dgvauftrag.CurrentRow.Cells(0).Value))
        For i As Integer = 0 To dgvauftrag.RowCount - 1 Step 1

            dgvauftrag.Item(0, i).Value = i

        Next
        ' Totals are rebuilt from scratch: netto sums column 8 (net) and brutto sums column 7
        ' (tax). tbrgbetrag gets their sum, tbsteuer the tax, and tbnetto and gesamtpreislabel the
        ' net, all unformatted. Example: rows with net 180 / tax 34.2 and net 50 / tax 9.5 give
        ' 230, 43.7 and 273.7.
        Dim netto, brutto As Double

        For i4 As Integer = 0 To dgvauftrag.Rows.Count - 1 Step 1
            netto += dgvauftrag.Item(8, i4).Value
            brutto += dgvauftrag.Item(7, i4).Value
        Next

        Dim ergebnis As Double = netto + brutto

        tbrgbetrag.Text = ergebnis
        tbsteuer.Text = brutto
        tbnetto.Text = netto

        gesamtpreislabel.Text = netto
    End Sub

    Private Sub dgvartikel_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvartikel.CellContentClick

    End Sub

    ''' <summary>
    ''' Prices a line the same way as Button4, but chooses edit mode from Button5's visibility,
    ''' stores no article, keeps the input fields, and finally recomputes the totals from all rows.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        If ArtikelTextBox.Text = "" Then
            MsgBox("Bitte einen Artikelname eintragen.")
            Exit Sub
        End If
        If PreisgruppeTextBox.Text = "" Then
            MsgBox("Bitte einen Preis eintragen.")
            Exit Sub
        End If
        If tbanzahl.Text = "" Then
            MsgBox("Bitte die Artikelanzahl eintragen.")
            Exit Sub
        End If
        If SteuergruppeComboBox.Text = "" Then
            MsgBox("Bitte den Steuersatz eintragen.")
            Exit Sub
        End If
        If PreisgruppeTextBox.Text = "" Then
            MsgBox("Bitte eine Preis eintragen.")
            Exit Sub
        End If
        If RabattTextBox.Text = "" Then
            RabattTextBox.Text = "0"
        End If

        Dim brutto As Double
        Dim netto As Double
        Dim steuer As Double
        Dim rabattpreis As Double
        Dim rabattbetrag As Double

        Dim anzahl As Double = CDbl(tbanzahl.Text)
        If anzahl = 0 Then
            anzahl = 1
        End If
        Dim tmp, tmp2 As Double
        Dim textgesamtpreislabel As String
        Dim preis2, preis3 As String
        Dim preis4 As Double

        Try
            rabattpreis = CDbl((CDbl(PreisgruppeTextBox.Text) * anzahl - CDbl(PreisgruppeTextBox.Text) * anzahl / 100 * CDbl(RabattTextBox.Text)).ToString("N10"))
            rabattbetrag = CDbl((CDbl(PreisgruppeTextBox.Text) * anzahl / 100 * CDbl(RabattTextBox.Text)).ToString("N10"))

            tmp = CDbl((CDbl(gesamtpreislabel.Text) + rabattpreis).ToString("N10"))
            textgesamtpreislabel = tmp.ToString("N2")
            gesamtpreislabel.Text = textgesamtpreislabel
            tbnetto.Text = textgesamtpreislabel


            tmp2 = CDbl((((100 + CDbl(SteuergruppeComboBox.Text)) / 100 * CDbl(PreisgruppeTextBox.Text) * anzahl) - ((100 + CDbl(SteuergruppeComboBox.Text)) / 100 * CDbl(PreisgruppeTextBox.Text) * anzahl) / 100 * CDbl(RabattTextBox.Text)).ToString("N10"))

            tmp = CDbl(tbrgbetrag.Text) + tmp2
            textgesamtpreislabel = tmp.ToString("N2")
            tbrgbetrag.Text = textgesamtpreislabel

            preis4 = CDbl(rabattpreis.ToString("N10"))
            steuer = tmp2 - preis4
            tmp = steuer + CDbl(tbsteuer.Text)
            textgesamtpreislabel = tmp.ToString("#,###0.00")
            tbsteuer.Text = textgesamtpreislabel

            preis2 = CDbl(SteuergruppeComboBox.Text).ToString("#,###0.00")
            preis3 = CDbl(PreisgruppeTextBox.Text).ToString("N10")


            Dim tmpbrutto As Double = CDbl(tmp2.ToString("#,###0.00"))
            Dim tmpnetto As Double = CDbl(steuer.ToString("#,###0.00"))


            Dim rowindex As Integer = dgvauftrag.RowCount

            ' Button5 becomes visible through a row click, so this branch overwrites the selected
            ' row.
            If Button5.Visible = True Then
                rowindex = dgvauftrag.CurrentRow.Cells(0).Value

                Try
                    tmp = dgvauftrag.Item(7, dgvauftrag.CurrentRow.Index).Value
                    tmp = CDbl(tbsteuer.Text) - tmp
                    textgesamtpreislabel = tmp.ToString("#,###0.00")
                    tbsteuer.Text = textgesamtpreislabel

                    tmp = dgvauftrag.Item(8, dgvauftrag.CurrentRow.Index).Value
                    gesamtpreislabel.Text = CDbl(gesamtpreislabel.Text) - tmp

                    tmp = CDbl(tbnetto.Text) - tmp
                    textgesamtpreislabel = tmp.ToString("#,###0.00")
                    tbnetto.Text = textgesamtpreislabel

                    tmp = dgvauftrag.Item(9, dgvauftrag.CurrentRow.Index).Value
                    tmp = CDbl(tbrgbetrag.Text) - tmp
                    textgesamtpreislabel = tmp.ToString("#,###0.00")
                    tbrgbetrag.Text = textgesamtpreislabel


                Catch ex As Exception

                    MsgBox(ex.Message)
                End Try

                dgvauftrag.CurrentRow.Cells(0).Value = rowindex
                dgvauftrag.CurrentRow.Cells(1).Value = ArtikelnummerTextBox.Text
                dgvauftrag.CurrentRow.Cells(2).Value = ArtikelTextBox.Text
                dgvauftrag.CurrentRow.Cells(3).Value = BeschreibungTextBox.Text
                dgvauftrag.CurrentRow.Cells(4).Value = preis3
                dgvauftrag.CurrentRow.Cells(5).Value = tbanzahl.Text
                dgvauftrag.CurrentRow.Cells(6).Value = preis2
                dgvauftrag.CurrentRow.Cells(7).Value = tmpnetto
                dgvauftrag.CurrentRow.Cells(8).Value = preis4
                dgvauftrag.CurrentRow.Cells(9).Value = tmpbrutto
                dgvauftrag.CurrentRow.Cells(10).Value = RabattTextBox.Text
                dgvauftrag.CurrentRow.Cells(11).Value = rabattbetrag
                dgvauftrag.CurrentRow.Cells(12).Value = PictureBox1.ImageLocation
                dgvauftrag.CurrentRow.Cells(13).Value = cbeinheit.Text
            Else
                dgvauftrag.Rows.Add(rowindex, ArtikelnummerTextBox.Text, ArtikelTextBox.Text, BeschreibungTextBox.Text, preis3, tbanzahl.Text, preis2, tmpnetto, preis4, tmpbrutto, RabattTextBox.Text, rabattbetrag, PictureBox1.ImageLocation, cbeinheit.Text)

            End If

        Catch ex As Exception
            MsgBox("Es ist ein Fehler aufgetreten.  Bitte überprüfen Sie Ihre Angaben. Hier der genaue Fehler:" & vbNewLine & ex.Message)
            Exit Sub
        End Try


        Button5.Visible = False
        Button6.Visible = False
        Label29.Visible = False
        Label30.Visible = False

        ' The running totals set above are replaced by sums over all rows: brutto here sums column
        ' 8 (net), netto sums column 7 (tax), and steuer is their sum, shown as the invoice total.
        brutto = 0
        netto = 0
        steuer = 0

        For i4 As Integer = 0 To dgvauftrag.Rows.Count - 1 Step 1
            brutto += dgvauftrag.Item(8, i4).Value
            netto += dgvauftrag.Item(7, i4).Value

        Next
        steuer = brutto + netto

        tbrgbetrag.Text = steuer
        tbsteuer.Text = netto
        tbnetto.Text = brutto

        gesamtpreislabel.Text = brutto

    End Sub

End Class
