' Loads the point-of-sale control and fills it from the database, and refreshes the article view
' when a category is picked. On load it reads the settings row from the local SQL CE file to
' choose SQL CE or MySQL, then rebuilds the shared command, connection and adapter fields for that
' backend. Every later query reuses those shared fields, always in the order: set text and
' parameters, open, read, close. With MySQL the terminal's code is first checked against, or
' registered in, the netz table. Later steps load categories, the cashier, printer and register
' state, and saved grid column widths.
Imports System.Data.Common
Imports System.IO

Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the parameter through the command itself, so it gets the provider type of whichever
    ''' backend the command belongs to. A Nothing value is stored as an empty string, so the
    ''' parameter never carries a null.
    ''' </summary>
    Private Sub ParameterSetzen(ByVal befehl As DbCommand, ByVal name As String, ByVal wert As String)
        Dim para As DbParameter = befehl.CreateParameter()
        para.ParameterName = name
        para.Value = If(wert, "")
        befehl.Parameters.Add(para)
    End Sub

    ''' <summary>
    ''' Runs once when the control loads. Several failures show a message and leave early, which
    ''' skips every later step, including the category list and column widths.
    ''' </summary>
    Private Sub ucPOS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lets pending window messages be handled before the blocking database calls start.
        Windows.Forms.Application.DoEvents()

        Dim nummer As String = ""
        Dim dow As String

        ' Builds the folder of the running assembly with a trailing backslash, so file names can
        ' be appended directly.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then sAppPath &= "\"


        dbfile = sAppPath & "db.sdf"

        ' The first command only supplies its empty CommandText; the replacement at the next step
        ' is the one actually bound to con.
        cmd = New SqlServerCe.SqlCeCommand()


        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")

        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        Try

            Windows.Forms.Application.DoEvents()

            ' The settings row with ID '4' is always read from the local SQL CE file, whatever
            ' backend it selects. It supplies the backend choice, lokaleid and the code kept in
            ' nummer.
            cmd.CommandText = "select * from einstellungen where ID = '4'"

            con.Open()
            reader = cmd.ExecuteReader()

            Do While reader.Read
                'sqlauswahl lesen
                If Not IsDBNull(reader("sqlauswahl")) Then
                    pw.sqlauswahl = (reader("sqlauswahl"))
                End If

                If Not IsDBNull(reader("lokaleid")) Then
                    lokaleid = (reader("lokaleid"))
                End If

                If Not IsDBNull(reader("code")) Then
                    nummer = (reader("code"))
                End If
            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception

            con.Close()
            If reader IsNot Nothing Then reader.Close()

        End Try

        'Datenbankanbindung für SQLCE

        If pw.sqlauswahl = "sqlce" Then

            ' Replaces all shared data objects with SQL CE types. For a value other than "sqlce"
            ' or "mysql", cmd and con stay the SQL CE pair built above, and the adapters, cmd2 and
            ' con2 are not created.
            cmd = New SqlServerCe.SqlCeCommand()

            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")

            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlServerCe.SqlCeCommand()

            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")

            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter

            cmd.Connection = con

            parameters = New SqlServerCe.SqlCeParameter
            para2 = New SqlServerCe.SqlCeParameter

        ElseIf pw.sqlauswahl = "mysql" Then


            ' Same set of objects as the SQL CE branch, but built from the MySQL settings in pw.
            ' Every later query in this control therefore goes to the MySQL server.
            cmd = New MySql.Data.MySqlClient.MySqlCommand()

            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")

            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand()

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
            para2 = New MySql.Data.MySqlClient.MySqlParameter

        End If

        ' Checks the netz table so that one code is bound to one terminal. Each row's nr is
        ' compared with nummer; a matching row whose terminal differs from lokaleid aborts the
        ' load.
        If pw.sqlauswahl = "mysql" Then

            'check Netzkennung

            Dim Netznummer As String = ""
            Dim terminalnummer As String = ""
            Dim stid As Integer = -1

            Try

                cmd.CommandText = "select * from netz "

                con.Open()
                reader = cmd.ExecuteReader()

                Do While reader.Read
                    'Netznummer lesen
                    Try
                        If Not IsDBNull(reader("nr")) Then
                            Netznummer = (reader("nr"))
                        End If

                    Catch exx As Exception

                        ' A row whose nr or terminal cannot be read is treated as "0" rather than
                        ' ending the whole scan.
                        Netznummer = "0"

                    End Try

                    'terminalID lesen
                    Try
                        If Not IsDBNull(reader("terminal")) Then
                            terminalnummer = (reader("terminal"))
                        End If

                    Catch exx As Exception
                        terminalnummer = "0"

                    End Try


                    If nummer = Netznummer Then

                        'id lesen
                        Try
                            If Not IsDBNull(reader("id")) Then
                                ' stid is only set from a row whose nr equals nummer. It stays -1
                                ' when no row matches, or when the matching row's id is null.
                                stid = (reader("id"))
                            End If

                        Catch exx As Exception
                        End Try

                        If lokaleid = terminalnummer Then
                        Else
                            MsgBox("Der Freischaltcode von diesem Terminal wird schon im Netz benutzt.")
                            Exit Sub
                        End If
                    End If

                Loop
                reader.Close()
                con.Close()

            Catch ex As Exception

                MsgBox(ex.Message)
                con.Close()

            End Try

            ' If no row matched and a code exists, the code is registered for this terminal. For
            ' example, with nummer "X1" absent from netz, a row (X1, lokaleid) is inserted. An
            ' empty code is never registered.
            If stid < 0 And nummer <> "" Then

                cmd.CommandText = "insert into netz (nr,terminal) values (@nr, @terminal)"
                cmd.Parameters.Clear()
                ParameterSetzen(cmd, "@nr", nummer)
                ParameterSetzen(cmd, "@terminal", lokaleid)


                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                    con.Close()
                Catch ex As Exception

                    con.Close()
                    MsgBox(ex.Message)

                End Try

            End If

        End If

        'Kasselokal laden
        Dim radio As Boolean = False

        ' Reads this terminal's kasselokal row. touch is set from it, and tabellenansicht decides
        ' the layout of ListView2.
        Try

            Windows.Forms.Application.DoEvents()

            cmd.CommandText = "select * from kasselokal where pid = @pid"
            cmd.Parameters.Clear()
            ParameterSetzen(cmd, "@pid", lokaleid)

            con.Open()
            reader = cmd.ExecuteReader()
            cmd.Parameters.Clear()

            Do While reader.Read
                'nach touch einstellung
                If Not IsDBNull(reader("touch")) Then
                    touch = CBool((reader("touch")))
                End If

                If Not IsDBNull(reader("tabellenansicht")) Then
                    radio = CBool((reader("tabellenansicht")))
                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception

            reader.Close()
            con.Close()

            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
            Exit Sub

        End Try

        ' Details shows the subitems that are added per article; LargeIcon shows only names and
        ' images.
        If radio Then
            ListView2.View = View.Details
        Else
            ListView2.View = View.LargeIcon
        End If

        ' The category list is rebuilt from scratch, so images and items are cleared together to
        ' keep their indexes in step.
        ListView1.Items.Clear()
        ImageList1.Images.Clear()
        Me.ListView1.LargeImageList = ImageList1


        Dim i As Integer = 0

        Try

            Windows.Forms.Application.DoEvents()

            cmd.CommandText = "select * from kategorie "

            con.Open()
            reader = cmd.ExecuteReader()

            Do While reader.Read
                'Bild lesen
                Try
                    If Not IsDBNull(reader("kategoriebild")) Then
                        ' A category image that fails to load is skipped silently.
                        ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                    End If
                Catch ex As Exception
                End Try

                Try
                    If Not IsDBNull(reader("kategorie")) Then
                        ' Each item takes the last image added. A category without an image, or
                        ' with a failing image, therefore reuses the previous category's picture;
                        ' if no image has been added yet, the index is -1.
                        Me.ListView1.Items.Add(CStr(reader("kategorie")), ImageList1.Images.Count - 1)
                    End If
                Catch ex As Exception

                End Try

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
            con.Close()

        End Try

        Try
            ' The relative path is resolved against the current working directory, not sAppPath.
            ' If the file cannot be loaded, "ohne Kategorie" uses the last category image.
            Me.ImageList1.Images.Add(Image.FromFile("kat.png"))
        Catch ex As Exception

        End Try

        Try
            Me.ListView1.Items.Add("ohne Kategorie", ImageList1.Images.Count - 1)
        Catch ex As Exception

        End Try

        dow = ""


        Try

            Windows.Forms.Application.DoEvents()

            ' Same kasselokal row read again, this time for the cashier name, printer name and the
            ' kasseauf flag.
            cmd.CommandText = "select * from kasselokal where pid=@pid "
            cmd.Parameters.Clear()
            ParameterSetzen(cmd, "@pid", lokaleid)

            con.Open()
            reader = cmd.ExecuteReader()
            cmd.Parameters.Clear()

            Do While reader.Read

                If Not IsDBNull(reader("kassierer")) Then

                    Me.lblkassierername.Text = (reader("kassierer"))

                End If


                'Bondrucker lesen
                If Not IsDBNull(reader("bondrucker")) Then

                    Me.lbldrucker.Text = reader("bondrucker")

                End If

                'Kassenstatus lesen
                If Not IsDBNull(reader("kasseauf")) Then

                    dow = reader("kasseauf")

                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception

            reader.Close()
            con.Close()

            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
            Exit Sub

        End Try

        ' Only the exact text "1" in kasseauf counts as an open register. It switches the settings
        ' button to closing mode and shows the opening date from kasselokalspeicher.
        If dow = "1" Then

            Form1.UcPOSEinstellungen1.btnkassenstart.Text = "Kassenabschluß"

            Try

                Windows.Forms.Application.DoEvents()

                cmd.CommandText = "select * from kasselokalspeicher where pid=@pid"
                cmd.Parameters.Clear()
                ParameterSetzen(cmd, "@pid", lokaleid)

                con.Open()
                reader = cmd.ExecuteReader()
                cmd.Parameters.Clear()

                Do While reader.Read

                    'kasseaufdate lesen
                    If Not IsDBNull(reader("kasseaufdate")) Then

                        Me.lblkasseaufdate.Text = (reader("kasseaufdate"))

                    End If

                Loop
                reader.Close()
                con.Close()

            Catch ex As Exception

                reader.Close()
                con.Close()

                MsgBox("Fehler: " & ex.Message & ex.StackTrace)
                Exit Sub

            End Try


        Else
            Form1.UcPOSEinstellungen1.btnkassenstart.Text = "Starte Kasse"

        End If

        ' For any user other than "Admin", the logged-in name replaces the cashier name read from
        ' the database.
        If Form1.tsslbluser.Text <> "Admin" Then
            Me.lblkassierername.Text = Form1.tsslbluser.Text
        End If

        'überprüfen ob Artikel Listview
        Dim check As Boolean = False

        Try

            ' tabellenansicht is read again here only to show or hide dgv2. The value is converted
            ' implicitly to Boolean.
            cmd.CommandText = "select * from kasselokal where pid=@pid"
            cmd.Parameters.Clear()
            ParameterSetzen(cmd, "@pid", lokaleid)

            con.Open()
            reader = cmd.ExecuteReader()
            cmd.Parameters.Clear()

            Do While reader.Read

                'Tabellenansicht lesen
                If Not IsDBNull(reader("tabellenansicht")) Then

                    check = (reader("tabellenansicht"))

                End If
            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception

            reader.Close()
            con.Close()

            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
            Exit Sub

        End Try

        If check = True Then
            Me.dgv2.Visible = True

        Else
            Me.dgv2.Visible = False
        End If

        tbartnr.Focus()

        ' Gives the same folder as at the start of the method, again ending in a backslash.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then sAppPath &= "\"

        Try

            ' The file holds one width per line, in column order. Any error, such as a missing
            ' file or a non-numeric line, is swallowed, and the widths not yet set keep their
            ' current values.
            Dim strstartsw As String = sAppPath & "ucpos-1.ini"
            Using sr As New StreamReader(strstartsw, True)


            For i = 0 To dgv2.ColumnCount - 1

                Me.dgv2.Columns(i).Width = sr.ReadLine()

            Next

            sr.Close()
            End Using
        Catch ex As Exception

        End Try


        Try

            Dim strstartsw As String = sAppPath & "ucpos-2.ini"
            Using sr As New StreamReader(strstartsw, True)

            ' Same format as ucpos-1.ini, applied to DataGridView1.
            For i = 0 To DataGridView1.ColumnCount - 1

                Me.DataGridView1.Columns(i).Width = sr.ReadLine()

            Next

            sr.Close()
            End Using
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Runs on every selection change of the category list. tabellenansicht is re-read each time,
    ''' so a changed setting takes effect on the next click.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        'überprüfen ob Artikel Listview
        Dim check As Boolean = False

        Try

            cmd.CommandText = "select * from kasselokal where pid=@pid"
            cmd.Parameters.Clear()
            ParameterSetzen(cmd, "@pid", lokaleid)

            con.Open()
            reader = cmd.ExecuteReader()
            cmd.Parameters.Clear()

            Do While reader.Read

                'Tabellenansicht lesen
                If Not IsDBNull(reader("tabellenansicht")) Then

                    check = (reader("tabellenansicht"))

                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception

            reader.Close()
            con.Close()

            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
            Exit Sub

        End Try


        ' The table mode fills dgv2 through the adapter. The list mode builds ListView2 items row
        ' by row.
        If check = True Then
            'tabellarische Artikelansicht

            Me.ListView2.Visible = False

            ' Open the connection to the database

            Try

                Windows.Forms.Application.DoEvents()

                ' The connection is opened before Fill. The adapter leaves an already open
                ' connection open, which is why it is closed explicitly afterwards.
                con.Open()

                ' Assign the SELECT statement to the SelectCommand property of the DataAdapter

                myOleDbSelectCommand.Connection = con

                myOleDbSelectCommand.CommandText = "select * from artikel where kategorie=@kategorie Order By Artikel ASC"
                myOleDbSelectCommand.Parameters.Clear()
                ' Selection changes also fire when the selection is cleared. SelectedItems(0) then
                ' throws, and the catch only closes the connection, so dgv2 keeps its previous
                ' data.
                ParameterSetzen(myOleDbSelectCommand, "@kategorie", ListView1.SelectedItems(0).Text)

                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                Dim myDataSet As New DataSet

                myOleDbDataAdapter.Fill(myDataSet, "artikel")
                myOleDbSelectCommand.Parameters.Clear()

                dgv2.DataSource = myDataSet
                dgv2.DataMember = "artikel"
                con.Close()

            Catch ex As Exception

                con.Close()

            End Try

        Else
            'normale Artikelansicht

            Me.ListView2.Visible = True
            ' ListView2 and its image list are cleared before the query, so a failure inside the
            ' Try leaves the list empty.
            Me.ListView2.Items.Clear()
            Me.ImageList2.Images.Clear()
            Me.ListView2.LargeImageList = ImageList2

            ' These are declared outside the loop. A null column therefore keeps the previous
            ' article's value, and the first row falls back to 0 or "".
            Dim id As Integer = 0

            Dim artbez As String = ""
            Dim preisgruppe As Double = 0
            Dim steuergruppe As Double = 0
            Dim artnr As String = ""
            Dim nr As Integer = 0

            Me.Cursor = Cursors.WaitCursor


            Dim zaehler As Integer = 0

            ' Items are gathered in itemList and added in one AddRange between BeginUpdate and
            ' EndUpdate, so the list is not redrawn once per article.
            Me.ListView2.BeginUpdate()

            Dim itemList As New List(Of ListViewItem)

            Try

                Windows.Forms.Application.DoEvents()

                cmd.CommandText = "select * from artikel where kategorie=@kategorie Order By Artikel ASC"
                cmd.Parameters.Clear()
                ParameterSetzen(cmd, "@kategorie", ListView1.SelectedItems(0).Text)


                con.Open()
                reader = cmd.ExecuteReader()
                cmd.Parameters.Clear()

                Do While reader.Read
                    'Bild
                    Try
                        If Not IsDBNull(reader("Bild")) Then
                            ' kat.png is only used when loading throws. A null Bild adds no image,
                            ' so that article shows the previous article's picture.
                            ImageList2.Images.Add(Image.FromFile(reader("Bild")))
                        End If

                    Catch exx As Exception
                        ImageList2.Images.Add(Image.FromFile("kat.png"))
                    End Try

                    'ID
                    Try
                        If Not IsDBNull(reader("id")) Then
                            id = (reader("id"))

                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message)

                    End Try

                    'Preisgruppe 
                    Try
                        If Not IsDBNull(reader("Preisgruppe")) Then

                            preisgruppe = (reader("Preisgruppe"))

                        End If

                    Catch exx As Exception
                        preisgruppe = 0

                    End Try

                    'Steuergruppe 
                    Try
                        If Not IsDBNull(reader("Steuergruppe")) Then

                            steuergruppe = (reader("Steuergruppe"))

                        End If

                    Catch exx As Exception
                        steuergruppe = 0

                    End Try

                    'Artikelnummer lesen
                    Try
                        If Not IsDBNull(reader("Artikelnummer")) Then

                            artnr = (reader("Artikelnummer"))

                        End If

                    Catch exx As Exception

                    End Try

                    'Warenbestand 
                    Try
                        If Not IsDBNull(reader("Warenbestand")) Then

                            nr = (reader("Warenbestand"))

                        End If

                    Catch exx As Exception

                    End Try

                    'Artikel lesen
                    Try
                        If Not IsDBNull(reader("Artikel")) Then

                            artbez = (reader("Artikel"))

                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message)

                    End Try


                    Dim lw As New ListViewItem(artbez, ImageList2.Images.Count - 1)
                    ' Gross price is net plus tax percent. For example, Preisgruppe 10 and
                    ' Steuergruppe 19 give 10 * 19 / 100 + 10 = 11.9, shown as "11.90" (the
                    ' separator follows the current culture).
                    lw.SubItems.Add(((preisgruppe * steuergruppe) / 100 + preisgruppe).ToString("N2"))
                    lw.SubItems.Add(artnr)
                    lw.SubItems.Add(nr.ToString)
                    ' Subitems are stored in the order price, article number, stock, id, after the
                    ' name in column 0.
                    lw.SubItems.Add(id.ToString)

                    itemList.Add(lw)

                    zaehler = zaehler + 1
                    ' The counter label is updated on every row, so it also shows how many
                    ' articles were read before an error.
                    lblanzartikel.Text = zaehler.ToString

                Loop
                reader.Close()
                con.Close()

            Catch ex As Exception

                con.Close()
                reader.Close()

            End Try

            ListView2.Items.AddRange(itemList.ToArray)

            Me.ListView2.EndUpdate()

        End If

        Me.Cursor = Cursors.Default

        ' Hides and clears the article detail and entry controls, so nothing from a previously
        ' chosen article stays visible after a category change.
        Me.Button1.Visible = False

        Me.Label5.Visible = False
        Me.Label7.Visible = False
        Me.tbgeld.Visible = False
        Me.tbanzahl.Visible = False

        Me.PictureBox1.ImageLocation = ""
        Me.tbbeschreibung.Text = ""
        Me.tbartikel.Text = ""
        Me.tbartnr.Text = ""
        Me.lblek.Visible = False
        Me.lblbestand.Visible = False
        Me.Label28.Visible = False
        Me.cbrabatt.Visible = False

        Me.Label23.Visible = False
        Me.Label26.Visible = False

    End Sub


End Class
