' Lists saved documents from the table auftragzwei in a grid and can copy a selected document into
' the order editor on Form1, reloading its header and line items from the table auftrag. Copying
' reads the kind from cell 2 and the number from cell 1 of the current grid row, resets the
' editor, and turns every matching auftrag row into one line of DataGridView2 while adding up net
' and tax totals. Binding the list raises DataBindingComplete, which fills a total column, and
' moving the mouse over the grid moves Label18 along with the pointer. The handlers share the
' fields con, cmd and reader, and each one opens and closes con itself. Because DbConnection.Open
' throws when the connection is already open, con must be closed before any of these handlers
' starts.
Imports System.Data.Common

Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Marks rows of the settings grid on Form1 whose cells 3 and 5 hold the same text, colouring
    ''' cells 1, 3, 5 and 9 pale green. Rows that do not match are not reset, so they keep whatever
    ''' back colour they had before. The starting values "2" are overwritten by the first row.
    ''' </summary>
    Private Sub farbe()
        Dim j As String = "2"
        Dim x As String = "2"

        For z As Integer = 0 To Form1.UcPOSEinstellungen1.DataGridView1.RowCount - 1
            j = Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(3).Value.ToString
            x = Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(5).Value.ToString()

            If j = x Then
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(3).Style.BackColor = Color.PaleGreen
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(5).Style.BackColor = Color.PaleGreen
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(9).Style.BackColor = Color.PaleGreen
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(1).Style.BackColor = Color.PaleGreen


            End If
        Next
    End Sub
    Private Sub cbezahltper_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbezahltper.SelectedIndexChanged

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Format "f2" takes effect only on numeric cell values, so 3.5 shows as "3.50".
        auftragzweiDataGridView.Columns(10).DefaultCellStyle.Format = "f2"
        Try
            System.Windows.Forms.Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            ' Loads all documents newest first. Binding the DataSet below raises
            ' DataBindingComplete, which fills column 15 of the visible rows.
            myOleDbSelectCommand.CommandText = "select * from auftragzwei order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet()
            myOleDbDataAdapter.Fill(myDataSet, "auftragzwei")
            auftragzweiDataGridView.DataSource = myDataSet
            auftragzweiDataGridView.DataMember = "auftragzwei"

            con.Close()


        Catch ex As Exception
            ' Closing here leaves con closed after a failed fill, so the next handler can open it
            ' again.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        wiederkehrendezahlungen.Show()
    End Sub
    Private Sub InEinenNeuenAuftragKopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InEinenNeuenAuftragKopierenToolStripMenuItem.Click
        Dim dummy As String = ""

        Try


            ' When no row is selected, CurrentRow is Nothing and this throws, so the catch below
            ' stops the copy before the editor is changed. The value in cell 2 is the document
            ' kind, and it serves both as the preselected kind and as the @art filter of the
            ' query.
            dummy = auftragzweiDataGridView.CurrentRow.Cells(2).Value.ToString

        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

        Form1.Ucauftragzwei.lbl29vis = False


        Dim now0 As DateTime
        now0 = Now()
        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""
        ' The data source must be detached before Rows.Clear, because a DataGridView bound to data
        ' refuses direct changes to its rows.
        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()

        Form1.Ucauftragzwei.tbtelefon2.Text = ""
        Form1.Ucauftragzwei.tbmobil.Text = ""
        Form1.Ucauftragzwei.Button6.PerformClick()

        Form1.Ucauftragzwei.Label29.Visible = False
        Form1.Ucauftragzwei.DateTimePicker1.Value = Now()


        ' The kind list is rebuilt with eight fixed entries, and the copied document's kind is
        ' then placed in the text.
        Form1.Ucauftragzwei.ComboBox1.Items.Clear()
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Angebot")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Auftragsbestätigung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Rechnung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Lieferschein")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Gutschrift")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Bestellung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Kostenvoranschlag")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Mahnung")
        Form1.Ucauftragzwei.ComboBox1.Text = dummy

        Dim sNr As Integer = 0
        Dim sartikel As String = ""
        Dim sartikelnr As String = ""
        Dim sbeschreibung As String = ""
        Dim snpreis As String = ""
        Dim sanzahl As String = ""
        Dim ssteuer As String = ""
        Dim sgeldsteuer As String = ""
        Dim sbpreis As String = ""
        Dim sprorabatt As String = ""
        Dim sgeldrabatt As String = ""
        Dim optimage As String = ""
        Dim zahlung As Double = 0
        Dim sts As Double = 0
        Dim bruttopreis As Double = 0
        Dim einheitt As String = ""
        Dim ean As String = ""
        Dim kategoriestring As String = ""


        Dim menge As Double = 0


        ' Builds the path of db.sdf next to the running assembly. The trailing backslash is added
        ' only when missing, so a directory of C:\Prog gives C:\Prog\db.sdf.
        sAppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"

        Form1.Ucauftragzwei.ComboBox1.Text = dummy
        Form1.Ucauftragzwei.Button5.Enabled = True

        ' The editor is made visible and the message queue is pumped before the query, so the
        ' switch is drawn while the rows load.
        Form1.Ucuebersicht2.Visible = False
        Form1.Ucauftragzwei.Visible = True

        System.Windows.Forms.Application.DoEvents()

        Try


            System.Windows.Forms.Application.DoEvents()
            ' Every auftrag row with this kind and number is one line item of the document. Header
            ' fields are set from each row in turn, so the values of the last row read are the
            ' ones that remain.
            cmd.CommandText = "select * from auftrag where art = @art AND  rechnungsnummer = @rechnungsnummer"
            ' cmd is shared, so parameters left from an earlier use are removed before the two new
            ' ones are added.
            cmd.Parameters.Clear()
            Dim parArt As DbParameter = cmd.CreateParameter()
            parArt.ParameterName = "@art"
            parArt.Value = dummy
            cmd.Parameters.Add(parArt)
            Dim parNummer As DbParameter = cmd.CreateParameter()
            parNummer.ParameterName = "@rechnungsnummer"
            ' The document number comes from cell 1 of the same current row that supplied the
            ' kind.
            parNummer.Value = auftragzweiDataGridView.CurrentRow.Cells(1).Value.ToString
            cmd.Parameters.Add(parNummer)
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read

                If Not reader("firma") Is DBNull.Value Then
                    Form1.Ucauftragzwei.FirmaTextBox.Text = CType(reader("firma"), String)
                End If
                If Not reader("hausnummer") Is DBNull.Value Then
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = CType(reader("hausnummer"), String)
                End If

                If Not reader("nachname") Is DBNull.Value Then
                    Form1.Ucauftragzwei.NachnameTextBox.Text = CType(reader("nachname"), String)
                End If

                If Not reader("vorname") Is DBNull.Value Then
                    Form1.Ucauftragzwei.VornameTextBox.Text = CType(reader("vorname"), String)
                End If

                If Not reader("anrede") Is DBNull.Value Then
                    Form1.Ucauftragzwei.cbanrede.Text = CType(reader("anrede"), String)
                End If

                If Not reader("strasse") Is DBNull.Value Then
                    Form1.Ucauftragzwei.StrasseTextBox.Text = CType(reader("strasse"), String)
                End If

                If Not reader("plz") Is DBNull.Value Then
                    Form1.Ucauftragzwei.PLZTextBox.Text = CType(reader("plz"), String)
                End If

                If Not reader("ort") Is DBNull.Value Then
                    Form1.Ucauftragzwei.StadtTextBox.Text = CType(reader("ort"), String)
                End If

                If Not reader("skonto") Is DBNull.Value Then
                    Form1.Ucauftragzwei.cbskonto.Text = CType(reader("skonto"), String)
                End If

                If Not reader("zahlungsbedingungen") Is DBNull.Value Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Text = CType(reader("zahlungsbedingungen"), String)
                End If

                If Not reader("lieferart") Is DBNull.Value Then
                    Form1.Ucauftragzwei.cbLieferart.Text = CType(reader("lieferart"), String)
                End If

                If Not reader("rechnungsdatum") Is DBNull.Value Then
                    Dim dummydate As Date = CDate(reader("rechnungsdatum"))
                End If

                If Not reader("artikelnummer") Is DBNull.Value Then
                    sartikelnr = CType(reader("artikelnummer"), String)
                End If

                If Not reader("ean") Is DBNull.Value Then
                    ean = CType(reader("ean"), String)
                End If

                If Not reader("artikel") Is DBNull.Value Then
                    sartikel = CType(reader("artikel"), String)
                End If

                If Not reader("beschreibung") Is DBNull.Value Then
                    sbeschreibung = CType(reader("beschreibung"), String)
                End If

                If Not reader("npreis") Is DBNull.Value Then
                    snpreis = CType(reader("npreis"), String)
                End If

                ' The quantity text is converted using the current culture. Text that cannot be
                ' converted throws, the outer catch shows the message, and the remaining rows and
                ' all totals are skipped.
                If Not reader("anzahl") Is DBNull.Value Then
                    sanzahl = CType(reader("anzahl"), String)

                    If CType(sanzahl, Double) = 0 Then
                        menge = 0
                    Else
                        menge = CType(sanzahl, Double)
                    End If

                End If


                If Not reader("prosteuer") Is DBNull.Value Then
                    ssteuer = CType(reader("prosteuer"), String)
                End If

                If Not reader("geldsteuer") Is DBNull.Value Then
                    sgeldsteuer = CType(reader("geldsteuer"), String)
                End If

                ' The tax amount of every row is added up, for example 1.90 + 5.70 = 7.60.
                sts = CType(sgeldsteuer, Double) + sts

                If Not reader("gesamtnetto") Is DBNull.Value Then
                    Dim gesamtnettoo As Integer = CType(reader("gesamtnetto"), Integer)

                End If

                If Not reader("bpreis") Is DBNull.Value Then
                    sbpreis = CType(reader("bpreis"), String)
                End If

                If Not reader("prorabatt") Is DBNull.Value Then
                    sprorabatt = CType(reader("prorabatt"), String)
                End If

                If Not reader("geldrabatt") Is DBNull.Value Then
                    sgeldrabatt = CType(reader("geldrabatt"), String)
                End If

                If Not reader("bild") Is DBNull.Value Then
                    optimage = CType(reader("bild"), String)
                End If

                If Not reader("auftragspraefix") Is DBNull.Value Then
                    Form1.Ucauftragzwei.lblauftragspraefix.Text = CType(reader("auftragspraefix"), String)
                End If

                If Not reader("projektnummer") Is DBNull.Value Then
                    Form1.Ucauftragzwei.tbprojekt.Text = CType(reader("projektnummer"), String)
                End If

                If Not reader("cbprojektnummer") Is DBNull.Value Then
                    Form1.Ucauftragzwei.cbprojekt.Checked = CType(reader("cbprojektnummer"), Boolean)
                End If
                If Not reader("cbauftragszusammenfassung") Is DBNull.Value Then
                    Form1.Ucauftragzwei.cbauftragszusammenfassung.Checked = CType(reader("cbauftragszusammenfassung"), Boolean)
                End If


                If Not reader("tbzusatztext") Is DBNull.Value Then
                    Form1.Ucauftragzwei.tbzusatztext.Text = CType(reader("tbzusatztext"), String)
                End If

                If Not reader("tbschlusstext") Is DBNull.Value Then
                    Form1.Ucauftragzwei.tbschlusstext.Text = CType(reader("tbschlusstext"), String)
                End If

                If Not reader("kundennummer") Is DBNull.Value Then
                    Form1.Ucauftragzwei.KundennummerTextBox.Text = CType(reader("kundennummer"), String)
                End If

                If Not reader("leeresextratextfeld") Is DBNull.Value Then
                    Form1.Ucauftragzwei.leeresextratextfeld.Text = CType(reader("leeresextratextfeld"), String)
                End If

                ' A non-empty VAT id ticks cbausland. An empty VAT id does not untick it here.
                If Not reader("vat") Is DBNull.Value Then
                    Form1.Ucauftragzwei.vattextbox.Text = CType(reader("vat"), String)

                    If Form1.Ucauftragzwei.vattextbox.Text <> "" Then
                        Form1.Ucauftragzwei.cbausland.Checked = True
                    End If


                End If

                ' The inner try means that a failure while setting sg1 or sg2 shows a message
                ' starting with sg-fehler, and reading the rest of the row then continues.
                Try


                    If Not reader("sg1") Is DBNull.Value Then
                        Form1.Ucauftragzwei.sg1.Value = CType(reader("sg1"), Integer)

                    End If

                    If Not reader("sg2") Is DBNull.Value Then
                        Form1.Ucauftragzwei.sg2.Value = CType(reader("sg2"), Integer)

                    End If
                Catch ex As Exception
                    MsgBox("sg-fehler" & vbNewLine & ex.Message)
                End Try
                If Not reader("einheit") Is DBNull.Value Then
                    einheitt = CType(reader("einheit"), String)
                End If

                If Not reader("kategorie") Is DBNull.Value Then
                    kategoriestring = CType(reader("kategorie"), String)
                End If


                ' The net total adds each line's price times quantity minus its money discount.
                ' Two rows of (10 * 3 - 2) and (5 * 1 - 0) give 28 + 5 = 33.
                zahlung = zahlung + ((CType(snpreis, Double) * menge) - CType(sgeldrabatt, Double))


                ' The values must follow the column order of DataGridView2 (16 columns). The line
                ' total here is unit price times quantity minus money discount, for example 10 * 3
                ' - 2 = 28.
                Form1.Ucauftragzwei.DataGridView2.Rows.Add(sNr, sartikelnr, sartikel, sbeschreibung, snpreis, sanzahl, ssteuer, sgeldsteuer, (CType(snpreis, Double) * menge) - CType(sgeldrabatt, Double), sbpreis, sprorabatt, sgeldrabatt, optimage, einheitt, ean, kategoriestring)
                ' Line numbers start at 0 and rise by one for each row read.
                sNr = sNr + 1


                ' These fields are cleared after each line so that a NULL column in the next row
                ' leaves them empty, or 0 for price and discount.
                kategoriestring = ""
                einheitt = ""
                sprorabatt = ""
                sgeldsteuer = ""
                optimage = ""
                ean = ""
                sartikelnr = ""
                sartikel = ""
                sbeschreibung = ""
                snpreis = "0"
                sanzahl = ""
                ssteuer = ""
                sbpreis = ""
                sgeldrabatt = "0"
                menge = 0
            End While

            ' Gross is tax plus net, for example 6.27 + 33 = 39.27. The format "#,###0.00" adds
            ' group separators and two decimals, so 1234.5 becomes 1,234.50 in an English culture.
            ' Separators follow the current culture.
            bruttopreis = sts + zahlung
            Form1.Ucauftragzwei.tbsteuer.Text = sts.ToString("#,###0.00")
            Form1.Ucauftragzwei.gesamtpreislabel.Text = zahlung.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbnetto.Text = zahlung.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbrgbetrag.Text = bruttopreis.ToString("#,###0.00")


            ' Closing the reader before the connection frees con for the next handler. Clearing
            ' the parameters leaves the shared cmd empty again.
            reader.Close()
            cmd.Parameters.Clear()
            con.Close()
        Catch ex As Exception
            ' When the query fails, the four total fields keep their earlier text, because they
            ' are set only at the end of the try block.
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)

        End Try
        ' The item entry fields are reset and the notice about the changed kind is started whether
        ' or not loading succeeded.
        Form1.Ucauftragzwei.ArtikelnummerTextBox.Text = ""
        Form1.Ucauftragzwei.tbean.Text = ""
        Form1.Ucauftragzwei.ArtikelTextBox.Text = ""
        Form1.Ucauftragzwei.cbeinheit.Text = ""
        Form1.Ucauftragzwei.BeschreibungTextBox.Text = ""
        Form1.Ucauftragzwei.PreisgruppeTextBox.Text = ""
        Form1.Ucauftragzwei.lblbruttopreis.Text = "0,00"
        Form1.Ucauftragzwei.TextBox1.Text = "0"
        Form1.Ucauftragzwei.RabattTextBox.Text = "0,00"
        Form1.Ucauftragzwei.lblaenderungauftragsart.Visible = True
        Form1.Ucauftragzwei.auftragsartaenderung.Start()
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Writes the sum of cells 10 and 13 as currency into cell 15, but only for rows currently on
    ''' screen. Rows that scroll into view later are not filled by this handler.
    ''' </summary>
    Private Sub auftragzweiDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles auftragzweiDataGridView.DataBindingComplete

        Dim rowCount As Integer = auftragzweiDataGridView.RowCount
        Dim summer As Double = 0
        If rowCount >= 1 Then
            Try
                ' The loop has a fixed bound of 150. When it passes the last row, Rows(i) throws,
                ' and the outer catch ends the loop. A row of 100 and 19 shows 119.00 with the
                ' culture's currency symbol.
                For i As Integer = 0 To 150
                    If auftragzweiDataGridView.Rows(i).Displayed = True Then

                        Try
                            ' If either cell cannot be converted, summer stays 0 and cell 15 shows
                            ' a currency value of zero.
                            summer = CDbl(auftragzweiDataGridView.Rows(i).Cells(10).Value) + CDbl(auftragzweiDataGridView.Rows(i).Cells(13).Value)
                        Catch ex As Exception
                        End Try
                        auftragzweiDataGridView.Rows(i).Cells(15).Value = summer.ToString("c2")
                    End If
                    ' summer is reset so that a row whose sum fails does not show the total of the
                    ' row before it.
                    summer = 0
                Next

            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Keeps Label18 beside the pointer. In the upper half of the grid it sits 150 pixels below the
    ''' pointer, and in the lower half 70 pixels above it. With a height of 400, a pointer at Y 250
    ''' is past 200, so the label goes to Y 180.
    ''' </summary>
    Private Sub auftragzweiDataGridView_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles auftragzweiDataGridView.MouseMove
        Dim location As New Point(e.X - 1, e.Y + 150)

        Dim h = auftragzweiDataGridView.ClientRectangle.Height

        ' VB's "/" divides as Double, so an odd height such as 401 gives 200.5, and a pointer at Y
        ' 200 still counts as the upper half.
        If e.Y > (h / 2) Then
            Dim locationb As New Point(e.X - 1, e.Y - 70)
            Label18.Location = locationb
        Else
            Label18.Location = location
        End If


    End Sub

End Class
