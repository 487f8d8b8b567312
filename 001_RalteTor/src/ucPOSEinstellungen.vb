' Loads and saves the settings of one POS station, using either the local SQL Server Compact file
' db.sdf or a MySQL server. On load it first reads the backend choice and the station id from the
' local file. It then builds the connections, commands and adapters for that backend into the
' shared public fields. Those fields fill the grid, the cashier lists and the saved station
' values, which are also copied onto Form1.UcPOS1. The save button reuses the same cmd and con, so
' it depends on Load having run first. It inserts a kasselokal row for the station if none exists,
' then writes each setting with its own update.
Imports System.Data.SqlServerCe
Imports System.Data.Common
Imports System.IO
Imports System.Reflection
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient

Partial Public Class ucPOSEinstellungen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbdatumsauswahl As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cbtabelle As System.Windows.Forms.CheckBox
    Friend WithEvents dgvgreen As System.Windows.Forms.Label
    Friend WithEvents cbecoffen As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These fields are shared by Load and Button1_Click. Load first points con and cmd at the
    ''' local file, then replaces them once pw.sqlauswahl is known. If that value is neither "sqlce"
    ''' nor "mysql", con and cmd stay on the local file and the adapter fields stay unset.
    ''' </summary>
    Public parameters As DbParameter
    Public para2 As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    Public sAppPath As String
    Public dbfile As String
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public cmd2 As DbCommand
    Public lokaleid As String

    Private Sub SetzeParameter(befehl As DbCommand, name As String, wert As Object)
        Dim param As DbParameter = befehl.CreateParameter()
        param.ParameterName = name
        param.Value = wert
        befehl.Parameters.Add(param)
    End Sub

    ''' <summary>
    ''' The steps run in a fixed order. The backend must be known before the shared objects can be
    ''' built, and those objects must exist before any grid, list or setting query runs.
    ''' </summary>
    Private Sub ucPOSEinstellungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)

        If (Not sAppPath.EndsWith("\")) Then
            sAppPath += "\"
        End If
        dbfile = sAppPath + "db.sdf"
        cmd = New SqlCeCommand()
        ' This first connection always targets db.sdf, because the backend choice itself is stored
        ' in that file.
        con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='YOUR_DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()
            ' Only the row with ID '4' is read. If the query fails, the catch stays silent,
            ' lokaleid remains Nothing and pw.sqlauswahl keeps whatever value it had before.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokaleid = reader("lokaleid")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        lblpid.Text = lokaleid
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand()
            con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='YOUR_DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand()
            con2 = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='YOUR_DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand()
            myOleDbDataAdapter2 = New SqlCeDataAdapter()
            myOleDbSelectCommand = New SqlCeCommand()
            myOleDbDataAdapter = New SqlCeDataAdapter()
            myOleDbSelectCommand3 = New SqlCeCommand()
            myOleDbDataAdapter3 = New SqlCeDataAdapter()
            cmd.Connection = con
            parameters = New SqlCeParameter()
            para2 = New SqlCeParameter()
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand()
            ' The MySQL connection string is built only from pw's fields, so the server,
            ' credentials, SSL mode and timeout all come from there.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySqlCommand()
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySqlCommand()
            myOleDbDataAdapter2 = New MySqlDataAdapter()
            myOleDbSelectCommand = New MySqlCommand()
            myOleDbDataAdapter = New MySqlDataAdapter()
            myOleDbSelectCommand3 = New MySqlCommand()
            myOleDbDataAdapter3 = New MySqlDataAdapter()
            cmd.Connection = con
            parameters = New MySqlParameter()
            para2 = New MySqlParameter()
        End If
        Dim ds As DataSet
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            ' Rows are filtered to this station and sorted by id descending, so larger ids are
            ' listed first.
            myOleDbSelectCommand.CommandText = "select * from kasselokalspeicher where pid=@pid order by id DESC"
            myOleDbSelectCommand.Parameters.Clear()
            ' A Nothing lokaleid is passed as "", so the query still gets a value and simply
            ' matches rows whose pid is empty.
            SetzeParameter(myOleDbSelectCommand, "@pid", If(lokaleid, ""))
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            ds = New DataSet()
            ' The table name "kasse" given to Fill must match the DataMember set below, or the
            ' grid shows nothing.
            myOleDbDataAdapter.Fill(ds, "kasse")
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "kasse"
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Dim settings As New PrinterSettings
        Dim printers As String
        ' Only printers whose PrinterSettings report IsValid are offered as receipt printers.
        For Each printers In PrinterSettings.InstalledPrinters  ' Find all printers installed
            settings.PrinterName = printers  ' Assign variable printer to each printer
            If settings.IsValid Then
                ComboBox1.Items.Add(printers)  ' Add each printer to the combobox
            End If
        Next
        ComboBox2.Items.Clear()
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kassierer "
            cmd.Parameters.Clear()
            con.Open()
            reader = cmd.ExecuteReader()

            ' Each non-null cashier name goes into both combo boxes, ComboBox2 and
            ' cbkassiererkassenbestand.
            While reader.Read
                If IsDBNull(reader("kassierername")) = False Then
                    ComboBox2.Items.Add(reader("kassierername"))
                    cbkassiererkassenbestand.Items.Add(reader("kassierername"))
                End If
            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            ' A failure here ends Load, so the saved station values, the session state and farbe()
            ' are never applied.
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
            Exit Sub

        End Try

        Dim kasseauf As String = ""
        Dim ec As Boolean = False
        Application.DoEvents()
        Try
            ' If several kasselokal rows share this pid, the last one the reader returns decides
            ' every value.
            cmd.CommandText = "select * from kasselokal where pid=@pid"
            cmd.Parameters.Clear()
            SetzeParameter(cmd, "@pid", If(lokaleid, ""))
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read
                If IsDBNull(reader("kassierer")) = False Then
                    ComboBox2.Text = reader("kassierer")
                    Form1.UcPOS1.lblkassierername.Text = reader("kassierer")

                End If
                If IsDBNull(reader("bondrucker")) = False Then
                    ComboBox1.Text = reader("bondrucker")
                    Form1.UcPOS1.lbldrucker.Text = reader("bondrucker")
                End If
                If IsDBNull(reader("touch")) = False Then
                    ' touch, tabellenansicht and ecauf are saved as the text of CStr(Boolean),
                    ' such as "True". Assigning the column value to Checked or ec converts it back
                    ' through VB's late-bound conversion.
                    cbtouch.Checked = reader("touch")
                End If
                If IsDBNull(reader("tabellenansicht")) = False Then
                    cbtabelle.Checked = reader("tabellenansicht")
                End If
                If IsDBNull(reader("kasseauf")) = False Then
                    kasseauf = reader("kasseauf")
                End If
                If IsDBNull(reader("ecauf")) = False Then
                    ec = reader("ecauf")
                End If

            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)

            Exit Sub

        End Try

        cbecoffen.Checked = ec

        ' A kasseauf value of "1" means the register is open. In that case the button offers
        ' closing, and the last non-null kasseaufdate the reader returns is shown on Form1.UcPOS1.
        ' Any other value, including the '0' that a new row receives, shows the start text
        ' instead.
        If kasseauf = "1" Then
            btnkassenstart.Text = "Kassenabschluß"
            Try
                Application.DoEvents()
                cmd.CommandText = "select * from kasselokalspeicher where pid=@pid"
                cmd.Parameters.Clear()
                SetzeParameter(cmd, "@pid", If(lokaleid, ""))
                con.Open()
                reader = cmd.ExecuteReader()

                While reader.Read
                    If IsDBNull(reader("kasseaufdate")) = False Then
                        Form1.UcPOS1.lblkasseaufdate.Text = reader("kasseaufdate")
                    End If

                End While
                reader.Close()
                con.Close()

            Catch ex As Exception
                reader.Close()
                con.Close()
                MsgBox("Fehler: " & ex.Message & ex.StackTrace)

                Exit Sub

            End Try
        Else
            btnkassenstart.Text = "Starte Kasse"
        End If

        ' The logged-in user overrides the cashier loaded from kasselokal. Only the user "Admin"
        ' keeps the combo enabled to pick someone else.
        ComboBox2.Text = Form1.tsslbluser.Text
        If Not Form1.tsslbluser.Text = "Admin" Then
            ComboBox2.Text = Form1.tsslbluser.Text
            ComboBox2.Enabled = False
        Else
            ComboBox2.Enabled = True
        End If
        cbkassiererkassenbestand.Text = Form1.tsslbluser.Text
        ' farbe runs last, once every control has its loaded value.
        farbe()
    End Sub
    ''' <summary>
    ''' A cashier and a printer must both be chosen before anything is written.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox2.Text = "" Then
            MsgBox("Bitte einen Kassierer festlegen.")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("Bitte einen Bondrucker festlegen.")
            Exit Sub
        End If
        ' These paths are recomputed, but the queries below use the con and cmd built in Load,
        ' whichever backend that was.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)

        If (Not sAppPath.EndsWith("\")) Then
            sAppPath += "\"
        End If
        dbfile = sAppPath + "db.sdf"


        ' notdefined becomes True when some kasselokal row has a pid equal to lokaleid. abfrage
        ' keeps the previous pid across null rows. For example, rows "A" then NULL with lokaleid
        ' "A" both compare as "A".
        Dim abfrage As String = ""
        Dim notdefined As Boolean = False
        Try
            cmd.CommandText = "select * from kasselokal "
            cmd.Parameters.Clear()
            con.Open()
            reader = cmd.ExecuteReader()

            While reader.Read
                If IsDBNull(reader("pid")) = False Then
                    abfrage = reader("pid")
                End If
                If abfrage = lokaleid Then
                    notdefined = True
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' After a read failure the method does not stop. It goes on to the insert step with
            ' notdefined still False.
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try
        Try
            con.Open()
            If notdefined = False Then
                ' A new station row starts with kasseauf '0', so Load shows the start text for it.
                ' The updates below then fill in the remaining columns.
                cmd.CommandText = "insert into kasselokal (kasseauf,pid) values ('0',@pid ) "
                cmd.Parameters.Clear()
                SetzeParameter(cmd, "@pid", If(lokaleid, ""))
                cmd.ExecuteNonQuery()
            End If
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Each setting is written by its own update on one open connection, without a transaction.
        ' If one update fails, the earlier ones stay written and Exit Sub skips the copying to
        ' Form1.UcPOS1.
        Try
            con.Open()
            cmd.CommandText = "update kasselokal SET bondrucker = @wert  where pid=@pid "
            cmd.Parameters.Clear()
            SetzeParameter(cmd, "@wert", ComboBox1.Text)
            SetzeParameter(cmd, "@pid", If(lokaleid, ""))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update kasselokal set kassierer = @wert where pid=@pid "
            cmd.Parameters.Clear()
            SetzeParameter(cmd, "@wert", ComboBox2.Text)
            SetzeParameter(cmd, "@pid", If(lokaleid, ""))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update kasselokal SET touch = @wert  where pid=@pid"
            cmd.Parameters.Clear()
            ' CStr turns the checkbox state into "True" or "False", which Load converts back when
            ' it sets Checked.
            SetzeParameter(cmd, "@wert", CStr(cbtouch.Checked))
            SetzeParameter(cmd, "@pid", If(lokaleid, ""))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update kasselokal SET tabellenansicht = @wert  where pid=@pid"
            cmd.Parameters.Clear()
            SetzeParameter(cmd, "@wert", CStr(cbtabelle.Checked))
            SetzeParameter(cmd, "@pid", If(lokaleid, ""))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update kasselokal SET ecauf = @wert  where pid=@pid"
            cmd.Parameters.Clear()
            SetzeParameter(cmd, "@wert", CStr(cbecoffen.Checked))
            SetzeParameter(cmd, "@pid", If(lokaleid, ""))
            cmd.ExecuteNonQuery()

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("Daten gespeichert.")
        ' The main POS control is updated only after every update has succeeded, so it matches
        ' what was saved.
        Form1.UcPOS1.touch = cbtouch.Checked
        Form1.UcPOS1.lblkassierername.Text = ComboBox2.Text
        Form1.UcPOS1.lbldrucker.Text = ComboBox1.Text
    End Sub
End Class
