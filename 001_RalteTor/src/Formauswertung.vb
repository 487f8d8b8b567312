' Charts revenue for a chosen period. On load it reads a settings row from a local SQL Server CE
' file to learn which backend to use, then builds connection and command objects for that backend.
' It plots the net totals of auftragzwei rows whose art matches cbauswahl and whose invoice date
' lies in the picker range. Button1 redraws the chart either for all such rows or only for the
' customer picked in dgvkunden, whose name, city and house number are looked up in kunden and
' matched against the order rows. Every query reuses the shared con, cmd and reader fields, and
' each opens and closes con itself, so only one query can run at a time. Checkbox handlers keep
' the customer choice and the chart style choice mutually exclusive, and Button2 prints a screen
' snapshot of the form.
Imports System.IO.Path
Imports System.IO
Imports System.Reflection
Imports System.IO.File
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Public Class Formauswertung
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
          ByVal x As Integer, ByVal y As Integer, _
          ByVal Width As Integer, ByVal Height As Integer, _
          ByVal hdcSrc As IntPtr, ByVal xSrc As Integer, _
          ByVal ySrc As Integer, _
          ByVal dwRop As Int32) As Boolean
    Private Const SRCCOPY As Int32 = &HCC0020
    ''' <summary>
    ''' Holds the snapshot taken by PrintForm until PrintDocument1_PrintPage draws it, and is
    ''' disposed before each new snapshot replaces it.
    ''' </summary>
    Private formImage As Bitmap
    ''' <summary>
    ''' Appends one line, prefixed with the current date and time and "::", to debug.txt in the
    ''' directory of the running assembly. The file is opened in append mode, so earlier entries are
    ''' kept. The return value is always an empty string.
    ''' </summary>
    Function log(ByVal text As String) As String
        Dim filepath As String
        filepath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' GetDirectoryName returns the directory without a trailing separator, so one is added
        ' before the file name is appended.
        If (Not filepath.EndsWith("\")) Then
            filepath = filepath & "\"
        End If
        Dim filename As String = filepath + "debug.txt"

        Dim filestream As New StreamWriter(filename, True)
        Try
            filestream.WriteLine(Now + ":: " & text)
        Catch ex As Exception

        End Try
        filestream.Close()

        Return ""
    End Function

    ''' <summary>
    ''' Creates the parameter through the current cmd, so its provider type (SQL Server CE or MySQL)
    ''' matches the command that Load chose. Callers clear cmd.Parameters first, because each query
    ''' reuses the same command object.
    ''' </summary>
    Private Sub AddParameter(ByVal name As String, ByVal value As Object)
        Dim p As System.Data.Common.DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = value
        cmd.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' These fields are typed as provider-neutral Db* base classes, so Load can assign either SQL
    ''' Server CE or MySQL objects and the queries below run unchanged on both.
    ''' </summary>
    Public parameters As System.Data.Common.DbParameter
    Public parameters2 As System.Data.Common.DbParameter
    Public para1 As System.Data.Common.DbParameter
    Public para2 As System.Data.Common.DbParameter
    Public para3 As System.Data.Common.DbParameter
    Public para4 As System.Data.Common.DbParameter
    Public cmd As System.Data.Common.DbCommand
    Public reader As System.Data.Common.DbDataReader
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter

    Public con As System.Data.Common.DbConnection
    Public con2 As System.Data.Common.DbConnection
    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand
    ''' <summary>
    ''' Runs in two phases. First it always opens the local .sdf file to read the sqlauswahl
    ''' setting. Then it rebuilds con and cmd for the chosen backend and draws the initial chart,
    ''' using a start date one month back from now.
    ''' </summary>
    Private Sub Formauswertung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KundenTableAdapter.Fill(Me.DbDataSet3.kunden)
        Me.DateTimePicker1.Value = Now().AddMonths(-1)
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If (Not sAppPath.EndsWith("\")) Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & "db.sdf"

        cmd = New SqlServerCe.SqlCeCommand
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        ' The first New above yields an empty CommandText, so this line simply binds a fresh
        ' command to con.
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        Try
            System.Windows.Forms.Application.DoEvents()
            ' Settings row 4 holds the backend choice. If several rows match, the last non-null
            ' value read wins. If the query fails, sqlauswahl keeps whatever value it had before.
            cmd.CommandText = "select * from einstellungen where ID = '4'"

            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("sqlauswahl")) Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
            End While

            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try


        ' If the value is neither "sqlce" nor "mysql", neither branch runs, and cmd and con stay
        ' bound to the local SQL Server CE file used for the settings read.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand()
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter()
            cmd.Connection = con
            parameters = New SqlServerCe.SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The MySQL connection string is built entirely from the stored server settings (host,
            ' user, port, protocol, SSL mode, timeout and database). An empty setting yields an
            ' empty key value in the string.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand()
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter()
            cmd.Connection = con
            parameters = New MySql.Data.MySqlClient.MySqlParameter
        End If

        Dim date1 As Date = DateTimePicker1.Value
        Dim date2 As Date = DateTimePicker2.Value

        Dim nettobetrag As Double = 0
        Dim rdatum As Date

        lblgesamtumsatz.Text = ""


        ' Recreating the series here also gives Button1_Click a series named "Umsatz" to address
        ' before it clears and re-adds it.
        Chart1.Series.Clear()
        Chart1.Series.Add("Umsatz")

        Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Column

        Dim gesamtumsatz2 As Double = 0

        con.Open()
        Try
            cmd.Parameters.Clear()
            ' Every row of the selected art is fetched; the date range is applied in code below,
            ' not in SQL.
            cmd.CommandText = "select * from auftragzwei where art=@art"
            AddParameter("@art", cbauswahl.Text)

            reader = cmd.ExecuteReader()
            While reader.Read()
                ' Both values are reset for each row so that a null column does not carry over the
                ' previous row's value. Nothing for a Date is Date.MinValue, so a row with a null
                ' invoice date fails the range test below and is never charted.
                nettobetrag = 0
                rdatum = Nothing

                If Not IsDBNull(reader("gesamtnetto")) Then
                    nettobetrag = reader("gesamtnetto")
                End If

                If Not IsDBNull(reader("rechnungsdatum")) Then
                    rdatum = reader("rechnungsdatum")
                End If

                ' Only dates from the start of date1's day up to date2 count. date2 carries a
                ' time of day. AddDays(0) adds nothing.
                If rdatum >= date1.Date And rdatum <= date2.AddDays(0) Then
                    ' One point is added per invoice, with the invoice date as X, so several
                    ' invoices on the same day appear as separate points rather than being summed.
                    Chart1.Series("Umsatz").Points.AddXY(rdatum, nettobetrag)
                    gesamtumsatz2 = gesamtumsatz2 + nettobetrag

                End If

            End While
            ' The total is shown as a plain Double with the current culture's default formatting
            ' and no currency rounding.
            lblgesamtumsatz.Text = gesamtumsatz2.ToString()
            reader.Close()
            con.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
            reader.Close()
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Redraws the chart for the current picker range, either for all orders of the selected art
    ''' (cballe) or for the single customer picked in dgvkunden (cbkeiner).
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' cbkeiner's text is changed only by dgvkunden_CellMouseClick, so a checked box still
        ' labelled "keiner" means no customer has been picked, and nothing is drawn.
        If cbkeiner.Text = "keiner" And cbkeiner.Checked = True Then
            Exit Sub
        End If

        Dim date1 As Date = DateTimePicker1.Value
        Dim date2 As Date = DateTimePicker2.Value

        Dim nettobetrag As Double = 0
        Dim rechnungsdatum As Date
        Dim firma As String = ""
        Dim vorname As String = ""
        Dim nachname As String = ""
        Dim ort As String = ""
        Dim hausnummer As String = ""
        lblgesamtumsatz.Text = ""

        ' This needs the "Umsatz" series created by Load to exist; both branches below replace
        ' that series and set its type again.
        Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Column

        If cballe.Checked = True Then

            Chart1.Series.Clear()
            Chart1.Series.Add("Umsatz")

            ' Chart style follows the checkboxes: cbeinzellinie gives Line, cbliniegesamt gives
            ' Area and cbbalken gives Column. If none is checked, Line is used.
            If cbeinzellinie.Checked = True Then
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Line
            ElseIf cbliniegesamt.Checked = True Then
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Area
            ElseIf cbbalken.Checked = True Then
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Else
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Line
            End If

            Dim gesamtumsatz As Double = 0
            con.Open()
            Try
                cmd.Parameters.Clear()
                cmd.CommandText = "select * from auftragzwei where art=@art"
                AddParameter("@art", cbauswahl.Text)

                reader = cmd.ExecuteReader()
                While reader.Read()
                    nettobetrag = 0
                    rechnungsdatum = Nothing

                    If Not IsDBNull(reader("gesamtnetto")) Then
                        nettobetrag = reader("gesamtnetto")
                    End If

                    If Not IsDBNull(reader("rechnungsdatum")) Then
                        rechnungsdatum = reader("rechnungsdatum")
                    End If

                    ' Example: date1 at 15 March 14:30 becomes 15 March 00:00, so an invoice dated
                    ' 15 March 09:00 counts. With date2 at 20 March 10:00, an invoice at 20 March
                    ' 11:00 is left out.
                    If rechnungsdatum >= date1.Date And rechnungsdatum <= date2.AddDays(0) Then
                        Chart1.Series("Umsatz").Points.AddXY(rechnungsdatum, nettobetrag)
                        gesamtumsatz = gesamtumsatz + nettobetrag

                    End If

                End While
                lblgesamtumsatz.Text = gesamtumsatz.ToString()
                reader.Close()
                con.Close()

            Catch ex As Exception

                MsgBox(ex.Message)
                reader.Close()
                con.Close()
            End Try
        ElseIf cbkeiner.Checked = True Then

            ' Step one resolves the picked grid row to the customer's stored name and address
            ' fields. Step two uses those values to match order rows.
            Try


                con.Open()

                cmd.Parameters.Clear()
                cmd.CommandText = "select * from kunden where ID = @id"
                ' Column index 8 of the current grid row is taken as the kunden ID. The lookup
                ' depends on the grid's column order.
                AddParameter("@id", dgvkunden.CurrentRow.Cells(8).Value)


                reader = cmd.ExecuteReader()

                While reader.Read()

                    If Not IsDBNull(reader("firma")) Then
                        firma = reader("firma")
                    End If
                    If Not IsDBNull(reader("vorname")) Then
                        vorname = reader("vorname")
                    End If
                    If Not IsDBNull(reader("nachname")) Then
                        nachname = reader("nachname")
                    End If
                    ' The kunden column stadt is matched below against the auftragzwei column ort.
                    If Not IsDBNull(reader("stadt")) Then
                        ort = reader("stadt")
                    End If
                    If Not IsDBNull(reader("hausnummer")) Then
                        hausnummer = reader("hausnummer")
                    End If
                End While
                reader.Close()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                reader.Close()
                con.Close()
                ' Leaving here keeps the old chart, because the series is cleared only after the
                ' lookup succeeds.
                Exit Sub
            End Try


            Chart1.Series.Clear()
            Chart1.Series.Add("Umsatz")
            If cbeinzellinie.Checked = True Then
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Line
            ElseIf cbliniegesamt.Checked = True Then
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Area
            ElseIf cbbalken.Checked = True Then
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Else
                Chart1.Series("Umsatz").ChartType = DataVisualization.Charting.SeriesChartType.Line
            End If
            Dim gesamtumsatz As Double = 0

            con.Open()
            Try

                cmd.Parameters.Clear()
                ' Orders are tied to the customer by equal text in five fields, not by an ID. A
                ' customer column that was null is matched as an empty string, and if no kunden
                ' row was found, all five values are empty.
                cmd.CommandText = "select * from auftragzwei where firma = @firma AND vorname=@vorname AND nachname=@nachname AND ort=@ort AND hausnummer=@hausnummer AND art=@art "
                AddParameter("@firma", firma)
                AddParameter("@vorname", vorname)
                AddParameter("@nachname", nachname)
                AddParameter("@ort", ort)
                AddParameter("@hausnummer", hausnummer)
                AddParameter("@art", cbauswahl.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    nettobetrag = 0
                    rechnungsdatum = Nothing

                    If Not IsDBNull(reader("gesamtnetto")) Then
                        nettobetrag = reader("gesamtnetto")
                    End If

                    If Not IsDBNull(reader("rechnungsdatum")) Then
                        rechnungsdatum = reader("rechnungsdatum")
                    End If

                    If rechnungsdatum >= date1.Date And rechnungsdatum <= date2.AddDays(0) Then
                        Chart1.Series("Umsatz").Points.AddXY(rechnungsdatum, nettobetrag)
                        gesamtumsatz = gesamtumsatz + nettobetrag

                    End If

                End While
                lblgesamtumsatz.Text = gesamtumsatz.ToString()
                reader.Close()
                con.Close()

            Catch ex As Exception

                MsgBox(ex.Message)
                reader.Close()
                con.Close()
            End Try
        End If
    End Sub

    Private Sub Chart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.Click

    End Sub

    ''' <summary>
    ''' cbkeiner and cballe mirror each other. Setting one fires the other's handler, which writes
    ''' back a value the first box already has. Because Checked raises the event only on a change,
    ''' the pair settles after one round with exactly one box checked.
    ''' </summary>
    Private Sub cbkeiner_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbkeiner.CheckedChanged

        If cbkeiner.Checked = True Then
            cballe.Checked = False
        ElseIf cbkeiner.Checked = False Then
            cballe.Checked = True
        End If
    End Sub

    Private Sub cballe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cballe.CheckedChanged
        If cballe.Checked = True Then
            cbkeiner.Checked = False
        ElseIf cballe.Checked = False Then
            cbkeiner.Checked = True
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvkunden.CellContentClick

    End Sub


    ''' <summary>
    ''' Loads the clicked customer's company and name into cbkeiner's label and checks it, which
    ''' through cbkeiner_CheckedChanged unchecks cballe. The label is built as firma, a space,
    ''' vorname, a comma and a space, then nachname; for example the values A, B and C give "A B,
    ''' C".
    ''' </summary>
    Private Sub dgvkunden_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvkunden.CellMouseClick

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If (Not sAppPath.EndsWith("\")) Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & "db.sdf"

        Dim firma As String = ""
        Dim vorname As String = ""
        Dim nachname As String = ""

        con.Open()
        Try

            cmd.Parameters.Clear()
            cmd.CommandText = "select * from kunden where ID = @id"
            ' CurrentRow is used instead of e.RowIndex; the grid normally moves the current row to
            ' the clicked cell before this event fires.
            AddParameter("@id", dgvkunden.CurrentRow.Cells(8).Value)

            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("firma")) Then
                    firma = reader("firma")
                End If
                If Not IsDBNull(reader("vorname")) Then
                    vorname = reader("vorname")
                End If
                If Not IsDBNull(reader("nachname")) Then
                    nachname = reader("nachname")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            reader.Close()
            con.Close()
            ' On failure, cbkeiner's text and state are left unchanged.
            Exit Sub
        End Try
        cbkeiner.Text = firma & " " & vorname & ", " & nachname
        cbkeiner.Checked = True

    End Sub

    ''' <summary>
    ''' The three chart-style boxes act like radio buttons: checking one clears the other two. If a
    ''' user unchecks the only checked box, the last test checks it again, so one box always stays
    ''' checked.
    ''' </summary>
    Private Sub cbbalken_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbalken.CheckedChanged
        If cbbalken.Checked = True Then
            cbeinzellinie.Checked = False
            cbliniegesamt.Checked = False
        End If

        If cbbalken.Checked = False And cbeinzellinie.Checked = False And cbliniegesamt.Checked = False Then
            cbbalken.Checked = True
        End If
    End Sub

    Private Sub cbliniegesamt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbliniegesamt.CheckedChanged
        If cbliniegesamt.Checked = True Then
            cbeinzellinie.Checked = False
            cbbalken.Checked = False
        End If

        If cbbalken.Checked = False And cbeinzellinie.Checked = False And cbliniegesamt.Checked = False Then
            cbliniegesamt.Checked = True
        End If
    End Sub

    Private Sub cbeinzellinie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbeinzellinie.CheckedChanged
        If cbeinzellinie.Checked = True Then
            cbbalken.Checked = False
            cbliniegesamt.Checked = False
        End If

        If cbbalken.Checked = False And cbeinzellinie.Checked = False And cbliniegesamt.Checked = False Then
            cbeinzellinie.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The snapshot is taken only after the print dialog returns OK, so cancelling prints nothing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If (PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            PrintForm()
        End If
    End Sub
    ''' <summary>
    ''' Captures the form's client area from the screen into formImage, then starts printing.
    ''' PrintDocument1_PrintPage draws that stored image.
    ''' </summary>
    Public Sub PrintForm()

        Dim gr As Graphics = Me.CreateGraphics()
        If formImage IsNot Nothing Then formImage.Dispose()
        ' The bitmap is sized to the whole form including its border, but only the client area is
        ' copied into it, starting at its top-left corner.
        formImage = New Bitmap(Me.Width, Me.Height, gr)
        Dim mGraphics As Graphics = Graphics.FromImage(formImage)
        Dim dc1 As IntPtr = gr.GetHdc
        Dim dc2 As IntPtr = mGraphics.GetHdc
        gr.ReleaseHdc(dc1)
        gr.Dispose()
        mGraphics.ReleaseHdc(dc2)
        ' Lets pending paint messages run so that the area just covered by the print dialog is
        ' redrawn before the screen is copied.
        Application.DoEvents()
        ' CopyFromScreen copies whatever is visible on screen at the form's position, so any
        ' window overlapping the form at this moment ends up in the printout.
        mGraphics.CopyFromScreen(Me.PointToScreen(Me.ClientRectangle.Location), Point.Empty, Me.ClientRectangle.Size)
        mGraphics.Dispose()


        PrintDocument1.Print()
        gr.Dispose()
    End Sub


    ''' <summary>
    ''' Draws the snapshot unscaled at the page's top-left origin and leaves HasMorePages unset, so
    ''' the output is always a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(Me.formImage, 0, 0)
    End Sub
End Class
