' Handlers on the order grid of the overview control, sharing the class-level cmd, con and reader.
' Hovering over a row shows a multi-line panel in Label18 with the row's address fields plus
' contact data from two chained queries: the auftrag row gives the customer number, and that
' number selects the kunden row. The cellid field holds the id of the last row looked up, so the
' queries run again only when the pointer reaches a different row. Other handlers save the hover
' checkbox setting, apply a cash discount to the current row's amounts, write gross totals into
' visible rows, and start the invoice tool.
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient

Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    Private Sub auftragzweiDataGridView_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles auftragzweiDataGridView.CellMouseMove
        Try
            ' Columns 0, 1 and 11 and above, and an unchecked cbinfo, hide the panel; DoEvents
            ' lets the hidden label repaint before returning.
            If e.ColumnIndex <= 1 Or e.ColumnIndex >= 11 Or Not cbinfo.Checked Then
                Label18.Visible = False
                Application.DoEvents()
                Exit Sub
            End If
            ' Cell 12 holds the row id; while the pointer stays on the same row, the panel already
            ' shows its data.
            If cellid = CInt(auftragzweiDataGridView.Rows(e.RowIndex).Cells(12).Value) Then
                Exit Sub
            End If
            If Label18.Visible = False Then
                Label18.Visible = True
            End If
        Catch ex As Exception

        End Try
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Try

            Dim Auftraggeber As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(3).Value.ToString
            Dim Standort2 As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(4).Value.ToString
            Dim Standortx As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(5).Value.ToString
            Dim Anliefer_Ort As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(8).Value.ToString
            Dim Anliefer_Ort2 As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(9).Value.ToString
            Dim Anliefer_Straße As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(6).Value.ToString
            Dim Ansprechpartner3 As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(7).Value.ToString
            ' cellid is set before the queries run, so a failed lookup is not retried while the
            ' pointer stays on that row.
            cellid = CInt(auftragzweiDataGridView.Rows(e.RowIndex).Cells(12).Value)
            Dim auftragsart As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(2).Value.ToString
            Dim rg As String = auftragzweiDataGridView.Rows(e.RowIndex).Cells(1).Value.ToString


            Dim sKundennummer As String = ""
            Dim sTelefon As String = ""
            Dim shandy As String = ""
            Dim sfax As String = ""
            Dim smail As String = ""
            Dim srabatt As String = ""
            Dim ssonstiges As String = ""

            cmd.Parameters.Clear()
            ' The order is matched by type (cell 2) and number (cell 1); if several rows match,
            ' the last non-null customer number is kept.
            cmd.CommandText = "select * from auftrag where art = @art AND  rechnungsnummer = @rechnungsnummer"
            Dim pArt As DbParameter = cmd.CreateParameter()
            pArt.ParameterName = "@art"
            pArt.Value = auftragsart
            cmd.Parameters.Add(pArt)
            Dim pRg As DbParameter = cmd.CreateParameter()
            pRg.ParameterName = "@rechnungsnummer"
            pRg.Value = rg
            cmd.Parameters.Add(pRg)
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("kundennummer")) Then
                    sKundennummer = reader("kundennummer")
                End If
            Loop
            reader.Close()
            con.Close()
            cmd.Parameters.Clear()

            cmd.CommandText = "select * from kunden where Kundennummer = @kundennummer"
            Dim pKunde As DbParameter = cmd.CreateParameter()
            pKunde.ParameterName = "@kundennummer"
            pKunde.Value = sKundennummer
            cmd.Parameters.Add(pKunde)
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("Telefon")) Then
                    sTelefon = reader("Telefon")
                End If
                If Not IsDBNull(reader("handy")) Then
                    shandy = reader("handy")
                End If
                If Not IsDBNull(reader("Fax")) Then
                    sfax = reader("Fax")
                End If
                If Not IsDBNull(reader("eMail")) Then
                    smail = reader("eMail")
                End If

                ' A NULL discount shows as 0; if no customer row is found, srabatt stays as
                ' initialised and the label reads "Rabatt: %".
                If Not IsDBNull(reader("Rabatt")) Then
                    srabatt = reader("Rabatt")
                Else
                    srabatt = "0"
                End If
                If Not IsDBNull(reader("Sonstiges")) Then
                    ssonstiges = reader("Sonstiges")
                End If

            Loop
            reader.Close()
            con.Close()
            cmd.Parameters.Clear()

            ' Nine lines joined with CR LF: customer, two location lines, two delivery lines, then
            ' phone, mobile, fax, e-mail, discount and notes.
            Label18.Text = Auftraggeber & Chr(13) & Chr(10) & Standortx & " " & Standort2 & Chr(13) & Chr(10) & Anliefer_Straße & " " & Ansprechpartner3 & Chr(13) & Chr(10) & Anliefer_Ort & " " & Anliefer_Ort2 & Chr(13) & Chr(10) & "Telefon: " & sTelefon & Chr(13) & Chr(10) & "Mobil: " & shandy & Chr(13) & Chr(10) & "Fax: " & sfax & Chr(13) & Chr(10) & "eMail: " & smail & Chr(13) & Chr(10) & "Rabatt: " & srabatt & "%" & Chr(13) & Chr(10) & "Sonstiges: " & ssonstiges

        Catch ex As Exception
            ' Clears parameters and closes reader and connection so the shared command is reusable
            ' on the next hover.
            If cmd IsNot Nothing Then
                cmd.Parameters.Clear()
            End If
            reader.Close()
            con.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Stores the hover checkbox state in row ID 4 of einstellungen, always in the local SQL CE
    ''' file db.sdf next to the executable, through its own conl/cmdl pair.
    ''' </summary>
    Private Sub cbinfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbinfo.CheckedChanged
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        cmdl = New SqlCeCommand
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmdl = New SqlCeCommand(cmdl.CommandText, conl)
        Try
            conl.Open()
            ' CStr of a Boolean writes the text "True" or "False" into column y.
            cmdl.CommandText = "update einstellungen set y= '" & CStr(cbinfo.Checked) & "' where ID = '4'"
            cmdl.ExecuteNonQuery()
            conl.Close()
        Catch ex As Exception
            conl.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Dim skonto As Double = 0.0
        Try
            ' Non-numeric discount text shows a message and leaves the three amount boxes
            ' unchanged.
            skonto = CDbl(ComboBox2.Text)
        Catch ex As Exception
            MsgBox("Falscher Skonto.")
            Exit Sub
        End Try

        Try

            ' Cell 10 is the net amount and cell 13 the tax; their sum is the gross that the
            ' discount is taken from.
            Dim Nettopreis As Double = CDbl(auftragzweiDataGridView.CurrentRow.Cells(10).Value) + CDbl(auftragzweiDataGridView.CurrentRow.Cells(13).Value)

            Dim mwstpreis As Double = CDbl(auftragzweiDataGridView.CurrentRow.Cells(13).Value)
            Dim nettobetrag As Double = CDbl(auftragzweiDataGridView.CurrentRow.Cells(10).Value)

            Dim Weichbetrag As Double = Nettopreis / 100 * skonto
            Nettopreis = Nettopreis - Weichbetrag

            ' Example: net 100, tax 19, discount 2: gross 119 - 2.38 = 116.62, net 100 - 2 = 98,
            ' and the tax shown is 116.62 - 98 = 18.62.
            Dim nettobetragskonto As Double = nettobetrag - (nettobetrag / 100 * skonto)

            ' Tax is derived as discounted gross minus discounted net, not by discounting the tax
            ' cell separately.
            mwstpreis = (Nettopreis - nettobetragskonto)

            tbrgbetrag.Text = Nettopreis.ToString("n2")

            tbrgbetragmwst.Text = mwstpreis.ToString("n2")


            tbrgbetragnetto.Text = nettobetragskonto.ToString("n2")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes column 15 only for rows currently on screen, as net (cell 10) plus tax (cell 13)
    ''' in currency format.
    ''' </summary>
    Private Sub auftragzweiDataGridView_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles auftragzweiDataGridView.Scroll
        Dim rowcount As Integer = 0
        rowcount = auftragzweiDataGridView.RowCount
        Dim Gesamtpreis As Double = 0.0
        If rowcount >= 1 Then
            Try
                For i As Integer = 0 To rowcount
                    If auftragzweiDataGridView.Rows(i).Displayed Then


                        Try
                            Gesamtpreis = CDbl(auftragzweiDataGridView.Rows(i).Cells(10).Value) + CDbl(auftragzweiDataGridView.Rows(i).Cells(13).Value)
                        Catch ex As Exception

                        End Try
                        auftragzweiDataGridView.Rows(i).Cells(15).Value = Gesamtpreis.ToString("c2")
                    End If
                    ' Resetting per row means a row whose cells fail to convert shows 0 rather
                    ' than the previous row's total.
                    Gesamtpreis = 0.0
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub XRechnungErzeugenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XRechnungErzeugenToolStripMenuItem.Click
        Dim art As Integer = 0
        Dim auftragsart As String = ""
        Try
            auftragsart = auftragzweiDataGridView.CurrentRow.Cells(2).Value.ToString
            ' Cell 1 must convert to Integer; any failure reading type or number is reported as no
            ' order being selected.
            art = CInt(auftragzweiDataGridView.CurrentRow.Cells(1).Value)
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try


        ' Only rows of type "Rechnung" are passed on; other order types stop here with a message.
        If Not auftragsart = "Rechnung" Then
            MsgBox("Das ist keine Rechnung.")
            Exit Sub
        End If

        Dim fileName As String = "XRechnung.exe"
        Dim arguments As String = art.ToString
        ' The invoice number is the only command-line argument; the executable is named without a
        ' path.
        System.Diagnostics.Process.Start(fileName, arguments)
    End Sub

    Private Sub auftragzweiDataGridView_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles auftragzweiDataGridView.CellMouseUp


    End Sub
End Class
