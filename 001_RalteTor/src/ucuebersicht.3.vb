' Lists orders and other business documents from the database in two ways. Button1 loads every
' auftragzwei row of the type chosen in ComboBox1 whose date falls in the picked range into
' Form7's grid, adding a customer number, payment details and running totals to each row. The
' checkbox handlers reload this control's own grid with the types whose boxes are checked, then
' save the changed box's state to row 4 of einstellungen. All handlers use the class-wide
' sAppPath, dbfile, connections, commands and readers. Button1 reads the outer rows on con and
' runs each per-row lookup on con2, opening and closing con2 around every query.
Option Strict Off
Imports System.Data.SqlServerCe
Imports System.Data
Imports System.Drawing
Imports System.IO
Imports System.IO.File
Imports Ionic.Zip

Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the Form7 overview for one document type and date range. It stops early without
    ''' touching Form7 when no type is chosen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Lets pending UI messages run first, so the control is repainted before the checks and
        ' queries below block the thread.
        Application.DoEvents()
        If ComboBox1.Text = "" Then
            MsgBox("Bitte eine Auftragsart auswählen.")
            Exit Sub
        End If

        ' Rebuilds the database path from the folder of the running assembly. The trailing
        ' backslash is added only when it is missing, so a folder ending in bin always yields
        ' bin\db.sdf.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' With Option Strict Off, the text date plus time is converted back to a Date using the
        ' current culture. This sets the start picker to midnight and the end picker to the last
        ' second of its day, so both whole days are included.
        DateTimePicker10.Value = DateTimePicker10.Value.ToShortDateString & " 00:00:00"
        DateTimePicker2.Value = DateTimePicker2.Value.ToShortDateString & " 23:59:59"

        Application.DoEvents()
        Dim dtstart As New Date
        Dim dtend As New Date
        dtstart = DateTimePicker10.Value
        dtend = DateTimePicker2.Value

        Dim auftrgnr As String = ""
        Dim aa As Date
        Dim rgnr As String = ""
        Dim firma As String = ""
        Dim nname As String = ""
        Dim vname As String = ""
        Dim strasse As String = ""
        Dim hsnr As String = ""
        Dim plz As String = ""
        Dim ort As String = ""
        Dim land As String = ""
        Dim gesnetto As Double = 0
        Dim gessteuer As Double = 0
        Dim summenetto As Double = 0
        Dim summemwst As Double = 0
        Dim bezahlt As Integer = 0
        Dim kdnr As String = ""
        Dim anzzeilen As Integer = 0
        Dim c As Integer = 0

        ' Rows are cleared before filling because the counter c below starts at 0 and assumes the
        ' grid rows match the rows added in this pass.
        Form7.DGV.Rows.Clear()

        ' The wait cursor stays until the Try block ends. Form7 is shown right away and fills
        ' while the loop runs.
        Cursor = Cursors.WaitCursor

        Application.DoEvents()
        Form7.Show()
        Try
            Application.DoEvents()
            ' Selects every row of the chosen type with the newest id first. Single quotes are
            ' doubled so that a type containing an apostrophe still forms a valid string literal.
            cmd.CommandText = "select * from auftragzwei where art ='" & ComboBox1.Text.Replace("'", "''") & "' order by id DESC "
            ' con stays open for the whole outer read. Each per-row lookup below therefore goes
            ' through con2 instead.
            con.Open()

            reader = cmd.ExecuteReader
            While reader.Read
                ' These fields are not reset for each row; only kdnr is cleared at the end of the
                ' loop. A DBNull column therefore keeps the value from the previous row, except for
                ' the amounts and bezahlt, which fall back to 0, and rechnungsdatum, which falls
                ' back to an empty date that the date test rejects.
                If Not IsDBNull(reader.Item("id")) Then auftrgnr = reader.Item("id")
                If Not IsDBNull(reader.Item("rechnungsnummer")) Then rgnr = reader.Item("rechnungsnummer")
                If Not IsDBNull(reader.Item("firma")) Then firma = reader.Item("firma")
                If Not IsDBNull(reader.Item("nachname")) Then nname = reader.Item("nachname")
                If Not IsDBNull(reader.Item("vorname")) Then vname = reader.Item("vorname")
                If Not IsDBNull(reader.Item("strasse")) Then strasse = reader.Item("strasse")
                If Not IsDBNull(reader.Item("hausnummer")) Then hsnr = reader.Item("hausnummer")
                If Not IsDBNull(reader.Item("plz")) Then plz = reader.Item("plz")
                If Not IsDBNull(reader.Item("ort")) Then ort = reader.Item("ort")
                If Not IsDBNull(reader.Item("land")) Then land = reader.Item("land")
                ' Amounts fall back to 0 for a null column, so a row without totals adds nothing
                ' to the sums and shows zero in the grid.
                If Not IsDBNull(reader.Item("gesamtnetto")) Then gesnetto = reader.Item("gesamtnetto") Else gesnetto = 0
                If Not IsDBNull(reader.Item("gesamtsteuer")) Then gessteuer = reader.Item("gesamtsteuer") Else gessteuer = 0
                If Not IsDBNull(reader.Item("rechnungsdatum")) Then aa = reader.Item("rechnungsdatum") Else aa = Nothing
                ' bezahlt decides the payment branch further down: any nonzero value looks up the
                ' payment record, and 0 marks the row as open.
                If Not IsDBNull(reader.Item("bezahlt")) Then bezahlt = reader.Item("bezahlt") Else bezahlt = 0

                ' A row counts if its date lies from 00:00:00 of the first day up to 23:59:59 of
                ' the last day, as set above.
                If aa >= dtstart And aa <= dtend Then

                    Try
                        ' This is the first of three tries to find a customer number, matching
                        ' surname, first name, postcode and company exactly. The loop keeps the
                        ' Kundennummer of the last matching row, so with duplicate customers the
                        ' last one returned wins.
                        cmd2.CommandText = "select * from kunden where nachname ='" & nname.Replace("'", "''") & "' AND vorname ='" & vname.Replace("'", "''") & "' AND PLZ ='" & plz.Replace("'", "''") & "' AND firma ='" & firma.Replace("'", "''") & "'"
                        con2.Open()

                        reader2 = cmd2.ExecuteReader
                        While reader2.Read
                            If Not IsDBNull(reader2.Item("Kundennummer")) Then kdnr = reader2.Item("Kundennummer")
                        End While
                        reader2.Close()
                        con2.Close()
                    Catch ex As Exception
                        reader2.Close()
                        con2.Close()
                    End Try

                    ' This second try runs only when the first found nothing, matching the order's
                    ' street and postcode against the customer's LAStrasse and LAPLZ columns.
                    If kdnr = "" Then
                        Try
                            cmd2.CommandText = "select * from kunden where LAStrasse ='" & strasse.Replace("'", "''") & "' AND LAPLZ ='" & plz.Replace("'", "''") & "'"
                            con2.Open()

                            reader2 = cmd2.ExecuteReader
                            While reader2.Read
                                If Not IsDBNull(reader2.Item("Kundennummer")) Then kdnr = reader2.Item("Kundennummer")
                            End While
                            reader2.Close()
                            con2.Close()
                        Catch ex As Exception
                            reader2.Close()
                            con2.Close()
                        End Try
                    End If
                    ' The third try drops the company from the first match, so a customer stored
                    ' with a different or empty company can still be found. If all three fail, the
                    ' customer cell stays empty.
                    If kdnr = "" Then
                        Try
                            cmd2.CommandText = "select * from kunden where nachname ='" & nname.Replace("'", "''") & "' AND vorname ='" & vname.Replace("'", "''") & "' AND PLZ ='" & plz.Replace("'", "''") & "'"
                            con2.Open()

                            reader2 = cmd2.ExecuteReader
                            While reader2.Read
                                If Not IsDBNull(reader2.Item("Kundennummer")) Then kdnr = reader2.Item("Kundennummer")
                            End While
                            reader2.Close()
                            con2.Close()
                        Catch ex As Exception
                            reader2.Close()
                            con2.Close()
                        End Try
                    End If

                    ' The running sums are rounded to two decimals after each addition, so small
                    ' float errors do not build up. For example, 100.10 plus 19.019 gives 119.119,
                    ' which is stored as 119.12.
                    summenetto = Math.Round(summenetto + gesnetto, 2)
                    summemwst = Math.Round(summemwst + gessteuer, 2)

                    ' c counts only the rows inside the date range, so it always points at the row
                    ' just added, even though many reader rows may be skipped.
                    Form7.DGV.Rows.Add()
                    Form7.DGV.Rows(c).Cells(0).Value = auftrgnr
                    Form7.DGV.Rows(c).Cells(1).Value = ComboBox1.Text
                    Form7.DGV.Rows(c).Cells(2).Value = rgnr
                    Form7.DGV.Rows(c).Cells(3).Value = firma
                    Form7.DGV.Rows(c).Cells(4).Value = nname
                    Form7.DGV.Rows(c).Cells(5).Value = vname
                    Form7.DGV.Rows(c).Cells(6).Value = strasse
                    Form7.DGV.Rows(c).Cells(7).Value = hsnr
                    Form7.DGV.Rows(c).Cells(8).Value = plz
                    Form7.DGV.Rows(c).Cells(9).Value = ort
                    Form7.DGV.Rows(c).Cells(10).Value = land
                    ' The currency format "c2" uses the current culture's symbol and two decimals.
                    ' Cell 13 is the gross amount, so a net of 100 and a tax of 19 shows as 119 in
                    ' that currency.
                    Form7.DGV.Rows(c).Cells(11).Value = gesnetto.ToString("c2")
                    Form7.DGV.Rows(c).Cells(12).Value = gessteuer.ToString("c2")
                    Form7.DGV.Rows(c).Cells(13).Value = (gessteuer + gesnetto).ToString("c2")
                    ' The raw invoice date goes into cell 14. Cell 17 gets the customer number
                    ' found above, or an empty string.
                    Form7.DGV.Rows(c).Cells(14).Value = aa
                    Form7.DGV.Rows(c).Cells(17).Value = kdnr

                    ' The payment date starts empty on every loop pass. If no auftragbezahlt row
                    ' matches, the payment date cell stays blank.
                    Dim bezahltdatum As Object = Nothing
                    Dim bezahltmit1 As String = ""

                    ' Paid rows fetch the payment date and method by invoice number. If several
                    ' payment rows match, the last one read fills the cells.
                    If bezahlt <> 0 Then
                        Try
                            cmd2.CommandText = "select * from auftragbezahlt where rgnr ='" & rgnr.Replace("'", "''") & "'  "
                            con2.Open()

                            reader2 = cmd2.ExecuteReader
                            While reader2.Read
                                If Not IsDBNull(reader2.Item("datum")) Then bezahltdatum = reader2.Item("datum")
                                If Not IsDBNull(reader2.Item("bezahltmit")) Then bezahltmit1 = reader2.Item("bezahltmit")
                            End While
                            reader2.Close()
                            con2.Close()

                            ' These cells are filled and colored green only once the lookup has
                            ' finished without error. A row marked paid with no payment record
                            ' still turns green, with a blank date.
                            Form7.DGV.Rows(c).Cells(15).Value = bezahltdatum
                            Form7.DGV.Rows(c).Cells(16).Value = bezahltmit1
                            Form7.DGV.Rows(c).Cells(15).Style.BackColor = Color.PaleGreen
                            Form7.DGV.Rows(c).Cells(16).Style.BackColor = Color.PaleGreen


                        Catch ex As Exception
                            ' If the payment lookup throws, both cells stay uncolored and the
                            ' error is shown, and the loop carries on with the next row.
                            reader2.Close()
                            con2.Close()
                            MsgBox(ex.Message)
                        End Try
                    Else
                        ' Unpaid rows show "offen" in both the date and method columns instead of
                        ' a date.
                        Form7.DGV.Rows(c).Cells(15).Value = "offen"
                        Form7.DGV.Rows(c).Cells(16).Value = "offen"
                    End If

                    ' c and anzzeilen grow together. c indexes the grid, and anzzeilen feeds the
                    ' count label.
                    c = c + 1
                    anzzeilen = anzzeilen + 1
                End If
                ' The labels are refreshed after every reader row, including rows outside the date
                ' range, so Form7 shows the current totals while the loop runs. The "F2" format
                ' gives two decimals without a currency symbol.
                Form7.Label7.Text = summenetto.ToString("F2")
                Form7.Label9.Text = summemwst.ToString("F2")
                Form7.Label12.Text = (summemwst + summenetto).ToString("F2")
                Form7.lblanzahl.Text = "Anzahl: " & anzzeilen.ToString
                ' The customer number is cleared for each row so that the lookups start empty. The
                ' other fields are not cleared, as the comment above the loop describes.
                kdnr = ""
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' The reader may still be Nothing if the command failed before ExecuteReader returned,
            ' so it is closed only when present.
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox("fehler1.." & ex.Message & vbNewLine & ex.StackTrace)
        End Try
        ' The header labels below are set even after an error, so Form7 always names the type and
        ' the range it was asked for.
        Cursor = Cursors.Default

        Form7.Text = ComboBox1.Text & " - Auftragsübersicht"
        Form7.Label5.Text = ComboBox1.Text
        ' Only the date parts of the adjusted pickers are shown, so the added times do not appear
        ' in the labels.
        Form7.Label2.Text = DateTimePicker10.Value.Date.ToShortDateString
        Form7.Label4.Text = DateTimePicker2.Value.Date.ToShortDateString
        Application.DoEvents()
        Form7.Label3.Visible = True
        Form7.Label2.Visible = True
        Form7.Label4.Visible = True
        Form7.Label1.Visible = True
    End Sub

    ''' <summary>
    ''' On a left double-click in the grid, the context menu is shown first and then moved to the
    ''' pointer. MousePosition gives screen coordinates, which match the menu's Top and Left.
    ''' </summary>
    Private Sub auftragzweiDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles auftragzweiDataGridView.CellMouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ContextMenuStrip1.Show()
            ContextMenuStrip1.Top = MousePosition.Y
            ContextMenuStrip1.Left = MousePosition.X
        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid with every checked document type, then saves only the Angebot box's state.
    ''' The filter is built from all eight boxes, so the result does not depend on which box
    ''' changed.
    ''' </summary>
    Private Sub cbangebot_CheckedChanged(sender As Object, e As EventArgs) Handles cbangebot.CheckedChanged
        Dim strart As String = ""
        Dim strart1 As String = ""
        Dim strart2 As String = ""
        Dim strart3 As String = ""
        Dim strart4 As String = ""
        Dim strart5 As String = ""
        Dim strart6 As String = ""
        Dim strart7 As String = ""
        ' Each unchecked box leaves its variable empty, which adds an art = '' clause to the
        ' query. With no box checked, only rows whose type is an empty string match.
        If cbangebot.Checked = True Then
            strart = "Angebot"
        End If
        If cbmahnung.Checked = True Then
            strart7 = "Mahnung"
        End If
        If cbrechnung.Checked = True Then
            strart1 = "Rechnung"
        End If
        If cblieferschein.Checked = True Then
            strart2 = "Lieferschein"
        End If
        If cbbestellung.Checked = True Then
            strart3 = "Bestellung"
        End If
        If cbgutschrift.Checked = True Then
            strart4 = "Gutschrift"
        End If
        If cbkostenvoranschlag.Checked = True Then
            strart5 = "Kostenvoranschlag"
        End If
        If cbauftragsbestätigung.Checked = True Then
            strart6 = "Auftragsbestätigung"
        End If

        Application.DoEvents()

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Column 10 is shown with two fixed decimals. This is set before binding and applies to
        ' whatever that column holds after the reload.
        auftragzweiDataGridView.Columns(10).DefaultCellStyle.Format = "f2"
        Try
            Application.DoEvents()
            con.Open()
            ' The adapter's select command is pointed at con on every call, then the adapter fills
            ' a new DataSet. Binding that DataSet replaces the previous grid contents completely.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from auftragzwei where art ='" & strart & "' OR art ='" & strart1 & "' OR art ='" & strart3 & "' OR art ='" & strart2 & "' OR art ='" & strart4 & "' OR art ='" & strart6 & "' OR art ='" & strart5 & "' OR art ='" & strart7 & "' order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim dts As New DataSet
            myOleDbDataAdapter.Fill(dts, "auftragzwei")
            auftragzweiDataGridView.DataSource = dts
            auftragzweiDataGridView.DataMember = "auftragzwei"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The count is read even when loading failed, in which case it shows the rows of the
        ' previous binding.
        lblanzahl.Text = auftragzweiDataGridView.RowCount.ToString

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' The first command is created only so its empty CommandText can be passed to the second
        ' one, which is bound to the new conl for the settings database.
        cmdl = New SqlCeCommand
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        cmdl = New SqlCeCommand(cmdl.CommandText, conl)

        Try
            conl.Open()
            ' The Boolean is concatenated as its text, True or False, into column uc9an of
            ' settings row 4. This lets the checkbox state be read back later.
            cmdl.CommandText = "update einstellungen set uc9an= '" & cbangebot.Checked & "' where ID = '4'"
            cmdl.ExecuteNonQuery()
            conl.Close()
        Catch ex As Exception
            conl.Close()
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same reload as the Angebot handler. Only the saved column differs: the Rechnung box's state
    ''' goes to uc9rg.
    ''' </summary>
    Private Sub cbrechnung_CheckedChanged(sender As Object, e As EventArgs) Handles cbrechnung.CheckedChanged
        Dim strart As String = ""
        Dim strart1 As String = ""
        Dim strart2 As String = ""
        Dim strart3 As String = ""
        Dim strart4 As String = ""
        Dim strart5 As String = ""
        Dim strart6 As String = ""
        Dim strart7 As String = ""

        If cbangebot.Checked = True Then
            strart = "Angebot"
        End If
        If cbmahnung.Checked = True Then
            strart7 = "Mahnung"
        End If
        If cbrechnung.Checked = True Then
            strart1 = "Rechnung"
        End If
        If cblieferschein.Checked = True Then
            strart2 = "Lieferschein"
        End If
        If cbbestellung.Checked = True Then
            strart3 = "Bestellung"
        End If
        If cbgutschrift.Checked = True Then
            strart4 = "Gutschrift"
        End If
        If cbkostenvoranschlag.Checked = True Then
            strart5 = "Kostenvoranschlag"
        End If
        If cbauftragsbestätigung.Checked = True Then
            strart6 = "Auftragsbestätigung"
        End If

        Application.DoEvents()

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        auftragzweiDataGridView.Columns(10).DefaultCellStyle.Format = "f2"
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from auftragzwei where art ='" & strart & "' OR art ='" & strart1 & "' OR art ='" & strart3 & "' OR art ='" & strart2 & "' OR art ='" & strart4 & "' OR art ='" & strart6 & "' OR art ='" & strart5 & "' OR art ='" & strart7 & "' order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim dts As New DataSet
            myOleDbDataAdapter.Fill(dts, "auftragzwei")
            auftragzweiDataGridView.DataSource = dts
            auftragzweiDataGridView.DataMember = "auftragzwei"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        lblanzahl.Text = auftragzweiDataGridView.RowCount.ToString

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        cmdl = New SqlCeCommand
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        cmdl = New SqlCeCommand(cmdl.CommandText, conl)

        Try
            conl.Open()
            ' Stores the Rechnung box as the text True or False in settings row 4.
            cmdl.CommandText = "update einstellungen set uc9rg= '" & cbrechnung.Checked & "' where ID = '4' "
            cmdl.ExecuteNonQuery()
            conl.Close()
        Catch ex As Exception
            conl.Close()
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same reload as the other checkbox handlers, then saves the Gutschrift box's state to column
    ''' uc9gu.
    ''' </summary>
    Private Sub cbgutschrift_CheckedChanged(sender As Object, e As EventArgs) Handles cbgutschrift.CheckedChanged
        Dim strart As String = ""
        Dim strart1 As String = ""
        Dim strart2 As String = ""
        Dim strart3 As String = ""
        Dim strart4 As String = ""
        Dim strart5 As String = ""
        Dim strart6 As String = ""
        Dim strart7 As String = ""

        If cbangebot.Checked = True Then
            strart = "Angebot"
        End If
        If cbmahnung.Checked = True Then
            strart7 = "Mahnung"
        End If
        If cbrechnung.Checked = True Then
            strart1 = "Rechnung"
        End If
        If cblieferschein.Checked = True Then
            strart2 = "Lieferschein"
        End If
        If cbbestellung.Checked = True Then
            strart3 = "Bestellung"
        End If
        If cbgutschrift.Checked = True Then
            strart4 = "Gutschrift"
        End If
        If cbkostenvoranschlag.Checked = True Then
            strart5 = "Kostenvoranschlag"
        End If
        If cbauftragsbestätigung.Checked = True Then
            strart6 = "Auftragsbestätigung"
        End If

        Application.DoEvents()

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        auftragzweiDataGridView.Columns(10).DefaultCellStyle.Format = "f2"
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from auftragzwei where art ='" & strart & "' OR art ='" & strart1 & "' OR art ='" & strart3 & "' OR art ='" & strart2 & "' OR art ='" & strart4 & "' OR art ='" & strart6 & "' OR art ='" & strart5 & "' OR art ='" & strart7 & "' order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim dts As New DataSet
            myOleDbDataAdapter.Fill(dts, "auftragzwei")
            auftragzweiDataGridView.DataSource = dts
            auftragzweiDataGridView.DataMember = "auftragzwei"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        lblanzahl.Text = auftragzweiDataGridView.RowCount.ToString

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        cmdl = New SqlCeCommand
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        cmdl = New SqlCeCommand(cmdl.CommandText, conl)

        Try
            conl.Open()
            ' Only the Gutschrift column is written. The other boxes' saved states in row 4 are
            ' left as they were.
            cmdl.CommandText = "update einstellungen set uc9gu= '" & cbgutschrift.Checked & "' where ID = '4'"
            cmdl.ExecuteNonQuery()
            conl.Close()
        Catch ex As Exception
            conl.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same reload as the other checkbox handlers, then saves the Bestellung box's state to column
    ''' uc9be.
    ''' </summary>
    Private Sub cbbestellung_CheckedChanged(sender As Object, e As EventArgs) Handles cbbestellung.CheckedChanged
        Dim strart As String = ""
        Dim strart1 As String = ""
        Dim strart2 As String = ""
        Dim strart3 As String = ""
        Dim strart4 As String = ""
        Dim strart5 As String = ""
        Dim strart6 As String = ""
        Dim strart7 As String = ""

        If cbangebot.Checked = True Then
            strart = "Angebot"
        End If
        If cbmahnung.Checked = True Then
            strart7 = "Mahnung"
        End If
        If cbrechnung.Checked = True Then
            strart1 = "Rechnung"
        End If
        If cblieferschein.Checked = True Then
            strart2 = "Lieferschein"
        End If
        If cbbestellung.Checked = True Then
            strart3 = "Bestellung"
        End If
        If cbgutschrift.Checked = True Then
            strart4 = "Gutschrift"
        End If
        If cbkostenvoranschlag.Checked = True Then
            strart5 = "Kostenvoranschlag"
        End If
        If cbauftragsbestätigung.Checked = True Then
            strart6 = "Auftragsbestätigung"
        End If

        Application.DoEvents()

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        auftragzweiDataGridView.Columns(10).DefaultCellStyle.Format = "f2"
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from auftragzwei where art ='" & strart & "' OR art ='" & strart1 & "' OR art ='" & strart3 & "' OR art ='" & strart2 & "' OR art ='" & strart4 & "' OR art ='" & strart6 & "' OR art ='" & strart5 & "' OR art ='" & strart7 & "' order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim dts As New DataSet
            myOleDbDataAdapter.Fill(dts, "auftragzwei")
            auftragzweiDataGridView.DataSource = dts
            auftragzweiDataGridView.DataMember = "auftragzwei"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        lblanzahl.Text = auftragzweiDataGridView.RowCount.ToString

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        cmdl = New SqlCeCommand
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
        cmdl = New SqlCeCommand(cmdl.CommandText, conl)

        Try
            conl.Open()
            ' Writes True or False for the Bestellung box into settings row 4. An error here is
            ' shown, but the grid keeps the rows already loaded.
            cmdl.CommandText = "update einstellungen set uc9be= '" & cbbestellung.Checked & "' where ID = '4'"
            cmdl.ExecuteNonQuery()
            conl.Close()
        Catch ex As Exception
            conl.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
