' Loads the article-management control. It first reads the backend choice and this terminal's code
' and ID from the local SqlCe settings row. It then builds connections, commands and adapters for
' either SqlCe or MySql into shared fields, and on MySql it checks or registers this terminal in
' the netz table. Next it fills the article grid and the tax, category, supplier and unit lists,
' reusing cmd and con by opening and closing the connection around each query, and restores column
' widths from uc2.ini. Key handlers restrict typing in two combo boxes, and a picture click picks
' an image file.
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient

Partial Public Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The order matters here. The settings read must come first because pw.sqlauswahl decides
    ''' which provider every later field uses, and the terminal check can end the load before any
    ''' list is filled.
    ''' </summary>
    Private Sub ucartikelverwaltung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
        'datenbankpfad herausfinden, egal, ob zugriff per netz oder direkt auf dem hauptrechner
        sAppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Wenn das Verzeichnis nicht mit dem Zeichen "\" endet, wird es angehängt
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        ' db.sdf is looked up beside the running assembly, so the executable's folder decides
        ' which local database file is opened.
        dbfile = sAppPath + "db.sdf"
        cmd = New SqlCeCommand

        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        ' The throwaway command on the line before only supplies its empty CommandText, so this
        ' constructor binds a command to con. The same pair pattern repeats for every command
        ' below.
        cmd = New SqlCeCommand(cmd.CommandText, con)

        'Netzwerk 
        Dim lokaleid As String = ""
        Dim code As String = ""
        Try
            Application.DoEvents()
            ' Only the settings row with ID 4 is read. Null columns keep the defaults: empty code
            ' and lokaleid, and pw.sqlauswahl unchanged.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                '==>Kopfdaten
                If Not IsDBNull(reader.Item("sqlauswahl")) Then
                    pw.sqlauswahl = reader.Item("sqlauswahl")
                End If
                If Not IsDBNull(reader.Item("code")) Then
                    code = reader.Item("code")
                End If
                If Not IsDBNull(reader.Item("lokaleid")) Then
                    lokaleid = reader.Item("lokaleid")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' Failures here are silent, so the provider choice falls back to whatever
            ' pw.sqlauswahl already held.
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        '==>Auswahl SqlCe oder MySql
        '==>SqlCe Datenbank öffnen
        If pw.sqlauswahl = "sqlce" Then
            ' This branch rebuilds con plus two more connections to the same file, each with its
            ' own command, and creates empty command and adapter objects. The article query below
            ' configures myOleDbSelectCommand and myOleDbDataAdapter. With any value other than
            ' sqlce or mysql, neither branch runs, and the settings connection from above stays in
            ' use.
            cmd = New SqlCeCommand

            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            '2. Datenbanktrabant 
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            '3. Datenbanktrabant 
            cmd3 = New SqlCeCommand
            con3 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd3 = New SqlCeCommand(cmd3.CommandText, con3)

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            '=====> MySql
            cmd = New MySqlCommand

            ' The connection string is built entirely from pw fields. Server, credentials, port,
            ' protocol, SSL mode, timeout and database must therefore be set before this runs.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)
            '1. Datenbanktrabant 
            cmd2 = New MySqlCommand

            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)
            '2. Datenbanktrabant 
            cmd3 = New MySqlCommand

            con3 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd3 = New MySqlCommand(cmd3.CommandText, con3)

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter

            cmd.Connection = con
            parameters = New MySqlParameter
        End If


        '==>Terminal freigeschaltet oder nicht
        '=============================================================================================================
        'Netzwerk 
        If pw.sqlauswahl = "mysql" Then
            Dim terminal As String = ""
            Dim terminalnr As String = ""
            ' id stays -1 unless a netz row carries this terminal's code, and that sentinel is
            ' what triggers the insert further down.
            Dim id As Integer = -1
            '==> Test ob schon online ist
            Try
                ' Every netz row is scanned. A row whose nr equals the local code either confirms
                ' this terminal or aborts the load. For example, code 1234 found with terminal 2
                ' while lokaleid is 1 stops the load; with lokaleid 2, the row's id is kept and
                ' nothing is inserted.
                cmd.CommandText = "select * from netz "
                con.Open()
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    Try
                        If Not IsDBNull(reader.Item("nr")) Then
                            terminalnr = reader.Item("nr")
                        End If
                    Catch ex As Exception
                        terminalnr = "0"
                    End Try
                    Try
                        If Not IsDBNull(reader.Item("terminal")) Then
                            terminal = reader.Item("terminal")
                        End If
                    Catch ex As Exception
                        terminal = "0"
                    End Try
                    '==>Wenn schon vorhanden, dann Test auf Online sein
                    If code = terminalnr Then
                        '==>Wenn vorhanden und online
                        Try
                            If Not IsDBNull(reader.Item("id")) Then
                                id = reader.Item("id")
                            End If
                        Catch ex As Exception
                        End Try
                        ' Exit Sub skips everything below, so on a terminal whose code is used by
                        ' another terminal, the grid and lists are not filled.
                        If Not lokaleid = terminal Then
                            MsgBox("Der Freischaltcode von diesem Terminal wird schon im Netz benutzt.")
                            Exit Sub
                        End If
                    End If
                Loop
                reader.Close()
                con.Close()
            Catch ex As Exception
                ' After a failed scan, id is still -1, so the insert below is still attempted.
                MsgBox(ex.Message)
                con.Close()
            End Try
            '==> Wenn neu im Netzwerk
            If id < 0 And Not code = "" Then
                ' A row is inserted only when no matching row was found and a code exists.
                ' CreateParameter on cmd yields a parameter of cmd's own provider. The parameters
                ' are cleared before and after so that none carry over into the later queries that
                ' reuse cmd.
                cmd.CommandText = "insert into netz (nr,terminal) values (@nr, @terminal)"
                cmd.Parameters.Clear()
                Dim pNr As System.Data.Common.DbParameter = cmd.CreateParameter()
                pNr.ParameterName = "@nr"
                pNr.Value = code
                cmd.Parameters.Add(pNr)
                Dim pTerminal As System.Data.Common.DbParameter = cmd.CreateParameter()
                pTerminal.ParameterName = "@terminal"
                pTerminal.Value = lokaleid
                cmd.Parameters.Add(pTerminal)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                cmd.Parameters.Clear()
            End If
            '=============================================================================================================
        End If

        'Artikelverwaltung
        Try
            Application.DoEvents()
            con.Open()

            ' The adapter fills a fresh DataSet table named artikel, sorted by the Artikel column,
            ' and DataSource plus DataMember bind the grid to that table.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from artikel order by Artikel ASC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            Dim ds As DataSet = New DataSet

            myOleDbDataAdapter.Fill(ds, "artikel")
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "artikel"

            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        '----

        'Steuergruppe laden
        Me.SteuergruppeComboBox.Items.Clear()
        Try
            Application.DoEvents()

            ' Tax rates come from the same settings row and are added in the order 2, 1, 3, with
            ' steuersatz1 as the shown text; 0 is appended if no error occurs. For example, 7, 19
            ' and null for rates 1, 2 and 3 give the list 19, 7, 0, with 7 shown.
            cmd.CommandText = "select * from einstellungen where ID = 4"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                '==>Kopfdaten
                If Not IsDBNull(reader.Item("steuersatz2")) Then
                    Me.SteuergruppeComboBox.Items.Add(reader.Item("steuersatz2"))
                End If
                If Not IsDBNull(reader.Item("steuersatz1")) Then
                    Me.SteuergruppeComboBox.Items.Add(reader.Item("steuersatz1"))
                    Me.SteuergruppeComboBox.Text = reader.Item("steuersatz1")
                End If
                If Not IsDBNull(reader.Item("steuersatz3")) Then
                    Me.SteuergruppeComboBox.Items.Add(reader.Item("steuersatz3"))
                End If
            Loop
            reader.Close()
            con.Close()

            Me.SteuergruppeComboBox.Items.Add("0")
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        '----

        'Kategorie erste Seite
        Me.cbkat.Items.Clear()
        Try
            Application.DoEvents()

            ' Categories, and suppliers below, are listed in the order the database returns them,
            ' with nulls skipped. Each list is cleared first, so reloading does not duplicate
            ' entries.
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                'kategorie
                If Not IsDBNull(reader.Item("kategorie")) Then
                    Me.cbkat.Items.Add(reader.Item("kategorie"))
                End If
            Loop

            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        '----

        'Lieferanten erste Seite
        Me.LieferantennummerTextBox.Items.Clear()
        Try
            Application.DoEvents()

            cmd.CommandText = "select firma from lieferanten "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                'firma
                If Not IsDBNull(reader.Item("firma")) Then
                    Me.LieferantennummerTextBox.Items.Add(reader.Item("firma"))
                End If
            Loop

            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        '----

        'Einheit laden
        Try
            ' The unit entries go to three controls reached through Form1, including
            ' Ucartikelverwaltung2, so this load refreshes all of them.
            Form1.Ucallg2.ListBox1.Items.Clear()
            Form1.Ucartikelverwaltung2.cbeinheit.Items.Clear()
            Form1.Ucauftragzwei.cbeinheit.Items.Clear()

            Application.DoEvents()

            '--> löschen der zahlungsbedingungen der ersten seite
            Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Items.Clear()

            ' The payment-terms box on Ucauftragzwei is only cleared here; this method does not
            ' refill it.
            Application.DoEvents()
            cmd.CommandText = "select * from einheit order by einheit asc"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()
                '==>Kopfdaten
                If Not IsDBNull(reader.Item("einheit")) Then
                    Form1.Ucallg2.ListBox1.Items.Add(reader.Item("einheit"))
                    Form1.Ucartikelverwaltung2.cbeinheit.Items.Add(reader.Item("einheit"))
                    Form1.Ucauftragzwei.cbeinheit.Items.Add(reader.Item("einheit"))
                End If
            Loop

            ' Textzeile is added only to the order control's unit list, after the database units.
            Form1.Ucauftragzwei.cbeinheit.Items.Add("Textzeile")
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        '----

        'artikelanzahl errechnen
        Try
            ' This counts the grid's rows after binding. If the article query failed, it counts
            ' whatever rows the grid already held.
            lblartikelanzahl.Text = "(" & DataGridView1.Rows.Count.ToString & " Artikel)"
        Catch ex As Exception
        End Try


        sAppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Wenn das Verzeichnis nicht mit dem Zeichen "\" endet, wird es angehängt
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If

        Try
            Dim _filename As String = sAppPath & "uc2.ini"
            Dim _fileReader As System.IO.StreamReader
            ' uc2.ini holds one width per line in column order, so line one sets column 0. If the
            ' file is missing or a line cannot become a width, the exception is swallowed and the
            ' remaining columns keep their widths. Finally closes the reader in either case.
            _fileReader = New System.IO.StreamReader(_filename, True)
            Try
                For i = 0 To DataGridView1.ColumnCount - 1
                    DataGridView1.Columns(i).Width = _fileReader.ReadLine()
                Next
            Finally
                _fileReader.Close()
            End Try
        Catch ex As Exception
        End Try


    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Cancelling the dialog changes nothing. Otherwise the path goes both to the label and to
        ' ImageLocation, which loads the image from that path.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fileName As String = OpenFileDialog1.FileName
            Me.BildLabel1.Text = fileName
            Me.PictureBox1.ImageLocation = fileName
        End If
    End Sub
    ''' <summary>
    ''' Only keys 1 to 5 (codes 49 to 53) and backspace pass through. This handler has no Handles
    ''' clause, so it acts only where it is attached with AddHandler.
    ''' </summary>
    Private Sub PreisgruppeComboBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Select Case Asc(e.KeyChar)
            Case 49 To 53
                e.Handled = False
            Case 8
                e.Handled = False
            Case Else
                e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' Digits 0 to 9, the period (46) and backspace (8) pass through, and any other key is
    ''' swallowed by setting Handled. For example, typing 7.5 passes, while typing 7,5 drops the
    ''' comma and gives 75.
    ''' </summary>
    Private Sub SteuergruppeComboBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SteuergruppeComboBox.KeyPress
        Select Case Asc(e.KeyChar)
            Case 48 To 57
                e.Handled = False
            Case 46
                e.Handled = False
            Case 8
                e.Handled = False
            Case Else
                e.Handled = True
        End Select
    End Sub

End Class
