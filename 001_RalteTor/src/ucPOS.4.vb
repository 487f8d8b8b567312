' Implements the cart side of the point-of-sale control. Picking an article in ListView2 loads its
' row from the artikel table into the entry fields. Button1, or Enter in the price or quantity
' box, then adds the article to DataGridView1 with its discount and tax share. Clicking column 4
' removes a row, and berechnen recomputes the gross, per-rate tax and net totals from the grid and
' the three rates in einstellungen. Every query goes through the shared cmd, con and reader
' fields, so each use must close con before the next opens it. The digit keys of the touch keypad
' write into whichever box the tastatur string names.
Imports VIBlend.WinForms.Controls
Imports VIBlend.Utilities
Imports VIBlend.WinForms.DataGridView
Imports IDEALSoftware.Vpe
Imports Zen.Barcode
Imports MySql.Data.MySqlClient
Imports System.Data
Imports HttpPostRequestLib4

Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Fills the entry fields for the article picked in ListView2; sub-item 4 of the selected item
    ''' holds the article id.
    ''' </summary>
    Private Sub ListView2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView2.SelectedIndexChanged


        Dim num As String = ""
        Dim Preis As Double
        Dim steuergruppe As Double
        Try
            ' With no selection SelectedItems(0) throws, the error is swallowed and num stays
            ' empty, so the handler does nothing.
            num = ListView2.SelectedItems(0).SubItems(4).Text
        Catch ex As Exception

        End Try


        If num <> "" Then

            ' Resets the purchase price, stock, tax and image first, so a null column in the new
            ' row cannot leave the previous article's values showing.
            lblek.Text = "0,00"
            lblbestand.Text = "0"
            lblmwst.Text = "0"
            PictureBox1.ImageLocation = ""

            Try
                ' DoEvents lets the form repaint before the blocking database call.
                Application.DoEvents()


                ' Parameterised lookup by id; if several rows came back, the loop overwrites the
                ' fields each time and the last row wins.
                cmd.CommandText = "select * from artikel where id=@id "
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@id", num)
                con.Open()
                reader = cmd.ExecuteReader()
                While reader.Read()


                    Try
                        If Not IsDBNull(reader("Bild")) Then


                            ' Bild holds an image path; if assigning it throws, the picture falls
                            ' back to kat.png.
                            PictureBox1.ImageLocation = reader("Bild")
                        End If
                    Catch ex As Exception
                        PictureBox1.ImageLocation = "kat.png"
                    End Try

                    Try
                        If Not IsDBNull(reader("Artikel")) Then


                            tbartikel.Text = reader("Artikel")
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        If Not IsDBNull(reader("Preisgruppe")) Then


                            ' The value read from Preisgruppe is used below as the net price to
                            ' which the tax percentage is added.
                            Preis = reader("Preisgruppe")
                        End If
                    Catch ex As Exception
                        Preis = 0
                    End Try

                    Try
                        If Not IsDBNull(reader("Steuergruppe")) Then


                            steuergruppe = reader("Steuergruppe")
                            ' lblmwst keeps the rate as Double.ToString text, and Button1_Click
                            ' matches the configured rates against this exact text.
                            lblmwst.Text = steuergruppe.ToString()
                        End If
                    Catch ex As Exception
                        steuergruppe = 0
                    End Try

                    Try
                        If Not IsDBNull(reader("id")) Then


                            lblartikelid.Text = CInt(reader("id"))
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        If Not IsDBNull(reader("Artikelnummer")) Then


                            lblartikelnummer.Text = reader("Artikelnummer")
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        If Not IsDBNull(reader("Warenbestand")) Then


                            lblbestand.Text = reader("Warenbestand")
                        End If
                    Catch ex As Exception

                    End Try



                    Try
                        If Not IsDBNull(reader("EKPreis")) Then


                            ' Shows EKPreis grossed up by steuergruppe, which was read earlier in
                            ' the same row: for example 10 at 19 becomes 11.90.
                            lblek.Text = (CDbl(reader("EKPreis")) + CDbl(reader("EKPreis")) * steuergruppe / 100).ToString("N2")
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        If Not IsDBNull(reader("Beschreibung")) Then


                            tbbeschreibung.Text = reader("Beschreibung")

                        End If
                    Catch ex As Exception

                    End Try

                    ' Gross sale price = Preis plus steuergruppe percent, for example 10 at 19
                    ' gives 11.90, formatted N2 in the current culture; a null column leaves its
                    ' variable at 0.
                    tbgeld.Text = CDbl(Preis * steuergruppe / 100 + Preis).ToString("N2")

                    ' Quantity defaults to one piece for each newly selected article.
                    tbanzahl.Text = "1"
                End While
                reader.Close()
                con.Close()
                cmd.Parameters.Clear()
            Catch ex As Exception
                con.Close()
                cmd.Parameters.Clear()
            End Try


            ' Reveals the entry controls and resets the discount; Button1_Click hides them again
            ' once the article is added.
            Button1.Enabled = True
            Button1.Visible = True
            Label5.Visible = True
            Label7.Visible = True
            tbgeld.Visible = True
            tbanzahl.Visible = True
            Panel1.Visible = True
            Label23.Visible = True
            Label26.Visible = True
            lblek.Visible = True
            lblbestand.Visible = True
            Label28.Visible = True
            cbrabatt.Visible = True
            cbrabatt.Text = "0"
        End If

    End Sub
    ''' <summary>
    ''' Adds the article in the entry fields to the cart grid, applying the discount and computing
    ''' its tax share for the matching configured rate.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Selling is blocked while the start button on the settings control still reads "Starte
        ' Kasse"; the entry is then cleared and hidden.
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
            lblek.Visible = False
            lblbestand.Visible = False
            Label23.Visible = False
            Label26.Visible = False
            Label28.Visible = False
            cbrabatt.Visible = False
            Label28.Visible = False
            cbrabatt.Text = "0"
            cbrabatt.Visible = False


            Exit Sub
        End If

        Try
            ' Comparing the texts with 0 forces a numeric conversion, so empty or non-numeric text
            ' throws into the Catch, which serves as the validation; the If body itself is empty.
            If tbgeld.Text <> 0 And tbanzahl.Text <> 0 Then

            End If
        Catch ex As Exception
            MsgBox("Bitte Artikelpreis und Anzahl angeben.")
            tbartikel.Text = ""
            tbbeschreibung.Text = ""
            tbgeld.Text = ""
            tbanzahl.Text = ""
            PictureBox1.ImageLocation = ""
            Button1.Enabled = False
            berechnen()
            lblek.Visible = False
            lblbestand.Visible = False
            Label23.Visible = False
            Label26.Visible = False
            Button1.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            tbgeld.Visible = False
            tbanzahl.Visible = False
            Label28.Visible = False
            cbrabatt.Visible = False

            Exit Sub
        End Try


        ' Discount is an integer percentage taken from cbrabatt; text that is not a number leaves
        ' it at 0.
        Dim rabatt As Integer = 0

        Try
            rabatt = CInt(cbrabatt.Text)
        Catch ex As Exception

        End Try


        lblek.Text = "0,00"
        lblbestand.Text = "0"
        Dim steuer1soll As Double = 0
        Dim steuer2soll As Double = 0
        Dim steuer3soll As Double = 0
        Dim steuersatz1wert As Double = 0
        Dim steuersatz2wert As Double = 0
        Dim steuersatz3wert As Double = 0

        Try
            Application.DoEvents()


            ' Reads the three configured tax rates; with several settings rows, the last non-null
            ' value of each column wins.
            cmd.CommandText = "select * from einstellungen "


            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                Try
                    If Not IsDBNull(reader("steuersatz1")) Then


                        steuersatz1wert = reader("steuersatz1")
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Not IsDBNull(reader("steuersatz2")) Then


                        steuersatz2wert = reader("steuersatz2")
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Not IsDBNull(reader("steuersatz3")) Then


                        steuersatz3wert = reader("steuersatz3")
                    End If
                Catch ex As Exception

                End Try

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox("Probleme beim Steuer auslösen")
        End Try


        Dim tbgeldtemp2 As Double

        ' Implicit string-to-Double conversion of the gross unit price, which follows the current
        ' culture's decimal separator.
        tbgeldtemp2 = tbgeld.Text

        If rabatt > 0 Then
            ' Discount applies to the unit price and is rounded to cents: 11.90 with 10 percent
            ' gives 11.90 - 1.19 = 10.71.
            tbgeldtemp2 = Math.Round(tbgeldtemp2 - (tbgeldtemp2 / 100 * rabatt), 2)
        End If


        '  MwSt Gesamt = Preis Gesamt - (Preis Gesamt / (MwSt / 100 + 1))

        Try
            ' Only the slot whose rate text equals lblmwst gets a tax share: gross - gross/(1 +
            ' rate/100). For example 10.71 × 2 = 21.42 at 19 percent gives 21.42 - 18.00 = 3.42.
            ' Two equal configured rates would both receive it.
            If lblmwst.Text = steuersatz1wert.ToString Then
                steuer1soll = tbgeldtemp2 * tbanzahl.Text - ((tbgeldtemp2 * tbanzahl.Text) / ((steuersatz1wert / 100) + 1))
            Else
                steuer1soll = 0
            End If

            If lblmwst.Text = steuersatz2wert.ToString Then
                steuer2soll = tbgeldtemp2 * tbanzahl.Text - ((tbgeldtemp2 * tbanzahl.Text) / ((steuersatz2wert / 100) + 1))
            Else
                steuer2soll = 0
            End If

            If lblmwst.Text = steuersatz3wert.ToString Then
                steuer3soll = tbgeldtemp2 * tbanzahl.Text - ((tbgeldtemp2 * tbanzahl.Text) / ((steuersatz3wert / 100) + 1))
            Else
                steuer3soll = 0
            End If
        Catch ex As Exception
            MsgBox("Probleme beim Steuer berechnen")
        End Try

        Try

            ' Column layout: 0 name, 1 discounted unit price, 2 quantity, 3 line total, 4 empty
            ' delete cell, 5 article number, 6 rate text, 7 id, 8–10 tax shares, 11 empty, 12
            ' discount. berechnen reads columns 2, 3 and 6, and CellContentClick treats column 4
            ' as the delete cell.
            DataGridView1.Rows.Add(tbartikel.Text, tbgeldtemp2, tbanzahl.Text, tbgeldtemp2 * tbanzahl.Text, "", lblartikelnummer.Text, lblmwst.Text, lblartikelid.Text, steuer1soll, steuer2soll, steuer3soll, "", rabatt)


        Catch ex As Exception

            MsgBox("Es gab Probleme beim umwandeln von Geld oder Anzahl.")
        End Try


        ' Clears the entry for the next article; Button2 and Button12 are enabled because the cart
        ' now has at least one row, and focus goes back to tbartnr.
        tbartnr.Text = ""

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
        Button2.Enabled = True
        Button12.Enabled = True
        tbartnr.Focus()
        Label23.Visible = False
        Label26.Visible = False
        lblek.Visible = False
        lblbestand.Visible = False
        Label28.Visible = False
        cbrabatt.Text = "0"
        cbrabatt.Visible = False
    End Sub

    ''' <summary>
    ''' A click in column 4 deletes that row and resets and hides all tax labels, so berechnen only
    ''' shows again the rates that still have a nonzero sum.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = 4 Then
            Try

                DataGridView1.Rows.RemoveAt(e.RowIndex)
                lblsteuer3.Text = "0"
                lblsteuer2.Text = "0"
                lblsteuer1.Text = "0"
                lblsteuer1.Visible = False
                lblsteuer2.Visible = False
                lblsteuer3.Visible = False
                Label10.Visible = False
                Label9.Visible = False
                Label13.Visible = False
                ' Reselects the first row; on an empty grid this throws, and the error is
                ' swallowed together with any failed removal.
                DataGridView1.Rows(0).Cells(0).Selected = True
            Catch ex As Exception

            End Try
        End If

        ' Button2 and Button12 are enabled only while the cart holds rows.
        If DataGridView1.Rows.Count > 0 Then
            Button2.Enabled = True
            Button12.Enabled = True
        Else
            Button2.Enabled = False
            Button12.Enabled = False
        End If

        berechnen()
    End Sub
    ''' <summary>
    ''' Recomputes the cart totals: gross from column 3, one tax amount for each configured rate,
    ''' and net as gross minus those taxes.
    ''' </summary>
    Sub berechnen()
        Dim netto As Double = 0
        Dim mwst As Double = 0
        Dim steuergruppe1wert As Double = 0
        Dim steuergruppe2wert As Double = 0
        Dim steuergruppe3wert As Double = 0
        Dim nnetto As Double = 0

        ' In this first loop mwst is the running gross sum of all line totals, and nnetto keeps
        ' that gross for the net calculation at the end.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim tempanzahl As Double = DataGridView1.Item(2, i).Value
            mwst = CDbl(DataGridView1.Item(3, i).Value) + mwst
            nnetto = mwst
        Next
        ' C2 formats the gross sum as currency with two decimals in the current culture.
        lblbrutto.Text = mwst.ToString("C2")

        Try
            Application.DoEvents()


            ' Reloads the three rates on every recalculation, so a rate changed in settings
            ' affects the totals of rows already in the cart.
            cmd.CommandText = "select * from einstellungen "


            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                Try
                    If Not IsDBNull(reader("steuersatz1")) Then


                        steuergruppe1wert = reader("steuersatz1")
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Not IsDBNull(reader("steuersatz2")) Then


                        steuergruppe2wert = reader("steuersatz2")
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Not IsDBNull(reader("steuersatz3")) Then


                        steuergruppe3wert = reader("steuersatz3")
                    End If
                Catch ex As Exception

                End Try

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()

        End Try
        ' Sums line totals whose column 6 value converts to the same Double as rate 1; rows at
        ' other rates are ignored here.
        mwst = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If CDbl(DataGridView1.Item(6, i).Value) = steuergruppe1wert Then
                mwst = CDbl(DataGridView1.Item(3, i).Value) + mwst
            End If
        Next

        '    MwSt Gesamt = Preis Gesamt - (Preis Gesamt / (MwSt / 100 + 1))
        netto = mwst / ((steuergruppe1wert / 100) + 1)

        ' Labels are only written when the sum is nonzero, so a rate with no rows keeps its
        ' earlier label; CellContentClick resets them to 0 and hides them before calling here. For
        ' example 119 at 19 percent gives netto 100 and tax 19.00.
        If Not mwst = 0 Then
            Label13.Visible = True
            Label13.Text = steuergruppe1wert.ToString + "% Steuer:"
            lblsteuer1.Visible = True
            lblsteuer1.Text = (mwst - netto).ToString("c2")
        End If

        ' Same summation for the second configured rate.
        mwst = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If CDbl(DataGridView1.Item(6, i).Value) = steuergruppe2wert Then
                mwst = CDbl(DataGridView1.Item(3, i).Value) + mwst
            End If
        Next

        '    MwSt Gesamt = Preis Gesamt - (Preis Gesamt / (MwSt / 100 + 1))
        netto = mwst / ((steuergruppe2wert / 100) + 1)
        If Not mwst = 0 Then
            Label9.Visible = True
            Label9.Text = steuergruppe2wert.ToString + "% Steuer:"
            lblsteuer2.Visible = True
            lblsteuer2.Text = (mwst - netto).ToString("c2")
        End If

        ' Same summation for the third configured rate.
        mwst = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If CDbl(DataGridView1.Item(6, i).Value) = steuergruppe3wert Then
                mwst = CDbl(DataGridView1.Item(3, i).Value) + mwst
            End If
        Next

        '    MwSt Gesamt = Preis Gesamt - (Preis Gesamt / (MwSt / 100 + 1))
        netto = mwst / ((steuergruppe3wert / 100) + 1)
        If Not mwst = 0 Then
            Label10.Visible = True
            Label10.Text = steuergruppe3wert.ToString + "% Steuer:"
            lblsteuer3.Visible = True
            lblsteuer3.Text = (mwst - netto).ToString("c2")
        End If

        ' Reads the tax amounts back from the currency-formatted labels; a label whose text fails
        ' to convert counts as 0, and a reset label holds "0".
        Dim s1, s2, s3 As Double

        s1 = 0
        s2 = 0
        s3 = 0
        Try
            s1 = CDbl(lblsteuer1.Text)
        Catch ex As Exception

        End Try
        Try
            s2 = CDbl(lblsteuer2.Text)
        Catch ex As Exception

        End Try
        Try
            s3 = CDbl(lblsteuer3.Text)
        Catch ex As Exception

        End Try
        ' Net = gross - all three taxes, for example 119.00 - 19.00 = 100.00.
        lblnetto.Text = (nnetto - s1 - s2 - s3).ToString("c2")

        mwst = 0
    End Sub

    ''' <summary>
    ''' Focus handlers set tastatur so the keypad knows its target box; the keypad only appears in
    ''' touch mode.
    ''' </summary>
    Private Sub tbgeld_GotFocus(sender As Object, e As EventArgs) Handles tbgeld.GotFocus
        tastatur = "geld"
        If touch = True Then pntastatur.Visible = True
    End Sub

    ''' <summary>
    ''' Enter in the price box adds the article, just as clicking Button1 does.
    ''' </summary>
    Private Sub tbgeld_KeyDown(sender As Object, e As KeyEventArgs) Handles tbgeld.KeyDown
        If e.KeyCode = Keys.Enter Then

            Button1.PerformClick()
        End If


    End Sub

    Private Sub tbgeld_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbgeld.KeyPress

        ' Lets through only digits (ASCII 48–57), comma, minus and backspace; every other key is
        ' marked handled and never reaches the box.
        Dim z As Integer = Asc(e.KeyChar)
        If z < 48 OrElse z > 57 Then
            If z <> 44 AndAlso z <> 45 AndAlso z <> 8 Then
                e.Handled = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Leaving the box hides the keypad; the keypad's own handlers show it again when a key is
    ''' pressed in touch mode.
    ''' </summary>
    Private Sub tbgeld_LostFocus(sender As Object, e As EventArgs) Handles tbgeld.LostFocus
        pntastatur.Visible = False
    End Sub

    Private Sub tbgeld_TextChanged(sender As Object, e As EventArgs) Handles tbgeld.TextChanged

    End Sub

    Private Sub tbanzahl_GotFocus(sender As Object, e As EventArgs) Handles tbanzahl.GotFocus
        tastatur = "anzahl"
        If touch = True Then pntastatur.Visible = True
    End Sub

    Private Sub tbanzahl_KeyDown(sender As Object, e As KeyEventArgs) Handles tbanzahl.KeyDown
        If e.KeyCode = Keys.Enter Then

            Button1.PerformClick()
        End If


    End Sub

    Private Sub tbanzahl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbanzahl.KeyPress

        ' Same filter as the price box, but Enter (13) also passes, so the KeyDown handler can add
        ' the article.
        Dim z As Integer = Asc(e.KeyChar)
        If z < 48 OrElse z > 57 Then
            If z <> 44 AndAlso z <> 45 AndAlso z <> 8 AndAlso z <> 13 Then
                e.Handled = True

            End If

        End If
    End Sub

    Private Sub tbanzahl_LostFocus(sender As Object, e As EventArgs) Handles tbanzahl.LostFocus
        pntastatur.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the keypad open in touch mode when the panel itself takes focus.
    ''' </summary>
    Private Sub pntastatur_GotFocus(sender As Object, e As EventArgs) Handles pntastatur.GotFocus
        If touch = True Then pntastatur.Visible = True
    End Sub

    ''' <summary>
    ''' A keypad key losing focus hides the panel; pressing a key with the mouse shows it again in
    ''' touch mode.
    ''' </summary>
    Private Sub btn1_LostFocus(sender As Object, e As EventArgs) Handles btn1.LostFocus
        pntastatur.Visible = False
    End Sub

    Private Sub btn1_MouseDown(sender As Object, e As MouseEventArgs) Handles btn1.MouseDown
        If touch = True Then pntastatur.Visible = True
    End Sub

    ''' <summary>
    ''' Inserts "2" at the caret of the box named by tastatur and replaces any selected text. For
    ''' example, "1234" with selection start 1 and length 2: the prefix is "1", Finish = 4 - 1 - 2 =
    ''' 1, the suffix is "4", the result is "124" and the caret goes to 2.
    ''' </summary>
    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        Dim text As String = ""
        Dim Length As Integer = 0
        Dim Start As Integer = 0
        Dim Finish As Integer = 0

        If tastatur = "geld" Then
            text = tbgeld.Text
            ' Selection start and length are saved before Text is assigned, because assigning Text
            ' resets the selection.
            Length = tbgeld.SelectionLength
            Start = tbgeld.SelectionStart
            tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbgeld.Text.Length - Length '/* Get the rest of text */
            tbgeld.Text = tbgeld.Text + "2" + text.Substring(Start + Length, Finish)
            tbgeld.Select(Start + 1, 0)
        ElseIf tastatur = "anzahl" Then
            text = tbanzahl.Text
            Length = tbanzahl.SelectionLength
            Start = tbanzahl.SelectionStart
            tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbanzahl.Text.Length - Length '/* Get the rest of text */
            tbanzahl.Text = tbanzahl.Text + "2" + text.Substring(Start + Length, Finish)
            tbanzahl.Select(Start + 1, 0)
        ElseIf tastatur = "kundengeld" Then
            text = tbkundengeld.Text
            Length = tbkundengeld.SelectionLength
            Start = tbkundengeld.SelectionStart
            tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbkundengeld.Text.Length - Length '/* Get the rest of text */
            tbkundengeld.Text = tbkundengeld.Text + "2" + text.Substring(Start + Length, Finish)
            tbkundengeld.Select(Start + 1, 0)
        ElseIf tastatur = "ean" Then
            text = tbartnr.Text
            Length = tbartnr.SelectionLength
            Start = tbartnr.SelectionStart
            tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbartnr.Text.Length - Length '/* Get the rest of text */
            tbartnr.Text = tbartnr.Text + "2" + text.Substring(Start + Length, Finish)
            tbartnr.Select(Start + 1, 0)
        End If
    End Sub

    ''' <summary>
    ''' Hides the keypad when the key loses focus, like the other keys.
    ''' </summary>
    Private Sub btn2_LostFocus(sender As Object, e As EventArgs) Handles btn2.LostFocus
        pntastatur.Visible = False
    End Sub

    Private Sub btn2_MouseDown(sender As Object, e As MouseEventArgs) Handles btn2.MouseDown
        If touch = True Then pntastatur.Visible = True
    End Sub

    ''' <summary>
    ''' Same insertion as btn2_Click, with "3" and the same four target boxes.
    ''' </summary>
    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        Dim text As String = ""
        Dim Length As Integer = 0
        Dim Start As Integer = 0
        Dim Finish As Integer = 0

        If tastatur = "geld" Then
            text = tbgeld.Text
            Length = tbgeld.SelectionLength
            Start = tbgeld.SelectionStart
            tbgeld.Text = tbgeld.Text.Substring(0, tbgeld.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbgeld.Text.Length - Length '/* Get the rest of text */
            ' Rebuilds the text as prefix + "3" + the unselected rest, then puts the caret just
            ' after the inserted digit.
            tbgeld.Text = tbgeld.Text + "3" + text.Substring(Start + Length, Finish)
            tbgeld.Select(Start + 1, 0)
        ElseIf tastatur = "anzahl" Then
            text = tbanzahl.Text
            Length = tbanzahl.SelectionLength
            Start = tbanzahl.SelectionStart
            tbanzahl.Text = tbanzahl.Text.Substring(0, tbanzahl.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbanzahl.Text.Length - Length '/* Get the rest of text */
            tbanzahl.Text = tbanzahl.Text + "3" + text.Substring(Start + Length, Finish)
            tbanzahl.Select(Start + 1, 0)
        ElseIf tastatur = "kundengeld" Then
            text = tbkundengeld.Text
            Length = tbkundengeld.SelectionLength
            Start = tbkundengeld.SelectionStart
            tbkundengeld.Text = tbkundengeld.Text.Substring(0, tbkundengeld.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbkundengeld.Text.Length - Length '/* Get the rest of text */
            tbkundengeld.Text = tbkundengeld.Text + "3" + text.Substring(Start + Length, Finish)
            tbkundengeld.Select(Start + 1, 0)
        ElseIf tastatur = "ean" Then
            text = tbartnr.Text
            Length = tbartnr.SelectionLength
            Start = tbartnr.SelectionStart
            tbartnr.Text = tbartnr.Text.Substring(0, tbartnr.SelectionStart) '/* Cut the text from 0 to cursor */
            Finish = text.Length - tbartnr.Text.Length - Length '/* Get the rest of text */
            tbartnr.Text = tbartnr.Text + "3" + text.Substring(Start + Length, Finish)
            tbartnr.Select(Start + 1, 0)
        End If
    End Sub

    Private Sub btn3_LostFocus(sender As Object, e As EventArgs) Handles btn3.LostFocus
        pntastatur.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the keypad shown in touch mode while this key is pressed.
    ''' </summary>
    Private Sub btn3_MouseDown(sender As Object, e As MouseEventArgs) Handles btn3.MouseDown
        If touch = True Then pntastatur.Visible = True
    End Sub


End Class
