''' <summary>
''' Lists repair orders in a grid and acts on the selected row through its menu: delete the order,
''' load it into the repair editor, turn it into a regular order, print a two-page form, or prefill
''' an SMS. On Load it reads the backend choice from the local SQL Server Compact file and builds
''' the commands, connections and adapters for either SQL Server Compact or MySQL into the public
''' fields. The handlers then reuse those fields through the provider-neutral Db* base types. Load
''' must therefore run before any menu handler, because until then cmd, con and the adapters are
''' Nothing. Every query opens the shared con and closes it again before the next one opens it.
''' Results are written straight into controls on other user controls of Form1.
''' </summary>
Public Class ucreparaturauftraege
    Public parameters As System.Data.Common.DbParameter
    Public cmd As System.Data.Common.DbCommand
    Public reader As System.Data.Common.DbDataReader
    ''' <summary>
    ''' Recomputed from the running assembly's directory, with a trailing backslash, before each
    ''' use, so the initial value is never used to build a path.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Shared by every handler. Each query opens and closes it, so two queries must never run on it
    ''' at the same time. For MySQL it is replaced in Load, so its type depends on the chosen
    ''' backend.
    ''' </summary>
    Public con As System.Data.Common.DbConnection
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter
    ''' <summary>
    ''' Paired with myOleDbDataAdapter to fill the grid. It holds a SqlCeCommand or a MySqlCommand,
    ''' whichever Load created for the chosen backend.
    ''' </summary>
    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
    ''' <summary>
    ''' Gets its own connection with the same connection string as con, so it can be opened
    ''' independently of the shared connection.
    ''' </summary>
    Public con2 As System.Data.Common.DbConnection
    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand
    Private Sub ucreparaturauftraege_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Finds the folder of the running assembly. Adding the backslash makes "db.sdf" a file
        ' inside that folder: "C:\Prog" becomes "C:\Prog\db.sdf" instead of "C:\Progdb.sdf".
        sAppPath = System.IO.Path.GetDirectoryName( _
System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath + "db.sdf"
        ' The first command exists only to hand its empty CommandText to the second constructor,
        ' which binds the new command to con. The same pattern repeats in both provider branches
        ' below.
        cmd = New SqlServerCe.SqlCeCommand
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()
            ' The backend choice is always read from the local SQL Server Compact file, whatever
            ' backend is used afterwards. If several rows matched ID '4', the last non-null
            ' sqlauswahl would win.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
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
        ' Rebuilds every command, connection and adapter for the selected backend. All later code
        ' uses only the DbCommand, DbConnection and DbDataAdapter base types, so the handlers need
        ' no backend checks of their own.
        If pw.sqlauswahl = "sqlce" Then

            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter

            cmd.Connection = con

            parameters = New SqlServerCe.SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The MySQL connection string is put together from settings values that Load itself
            ' does not read; they must already be set when this line runs.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter

            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter

            cmd.Connection = con

            parameters = New MySql.Data.MySqlClient.MySqlParameter
        End If
        Try
            ' Loads every row of reparaturauftrag into a fresh DataSet and binds it through
            ' Form1's instance of this control. Any failure, including myOleDbSelectCommand being
            ' Nothing, is swallowed and leaves the grid unbound.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from reparaturauftrag"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As DataSet = New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "reparaturauftrag")
            Form1.Ucreparaturauftraege1.DataGridView1.DataSource = myDataSet
            Form1.Ucreparaturauftraege1.DataGridView1.DataMember = "reparaturauftrag"
        Catch ex As Exception

        End Try

        ' Sorts descending by the column at index 25. This runs outside the Try, so if the fill
        ' failed and the grid has fewer than 26 columns, Columns(25) throws out of Load.
        Form1.Ucreparaturauftraege1.DataGridView1.Sort(Form1.Ucreparaturauftraege1.DataGridView1.Columns(25), System.ComponentModel.ListSortDirection.Descending)
        sAppPath = System.IO.Path.GetDirectoryName( _
 System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        Try
            ' Restores column widths from ucrepa.ini, one line per column in grid order, and the
            ' second StreamReader argument detects the encoding from a byte order mark. Each line
            ' is converted to an Integer implicitly. A missing file or an unconvertible line ends
            ' the restore silently, and the widths already set are kept.
            Dim filename As String = sAppPath + "ucrepa.ini"
            Using sr As New System.IO.StreamReader(filename, True)
                Dim i As Integer
                For i = 0 To DataGridView1.ColumnCount - 1
                    DataGridView1.Columns(i).Width = sr.ReadLine()
                Next
                sr.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub
    Private Sub AuftragsnummerParameterSetzen(ByVal auftragsnr As String)
        cmd.Parameters.Clear()
        Dim param As System.Data.Common.DbParameter = cmd.CreateParameter()
        param.ParameterName = "@auftragsnummer"
        param.Value = auftragsnr
        cmd.Parameters.Add(param)
    End Sub
    Private Sub ReparaturauftragLöschenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReparaturauftragLöschenToolStripMenuItem.Click
        Dim adatum As Integer = 0
        Dim i As Integer
        Try
            ' The first cell must convert to an Integer. If no row is selected, the cell is empty
            ' or the text is not a number, the handler exits without any message.
            i = CType(DataGridView1.CurrentRow.Cells(0).Value.ToString, Integer)
        Catch ex As Exception
            Exit Sub
        End Try
        ' adatum is an Integer, so the value put into the two DELETE statements below is always a
        ' plain number.
        adatum = DataGridView1.CurrentRow.Cells(0).Value.ToString
        ' Deletion happens only on Yes; answering No reaches the empty branch and does nothing.
        If MsgBox("Soll der Auftrag mit der Nr.: " & adatum & " wirklich gelöscht werden?", MsgBoxStyle.YesNo, "Auftrag löschen?") = MsgBoxResult.No Then
        Else
            sAppPath = System.IO.Path.GetDirectoryName( _
                System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath = sAppPath + "\"
            End If
            dbfile = sAppPath + "db.sdf"
            Try
                con.Open()
                ' The positions in reparatur are deleted before the order row in reparaturauftrag,
                ' both matched by order number. The two statements run separately, so if the
                ' second fails the positions stay deleted and the error is shown.
                cmd.CommandText = "delete from reparatur where auftragsnummer = " & adatum & ""
                cmd.ExecuteNonQuery()
                cmd.CommandText = "delete from reparaturauftrag where auftragsnummer = " & adatum & ""
                cmd.ExecuteNonQuery()
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
            ' Reloads the whole table so the deleted order disappears. Unlike Load, this fill is
            ' not inside a Try and does not sort again, so an error here leaves the handler.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from reparaturauftrag"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As DataSet = New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "reparaturauftrag")
            Form1.Ucreparaturauftraege1.DataGridView1.DataSource = myDataSet
            Form1.Ucreparaturauftraege1.DataGridView1.DataMember = "reparaturauftrag"

        End If
    End Sub
    Private Sub ReparaturauftragWeiterbearbeitenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReparaturauftragWeiterbearbeitenToolStripMenuItem.Click
        Dim auftragsnr As String = ""
        Try
            ' The order number is kept as text. With no current row or a null cell, ToString
            ' throws and the user is asked to select an order first.
            auftragsnr = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try
        ' Clears the positions grid and sets the four total fields to "0" before loading. If the
        ' queries below fail, no positions or totals from the previously shown order remain.
        Form1.Ucreparatur1.dgvauftrag.Rows.Clear()
        Form1.Ucreparatur1.tbnetto.Text = "0"
        Form1.Ucreparatur1.tbsteuer.Text = "0"
        Form1.Ucreparatur1.tbrgbetrag.Text = "0"
        Form1.Ucreparatur1.gesamtpreislabel.Text = "0"
        Dim zaehler As Integer = 0
        'eigene variablen für ausgabe
        Dim artikelnummer, fehler, anzahl, verkaufspreis, ertrag, steuer, nach, brutto, artikelbild, einheit, preistotal, preistotalsteuer, prabatt, rabatt As String
        zaehler = 0
        artikelnummer = ""
        fehler = ""
        anzahl = ""
        verkaufspreis = ""
        ertrag = ""
        steuer = ""
        nach = ""
        brutto = ""
        preistotal = ""
        preistotalsteuer = ""
        prabatt = ""
        rabatt = ""
        artikelbild = ""
        einheit = ""
        sAppPath = System.IO.Path.GetDirectoryName( _
                        System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath + "db.sdf"
        ' The editor is made visible and DoEvents lets it paint before the queries run on the UI
        ' thread.
        Form1.Ucreparatur1.Visible = True
        Application.DoEvents()
        Dim aktuell As Date = Now
        Form1.Ucreparatur1.lblrepauftragsnummer.Text = auftragsnr
        Try
            Application.DoEvents()
            ' Loads the order header. Each non-null column overwrites its editor control. A null
            ' column leaves whatever the control already showed, because the address and device
            ' fields are not cleared beforehand. Date columns go straight into the DateTimePicker
            ' values.
            cmd.CommandText = "select * from reparaturauftrag where auftragsnummer = @auftragsnummer "
            AuftragsnummerParameterSetzen(auftragsnr)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kundennummer")) Then
                    Form1.Ucreparatur1.tbkdnr.Text = reader("kundennummer")
                End If
                If Not IsDBNull(reader("firma")) Then
                    Form1.Ucreparatur1.tbfirma.Text = reader("firma")
                End If
                If Not IsDBNull(reader("hausnummer")) Then
                    Form1.Ucreparatur1.tbhausnr.Text = reader("hausnummer")
                End If
                If Not IsDBNull(reader("name")) Then
                    Form1.Ucreparatur1.tbname.Text = reader("name")
                End If
                If Not IsDBNull(reader("vorname")) Then
                    Form1.Ucreparatur1.tbvorname.Text = reader("vorname")
                End If
                If Not IsDBNull(reader("strasse")) Then
                    Form1.Ucreparatur1.tbstrasse.Text = reader("strasse")
                End If
                If Not IsDBNull(reader("plz")) Then
                    Form1.Ucreparatur1.tbplz.Text = reader("plz")
                End If
                If Not IsDBNull(reader("ort")) Then
                    Form1.Ucreparatur1.tbort.Text = reader("ort")
                End If
                If Not IsDBNull(reader("telefon")) Then
                    Form1.Ucreparatur1.tbtelefon.Text = reader("telefon")
                End If
                If Not IsDBNull(reader("email")) Then
                    Form1.Ucreparatur1.tbemail.Text = reader("email")
                End If
                If Not IsDBNull(reader("datum")) Then
                    Form1.Ucreparatur1.DateTimePicker1.Value = reader("datum")
                End If
                If Not IsDBNull(reader("angenommenvon")) Then
                    Form1.Ucreparatur1.tbangenommen.Text = reader("angenommenvon")
                End If
                If Not IsDBNull(reader("lieferdatum")) Then
                    Form1.Ucreparatur1.DateTimePicker2.Value = reader("lieferdatum")
                End If
                If Not IsDBNull(reader("geraet")) Then
                    Form1.Ucreparatur1.tbgeraet.Text = reader("geraet")
                End If
                If Not IsDBNull(reader("seriennummer")) Then
                    Form1.Ucreparatur1.tbseriennummer.Text = reader("seriennummer")
                End If
                If Not IsDBNull(reader("bemerkung")) Then
                    Form1.Ucreparatur1.tbbemerkung.Text = reader("bemerkung")
                End If
                If Not IsDBNull(reader("zubehoer")) Then
                    Form1.Ucreparatur1.tbzubehoer.Text = reader("zubehoer")
                End If
                If Not IsDBNull(reader("passwort")) Then
                    Form1.Ucreparatur1.tbpasswort.Text = reader("passwort")
                End If
                If Not IsDBNull(reader("reparaturmax")) Then
                    Form1.Ucreparatur1.cbrepmax.Text = reader("reparaturmax")
                End If
                If Not IsDBNull(reader("cbausgeliefertam")) Then
                    ' The column value is converted implicitly to Boolean for the checkbox.
                    Form1.Ucreparatur1.cbausgeliefertam.Checked = reader("cbausgeliefertam")
                End If
                If Not IsDBNull(reader("auslieferdatum")) Then
                    Form1.Ucreparatur1.DateTimePicker3.Value = reader("auslieferdatum")
                End If
                If Not IsDBNull(reader("schadensbeschreibung")) Then
                    Form1.Ucreparatur1.tbschadensbeschreibung.Text = reader("schadensbeschreibung")
                End If
                If Not IsDBNull(reader("mobil")) Then
                    Form1.Ucreparatur1.tbmobil.Text = reader("mobil")
                End If
            End While
            con.Close()
            reader.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
            ' The leading "1" tells this header error apart from the positions error reported
            ' further down.
            MsgBox("1" & ex.Message)
        End Try
        Try
            ' The running values are reset only once before the loop. If a column is null in one
            ' row, that row takes the value from the previous row.
            zaehler = 0
            artikelnummer = ""
            fehler = ""
            anzahl = ""
            verkaufspreis = ""
            ertrag = ""
            steuer = ""
            nach = ""
            brutto = ""
            preistotal = ""
            preistotalsteuer = ""
            prabatt = ""
            rabatt = ""
            artikelbild = ""
            einheit = ""
            Application.DoEvents()
            ' The same command text pattern is used again with the parameter set afresh, because
            ' AuftragsnummerParameterSetzen clears the collection first.
            cmd.CommandText = "select * from reparatur where auftragsnummer = @auftragsnummer "
            AuftragsnummerParameterSetzen(auftragsnr)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("artikelnummer")) Then
                    artikelnummer = reader("artikelnummer")
                End If
                If Not IsDBNull(reader("artikel")) Then
                    fehler = reader("artikel")
                End If
                If Not IsDBNull(reader("beschreibung")) Then
                    anzahl = reader("beschreibung")
                End If
                If Not IsDBNull(reader("preis")) Then
                    verkaufspreis = reader("preis")
                End If
                If Not IsDBNull(reader("anzahl")) Then
                    ertrag = reader("anzahl")
                End If
                If Not IsDBNull(reader("steuer")) Then
                    steuer = reader("steuer")
                End If
                If Not IsDBNull(reader("prabatt")) Then
                    prabatt = reader("prabatt")
                End If
                If Not IsDBNull(reader("rabatt")) Then
                    rabatt = reader("rabatt")
                End If
                If Not IsDBNull(reader("artikelbild")) Then
                    artikelbild = reader("artikelbild")
                End If
                If Not IsDBNull(reader("einheit")) Then
                    einheit = reader("einheit")
                End If
                ' rabatt is subtracted as an amount and prabatt is only carried into the grid.
                ' Example: verkaufspreis 10, ertrag 3, rabatt 5, steuer 19 gives preistotal 25.00,
                ' preistotalsteuer 29.75 and nach 4.75. If a needed column is null in the first
                ' row, CDbl("") throws and the error box ends the load.
                preistotal = (((CDbl(verkaufspreis) * CDbl(ertrag)) - CDbl(rabatt))).ToString("0.00")
                preistotalsteuer = ((CDbl(preistotal) * ((CDbl(steuer) / 100) + 1))).ToString("0.00")
                nach = (CDbl(preistotalsteuer) - CDbl(preistotal)).ToString("0.00")

                ' The grid columns in order are: counter, artikelnummer, fehler, anzahl,
                ' verkaufspreis, ertrag, steuer, nach (index 7), preistotal (8), preistotalsteuer
                ' (9), prabatt, rabatt, artikelbild, einheit. The totals below depend on indexes 7
                ' and 8.
                Form1.Ucreparatur1.dgvauftrag.Rows.Add(New Object() {zaehler, artikelnummer, fehler, anzahl, verkaufspreis, ertrag, steuer, nach, preistotal, preistotalsteuer, prabatt, rabatt, artikelbild, einheit})
                zaehler = zaehler + 1
            End While
            Dim bruttogesamt As Double
            Dim steuergesamt As Double
            Dim nettogesamt As Double
            nettogesamt = 0
            steuergesamt = 0
            Dim row As Integer
            ' Totals are summed from the grid rather than from the loop variables, so they cover
            ' every row added. Net comes from column 8 and tax from column 7; in the example,
            ' 25.00 and 4.75 give 29.75 gross.
            For row = 0 To (Form1.Ucreparatur1.dgvauftrag.Rows.Count) - 1
                nettogesamt = CDbl(nettogesamt) + CDbl(Form1.Ucreparatur1.dgvauftrag.Item(8, row).Value)
                steuergesamt = CDbl(steuergesamt) + CDbl(Form1.Ucreparatur1.dgvauftrag.Item(7, row).Value)
            Next
            bruttogesamt = CDbl(nettogesamt) + CDbl(steuergesamt)

            ' The totals are written with CStr and no fixed format, so 29.75 shows as "29.75" and
            ' 30 as "30". gesamtpreislabel shows the net sum.
            Form1.Ucreparatur1.tbrgbetrag.Text = CStr(bruttogesamt)
            Form1.Ucreparatur1.tbsteuer.Text = CStr(steuergesamt)
            Form1.Ucreparatur1.tbnetto.Text = CStr(nettogesamt)
            Form1.Ucreparatur1.gesamtpreislabel.Text = CStr(nettogesamt)
            con.Close()
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Leaves cmd without parameters, so later queries on the shared command do not carry over
        ' @auftragsnummer.
        cmd.Parameters.Clear()

    End Sub

    Private Sub AuftragErzeugenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuftragErzeugenToolStripMenuItem.Click
        Dim auftragsnr As String = ""
        Try
            ' Same selection check as the editor handler: without a usable current row the user is
            ' asked to pick an order.
            auftragsnr = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""
        ' DataSource must be set to Nothing before Rows.Clear, because a data-bound DataGridView
        ' does not allow its rows to be cleared.
        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()

        Dim zaehler As Integer = 0

        Dim artikelnummer, fehler, besch, preis, anzahl, steuer, nach, brutto, rab, prab, bild, einheit As String

        zaehler = 0
        artikelnummer = ""
        fehler = ""
        besch = ""
        preis = ""
        anzahl = ""
        steuer = ""
        nach = ""
        brutto = ""
        Dim nettogesamt As Double = 0
        Dim bruttogesamt As Double = 0
        Dim steuergesamt As Double = 0
        rab = ""
        prab = ""
        bild = ""
        einheit = ""
        Dim ertrag As Double
        Dim seriennummer, geraet As String
        seriennummer = ""
        geraet = ""
        sAppPath = System.IO.Path.GetDirectoryName( _
                        System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath + "db.sdf"
        ' The order-creation control is shown in place of Ucuebersicht2, and DoEvents repaints
        ' before loading.
        Form1.Ucauftragzwei.Button5.Enabled = True
        Form1.Ucuebersicht2.Visible = False
        Form1.Ucauftragzwei.Visible = True
        Application.DoEvents()
        Dim aktuell As Date = Now
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from reparaturauftrag where auftragsnummer = @auftragsnummer "
            AuftragsnummerParameterSetzen(auftragsnr)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                ' Unlike the editor handler, a null column here clears the matching field, so no
                ' customer data from an earlier order remains. The exception is kundennummer,
                ' which keeps its previous text.
                If Not IsDBNull(reader("kundennummer")) Then
                    Form1.Ucauftragzwei.KundennummerTextBox.Text = reader("kundennummer")
                End If
                If Not IsDBNull(reader("firma")) Then
                    Form1.Ucauftragzwei.FirmaTextBox.Text = reader("firma")
                Else
                    Form1.Ucauftragzwei.FirmaTextBox.Text = ""
                End If
                If Not IsDBNull(reader("hausnummer")) Then
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = reader("hausnummer")
                Else
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = ""
                End If
                If Not IsDBNull(reader("name")) Then
                    Form1.Ucauftragzwei.NachnameTextBox.Text = reader("name")
                Else
                    Form1.Ucauftragzwei.NachnameTextBox.Text = ""
                End If
                If Not IsDBNull(reader("vorname")) Then
                    Form1.Ucauftragzwei.VornameTextBox.Text = reader("vorname")
                Else
                    Form1.Ucauftragzwei.VornameTextBox.Text = ""
                End If
                If Not IsDBNull(reader("strasse")) Then
                    Form1.Ucauftragzwei.StrasseTextBox.Text = reader("strasse")
                Else
                    Form1.Ucauftragzwei.StrasseTextBox.Text = ""
                End If
                If Not IsDBNull(reader("plz")) Then
                    Form1.Ucauftragzwei.PLZTextBox.Text = reader("plz")
                Else
                    Form1.Ucauftragzwei.PLZTextBox.Text = ""
                End If
                If Not IsDBNull(reader("ort")) Then
                    Form1.Ucauftragzwei.StadtTextBox.Text = reader("ort")
                Else
                    Form1.Ucauftragzwei.StadtTextBox.Text = ""
                End If
                If Not IsDBNull(reader("anrede")) Then
                    Form1.Ucauftragzwei.cbanrede.Text = reader("anrede")
                Else
                    Form1.Ucauftragzwei.cbanrede.Text = ""
                End If
                ' Device and serial number are not shown in a field of their own; they go only
                ' into the closing text below.
                If Not IsDBNull(reader("seriennummer")) Then
                    seriennummer = reader("seriennummer")
                End If
                If Not IsDBNull(reader("geraet")) Then
                    geraet = reader("geraet")
                End If
            End While
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The closing text spans three lines: a reference to the repair order number, then "Gerät:
        ' …", then "Seriennummer: …". Values that were null stay empty after the label.
        Form1.Ucauftragzwei.tbschlusstext.Text = "Auftrag zu Reparaturauftrag Nr." & auftragsnr & vbNewLine & "Gerät: " & geraet & vbNewLine & _
        "Seriennummer: " & seriennummer
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from reparatur where auftragsnummer = @auftragsnummer "
            AuftragsnummerParameterSetzen(auftragsnr)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("artikelnummer")) Then
                    artikelnummer = reader("artikelnummer")
                End If
                If Not IsDBNull(reader("artikel")) Then
                    fehler = reader("artikel")
                End If
                If Not IsDBNull(reader("beschreibung")) Then
                    besch = reader("beschreibung")
                End If
                If Not IsDBNull(reader("preis")) Then
                    preis = reader("preis")
                End If
                If Not IsDBNull(reader("anzahl")) Then
                    ' A quantity of 0 is counted as 1, so a position without a quantity still adds
                    ' its price once. A null quantity keeps the previous row's value, or 0 on the
                    ' first row.
                    ertrag = reader("anzahl")
                    If ertrag = 0 Then
                        ertrag = 1
                    Else
                        ertrag = ertrag
                    End If
                End If
                If Not IsDBNull(reader("steuer")) Then
                    steuer = reader("steuer")
                End If
                If Not IsDBNull(reader("prabatt")) Then
                    prab = reader("prabatt")
                End If
                If Not IsDBNull(reader("rabatt")) Then
                    rab = reader("rabatt")
                End If
                ' artikelbild is read in its own Try, so a missing column or a failed conversion
                ' leaves bild unchanged and the position is still added.
                Try
                    If Not IsDBNull(reader("artikelbild")) Then
                        bild = reader("artikelbild")
                    End If
                Catch ex As Exception
                End Try

                If Not IsDBNull(reader("einheit")) Then
                    einheit = reader("einheit")
                End If
                ' nach is the tax amount of the position: net = preis × ertrag − rab, and tax =
                ' net × (1 + steuer/100) − net. Example: preis 20, ertrag 1, rab 0, steuer 7 gives
                ' net 20 and about 1.40 tax. The tax is stored as unrounded text.
                nach = (((CDbl(preis) * ertrag) - CDbl(rab)) * ((CDbl(steuer) / 100) + 1)) - ((CDbl(preis) * ertrag - CDbl(rab)))
                ' nettogesamt adds up the tax amounts and bruttogesamt adds up the net amounts.
                ' The fields below are filled to match: tbsteuer gets nettogesamt, and tbnetto and
                ' gesamtpreislabel get bruttogesamt.
                nettogesamt = CDbl(nach) + nettogesamt
                bruttogesamt = bruttogesamt + ((CDbl(preis) * ertrag) - CDbl(rab))
                Form1.Ucauftragzwei.DataGridView2.Rows.Add(New Object() {zaehler, artikelnummer, fehler, besch, preis, CDbl(ertrag), steuer, nach, ((CDbl(preis) * ertrag) - CDbl(rab)), ((CDbl(preis) * ertrag) - CDbl(rab)) * ((CDbl(steuer) / 100) + 1), prab, rab, bild, einheit})

                zaehler = zaehler + 1
            End While

            Dim rgbetrag As Double
            ' The invoice total is the tax sum plus the net sum. In the example that is 1.40 + 20
            ' = 21.40.
            rgbetrag = nettogesamt + bruttogesamt
            ' "#,###0.00" adds group separators and exactly two decimals using the current
            ' culture, so 1234.5 shows as 1,234.50 (or 1.234,50 under a German culture).
            Form1.Ucauftragzwei.tbsteuer.Text = CDbl(nettogesamt).ToString("#,###0.00")
            Form1.Ucauftragzwei.gesamtpreislabel.Text = CDbl(bruttogesamt).ToString("#,###0.00")
            Form1.Ucauftragzwei.tbnetto.Text = CDbl(bruttogesamt).ToString("#,###0.00")
            Form1.Ucauftragzwei.tbrgbetrag.Text = rgbetrag.ToString("#,###0.00")

            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try
        cmd.Parameters.Clear()
        Application.DoEvents()
    End Sub

    Private Sub ReparaturauftragDruckenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReparaturauftragDruckenToolStripMenuItem.Click
        sAppPath = System.IO.Path.GetDirectoryName( _
               System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        dbfile = sAppPath + "db.sdf"
        'eigene variablen für ausgabe
        Dim einstellungslogo As String = ""
        Dim einstellungsfirma, einstellungsvorname, einstellungsnachname, einstellungsstrasse, einstellungshausnr, einstellungsplz,
            einstellungsort, einstellungstel, einstellungentel, einstellungsinternet, einstellungssteuernummer As String

        Dim reparaturauftrag As Integer = 0

        Dim rechmakdatum As Date

        Dim reparaturfertigdatum As Date
        'eigene variablen für ausgabe
        Dim firma, vorname, name, plz, ort, tel, email, geraet, seriennummer, bemerkung, schadensbeschreibung, zubehoer, reparaturmax, angenommenvon As String
        Dim lieferdatum As Date
        Dim passwort As String
        Try
            ' CInt on the first cell. With no selection or a non-numeric value, the handler exits
            ' before any document is opened.
            reparaturauftrag = CInt(DataGridView1.CurrentRow.Cells(0).Value)
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

        ' Opens a new document and sets the page-1 defaults: margins, bold Arial at size 22 for
        ' the title.
        Doc.OpenDoc()
        Doc.nBottomMargin = 29
        Doc.nTopMargin = 1
        Doc.FontName = "Arial"
        Doc.TextBold = True
        Doc.FontSize = 22
        Doc.PenSize = Doc.PenSize
        Try
            Application.DoEvents()
            ' The settings table is read twice without a filter: first only for the logo, then for
            ' the company details. With several rows, each value ends up from the last row where
            ' it is not null.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("logo")) Then
                    einstellungslogo = reader("logo")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        einstellungsfirma = ""
        einstellungsvorname = ""
        einstellungsnachname = ""
        einstellungsstrasse = ""
        einstellungshausnr = ""
        einstellungsplz = ""
        einstellungsort = ""
        einstellungstel = ""
        einstellungentel = ""
        einstellungsinternet = ""
        einstellungssteuernummer = ""

        name = ""
        vorname = ""
        firma = ""
        plz = ""
        ort = ""
        tel = ""
        email = ""
        geraet = ""
        bemerkung = ""
        zubehoer = ""
        reparaturmax = ""
        angenommenvon = ""
        seriennummer = ""
        schadensbeschreibung = ""
        name = ""
        reparaturmax = ""
        schadensbeschreibung = ""
        zubehoer = ""
        passwort = ""
        Dim auslieferdatum As Date
        Dim eagb As String
        eagb = ""
        Try
            Application.DoEvents()
            ' A null column leaves the field empty, because each einstellungs variable was set to
            ' "" just above.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("firma")) Then
                    einstellungsfirma = reader("firma")
                End If
                If Not IsDBNull(reader("vorname")) Then
                    einstellungsvorname = reader("vorname")
                End If
                If Not IsDBNull(reader("nachname")) Then
                    einstellungsnachname = reader("nachname")
                End If
                If Not IsDBNull(reader("strasse")) Then
                    einstellungsstrasse = reader("strasse")
                End If
                If Not IsDBNull(reader("hausnummer")) Then
                    einstellungshausnr = reader("hausnummer")
                End If
                If Not IsDBNull(reader("plz")) Then
                    einstellungsplz = reader("plz")
                End If
                If Not IsDBNull(reader("stadt")) Then
                    einstellungsort = reader("stadt")
                End If
                If Not IsDBNull(reader("telefon")) Then
                    ' einstellungentel receives the phone number and einstellungstel the email.
                    ' They are printed under "Tel.:" and "eMail:" respectively.
                    einstellungentel = reader("telefon")
                End If
                If Not IsDBNull(reader("email")) Then
                    einstellungstel = reader("email")
                End If
                If Not IsDBNull(reader("internet")) Then
                    einstellungsinternet = reader("internet")
                End If
                If Not IsDBNull(reader("steuernummer")) Then
                    einstellungssteuernummer = reader("steuernummer")
                End If
                If Not IsDBNull(reader("agb")) Then
                    eagb = reader("agb")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try
        Try
            Application.DoEvents()
            ' The order number is an Integer from CInt, so the quoted value in this statement is
            ' always numeric.
            cmd.CommandText = "select * from reparaturauftrag where auftragsnummer= '" & reparaturauftrag & "' "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                ' If a date column is null, its Date variable keeps the default Date value. The
                ' form then prints that default's short date instead of leaving the field blank.
                If Not IsDBNull(reader("datum")) Then
                    rechmakdatum = reader("datum")
                End If
                If Not IsDBNull(reader("angenommenvon")) Then
                    angenommenvon = reader("angenommenvon")
                End If
                If Not IsDBNull(reader("lieferdatum")) Then
                    lieferdatum = reader("lieferdatum")
                End If
                If Not IsDBNull(reader("firma")) Then
                    firma = reader("firma")
                End If
                If Not IsDBNull(reader("vorname")) Then
                    vorname = reader("vorname")
                End If
                If Not IsDBNull(reader("name")) Then
                    name = reader("name")
                End If
                If Not IsDBNull(reader("plz")) Then
                    plz = reader("plz")
                End If
                If Not IsDBNull(reader("ort")) Then
                    ort = reader("ort")
                End If
                If Not IsDBNull(reader("telefon")) Then
                    tel = reader("telefon")
                End If
                If Not IsDBNull(reader("email")) Then
                    email = reader("email")
                End If
                If Not IsDBNull(reader("geraet")) Then
                    geraet = reader("geraet")
                End If
                If Not IsDBNull(reader("seriennummer")) Then
                    seriennummer = reader("seriennummer")
                End If
                If Not IsDBNull(reader("bemerkung")) Then
                    bemerkung = reader("bemerkung")
                End If
                If Not IsDBNull(reader("schadensbeschreibung")) Then
                    schadensbeschreibung = reader("schadensbeschreibung")
                End If
                If Not IsDBNull(reader("zubehoer")) Then
                    zubehoer = reader("zubehoer")
                End If
                If Not IsDBNull(reader("reparaturmax")) Then
                    reparaturmax = reader("reparaturmax")
                End If
                If Not IsDBNull(reader("auslieferdatum")) Then
                    auslieferdatum = reader("auslieferdatum")
                End If
                If Not IsDBNull(reader("passwort")) Then
                    passwort = reader("passwort")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        'Seite 1 Begin
        'Datenabruf = Auftragsnummer und Anrede
        Doc.PenSize = 0
        ' Page 1 is the copy with the AGB. It has the logo, the title with the order number, the
        ' company block on the right, a separator line, the customer and device details, and the
        ' damage and accessories boxes. The AGB text goes at the bottom.
        Doc.Picture(1.5, 1, IDEALSoftware.VpeStandard.VpeControl.VFREE, 4.5, einstellungslogo)
        Doc.Write(1.5, 5.5, 22, 30, "Reparaturauftrag   " & reparaturauftrag)
        Doc.FontSize = 12
        Doc.TextBold = False
        'Datenabruf Einstellungen Firma
        Doc.Write(13.5, 1, 20, 30, einstellungsfirma)
        Doc.Write(13.5, 1.5, 20, 30, einstellungsvorname & " " & einstellungsnachname)
        Doc.Write(13.5, 2, 20, 30, einstellungsstrasse & " " & einstellungshausnr)
        Doc.Write(13.5, 2.5, 20, 30, einstellungsplz & " " & einstellungsort)
        Doc.Write(13.5, 3, 20, 30, "Tel.: " & einstellungentel)
        Doc.Write(13.5, 3.5, 20, 30, "eMail: " & einstellungstel)
        Doc.Write(13.5, 4, 20, 30, einstellungsinternet)
        Doc.Write(13.5, 4.5, 20, 30, "St-Nr.: " & einstellungssteuernummer)
        Doc.PenSize = 0.05              'PenSize Linienstärke
        Doc.Line(1.5, 5.3, 20, 5.3)

        Doc.Write(13.5, 6, 20, 30, "Datum:             " & rechmakdatum.ToShortDateString)
        Doc.Write(13.5, 7, 20, 30, "angenommen von: ")

        ' On page 1 the name of the person who accepted the order is printed on its own line below
        ' the label. Page 2 prints label and name together and adds the delivery date in the freed
        ' space.
        Doc.Write(13.5, 7.5, 20, 30, angenommenvon)

        'Datenabruf Auftraggeber
        Doc.Write(1.5, 7, 12, 30, firma)
        Doc.Write(1.5, 7.5, 12, 30, vorname & " " & name)         'vorname und nachname
        Doc.Write(1.5, 8, 12, 30, plz & " " & ort)                 'plz und ort
        Doc.Write(1.5, 8.5, 12, 30, "Tel.:  " & tel)           'Telefon
        Doc.Write(1.5, 9, 12, 30, "eMail: " & email)         'email

        Doc.Write(1.5, 10, 20, 30, "Gerät:              " & geraet)            'Gerät
        Doc.Write(1.5, 10.5, 20, 30, "SN:                  " & seriennummer)         'Seriennummer
        Doc.Write(1.5, 11, 20, 30, "Bemerkungen: " & bemerkung)         'bemerkung
        Doc.TextUnderline = True
        Doc.Write(1.5, 12, 12, 30, "Schadensbeschreibung: ")            'schadensbeschreibung
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 12.5, 20, 17, schadensbeschreibung)            'schadensbeschreibung

        Doc.FontSize = 12
        Doc.TextUnderline = True
        Doc.Write(1.5, 17.5, 20, 20, "mitgeliefertes Zubehör:")            'zubehoer
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 18, 20, 21, zubehoer)            'zubehoer

        Doc.FontSize = 12
        ' The repair limit is printed with a "€" sign, and the password field is printed under the
        ' "Extra's" label.
        Doc.Write(13.5, 8.5, 20, 30, "Rep. bis max :    " & reparaturmax & "€")              'reparatur max
        Doc.Write(13.5, 9, 20, 30, "Ausgeliefert am: " & auslieferdatum.ToShortDateString)              'auslieferdatum
        Doc.Write(13.5, 9.5, 20, 30, "Extra's:           " & passwort)
        Doc.TextUnderline = True
        Doc.Write(1.5, 21, 20, 21.5, "Unsere AGB:")
        Doc.TextUnderline = False
        Doc.FontSize = 8
        Doc.Write(1.5, 21.5, 20, 27, eagb)
        Doc.FontSize = 12
        ' Everything after the page break goes on page 2. The font, boldness and pen are set again
        ' because they were changed while page 1 was drawn.
        Doc.PageBreak()

        Doc.nBottomMargin = 29
        Doc.nTopMargin = 1
        Doc.FontName = "Arial"
        Doc.TextBold = True
        Doc.FontSize = 22
        Doc.PenSize = 0
        ' Page 2 repeats the page-1 header and customer block. In place of the AGB it shows a
        ' material and time log, followed by two signature lines.
        Doc.Picture(1.5, 1, IDEALSoftware.VpeStandard.VpeControl.VFREE, 4.5, einstellungslogo)
        Doc.Write(1.5, 5.5, 22, 30, "Reparaturauftrag   " & reparaturauftrag)
        Doc.FontSize = 12
        Doc.TextBold = False
        'Datenabruf Einstellungen Firma
        Doc.Write(13.5, 1, 20, 30, einstellungsfirma)
        Doc.Write(13.5, 1.5, 20, 30, einstellungsvorname & " " & einstellungsnachname)
        Doc.Write(13.5, 2, 20, 30, einstellungsstrasse & " " & einstellungshausnr)
        Doc.Write(13.5, 2.5, 20, 30, einstellungsplz & " " & einstellungsort)
        Doc.Write(13.5, 3, 20, 30, "Tel.: " & einstellungentel)
        Doc.Write(13.5, 3.5, 20, 30, "eMail: " & einstellungstel)
        Doc.Write(13.5, 4, 20, 30, einstellungsinternet)
        Doc.Write(13.5, 4.5, 20, 30, "St-Nr.: " & einstellungssteuernummer)
        Doc.PenSize = 0.05              'PenSize Linienstärke
        Doc.Line(1.5, 5.3, 20, 5.3)

        Doc.Write(13.5, 6, 20, 30, "Datum:             " & rechmakdatum.ToShortDateString)
        Doc.Write(13.5, 7, 20, 30, "angenommen von: " & angenommenvon)
        Doc.Write(13.5, 6.5, 20, 30, "Lieferatum:       " & lieferdatum.ToShortDateString)
        'Datenabruf Auftraggeber
        Doc.Write(1.5, 7, 12, 30, firma)
        Doc.Write(1.5, 7.5, 12, 30, vorname & " " & name)         'vorname und nachname
        Doc.Write(1.5, 8, 12, 30, plz & " " & ort)                 'plz und ort
        Doc.Write(1.5, 8.5, 12, 30, "Tel.:  " & tel)           'Telefon
        Doc.Write(1.5, 9, 12, 30, "eMail: " & email)         'email

        Doc.Write(1.5, 10, 20, 30, "Gerät:              " & geraet)            'Gerät
        Doc.Write(1.5, 10.5, 20, 30, "SN:                  " & seriennummer)         'Seriennummer
        Doc.Write(1.5, 11, 20, 30, "Bemerkungen: " & bemerkung)         'bemerkung
        Doc.TextUnderline = True
        Doc.Write(1.5, 12, 12, 30, "Schadensbeschreibung: ")            'schadensbeschreibung
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 12.5, 20, 17, schadensbeschreibung)            'schadensbeschreibung    
        Doc.FontSize = 12
        Doc.TextUnderline = True
        Doc.Write(1.5, 17.5, 20, 20, "mitgeliefertes Zubehör:")            'zubehoer
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 18, 20, 21, zubehoer)            'zubehoer

        Doc.FontSize = 12
        Doc.Write(13.5, 8.5, 20, 30, "Rep. bis max :    " & reparaturmax & "€")              'reparatur max
        Doc.Write(13.5, 9, 20, 30, "Ausgeliefert am: " & auslieferdatum.ToShortDateString)              'auslieferdatum
        Doc.Write(13.5, 9.5, 20, 30, "Extra's:           " & passwort)
        Doc.TextUnderline = True
        Doc.Write(1.5, 21, 20, 21.5, "Material und Zeitprotokoll:")
        Doc.TextUnderline = False
        Doc.FontSize = 8
        Dim auslieferung, artikel, material As String
        auslieferung = ""
        artikel = ""
        material = ""

        Try
            Application.DoEvents()
            ' Builds a one-line material list from the positions as "quantity*article" pieces,
            ' each starting with "; ". For example, rows (2, A) and (1, B) give "; 2*A; 1*B". A
            ' null column repeats the previous row's value.
            cmd.CommandText = "select * from reparatur where auftragsnummer= '" & reparaturauftrag & "' "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("anzahl")) Then
                    auslieferung = reader("anzahl")
                End If
                If Not IsDBNull(reader("artikel")) Then
                    artikel = reader("artikel")
                End If
                material = material + "; " + auslieferung & "*" & artikel
            End While

            reader.Close()
            con.Close()

        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try
        Doc.Write(1.5, 21.5, 20, 27, material)
        Doc.FontSize = 12
        ' Two signature captions sit just below the lines drawn at 28.4: on the left for taking
        ' over the device, on the right for acknowledging the AGB.
        Doc.Write(3.5, 28.5, 20, 30, "Gerät übernommen")
        Doc.Write(12.5, 28.5, 20, 30, "AGB zur Kenntnis genommen")

        Doc.Line(1.5, 28.4, 9.5, 28.4)
        Doc.Line(11, 28.4, 19, 28.4)

        ' The finished two-page document is shown in the print preview; nothing is sent to a
        ' printer here.
        Doc.Preview()
    End Sub


    Private Sub KundeBenachrichtigenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KundeBenachrichtigenToolStripMenuItem.Click
        Dim auftragsnr As String = ""
        Try
            ' Same selection check as the other handlers; without a selected order the user gets a
            ' hint and nothing is loaded.
            auftragsnr = DataGridView1.CurrentRow.Cells(0).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try
        Dim kundennr, telefon, nummer, hausnummer, hausnr, eigennummer As String
        'eigene variablen für ausgabe
        Dim name, vorname, strasse, plz, ort, firma, geraet, einstellungsfirma As String
        kundennr = ""
        telefon = ""
        nummer = ""
        hausnummer = ""
        hausnr = ""
        eigennummer = ""
        name = ""
        vorname = ""
        strasse = ""
        plz = ""
        ort = ""
        firma = ""
        geraet = ""
        einstellungsfirma = ""
        'Datenabruf aus Reparaturauftrag
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from reparaturauftrag where auftragsnummer = @auftragsnummer "
            AuftragsnummerParameterSetzen(auftragsnr)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kundennummer")) Then
                    kundennr = reader("kundennummer")
                End If
                ' The mobile column, not the phone column, becomes the recipient number of the
                ' SMS.
                If Not IsDBNull(reader("mobil")) Then
                    telefon = reader("mobil")
                End If
                If Not IsDBNull(reader("hausnummer")) Then
                    hausnr = reader("hausnummer")
                End If
                If Not IsDBNull(reader("name")) Then
                    name = reader("name")
                End If
                If Not IsDBNull(reader("vorname")) Then
                    vorname = reader("vorname")
                End If
                If Not IsDBNull(reader("strasse")) Then
                    strasse = reader("strasse")
                End If
                If Not IsDBNull(reader("plz")) Then
                    plz = reader("plz")
                End If
                If Not IsDBNull(reader("ort")) Then
                    ort = reader("ort")
                End If
                If Not IsDBNull(reader("geraet")) Then
                    geraet = reader("geraet")
                End If
                If Not IsDBNull(reader("firma")) Then
                    firma = reader("firma")
                End If
            End While
            con.Close()
            reader.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
        'Datenabruf Einstellungen
        Try
            Application.DoEvents()
            ' The order parameter is removed because this settings query uses a fixed id of '4'.
            ' Only the company name is taken from it, for the signature of the message.
            cmd.Parameters.Clear()
            cmd.CommandText = "select * from einstellungen where id = '4' "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("firma")) Then
                    einstellungsfirma = reader("firma")
                End If
            End While
            con.Close()
            reader.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
        'Datenübergabe an Label und Textfelder im SMS Fenster
        eigennummer = firma & "   " & vorname & " " & name & "   " & strasse & " " & hausnr
        sms.lblempfaenger.Text = eigennummer
        sms.tbnummer.Text = telefon
        eigennummer = ""
        ' The message names the order number and the device and ends with the company name.
        ' Columns that were null are left out as empty text.
        eigennummer = "Hallo, Ihr Reparaturauftrag Nr. " & auftragsnr & " zu Ihrem Gerät " & _
            geraet & " ist fertig und kann abgeholt werden. MfG " & einstellungsfirma
        sms.tbnachricht.Text = eigennummer
        sms.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Reloads the grid from reparaturauftrag the same way Load does, and any error is
            ' swallowed.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from reparaturauftrag"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As DataSet = New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "reparaturauftrag")
            Form1.Ucreparaturauftraege1.DataGridView1.DataSource = myDataSet
            Form1.Ucreparaturauftraege1.DataGridView1.DataMember = "reparaturauftrag"
        Catch ex As Exception

        End Try

        ' The sort runs outside the Try again, so after a failed reload a grid with fewer than 26
        ' columns makes Columns(25) throw.
        Form1.Ucreparaturauftraege1.DataGridView1.Sort(Form1.Ucreparaturauftraege1.DataGridView1.Columns(25), System.ComponentModel.ListSortDirection.Descending)
    End Sub
End Class
