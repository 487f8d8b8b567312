' Lists recurring payments from the auftragzwei table in DataGridView1 and lets the user either
' stop one or copy its stored document into the shared Form1.Ucauftragzwei editor. Load first
' reads the backend choice from settings row 4 of the local db.sdf file. It then creates SQL CE or
' MySQL connection, command, adapter and parameter objects and stores them in provider-neutral Db*
' fields, which every other handler uses without knowing the provider. Each handler opens the
' shared con, runs its statements and closes it again, so con has to be closed again before the
' next handler calls Open. After every change the list is reloaded, with CheckBox1 choosing
' between all recurring rows and only rows whose wznexttermin lies before now; grid columns are
' read by position (0 type, 1 number, 8 id, 10 interval, 12 schedule date), so they depend on the
' column order of auftragzwei.
Imports System.Security.Cryptography
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices.Marshal
Imports System.Threading
Imports System.Data.SqlServerCe
Imports Zen.Barcode
Imports System.Drawing.Printing
Imports System.ComponentModel

''' <summary>
''' Keeps only shared database objects and path strings as state; every handler rebuilds its data
''' from the database or from the currently selected grid row.
''' </summary>
Public Class wiederkehrendezahlungen
    ''' <summary>
    ''' Declared with the Db* base types so Load can assign either SqlCe* or MySql* instances, while
    ''' handlers call CreateParameter, ExecuteReader and Fill the same way for both backends.
    ''' </summary>
    Public parameters As DbParameter
    Public parameters2 As DbParameter
    Public para1 As DbParameter
    Public para2 As DbParameter
    Public para3 As DbParameter
    Public para4 As DbParameter
    Public para5 As DbParameter
    ''' <summary>
    ''' Shared command used for the settings read, the item lookup and all updates; its Parameters
    ''' collection is cleared before each use because earlier actions leave their parameters
    ''' attached.
    ''' </summary>
    Public cmd As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' Program folder with a trailing backslash, set in Load and in the menu handlers; dbfile is
    ''' the db.sdf path built from it.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Shared connection that each handler opens and closes around its own statements; con2 and
    ''' cmd2 form a second, independent pair created in Load.
    ''' </summary>
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    ''' <summary>
    ''' Select command and adapter pair used by every list refresh; the pairs numbered 2 and 3 are
    ''' created in Load with the same provider.
    ''' </summary>
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand
    ''' <summary>
    ''' Reloads the list whenever the form gets focus, so changes made elsewhere show up; unlike the
    ''' other refreshes this one sorts by id descending, newest record first.
    ''' </summary>
    Private Sub wiederkehrendezahlungen_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        If CheckBox1.Checked = True Then
            Label1.Text = "Alle wiederkehrende Zahlungen:"
            Try
                ' Lets pending window messages run, such as repainting the label set above, before
                ' the query blocks the UI thread.
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                ' wz is compared as text, so values that sort after '0' (for example '1' or '4')
                ' count as recurring, while the empty string written by the stop action does not.
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' order by id DESC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                ' Fill puts the rows into a table named auftrag in the new DataSet; the grid binds
                ' to it through that same name in DataMember.
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                ' Closing here as well keeps con closed after a failed query, so the next
                ' handler's Open call does not meet a connection that is still open.
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Label1.Text = "Fällige wiederkehrende Zahlungen:"
            ' The fixed yyyy-MM-dd HH:mm:ss layout puts the largest unit first, so text order
            ' matches time order and the < comparison below selects entries due before this
            ' moment.
            Dim jetzt As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                ' Only rows with wz above '0' whose next due time lies before now are listed; rows
                ' scheduled for later stay hidden until CheckBox1 is ticked.
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' AND wznexttermin <'" & jetzt & "' order by id DESC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds all database objects before the first list is shown; the later handlers rely on con,
    ''' cmd, myOleDbSelectCommand, myOleDbDataAdapter and para4 created here.
    ''' </summary>
    Private Sub wiederkehrendezahlungen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Application.DoEvents()
        ' Folder of the running assembly, so db.sdf is expected next to the executable.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)

        ' Adds the separator only when it is missing, so the concatenation with db.sdf always
        ' yields a path inside the folder.
        If Not sAppPath.EndsWith("\"c) Then
            sAppPath += "\"c
        End If

        dbfile = sAppPath & "db.sdf"
        ' A first SQL CE command on the local file is needed to read which backend to use; it is
        ' created again with con attached so ExecuteReader has a connection.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)

        Try
            Application.DoEvents()
            ' Settings row 4 holds the backend choice; ID is compared as text.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read = True

                ' A NULL value leaves pw.sqlauswahl as it was, so the branch below then uses that
                ' earlier value.
                If IsDBNull(reader.Item("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader.Item("sqlauswahl")
                End If


                If IsDBNull(reader.Item("code")) = False Then
                    Dim kk2 As String = reader.Item("code")
                End If

                If IsDBNull(reader.Item("lokaleid")) = False Then
                    Dim kk4 As String = reader.Item("lokaleid")
                End If


            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try


        ' Recreates con, cmd and the adapter objects for the chosen backend; both branches fill
        ' the same fields, so the handlers below stay provider-neutral.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            ' Second connection and command pair on the same file, independent of con and cmd.
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlCeCommand()
            myOleDbDataAdapter2 = New SqlCeDataAdapter()

            myOleDbSelectCommand = New SqlCeCommand()
            myOleDbDataAdapter = New SqlCeDataAdapter()
            myOleDbSelectCommand3 = New SqlCeCommand()
            myOleDbDataAdapter3 = New SqlCeDataAdapter()

            cmd.Connection = con
            ' Parameter objects are created with the provider's own type; para4 is later reused by
            ' both document menu actions to carry the next due date.
            parameters = New SqlCeParameter
            parameters2 = New SqlCeParameter

            para1 = New SqlCeParameter
            para2 = New SqlCeParameter
            para3 = New SqlCeParameter
            para4 = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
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
            parameters2 = New MySql.Data.MySqlClient.MySqlParameter

            para1 = New MySql.Data.MySqlClient.MySqlParameter
            para2 = New MySql.Data.MySqlClient.MySqlParameter
            para3 = New MySql.Data.MySqlClient.MySqlParameter
            para4 = New MySql.Data.MySqlClient.MySqlParameter
        End If

        ' The first list always shows only due entries, sorted by wznexttermin ascending so the
        ' longest overdue entry comes first.
        Application.DoEvents()
        Label1.Text = "Fällige wiederkehrende Zahlungen:"
        Dim jetzt As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            ' Same due filter as elsewhere; the order differs from the GotFocus refresh, which
            ' sorts by id.
            myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' AND wznexttermin <'" & jetzt & "' order by wznexttermin ASC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myData As New System.Data.DataSet
            myOleDbDataAdapter.Fill(myData, "auftrag")
            Me.DataGridView1.DataSource = myData
            Me.DataGridView1.DataMember = "auftrag"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Switches between all recurring entries and only due ones; both modes sort by wznexttermin
    ''' ascending.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            Label1.Text = "Alle wiederkehrende Zahlungen:"
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                ' No date filter: every row with wz above '0' is listed, including entries not yet
                ' due.
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Label1.Text = "Fällige wiederkehrende Zahlungen:"
            ' Time is taken fresh on each switch, so entries that became due since the last
            ' refresh now appear.
            Dim jetzt As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' AND wznexttermin <'" & jetzt & "' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Stops a recurring entry by blanking its recurrence fields, then reloads the list, from which
    ''' the row disappears because an empty wz no longer satisfies wz &gt; '0'.
    ''' </summary>
    Private Sub ZahlungNichtMehrWiederholenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZahlungNichtMehrWiederholenToolStripMenuItem.Click
        Dim aktnr As String
        Try
            ' Reading column 8 first only tests that a row is selected; with no current row the
            ' access throws and the handler ends with the prompt below.
            aktnr = Me.DataGridView1.CurrentRow.Cells(8).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

        ' Answering No leaves the database unchanged; the prompt shows the type from column 0 and
        ' the number from column 1 of the selected row.
        If MsgBox("Auftrag wirklich nicht mehr wiederholen?" & vbCrLf & vbCrLf & DataGridView1.CurrentRow.Cells(0).Value.ToString & " Nummer: " & DataGridView1.CurrentRow.Cells(1).Value.ToString, MsgBoxStyle.YesNo, "Wiederkehrende Zahlung stoppen?") = MsgBoxResult.No Then
            Exit Sub
        End If

        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\"c) Then
            sAppPath += "\"c
        End If
        dbfile = sAppPath & "db.sdf"
        Try
            Application.DoEvents()
            con.Open()
            ' Clearing removes parameters left on the shared command by earlier actions, so only
            ' @id is bound for the three updates.
            cmd.Parameters.Clear()
            Dim pId As DbParameter = cmd.CreateParameter()
            pId.ParameterName = "@id"
            pId.Value = Me.DataGridView1.CurrentRow.Cells(8).Value.ToString
            cmd.Parameters.Add(pId)
            ' Three separate updates reuse the same @id parameter and run on the one open
            ' connection, one after the other.
            cmd.CommandText = "update auftragzwei set wz = '' where id = @id"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update auftragzwei set wztage ='' where id = @id"
            cmd.ExecuteNonQuery()
            ' Only the row count of this last update decides whether the confirmation appears; 0
            ' rows means no record with that id was found.
            cmd.CommandText = "update auftragzwei set wzerledigt ='' where id = @id"
            If cmd.ExecuteNonQuery > 0 Then
                MsgBox("Auftrag wurde gestoppt.")
            End If

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Reloads in the current filter mode so the stopped entry leaves the list.
        If CheckBox1.Checked = True Then
            Label1.Text = "Alle wiederkehrende Zahlungen:"
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Label1.Text = "Fällige wiederkehrende Zahlungen:"
            Dim jetzt As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' AND wznexttermin <'" & jetzt & "' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored document that the selected schedule row points to into the
    ''' Form1.Ucauftragzwei editor, recomputes its totals, then moves the schedule's next due date
    ''' forward by one interval and reloads the list.
    ''' </summary>
    Private Sub RechnungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RechnungToolStripMenuItem.Click
        Dim art As String = ""
        Try
            ' Column 0 gives the document type, used both as the editor's type and as the art
            ' filter of the lookup below.
            art = Me.DataGridView1.CurrentRow.Cells(0).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

        ' The type is set before Button6's click handler runs; afterwards salutation, project and
        ' item grid are emptied so nothing from the editor's previous document remains.
        Form1.Ucauftragzwei.ComboBox1.Text = art
        Application.DoEvents()
        Form1.Ucauftragzwei.Button6.PerformClick()
        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""
        ' The item grid is unbound first, because Rows.Clear is not allowed on a DataGridView that
        ' has a data source.
        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()

        Dim count As Integer = 0
        ' Item fields are kept as the reader's text and only converted with CDbl for the sums;
        ' they live across loop turns, so a NULL column keeps the previous row's value unless it
        ' is reset at the end of the loop.
        Dim artikel, artikelnummer, beschreibung, npreis, anzahl, prosteuer, geldsteuer, bpreis, prorabatt, geldrabatt, bild As String
        Dim gesamtnetto As Integer

        artikel = ""
        artikelnummer = ""
        beschreibung = ""
        npreis = ""
        anzahl = ""
        prosteuer = ""
        geldsteuer = ""
        bpreis = ""
        prorabatt = ""
        geldrabatt = ""
        bild = ""
        ' Running sums over all item rows: gesamtbrutto collects line amounts, gesamtsteuer tax
        ' amounts; gesamtrgbetrag is their total.
        Dim gesamtbrutto As Double = 0
        Dim gesamtsteuer As Double = 0
        Dim gesamtrgbetrag As Double = 0
        Dim einheit, ean, kategorie As String
        einheit = ""
        ean = ""
        kategorie = ""
        ' Quantity used in the line amount; a stored 0 is replaced by 1 below, and a NULL keeps
        ' the previous row's quantity.
        Dim ianzahl As Double = 0
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\"c) Then
            sAppPath += "\"c
        End If
        dbfile = sAppPath & "db.sdf"

        Form1.Ucauftragzwei.ComboBox1.Text = art
        Form1.Ucauftragzwei.Button5.Enabled = True
        ' Hides the overview control and shows the editor in the main window.
        Form1.Ucuebersicht2.Visible = False
        Form1.Ucauftragzwei.Visible = True


        Application.DoEvents()
        Dim startzeit As Date = Now

        Dim rgdatum As Date


        Try
            Application.DoEvents()
            ' Cleared so parameters from an earlier action on the shared cmd are not sent with
            ' this lookup.
            cmd.Parameters.Clear()
            Dim pArt As DbParameter = cmd.CreateParameter()
            pArt.ParameterName = "@art"
            pArt.Value = art
            cmd.Parameters.Add(pArt)
            Dim pNummer As DbParameter = cmd.CreateParameter()
            pNummer.ParameterName = "@rechnungsnummer"
            ' Column 1 of the schedule row is the document number that links it to the rows of
            ' auftrag.
            pNummer.Value = Me.DataGridView1.CurrentRow.Cells(1).Value.ToString
            cmd.Parameters.Add(pNummer)
            ' Each matching auftrag row is one item line of the stored document; header columns
            ' repeat on every row, so the last row's header values are the ones left in the
            ' editor.
            cmd.CommandText = "select * from auftrag where art = @art AND  rechnungsnummer = @rechnungsnummer"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read() = True
                If IsDBNull(reader.Item("rechnungsnummer")) = False Then
                    Form1.Ucauftragzwei.rechnungsnummertb.Text = reader.Item("rechnungsnummer")
                End If
                If IsDBNull(reader.Item("firma")) = False Then
                    Form1.Ucauftragzwei.FirmaTextBox.Text = reader.Item("firma")
                End If
                If IsDBNull(reader.Item("hausnummer")) = False Then
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = reader.Item("hausnummer")
                End If
                If IsDBNull(reader.Item("nachname")) = False Then
                    Form1.Ucauftragzwei.NachnameTextBox.Text = reader.Item("nachname")
                End If
                If IsDBNull(reader.Item("vorname")) = False Then
                    Form1.Ucauftragzwei.VornameTextBox.Text = reader.Item("vorname")
                End If
                If IsDBNull(reader.Item("anrede")) = False Then
                    Form1.Ucauftragzwei.cbanrede.Text = reader.Item("anrede")
                End If
                If IsDBNull(reader.Item("strasse")) = False Then
                    Form1.Ucauftragzwei.StrasseTextBox.Text = reader.Item("strasse")
                End If
                If IsDBNull(reader.Item("plz")) = False Then
                    Form1.Ucauftragzwei.PLZTextBox.Text = reader.Item("plz")
                End If
                If IsDBNull(reader.Item("ort")) = False Then
                    Form1.Ucauftragzwei.StadtTextBox.Text = reader.Item("ort")
                End If
                If IsDBNull(reader.Item("skonto")) = False Then
                    Form1.Ucauftragzwei.cbskonto.Text = reader.Item("skonto")
                End If
                If IsDBNull(reader.Item("zahlungsbedingungen")) = False Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Text = reader.Item("zahlungsbedingungen")
                End If
                If IsDBNull(reader.Item("lieferart")) = False Then
                    Form1.Ucauftragzwei.cbLieferart.Text = reader.Item("lieferart")
                End If
                If IsDBNull(reader.Item("rechnungsdatum")) = False Then
                    rgdatum = reader.Item("rechnungsdatum")
                End If


                If IsDBNull(reader.Item("artikelnummer")) = False Then
                    artikelnummer = reader.Item("artikelnummer")
                End If

                If IsDBNull(reader.Item("ean")) = False Then
                    ean = reader.Item("ean")
                End If
                If IsDBNull(reader.Item("artikel")) = False Then
                    artikel = reader.Item("artikel")
                End If

                If IsDBNull(reader.Item("beschreibung")) = False Then
                    beschreibung = reader.Item("beschreibung")
                End If

                If IsDBNull(reader.Item("npreis")) = False Then
                    npreis = reader.Item("npreis")
                End If

                ' With anzahl 0 the line still counts one unit, e.g. npreis 10 gives 10, while
                ' anzahl 3 gives 30; the grid still shows the stored anzahl text.
                If IsDBNull(reader.Item("anzahl")) = False Then
                    anzahl = reader.Item("anzahl")
                    If CDbl(anzahl) = 0 Then
                        ianzahl = 1
                    Else
                        ianzahl = CDbl(anzahl)
                    End If
                End If

                If IsDBNull(reader.Item("prosteuer")) = False Then
                    prosteuer = reader.Item("prosteuer")
                End If


                If IsDBNull(reader.Item("geldsteuer")) = False Then
                    geldsteuer = reader.Item("geldsteuer")
                End If

                ' Adds the row's tax amount as a number, e.g. rows with 1.90 and 3.80 give 5.70.
                gesamtsteuer = CDbl(geldsteuer) + gesamtsteuer

                If IsDBNull(reader.Item("gesamtnetto")) = False Then
                    gesamtnetto = reader.Item("gesamtnetto")
                End If

                If IsDBNull(reader.Item("bpreis")) = False Then
                    bpreis = reader.Item("bpreis")
                End If

                If IsDBNull(reader.Item("prorabatt")) = False Then
                    prorabatt = reader.Item("prorabatt")
                End If

                If IsDBNull(reader.Item("geldrabatt")) = False Then
                    geldrabatt = reader.Item("geldrabatt")
                End If

                If IsDBNull(reader.Item("bild")) = False Then
                    bild = reader.Item("bild")
                End If

                If IsDBNull(reader.Item("auftragspraefix")) = False Then
                    Form1.Ucauftragzwei.lblauftragspraefix.Text = reader.Item("auftragspraefix")
                End If

                If IsDBNull(reader.Item("projektnummer")) = False Then
                    Form1.Ucauftragzwei.tbprojekt.Text = reader.Item("projektnummer")
                End If
                If IsDBNull(reader.Item("cbprojektnummer")) = False Then
                    Form1.Ucauftragzwei.cbprojekt.Checked = reader.Item("cbprojektnummer")
                End If
                If IsDBNull(reader.Item("cbauftragszusammenfassung")) = False Then
                    Form1.Ucauftragzwei.cbauftragszusammenfassung.Checked = CBool(reader.Item("cbauftragszusammenfassung"))
                End If
                If IsDBNull(reader.Item("tbzusatztext")) = False Then
                    Form1.Ucauftragzwei.tbzusatztext.Text = reader.Item("tbzusatztext")
                End If
                If IsDBNull(reader.Item("tbschlusstext")) = False Then
                    Form1.Ucauftragzwei.tbschlusstext.Text = reader.Item("tbschlusstext")
                End If
                If IsDBNull(reader.Item("kundennummer")) = False Then
                    Form1.Ucauftragzwei.KundennummerTextBox.Text = reader.Item("kundennummer")
                End If

                If IsDBNull(reader.Item("leeresextratextfeld")) = False Then
                    Form1.Ucauftragzwei.leeresextratextfeld.Text = reader.Item("leeresextratextfeld")
                End If

                ' A non-empty VAT id ticks cbausland; an empty one leaves that checkbox as it was.
                If IsDBNull(reader.Item("vat")) = False Then
                    Form1.Ucauftragzwei.vattextbox.Text = reader.Item("vat")
                    If Form1.Ucauftragzwei.vattextbox.Text <> "" Then
                        Form1.Ucauftragzwei.cbausland.Checked = True
                    End If
                End If

                ' sg1 and sg2 get their own Try, so a bad value only shows a message and the rest
                ' of the row, including its item line, is still read.
                Try
                    If IsDBNull(reader.Item("sg1")) = False Then
                        Form1.Ucauftragzwei.sg1.Value = CInt(reader.Item("sg1"))
                    End If
                    If IsDBNull(reader.Item("sg2")) = False Then
                        Form1.Ucauftragzwei.sg2.Value = CInt(reader.Item("sg2"))
                    End If
                Catch ex As Exception
                    MsgBox("sg-fehler" & vbNewLine & ex.Message)
                End Try
                If IsDBNull(reader.Item("einheit")) = False Then
                    einheit = reader.Item("einheit")
                End If

                If IsDBNull(reader.Item("kategorie")) = False Then
                    kategorie = reader.Item("kategorie")
                End If


                ' Line amount is unit price times quantity minus the discount amount, e.g. npreis
                ' 10, ianzahl 3, geldrabatt 2 gives 28; tax is not part of it.
                gesamtbrutto = gesamtbrutto + ((CDbl(npreis) * ianzahl) - CDbl(geldrabatt))

                ' count numbers the lines from 0; the computed line amount goes into the ninth
                ' column, between geldsteuer and bpreis.
                Form1.Ucauftragzwei.DataGridView2.Rows.Add(count, artikelnummer, artikel, beschreibung, npreis, anzahl, prosteuer, geldsteuer, (CDbl(npreis) * ianzahl) - CDbl(geldrabatt), bpreis, prorabatt, geldrabatt, bild, einheit, ean, kategorie)
                count = count + 1
                ' kategorie, einheit, prorabatt, bild and ean are reset so a NULL in the next row
                ' gives an empty cell instead of this row's value; artikel, npreis, anzahl and
                ' geldrabatt are not reset.
                kategorie = ""
                einheit = ""
                prorabatt = ""
                geldsteuer = ""
                bild = ""
                ean = ""
                geldsteuer = ""
            End While
            ' Document total is line sum plus tax sum, e.g. 28 plus 5.32 gives 33.32; both
            ' gesamtpreislabel and the net box show the line sum.
            gesamtrgbetrag = gesamtsteuer + gesamtbrutto
            ' The pattern groups thousands and keeps two decimals, e.g. 1234.5 becomes 1,234.50
            ' with the current culture's separators.
            Form1.Ucauftragzwei.tbsteuer.Text = gesamtsteuer.ToString("#,###0.00")
            Form1.Ucauftragzwei.gesamtpreislabel.Text = gesamtbrutto.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbnetto.Text = gesamtbrutto.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbrgbetrag.Text = gesamtrgbetrag.ToString("#,###0.00")

            reader.Close()
            con.Close()
        Catch ex As Exception
            ' The reader is closed before the connection, and only if ExecuteReader got as far as
            ' creating it.
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()
        ' After loading, the document date is set to now and the type list is rebuilt with the
        ' eight fixed document types.
        Form1.Ucauftragzwei.Label29.Visible = False
        Form1.Ucauftragzwei.DateTimePicker1.Value = Now
        Form1.Ucauftragzwei.ComboBox1.Items.Clear()
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Angebot")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Auftragsbestätigung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Rechnung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Lieferschein")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Gutschrift")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Bestellung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Kostenvoranschlag")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Mahnung")
        ' Set again after the list is rebuilt so the editor shows the same type as the copied
        ' document.
        Form1.Ucauftragzwei.ComboBox1.Text = art

        ' Removes @art and @rechnungsnummer from the lookup before the update binds its own
        ' parameters.
        cmd.Parameters.Clear()
        ' Column 10 is treated as a number of weeks and turned into days; 52 gets one extra day so
        ' a yearly entry moves by 365 days instead of 364, while e.g. 4 gives 28 days.
        Dim intervallmal7 As Integer = DataGridView1.CurrentRow.Cells(10).Value
        If intervallmal7 = 52 Then
            intervallmal7 = intervallmal7 * 7 + 1
        Else
            intervallmal7 = intervallmal7 * 7
        End If

        Try

            ' The new due date counts from the stored date in column 12, not from today, so an
            ' overdue entry moves by exactly one interval; e.g. an entry three weeks overdue with
            ' a two-week interval is still due afterwards.
            Dim neuertermin As DateTime = CDate(DataGridView1.CurrentRow.Cells(12).Value).AddDays(intervallmal7)
            ' para4 was created in Load with the backend's parameter type and is reused here under
            ' the name @datump4.
            para4.ParameterName = "@datump4"
            para4.Value = neuertermin
            cmd.Parameters.Add(para4)
            Dim pId As DbParameter = cmd.CreateParameter()
            pId.ParameterName = "@id"
            pId.Value = Me.DataGridView1.CurrentRow.Cells(8).Value.ToString
            cmd.Parameters.Add(pId)

            con.Open()
            cmd.CommandText = "update auftragzwei set wznexttermin = @datump4 where id = @id"
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' Reloads in the current filter mode so the moved due date is reflected; an entry now due
        ' in the future leaves the due list.
        If CheckBox1.Checked = True Then
            Label1.Text = "Alle wiederkehrende Zahlungen:"
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Label1.Text = "Fällige wiederkehrende Zahlungen:"
            Dim jetzt As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' AND wznexttermin <'" & jetzt & "' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Does the same as the Rechnung item (load the stored document into the editor, recompute
    ''' totals, move the due date), and also switches the editor to its third tab and runs Button5's
    ''' click handler once the date is written.
    ''' </summary>
    Private Sub AuftragErstellenUndAusdruckenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AuftragErstellenUndAusdruckenToolStripMenuItem.Click
        Dim art As String = ""
        Try
            ' A missing selection ends the handler before anything in the editor or the database
            ' is touched.
            art = Me.DataGridView1.CurrentRow.Cells(0).Value.ToString
        Catch ex As Exception
            MsgBox("Bitte wählen Sie zuerst einen Auftrag aus, indem Sie mit der linken Maustaste darauf klicken.")
            Exit Sub
        End Try

        Form1.Ucauftragzwei.ComboBox1.Text = art
        Application.DoEvents()
        ' Button6's handler runs with the type already set, before the editor fields are emptied.
        Form1.Ucauftragzwei.Button6.PerformClick()
        Form1.Ucauftragzwei.cbanrede.Text = ""
        Form1.Ucauftragzwei.tbprojekt.Text = ""
        Form1.Ucauftragzwei.DataGridView2.DataSource = Nothing
        ' Unbinding before Rows.Clear is required for a DataGridView that had a data source.
        Form1.Ucauftragzwei.DataGridView2.Rows.Clear()
        Form1.Ucauftragzwei.DataGridView2.Refresh()

        Dim count As Integer = 0
        Dim artikel, artikelnummer, beschreibung, npreis, anzahl, prosteuer, geldsteuer, bpreis, prorabatt, geldrabatt, bild As String
        Dim gesamtnetto As Integer

        artikel = ""
        artikelnummer = ""
        beschreibung = ""
        npreis = ""
        anzahl = ""
        prosteuer = ""
        geldsteuer = ""
        bpreis = ""
        prorabatt = ""
        geldrabatt = ""
        bild = ""
        Dim gesamtbrutto As Double = 0
        Dim gesamtsteuer As Double = 0
        Dim gesamtrgbetrag As Double = 0
        Dim einheit, ean, kategorie As String
        einheit = ""
        ean = ""
        kategorie = ""
        Dim ianzahl As Double = 0
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\"c) Then
            sAppPath += "\"c
        End If
        dbfile = sAppPath & "db.sdf"

        Form1.Ucauftragzwei.ComboBox1.Text = art
        Form1.Ucauftragzwei.Button5.Enabled = True
        Form1.Ucuebersicht2.Visible = False
        Form1.Ucauftragzwei.Visible = True


        Application.DoEvents()
        Dim startzeit As Date = Now

        Dim rgdatum As Date


        Try
            Application.DoEvents()
            ' Parameters from an earlier action on the shared cmd are removed before binding type
            ' and number.
            cmd.Parameters.Clear()
            Dim pArt As DbParameter = cmd.CreateParameter()
            pArt.ParameterName = "@art"
            pArt.Value = art
            cmd.Parameters.Add(pArt)
            Dim pNummer As DbParameter = cmd.CreateParameter()
            pNummer.ParameterName = "@rechnungsnummer"
            pNummer.Value = Me.DataGridView1.CurrentRow.Cells(1).Value.ToString
            cmd.Parameters.Add(pNummer)
            ' Every matching auftrag row becomes one item line; header fields are overwritten per
            ' row, so the last row wins.
            cmd.CommandText = "select * from auftrag where art = @art AND  rechnungsnummer = @rechnungsnummer"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read() = True
                If IsDBNull(reader.Item("rechnungsnummer")) = False Then
                    Form1.Ucauftragzwei.rechnungsnummertb.Text = reader.Item("rechnungsnummer")
                End If
                If IsDBNull(reader.Item("firma")) = False Then
                    Form1.Ucauftragzwei.FirmaTextBox.Text = reader.Item("firma")
                End If
                If IsDBNull(reader.Item("hausnummer")) = False Then
                    Form1.Ucauftragzwei.HausnummerTextBox.Text = reader.Item("hausnummer")
                End If
                If IsDBNull(reader.Item("nachname")) = False Then
                    Form1.Ucauftragzwei.NachnameTextBox.Text = reader.Item("nachname")
                End If
                If IsDBNull(reader.Item("vorname")) = False Then
                    Form1.Ucauftragzwei.VornameTextBox.Text = reader.Item("vorname")
                End If
                If IsDBNull(reader.Item("anrede")) = False Then
                    Form1.Ucauftragzwei.cbanrede.Text = reader.Item("anrede")
                End If
                If IsDBNull(reader.Item("strasse")) = False Then
                    Form1.Ucauftragzwei.StrasseTextBox.Text = reader.Item("strasse")
                End If
                If IsDBNull(reader.Item("plz")) = False Then
                    Form1.Ucauftragzwei.PLZTextBox.Text = reader.Item("plz")
                End If
                If IsDBNull(reader.Item("ort")) = False Then
                    Form1.Ucauftragzwei.StadtTextBox.Text = reader.Item("ort")
                End If
                If IsDBNull(reader.Item("skonto")) = False Then
                    Form1.Ucauftragzwei.cbskonto.Text = reader.Item("skonto")
                End If
                If IsDBNull(reader.Item("zahlungsbedingungen")) = False Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Text = reader.Item("zahlungsbedingungen")
                End If
                If IsDBNull(reader.Item("lieferart")) = False Then
                    Form1.Ucauftragzwei.cbLieferart.Text = reader.Item("lieferart")
                End If
                If IsDBNull(reader.Item("rechnungsdatum")) = False Then
                    rgdatum = reader.Item("rechnungsdatum")
                End If


                If IsDBNull(reader.Item("artikelnummer")) = False Then
                    artikelnummer = reader.Item("artikelnummer")
                End If

                If IsDBNull(reader.Item("ean")) = False Then
                    ean = reader.Item("ean")
                End If
                If IsDBNull(reader.Item("artikel")) = False Then
                    artikel = reader.Item("artikel")
                End If

                If IsDBNull(reader.Item("beschreibung")) = False Then
                    beschreibung = reader.Item("beschreibung")
                End If

                If IsDBNull(reader.Item("npreis")) = False Then
                    npreis = reader.Item("npreis")
                End If

                ' Quantity 0 is counted as one unit in the sums, e.g. npreis 12 with anzahl 0
                ' gives a line of 12.
                If IsDBNull(reader.Item("anzahl")) = False Then
                    anzahl = reader.Item("anzahl")
                    If CDbl(anzahl) = 0 Then
                        ianzahl = 1
                    Else
                        ianzahl = CDbl(anzahl)
                    End If
                End If

                If IsDBNull(reader.Item("prosteuer")) = False Then
                    prosteuer = reader.Item("prosteuer")
                End If


                If IsDBNull(reader.Item("geldsteuer")) = False Then
                    geldsteuer = reader.Item("geldsteuer")
                End If

                ' Tax amounts are summed per row, e.g. three rows of 2.00 give 6.00.
                gesamtsteuer = CDbl(geldsteuer) + gesamtsteuer

                If IsDBNull(reader.Item("gesamtnetto")) = False Then
                    gesamtnetto = reader.Item("gesamtnetto")
                End If

                If IsDBNull(reader.Item("bpreis")) = False Then
                    bpreis = reader.Item("bpreis")
                End If

                If IsDBNull(reader.Item("prorabatt")) = False Then
                    prorabatt = reader.Item("prorabatt")
                End If

                If IsDBNull(reader.Item("geldrabatt")) = False Then
                    geldrabatt = reader.Item("geldrabatt")
                End If

                If IsDBNull(reader.Item("bild")) = False Then
                    bild = reader.Item("bild")
                End If

                If IsDBNull(reader.Item("auftragspraefix")) = False Then
                    Form1.Ucauftragzwei.lblauftragspraefix.Text = reader.Item("auftragspraefix")
                End If

                If IsDBNull(reader.Item("projektnummer")) = False Then
                    Form1.Ucauftragzwei.tbprojekt.Text = reader.Item("projektnummer")
                End If
                If IsDBNull(reader.Item("cbprojektnummer")) = False Then
                    Form1.Ucauftragzwei.cbprojekt.Checked = reader.Item("cbprojektnummer")
                End If
                If IsDBNull(reader.Item("cbauftragszusammenfassung")) = False Then
                    Form1.Ucauftragzwei.cbauftragszusammenfassung.Checked = CBool(reader.Item("cbauftragszusammenfassung"))
                End If
                If IsDBNull(reader.Item("tbzusatztext")) = False Then
                    Form1.Ucauftragzwei.tbzusatztext.Text = reader.Item("tbzusatztext")
                End If
                If IsDBNull(reader.Item("tbschlusstext")) = False Then
                    Form1.Ucauftragzwei.tbschlusstext.Text = reader.Item("tbschlusstext")
                End If
                If IsDBNull(reader.Item("kundennummer")) = False Then
                    Form1.Ucauftragzwei.KundennummerTextBox.Text = reader.Item("kundennummer")
                End If

                If IsDBNull(reader.Item("leeresextratextfeld")) = False Then
                    Form1.Ucauftragzwei.leeresextratextfeld.Text = reader.Item("leeresextratextfeld")
                End If

                If IsDBNull(reader.Item("vat")) = False Then
                    Form1.Ucauftragzwei.vattextbox.Text = reader.Item("vat")
                    If Form1.Ucauftragzwei.vattextbox.Text <> "" Then
                        Form1.Ucauftragzwei.cbausland.Checked = True
                    End If
                End If

                ' A failure setting sg1 or sg2 is reported but does not stop reading the row.
                Try
                    If IsDBNull(reader.Item("sg1")) = False Then
                        Form1.Ucauftragzwei.sg1.Value = CInt(reader.Item("sg1"))
                    End If
                    If IsDBNull(reader.Item("sg2")) = False Then
                        Form1.Ucauftragzwei.sg2.Value = CInt(reader.Item("sg2"))
                    End If
                Catch ex As Exception
                    MsgBox("sg-fehler" & vbNewLine & ex.Message)
                End Try
                If IsDBNull(reader.Item("einheit")) = False Then
                    einheit = reader.Item("einheit")
                End If

                If IsDBNull(reader.Item("kategorie")) = False Then
                    kategorie = reader.Item("kategorie")
                End If


                ' Same line formula as above: npreis times quantity minus geldrabatt, e.g. 5 times
                ' 4 minus 1 gives 19.
                gesamtbrutto = gesamtbrutto + ((CDbl(npreis) * ianzahl) - CDbl(geldrabatt))

                Form1.Ucauftragzwei.DataGridView2.Rows.Add(count, artikelnummer, artikel, beschreibung, npreis, anzahl, prosteuer, geldsteuer, (CDbl(npreis) * ianzahl) - CDbl(geldrabatt), bpreis, prorabatt, geldrabatt, bild, einheit, ean, kategorie)
                count = count + 1
                kategorie = ""
                einheit = ""
                prorabatt = ""
                geldsteuer = ""
                bild = ""
                ean = ""
                geldsteuer = ""
            End While
            ' Total is line sum plus tax sum; the net box shows the line sum.
            gesamtrgbetrag = gesamtsteuer + gesamtbrutto
            Form1.Ucauftragzwei.tbsteuer.Text = gesamtsteuer.ToString("#,###0.00")
            Form1.Ucauftragzwei.gesamtpreislabel.Text = gesamtbrutto.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbnetto.Text = gesamtbrutto.ToString("#,###0.00")
            Form1.Ucauftragzwei.tbrgbetrag.Text = gesamtrgbetrag.ToString("#,###0.00")

            reader.Close()
            con.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()
        Form1.Ucauftragzwei.Label29.Visible = False
        Form1.Ucauftragzwei.DateTimePicker1.Value = Now
        Form1.Ucauftragzwei.ComboBox1.Items.Clear()
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Angebot")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Auftragsbestätigung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Rechnung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Lieferschein")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Gutschrift")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Bestellung")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Kostenvoranschlag")
        Form1.Ucauftragzwei.ComboBox1.Items.Add("Mahnung")
        Form1.Ucauftragzwei.ComboBox1.Text = art

        ' Index 2 selects the third tab of the editor's TabControl.
        Form1.Ucauftragzwei.TabControl1.SelectTab(2)

        cmd.Parameters.Clear()
        ' Weeks to days as in the Rechnung handler: 52 becomes 365, any other n becomes n times 7.
        Dim intervallmal7 As Integer = DataGridView1.CurrentRow.Cells(10).Value
        If intervallmal7 = 52 Then
            intervallmal7 = intervallmal7 * 7 + 1
        Else
            intervallmal7 = intervallmal7 * 7
        End If

        Try

            ' Counts from the stored date in column 12, so repeated use keeps the schedule on its
            ' original rhythm.
            Dim neuertermin As DateTime = CDate(DataGridView1.CurrentRow.Cells(12).Value).AddDays(intervallmal7)
            para4.ParameterName = "@datump4"
            para4.Value = neuertermin
            cmd.Parameters.Add(para4)
            Dim pId As DbParameter = cmd.CreateParameter()
            pId.ParameterName = "@id"
            pId.Value = Me.DataGridView1.CurrentRow.Cells(8).Value.ToString
            cmd.Parameters.Add(pId)

            con.Open()
            cmd.CommandText = "update auftragzwei set wznexttermin = @datump4 where id = @id"
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Application.DoEvents()
        ' Button5 was enabled earlier in this handler; its click handler runs only after the new
        ' due date has been written and the editor has been filled.
        Form1.Ucauftragzwei.Button5.PerformClick()

        ' Reloads the list in the current filter mode so it shows the updated due date.
        If CheckBox1.Checked = True Then
            Label1.Text = "Alle wiederkehrende Zahlungen:"
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Label1.Text = "Fällige wiederkehrende Zahlungen:"
            Dim jetzt As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from auftragzwei where wz > '0' AND wznexttermin <'" & jetzt & "' order by wznexttermin ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData As New System.Data.DataSet
                myOleDbDataAdapter.Fill(myData, "auftrag")
                Me.DataGridView1.DataSource = myData
                Me.DataGridView1.DataMember = "auftrag"
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
