' Loads rows of the auftragzwei table into auftragzweiDataGridView along three paths: reload
' filters by the document types ticked in the checkboxes, typing in globalekundensuche runs a LIKE
' search over many columns, and filter combines two user-chosen columns with two LIKE patterns.
' Each path opens the shared connection con, points the shared myOleDbSelectCommand at it, fills a
' fresh DataSet through myOleDbDataAdapter, binds the grid and closes con again, also in the error
' branch. Adding rows to the grid triggers offenerg, which uses a separate connection con2 and
' reader2 to total unpaid invoices into two labels.
Imports System.Data.Common
Imports System.IO
Imports Zen.Barcode
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Text.RegularExpressions

Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Each unticked checkbox leaves its string empty, so its OR clause compares art with an empty
    ''' string instead of dropping out; with every box unticked the query asks only for rows whose
    ''' art is empty.
    ''' </summary>
    Sub reload()
        Dim rechnung As String = ""
        Dim angebot As String = ""
        Dim lieferschein As String = ""
        Dim bestellung As String = ""
        Dim gutschrift As String = ""
        Dim kostenvoranschlag As String = ""
        Dim auftragsbestätigung As String = ""
        Dim mahnung As String = ""

        If cbangebot.Checked = True Then
            angebot = "Angebot"
        End If
        If cbmahnung.Checked = True Then
            mahnung = "Mahnung"
        End If
        If cbrechnung.Checked = True Then
            rechnung = "Rechnung"
        End If
        If cblieferschein.Checked = True Then
            lieferschein = "Lieferschein"
        End If
        If cbbestellung.Checked = True Then
            bestellung = "Bestellung"
        End If
        If cbgutschrift.Checked = True Then
            gutschrift = "Gutschrift"
        End If
        If cbkostenvoranschlag.Checked = True Then
            kostenvoranschlag = "Kostenvoranschlag"
        End If
        If cbauftragsbestätigung.Checked = True Then
            auftragsbestätigung = "Auftragsbestätigung"
        End If
        ' Lets pending window messages, such as the checkbox repaint, be processed before the
        ' query blocks the UI thread.
        Application.DoEvents()

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Column 10 must already exist before binding; "f2" shows two decimals, so 12.5 appears as
        ' 12.50 with the current culture's separator.
        auftragzweiDataGridView.Columns(10).DefaultCellStyle.Format = "f2"
        Try

            Application.DoEvents()


            con.Open()
            Me.myOleDbSelectCommand.Connection = con


            ' Example: with only Rechnung and Mahnung ticked, the text becomes art ='' OR art
            ' ='Rechnung' OR ... OR art ='Mahnung' order by id DESC, so the newest ids come first.
            myOleDbSelectCommand.CommandText = "select * from auftragzwei where art " & "='" & angebot & "' OR art " & "='" & rechnung & "' OR art " & "='" & bestellung & "' OR art " & "='" & lieferschein & "' OR art " & "='" & gutschrift & "' OR art " & "='" & auftragsbestätigung & "' OR art " & "='" & kostenvoranschlag & "' OR art " & "='" & mahnung & "'" & "order by id DESC "
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            Dim myData As New DataSet
            myOleDbDataAdapter.Fill(myData, "auftragzwei")

            auftragzweiDataGridView.DataSource = myData
            auftragzweiDataGridView.DataMember = "auftragzwei"

            con.Close()

        Catch ex As Exception
            ' Closing here as well keeps con closed, so the next con.Open in any of the three
            ' paths does not meet an already open connection.
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Counted after the Try block, so after a failed query it reports the rows the grid still
        ' held from before.
        lblanzahl.Text = auftragzweiDataGridView.RowCount.ToString

    End Sub


    Private Sub globalekundensuche_KeyPress(sender As Object, e As KeyPressEventArgs) Handles globalekundensuche.KeyPress

    End Sub

    ''' <summary>
    ''' Empty text shows every row with no ordering; any other text runs the parameterised search.
    ''' The DataSet table is named "kunden" although the rows come from auftragzwei.
    ''' </summary>
    Private Sub globalekundensuche_TextChanged(sender As Object, e As EventArgs) Handles globalekundensuche.TextChanged

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath & "db.sdf"
        If globalekundensuche.Text = "" Then
            Try

                Application.DoEvents()


                con.Open()
                Me.myOleDbSelectCommand.Connection = con

                myOleDbSelectCommand.CommandText = "select * from auftragzwei"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand


                Dim myData As New DataSet
                myOleDbDataAdapter.Fill(myData, "kunden")

                auftragzweiDataGridView.DataSource = myData
                auftragzweiDataGridView.DataMember = "kunden"


                con.Close()

            Catch ex As Exception
                con.Close()

                MsgBox(ex.Message)
            End Try
        Else
            Try

                Application.DoEvents()


                con.Open()
                Me.myOleDbSelectCommand.Connection = con


                ' The single @suche value is compared against all listed columns, so a row matches
                ' when any one of them contains the text.
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where rechnungsnummer like @suche or firma like @suche or nachname like @suche or vorname like @suche or strasse like @suche or hausnummer like @suche or plz like @suche or ort like @suche or artikel like @suche or beschreibung like @suche or lieferart like @suche or npreis like @suche or bpreis like @suche or gesamtnetto like @suche or gesamtsteuer like @suche or rechnungsbetrag like @suche or skonto like @suche or zahlungsbedingungen like @suche or art like @suche or rechnungsdatum like @suche or projektnummer like @suche order by id DESC "
                ' The command object is shared with reload and filter, so leftover parameters are
                ' removed before this one is added, and removed again after Fill so the plain
                ' reload query carries none.
                myOleDbSelectCommand.Parameters.Clear()
                Dim suchParameter As DbParameter = myOleDbSelectCommand.CreateParameter()
                suchParameter.ParameterName = "@suche"
                ' Wraps the text in wildcards: typing Mai gives %Mai%, which matches Mai anywhere
                ' in a column.
                suchParameter.Value = "%" & globalekundensuche.Text & "%"
                myOleDbSelectCommand.Parameters.Add(suchParameter)
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                Dim myData As New DataSet
                myOleDbDataAdapter.Fill(myData, "kunden")
                myOleDbSelectCommand.Parameters.Clear()

                auftragzweiDataGridView.DataSource = myData
                auftragzweiDataGridView.DataMember = "kunden"

                con.Close()
            Catch ex As Exception


                ' Failures show no message; clearing the text raises TextChanged again, which
                ' takes the empty branch and lists every row.
                con.Close()
                globalekundensuche.Text = ""

            End Try
        End If
    End Sub

    Private Sub auftragzweiDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles auftragzweiDataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Column names cannot be passed as parameters, so the two chosen names are pasted into the SQL
    ''' only after each has passed the ^\w+$ check (letters, digits, underscore only).
    ''' </summary>
    Private Sub filter()
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Try


            con.Open()
            Me.myOleDbSelectCommand.Connection = con

            If Not Regex.IsMatch(cbauswahla.Text, "^\w+$") OrElse Not Regex.IsMatch(cbauswahlb.Text, "^\w+$") Then
                ' Caught by the Catch below, which closes con and shows the generic message
                ' instead of this text.
                Throw New ArgumentException("Ungültige Spalte")
            End If

            myOleDbSelectCommand.CommandText = "select * from auftragzwei where " + cbauswahla.Text + " like @werta and " + cbauswahlb.Text + " like @wertb order by id DESC "
            myOleDbSelectCommand.Parameters.Clear()
            Dim parameterA As DbParameter = myOleDbSelectCommand.CreateParameter()
            parameterA.ParameterName = "@werta"
            ' An empty tba gives %%, which matches every non-null value, so that column
            ' effectively stops filtering.
            parameterA.Value = "%" & tba.Text & "%"
            myOleDbSelectCommand.Parameters.Add(parameterA)
            Dim parameterB As DbParameter = myOleDbSelectCommand.CreateParameter()
            parameterB.ParameterName = "@wertb"
            parameterB.Value = "%" & tbb.Text & "%"
            myOleDbSelectCommand.Parameters.Add(parameterB)
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand


            Dim myData As New DataSet
            myOleDbDataAdapter.Fill(myData, "kunden")
            myOleDbSelectCommand.Parameters.Clear()

            auftragzweiDataGridView.DataSource = myData
            auftragzweiDataGridView.DataMember = "kunden"


            con.Close()

        Catch ex As Exception


            con.Close()
            MsgBox("Bitte alle Felder richtig ausfüllen")
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        filter()
    End Sub

    ''' <summary>
    ''' Counts rows with bezahlt='false' and art='Rechnung' and adds up gesamtnetto and
    ''' gesamtsteuer, skipping NULL cells. Example: invoices of 100 + 19 and 50 + 9.5 give a count
    ''' of 2 and 178.50 shown as currency.
    ''' </summary>
    Private Sub offenerg()
        Dim rechnungsanzahl As Integer = 0
        Dim mwst As Double
        Dim netto As Double
        mwst = 0
        netto = 0
        Try

            cmd2.CommandText = "select * from auftragzwei where bezahlt='false' AND art='Rechnung' order by id DESC "
            con2.Open()

            reader2 = cmd2.ExecuteReader

            While reader2.Read

                rechnungsanzahl = rechnungsanzahl + 1

                If IsDBNull(reader2("gesamtnetto")) = False Then
                    netto = netto + CDbl(reader2("gesamtnetto"))
                End If
                If IsDBNull(reader2("gesamtsteuer")) = False Then
                    mwst = mwst + CDbl(reader2("gesamtsteuer"))
                End If

            End While
            ' The reader is closed before its connection; reader2 and con2 are fields, so both
            ' must be closed before the next call reuses them.
            reader2.Close()
            con2.Close()
        Catch ex As Exception
            con2.Close()

            MsgBox(ex.Message)
        End Try
        ' The labels are set after the Try block, so after an error they show the totals gathered
        ' up to the failing row.
        lbloffenerechnung.Text = rechnungsanzahl.ToString
        lbloffenerbetrag.Text = (mwst + netto).ToString("c2")
    End Sub

    ''' <summary>
    ''' Runs whenever rows are added to the grid, so the unpaid totals refresh after each rebinding;
    ''' any exception is ignored here.
    ''' </summary>
    Private Sub auftragzweiDataGridView_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles auftragzweiDataGridView.RowsAdded
        Try
            offenerg()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Button10 hides Panel1; nothing in this code shows it again.
        Panel1.Visible = False
    End Sub
End Class
