' Loads the article picked in the dgv2 grid from the artikel table and shows its name,
' description, picture, stock, tax rate, cost and gross sale price, then reveals the sale
' controls. The click handler runs a parameterised query through a command, connection and reader
' held outside the method, and it opens and closes the connection itself on both success and
' failure. Prices are made gross with the tax percentage from Steuergruppe, so that column must be
' read before the cost and sale price are worked out. A key filter keeps the discount box to
' digits.
Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl


    Private Sub dgv2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv2.CellClick
        Dim preisgruppe As Double
        Dim steuergruppe As Double
        ' The cost, stock and tax labels are reset first, so a row with nulls in those columns
        ' shows zeros rather than the previous article's values.
        lblek.Text = "0,00"
        lblbestand.Text = "0"
        lblmwst.Text = "0"
        PictureBox1.ImageLocation = ""
        Try
            ' Lets pending UI messages run before the query blocks the UI thread.
            Application.DoEvents()
            cmd.Parameters.Clear()
            Dim idParameter As Common.DbParameter = cmd.CreateParameter()
            idParameter.ParameterName = "@id"
            ' The first grid cell holds the article id. An empty cell throws here and drops to the
            ' outer Catch, which clears the article and leaves the sale button disabled.
            idParameter.Value = dgv2.CurrentRow.Cells(0).Value.ToString
            cmd.Parameters.Add(idParameter)
            cmd.CommandText = "select * from artikel where id=@id "
            con.Open()
            reader = cmd.ExecuteReader
            ' The parameter is cleared once the reader is open, so the next use of the shared
            ' command starts without a stale @id.
            cmd.Parameters.Clear()
            ' If several rows match, each overwrites the fields in turn and the last row wins.
            While reader.Read
                Try
                    ' Each column sits in its own Try, so one bad value only affects its own
                    ' field.
                    If Not IsDBNull(reader("Bild")) Then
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
                        preisgruppe = reader("Preisgruppe")
                    End If

                Catch ex As Exception
                    preisgruppe = 0
                End Try
                Try
                    If Not IsDBNull(reader("Steuergruppe")) Then
                        ' Null or unreadable tax leaves steuergruppe at 0, so the prices below
                        ' stay net.
                        steuergruppe = reader("Steuergruppe")
                        lblmwst.Text = steuergruppe.ToString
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
                        ' Cost is shown gross, for example EKPreis 10 with tax 19 gives 10 + 1.9 =
                        ' 11.90, formatted to two decimals in the current culture.
                        lblek.Text = (CDbl(reader("EKPreis")) + ((CDbl(reader("EKPreis")) * steuergruppe) / 100)).ToString("N2")
                    End If

                Catch ex As Exception

                End Try
                Try
                    If Not IsDBNull(reader("Beschreibung")) Then
                        tbbeschreibung.Text = reader("Beschreibung")
                    End If

                Catch ex As Exception

                End Try

                ' Preisgruppe is the net sale price, for example 20 with tax 7 gives 1.4 + 20 =
                ' 21.40, and the quantity resets to 1.
                tbgeld.Text = ((preisgruppe * steuergruppe) / 100 + preisgruppe).ToString("N2")
                tbanzahl.Text = "1"


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            tbartikel.Text = ""
            tbgeld.Text = ""
            lblartikelid.Text = ""
            Button1.Enabled = False
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' Sale fields are revealed even when the query found no row.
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
    End Sub
    Private Sub dgv2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv2.CellContentClick

    End Sub

    Private Sub lblsteuer2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblsteuer2.TextChanged

    End Sub

    Private Sub cbrabatt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbrabatt.KeyPress

        Dim ASCIICode As Integer = Asc(e.KeyChar)
        ' Only the digits 0 to 9 (codes 48 to 57) and Backspace (8) get through, so a comma or
        ' minus sign is swallowed and the discount is typed as a whole number.
        If ASCIICode < 48 OrElse ASCIICode > 57 Then
            If ASCIICode <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
End Class
