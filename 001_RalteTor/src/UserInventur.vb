' Runs a Windows Forms screen that records a quantity per article for a year chosen in cbjahr.
' Load reads the provider choice and two codes from the settings row in the local SQL Server CE
' file, builds matching SqlCe or MySQL commands and connections into the shared fields, and fills
' the article grid. An article is found by number, by EAN or by a grid click, which fills the
' labels. Button2 then writes the quantity to artikel.Warenbestand and appends an inventur row,
' while a click in the inventur grid switches to edit mode for changing or deleting that row.
' Changing the year rebuilds the connections and reloads that year's rows; other handlers export
' the grid to Excel or list stocked articles that are missing from it.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlServerCe
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Data.Common
Imports Ionic.Zip

Partial Public Class UserInventur
    ''' <summary>
    ''' Provider-specific parameter created next to the commands in Load and in
    ''' cbjahr_SelectedIndexChanged. Button2 reuses this one instance for the quantity, so Button2
    ''' depends on one of those two having run with a known provider.
    ''' </summary>
    Public parameters As DbParameter
    ''' <summary>
    ''' Shared command bound to con for most reads and writes. Handlers overwrite its CommandText
    ''' before each use, and the parameterized ones clear its Parameters before adding their own.
    ''' </summary>
    Public cmd As DbCommand
    ''' <summary>
    ''' Reader over cmd. The handlers close it before closing con, because the connection cannot run
    ''' another command while a reader on it is open.
    ''' </summary>
    Public reader As DbDataReader
    ''' <summary>
    ''' Folder of the running assembly, always with a trailing backslash. Several handlers recompute
    ''' it the same way.
    ''' </summary>
    Public sAppPath As String = "x"
    ''' <summary>
    ''' Full path of db.sdf in that folder. It is read only where a SqlCe connection string is
    ''' built, in Load and in cbjahr_SelectedIndexChanged.
    ''' </summary>
    Public dbfile As String = "x"
    ''' <summary>
    ''' Each handler calls con.Open before its statements and con.Close afterwards, so con has to be
    ''' closed whenever a handler starts, or Open throws.
    ''' </summary>
    Public con As DbConnection
    ''' <summary>
    ''' The second and third select command/adapter pairs are created with the same provider as con,
    ''' together with the first pair.
    ''' </summary>
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    ''' <summary>
    ''' Command and adapter that fill every grid in this class. Each fill sets their Connection and
    ''' CommandText again before calling Fill.
    ''' </summary>
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    ''' <summary>
    ''' Second connection and command, used only by the lookups by article number in Button1 and
    ''' tbartikelnummer_TextChanged. Because they are separate from con, that lookup also works when
    ''' a grid click handler sets tbartikelnummer.Text while its own reader on con is still open.
    ''' </summary>
    Public con2 As DbConnection
    Public cmd2 As DbCommand
    Public reader2 As DbDataReader

    Private Sub AddParam(ByVal command As DbCommand, ByVal name As String, ByVal value As Object)
        Dim p As DbParameter = command.CreateParameter()
        p.ParameterName = name
        p.Value = value
        command.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' Works in three stages: it reads the settings, registers this terminal in table netz for
    ''' MySQL only, and then fills the article grid. Any stage that fails shows or swallows its
    ''' error and lets the next stage run. The one exception is the netz conflict, which ends Load
    ''' before the grid is filled.
    ''' </summary>
    Private Sub UserInventur_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Handles pending window messages, such as painting, before the blocking database work
        ' below starts.
        Application.DoEvents()
        Dim sysname As String
        Dim terminal As String
        sysname = ""
        terminal = ""
        ' The backslash is added only when it is missing, so the file name is joined correctly in
        ' both cases. For example, "C:\App" becomes "C:\App\db.sdf".
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"
        ' The settings are always read from the local SqlCe file, whatever provider is chosen
        ' later. The first command exists only to supply an empty CommandText to the constructor
        ' that binds cmd to con.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()

            ' Reads the settings row with ID 4. Column sqlauswahl selects the provider, while code
            ' and lokaleid become sysname and terminal for the netz check. A null column leaves
            ' its default, so sysname stays "" when code is null.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("code")) = False Then
                    sysname = CType(reader("code"), String)
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    terminal = CType(reader("lokaleid"), String)

                End If
            End While
            reader.Close()

            con.Close()
        Catch ex As Exception
            ' If the settings read fails, pw.sqlauswahl keeps whatever value it had, and the
            ' provider branches below decide on that value.
            con.Close()
            reader.Close()
        End Try

        ' Only "sqlce" and "mysql" rebuild the shared objects. For any other value, cmd and con
        ' stay bound to the local file from the settings read, and the select command and adapter
        ' fields are not created here.
        If pw.sqlauswahl = "sqlce" Then
            ' Builds two fresh command/connection pairs on the same db.sdf connection string: cmd
            ' and con for general work, and cmd2 and con2 for the lookups by article number.
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            ' The MySQL connection string is assembled from the pw fields. It includes a
            ' Connection Timeout entry, which the rebuild in cbjahr_SelectedIndexChanged leaves
            ' out.
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & _
                                                   ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & _
                                                   ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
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
        ' For MySQL only, Load refuses to continue when table netz already holds this code with a
        ' different terminal. When the code is not in netz yet, it registers the code and terminal
        ' as a new row.
        If pw.sqlauswahl = "mysql" Then

            Dim code1 As String
            Dim net As String

            Dim netid As Integer


            net = ""
            code1 = ""
            ' The value -1 means that no row with this code was found. A matching row with a
            ' non-null id replaces it.
            netid = -1


            Try


                cmd.CommandText = "select * from netz "
                con.Open()
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Any exception while reading nr makes net "0". An exception while reading
                    ' terminal makes code1 "0" in the same way. Either way, the loop goes on with
                    ' the next row.
                    Try

                        If IsDBNull(reader("nr")) = False Then
                            net = reader("nr")
                        End If
                    Catch ex As Exception
                        net = "0"

                    End Try
                    Try

                        If IsDBNull(reader("terminal")) = False Then
                            code1 = reader("terminal")
                        End If
                    Catch ex As Exception
                        code1 = "0"

                    End Try

                    ' Example: sysname is "A1" and terminal is "T2". A row (A1, T1) shows the
                    ' message and ends Load before the article grid is filled. A row (A1, T2) only
                    ' sets netid. If no row has nr A1, netid stays -1 and the insert below adds
                    ' (A1, T2).
                    If sysname = net Then
                        Try
                            If IsDBNull(reader("id")) = False Then
                                netid = reader("id")
                            End If
                        Catch ex As Exception

                        End Try

                        If terminal <> code1 Then
                            MsgBox("Der Freischaltcode von diesem Terminal wird schon im Netz benutzt.")
                            ' Leaving here skips both the registration and the article grid fill.
                            Exit Sub
                        End If
                    End If



                End While
                reader.Close()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try


            ' The pair is written only when no matching row was found and a code exists, so an
            ' empty sysname is never registered.
            If netid < 0 And sysname <> "" Then

                cmd.CommandText = "insert into netz (nr,terminal) values (@nr, @terminal)"
                cmd.Parameters.Clear()
                AddParam(cmd, "@nr", sysname)
                AddParam(cmd, "@terminal", terminal)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)

                End Try
            End If

        End If
        ' Fills the article grid from all artikel rows through the select adapter, using the
        ' provider objects built above.
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from artikel"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            ' Each fill uses a new DataSet. The grid binds through DataMember "artikel", the table
            ' name passed to Fill.
            Dim myCB As New DataSet
            myOleDbDataAdapter.Fill(myCB, "artikel")

            ArtikelDataGridView.DataSource = myCB
            ArtikelDataGridView.DataMember = "artikel"
            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Lets through only digits (codes 48 to 57), backspace (8) and the period (46). Any other key
    ''' is marked as handled and is not entered. For example, "2" is accepted and "a" is dropped.
    ''' </summary>
    Private Sub cbjahr_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbjahr.KeyPress
        Dim mywert As Integer
        mywert = Asc(e.KeyChar)
        If (mywert < 48 Or mywert > 57) Then
            If (mywert = 8 Or mywert = 46) Then
            Else

                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refills DbDataSet.inventur through the FillBy query of the table adapter and shows any error
    ''' in a message box.
    ''' </summary>
    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.InventurTableAdapter.FillBy(Me.DbDataSet.inventur)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same filter as cbjahr_KeyPress and adds Enter (13), which clicks Button2. Typing a
    ''' number and pressing Enter therefore saves it.
    ''' </summary>
    Private Sub tbwarenbestand_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbwarenbestand.KeyPress
        Dim mywert As Integer

        mywert = Asc(e.KeyChar)
        If (mywert < 48 Or mywert > 57) Then
            If (mywert = 8 Or mywert = 46) Then


            ElseIf mywert = 13 Then
                Button2.PerformClick()
            Else

                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the clicked article into the labels and shows its gross price. Setting
    ''' tbartikelnummer.Text inside the loop raises tbartikelnummer_TextChanged, which looks up the
    ''' same article again over cmd2 and con2. That nested lookup can run only because it does not
    ''' use con, which still has this reader open. The loop then fills the labels once more from
    ''' this reader.
    ''' </summary>
    Private Sub ArtikelDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ArtikelDataGridView.CellClick
        ' Leaves edit mode by hiding the year label, Button3 and lblaaenderung, so Button2 treats
        ' the next save as a new row.
        lblvkbrutto.Visible = False
        Dim checkid As Integer = 0
        Dim checkvk As Double = 0
        Dim checkst As Double = 0
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblaaenderung.Visible = False
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"
        Dim rowIndex As String
        ' The first cell of the current row is taken as the artikel ID.
        rowIndex = Me.ArtikelDataGridView.CurrentRow.Cells(0).Value.ToString

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from artikel where ID = @id"
            cmd.Parameters.Clear()
            AddParam(cmd, "@id", rowIndex)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader("Artikelnummer")) = False Then
                    tbartikelnummer.Text = reader("Artikelnummer")

                End If
                If IsDBNull(reader("ID")) = False Then
                    ' lblid gets the clicked ID as text, which replaces whatever the nested lookup
                    ' wrote. checkid is set only when ID converts to Integer, and checkid alone
                    ' decides whether the gross price is shown.
                    lblid.Text = rowIndex

                    Try
                        checkid = CType(reader("ID"), Integer)
                    Catch ex As Exception

                    End Try

                End If
                If IsDBNull(reader("Artikel")) = False Then
                    lblartikel.Text = reader("Artikel")

                End If
                If IsDBNull(reader("Beschreibung")) = False Then
                    lblbeschreibung.Text = reader("Beschreibung")

                End If
                If IsDBNull(reader("Steuergruppe")) = False Then
                    lblsteuer.Text = reader("Steuergruppe")
                    Try
                        checkst = CType(reader("Steuergruppe"), Double)
                    Catch ex As Exception

                    End Try

                Else
                    lblsteuer.Text = ""
                End If
                If IsDBNull(reader("Preisgruppe")) = False Then
                    lblvk.Text = reader("Preisgruppe")

                    Try
                        checkvk = CType(reader("Preisgruppe"), Double)
                    Catch ex As Exception

                    End Try
                Else
                    lblvk.Text = ""
                End If
                If IsDBNull(reader("Lieferantennummer")) = False Then
                    lbllieferant.Text = reader("Lieferantennummer")

                End If
                If IsDBNull(reader("Bild")) = False Then
                    lblbild.Text = reader("Bild")

                End If
                If IsDBNull(reader("ekpreis")) = False Then
                    lblek.Text = reader("ekpreis")

                End If
                ' Prefills the quantity box with the stored stock. The change raises
                ' tbwarenbestand_TextChanged, which hides the edit controls.
                If IsDBNull(reader("warenbestand")) = False Then
                    tbwarenbestand.Text = CType(reader("warenbestand"), String)
                End If

            End While
            reader.Close()
            con.Close()
            ' The text from column Bild is used as the file path or URL that the picture box
            ' loads.
            PictureBox1.ImageLocation = lblbild.Text


        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
            Exit Sub

        End Try
        ' Steuergruppe is treated as a percentage added on top of Preisgruppe. With 19 and 10.00,
        ' the label shows 10.00 + 1.90 = 11.90, formatted as currency in the current culture
        ' ("C2"). A column that was null or did not convert stays 0, so a missing Steuergruppe
        ' shows 10.00.
        If checkid > 0 Then
            lblvkbrutto.Visible = True
            Try
                lblvkbrutto.Text = (((checkst / 100) * checkvk) + checkvk).ToString("C2")
            Catch ex As Exception

            End Try

        Else
            lblvkbrutto.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Looks up the article by the number in tbartikelnummer over cmd2 and con2, fills the labels
    ''' and the EAN box, and shows the gross price. Setting tbean.Text inside the loop raises
    ''' tbean_TextChanged when the EAN is not null. That handler empties tbartikelnummer and runs a
    ''' second lookup by the EAN over cmd and con.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If tbartikelnummer.Text = "" Then
            MsgBox("Bitte eine Artikelnummer eingeben.")
            Exit Sub
        End If
        ' Clears everything first, so nothing from a previous article survives a lookup that finds
        ' no row. Clearing tbean raises its handler with empty text, which clears fields but keeps
        ' tbartikelnummer and runs no query.
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        PictureBox1.ImageLocation = ""
        lblaaenderung.Visible = False
        tbean.Text = ""
        tbwarenbestand.Text = ""
        lblvkbrutto.Visible = False
        Dim checkid As Integer = 0
        Dim checkvk As Double = 0
        Dim checkst As Double = 0
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"
        Select Case tbartikelnummer.Text
            Case ""

            Case Else
                Try

                    ' Matches the article number exactly. If several rows match, the last one read
                    ' fills the labels.
                    cmd2.CommandText = "select * from artikel where Artikelnummer = @artikelnummer"
                    cmd2.Parameters.Clear()
                    AddParam(cmd2, "@artikelnummer", tbartikelnummer.Text)
                    con2.Open()
                    reader2 = cmd2.ExecuteReader
                    While reader2.Read
                        If IsDBNull(reader2("ID")) = False Then
                            lblid.Text = CType(reader2("ID"), String)
                            Try
                                checkid = CType(reader2("ID"), Integer)
                            Catch ex As Exception

                            End Try


                        End If

                        If IsDBNull(reader2("Artikel")) = False Then
                            lblartikel.Text = reader2("Artikel")

                        End If
                        If IsDBNull(reader2("Beschreibung")) = False Then
                            lblbeschreibung.Text = reader2("Beschreibung")

                        End If
                        If IsDBNull(reader2("Steuergruppe")) = False Then
                            lblsteuer.Text = reader2("Steuergruppe")
                            Try
                                checkst = CType(reader2("Steuergruppe"), Double)
                            Catch ex As Exception

                            End Try

                        Else
                            lblsteuer.Text = ""
                        End If
                        If IsDBNull(reader2("Preisgruppe")) = False Then
                            lblvk.Text = reader2("Preisgruppe")

                            Try
                                checkvk = CType(reader2("Preisgruppe"), Double)
                            Catch ex As Exception

                            End Try
                        Else
                            lblvk.Text = ""
                        End If
                        If IsDBNull(reader2("Lieferantennummer")) = False Then
                            lbllieferant.Text = reader2("Lieferantennummer")

                        End If
                        If IsDBNull(reader2("Bild")) = False Then
                            lblbild.Text = reader2("Bild")

                        End If
                        If IsDBNull(reader2("ekpreis")) = False Then
                            lblek.Text = reader2("ekpreis")

                        End If
                        If IsDBNull(reader2("warenbestand")) = False Then
                            tbwarenbestand.Text = CType(reader2("warenbestand"), String)
                        End If
                        If IsDBNull(reader2("ean")) = False Then
                            tbean.Text = CType(reader2("ean"), String)
                        End If
                    End While
                    reader2.Close()
                    con2.Close()
                Catch ex As Exception
                    reader2.Close()
                    con2.Close()
                    MsgBox(ex.Message)

                End Try

        End Select
        ' Uses the same gross price rule as ArtikelDataGridView_CellClick, with the values of the
        ' row found by number.
        If checkid > 0 Then
            lblvkbrutto.Visible = True
            Try
                lblvkbrutto.Text = (((checkst / 100) * checkvk) + checkvk).ToString("C2")
            Catch ex As Exception

            End Try
        Else
            lblvkbrutto.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Saves the quantity in tbwarenbestand for the article on display. It writes the quantity to
    ''' artikel.Warenbestand and appends an inventur row for the year in cbjahr, after deleting the
    ''' edited row first in edit mode. It then refreshes the grids and totals and clears the form
    ''' for the next entry. Nothing happens while lblid is empty, that is, until a lookup has found
    ''' an article.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Select Case lblid.Text
            Case ""
            Case Else
                Select Case tbwarenbestand.Text
                    Case ""
                        MsgBox("Bitte die Artikelanzahl angeben.")
                    Case Else
                        lblinventurjahr.Visible = False
                        Label15.Visible = False
                        Button3.Visible = False
                        Select Case lblid.Text
                            Case ""
                            Case Else
                                ' Sets the wait cursor and calls DoEvents so the cursor change is
                                ' painted before the blocking database calls. The cursor is reset
                                ' at the end.
                                Me.Cursor = Cursors.WaitCursor
                                Application.DoEvents()
                                ' In edit mode lblid holds the inventur row ID set by
                                ' InventurDataGridView_CellClick, and lblid.Tag the ID of the
                                ' counted article. The old count row is deleted and
                                ' committed on its own, before and outside the Try below, so it is
                                ' not rolled back if the insert fails.
                                If lblaaenderung.Visible = True Then
                                    con.Open()
                                    cmd.CommandText = "delete from inventur where id=@id"
                                    cmd.Parameters.Clear()
                                    AddParam(cmd, "@id", lblid.Text)
                                    cmd.ExecuteNonQuery()
                                    con.Close()
                                End If
                                sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                                If Not sAppPath.EndsWith("\") Then sAppPath += "\"
                                dbfile = sAppPath + "db.sdf"
                                ' The update and the insert run in separate Try blocks on the same
                                ' con. If the update fails, its message is prefixed "1 " and the
                                ' insert still runs. Insert errors are prefixed "2 ".
                                Try
                                    con.Open()

                                    cmd.CommandText = "UPDATE artikel SET Warenbestand=@warenbestand where ID = @id"
                                    cmd.Parameters.Clear()
                                    ' The shared provider parameter carries the quantity exactly
                                    ' as typed, as text.
                                    parameters.ParameterName = "@Warenbestand"
                                    parameters.Value = tbwarenbestand.Text
                                    cmd.Parameters.Add(parameters)
                                    ' Example: editing inventur row 57, which belongs to article
                                    ' 12, updates artikel 12, not artikel 57.
                                    AddParam(cmd, "@id", If(lblaaenderung.Visible, lblid.Tag, lblid.Text))


                                    cmd.ExecuteNonQuery()
                                    ' Refreshes the article grid and the grids on Form3,
                                    ' Form1.Ucauftragzwei and Form1.Ucartikelverwaltung2 from one
                                    ' DataSet, so all four are bound to the same table instance
                                    ' after the save.
                                    myOleDbSelectCommand.Connection = con
                                    myOleDbSelectCommand.CommandText = "Select * from artikel"
                                    myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                                    Dim myCB As New DataSet
                                    myOleDbDataAdapter.Fill(myCB, "artikel")
                                    ArtikelDataGridView.DataSource = myCB
                                    ArtikelDataGridView.DataMember = "artikel"

                                    Form3.DataGridView1.DataSource = myCB
                                    Form3.DataGridView1.DataMember = "artikel"
                                    Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myCB
                                    Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"
                                    Form1.Ucartikelverwaltung2.DataGridView1.DataSource = myCB
                                    Form1.Ucartikelverwaltung2.DataGridView1.DataMember = "artikel"
                                    con.Close()
                                Catch ex As Exception
                                    con.Close()
                                    MsgBox("1 " & ex.Message)

                                End Try
                                Try

                                    con.Open()
                                    cmd.Parameters.Clear()

                                    ' The inventur row copies the label texts shown at save time
                                    ' rather than referring to artikel. Steuer and VKPreis hold
                                    ' the values filled from Steuergruppe and Preisgruppe by the
                                    ' lookups, or from the inventur row in edit mode.
                                    cmd.CommandText = "insert into inventur (artikel, artikelnummer, beschreibung,Steuer,VKPreis,lieferantennummer,bild,ekpreis,warenbestand,jahr,ean) values (@artikel, @artikelnummer, @beschreibung,@Steuer,@VKPreis,@lieferantennummer,@bild,@ekpreis,@warenbestand,@jahr,@ean) "

                                    AddParam(cmd, "@artikel", lblartikel.Text)
                                    AddParam(cmd, "@artikelnummer", tbartikelnummer.Text)
                                    AddParam(cmd, "@beschreibung", lblbeschreibung.Text)
                                    AddParam(cmd, "@Steuer", lblsteuer.Text)
                                    AddParam(cmd, "@VKPreis", lblvk.Text)
                                    AddParam(cmd, "@lieferantennummer", lbllieferant.Text)
                                    AddParam(cmd, "@bild", lblbild.Text)
                                    AddParam(cmd, "@ekpreis", lblek.Text)
                                    AddParam(cmd, "@warenbestand", tbwarenbestand.Text)
                                    ' The year is the text of cbjahr, and the grid reloads below
                                    ' filter on the same text.
                                    AddParam(cmd, "@jahr", cbjahr.Text)
                                    ' The count row gets "0" as its EAN when none was entered.
                                    AddParam(cmd, "@ean", If(tbean.Text = "", "0", tbean.Text))


                                    Dim lastid As Integer
                                    ' ExecuteNonQuery returns the number of affected rows, not an
                                    ' ID. A value above 0 means the row was stored.
                                    lastid = cmd.ExecuteNonQuery()
                                    If lastid > 0 Then

                                        ' A new row either turns the Details background green,
                                        ' when bebestaetigung is checked, or shows a message. An
                                        ' edited row always shows a message. DoEvents paints the
                                        ' green, and the colour is set back to the control colour
                                        ' near the end of this method.
                                        If lblaaenderung.Visible = False Then
                                            If bebestaetigung.Checked = True Then
                                                Details.BackColor = Color.Green
                                                Application.DoEvents()
                                            Else
                                                MsgBox("Artikel wurde zur Inventur hinzugefügt.")
                                            End If
                                        Else
                                            MsgBox("Artikel wurde geändert.")
                                        End If

                                    End If
                                    ' Reloads the year's inventur rows, newest first. The table in
                                    ' the DataSet is named "artikel" even though it holds inventur
                                    ' rows, and InventurDataGridView binds to that name.
                                    myOleDbSelectCommand.Connection = con
                                    myOleDbSelectCommand.CommandText = "select * from inventur where Jahr=@jahr order by id DESC"
                                    myOleDbSelectCommand.Parameters.Clear()
                                    AddParam(myOleDbSelectCommand, "@jahr", cbjahr.Text)
                                    myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                                    Dim myCBauftrag As New DataSet
                                    myCBauftrag.Clear()
                                    myOleDbDataAdapter.Fill(myCBauftrag, "artikel")
                                    InventurDataGridView.DataSource = myCBauftrag
                                    InventurDataGridView.DataMember = "artikel"
                                    con.Close()
                                Catch ex As Exception
                                    con.Close()
                                    MsgBox("2 " & ex.Message)

                                End Try

                                Application.DoEvents()
                                ' Clearing these fields raises their TextChanged handlers, which
                                ' run no lookups on empty text. Clearing lblid means the next
                                ' Button2 press does nothing until a new article is found.
                                tbwarenbestand.Text = ""
                                lblartikel.Text = ""
                                lblbeschreibung.Text = ""
                                lblbild.Text = ""
                                lblek.Text = ""
                                lblid.Text = ""
                                lbllieferant.Text = ""
                                lblsteuer.Text = ""
                                lblvk.Text = ""
                                PictureBox1.ImageLocation = ""
                                tbartikelnummer.Text = ""
                                tbean.Text = ""
                                lblaaenderung.Visible = False
                                lblvkbrutto.Visible = False
                                ' The total value is the sum over grid rows of cell 5 times cell
                                ' 8. A row where either cell does not convert to Double is
                                ' skipped. For example, rows (2.50, 4) and (1.20, 10) give 10.00 +
                                ' 12.00 = 22.00.
                                Dim wertges As Double = 0
                                For index As Integer = 0 To InventurDataGridView.RowCount - 1
                                    Try
                                        wertges = wertges + CType(InventurDataGridView.Rows(index).Cells(5).Value, Double) * CType(InventurDataGridView.Rows(index).Cells(8).Value, Double)
                                    Catch ex As Exception

                                    End Try

                                Next
                                lblwarenwert.Text = wertges.ToString("C2")
                                ' The article count is the row count of the reloaded grid.
                                lblanzart.Text = InventurDataGridView.RowCount.ToString
                                Details.BackColor = SystemColors.Control
                                Me.Cursor = Cursors.Default
                                ' Focus goes to the EAN box, ready for the next entry.
                                tbean.Focus()
                                Application.DoEvents()

                        End Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Enter moves focus to the quantity box; all other keys pass through unchanged.
    ''' </summary>
    Private Sub tbartikelnummer_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbartikelnummer.KeyPress
        Dim mywert As Integer

        mywert = Asc(e.KeyChar)
        If mywert = 13 Then
            tbwarenbestand.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Looks up the article by number on every change of the text, over cmd2 and con2. Because of
    ''' that, it also runs when a grid click handler sets the text while con has a reader open.
    ''' Unlike Button1, it never writes tbean.
    ''' </summary>
    Private Sub tbartikelnummer_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbartikelnummer.TextChanged
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        PictureBox1.ImageLocation = ""
        lblaaenderung.Visible = False
        ' The guard keeps tbean when this box is emptied, for example by tbean_TextChanged.
        ' Clearing tbean when a number is typed keeps the two inputs exclusive.
        If tbartikelnummer.Text <> "" Then tbean.Text = ""
        tbwarenbestand.Text = ""
        lblvkbrutto.Visible = False
        Dim checkid As Integer = 0
        Dim checkvk As Double = 0
        Dim checkst As Double = 0
        ' Empty text only clears. From the first character on, each keystroke queries the exact
        ' number, so partial input finds a row only when some article has exactly that number.
        Select Case tbartikelnummer.Text.Length
            Case Is >= 1

                sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                If Not sAppPath.EndsWith("\") Then sAppPath += "\"
                dbfile = sAppPath + "db.sdf"
                Select Case tbartikelnummer.Text
                    Case ""

                    Case Else
                        Try

                            cmd2.CommandText = "select * from artikel where Artikelnummer = @artikelnummer"
                            cmd2.Parameters.Clear()
                            AddParam(cmd2, "@artikelnummer", tbartikelnummer.Text)
                            con2.Open()
                            reader2 = cmd2.ExecuteReader
                            While reader2.Read
                                If IsDBNull(reader2("ID")) = False Then
                                    lblid.Text = CType(reader2("ID"), String)
                                    Try
                                        checkid = CType(reader2("ID"), Integer)
                                    Catch ex As Exception

                                    End Try


                                End If

                                If IsDBNull(reader2("Artikel")) = False Then
                                    lblartikel.Text = reader2("Artikel")

                                End If
                                If IsDBNull(reader2("Beschreibung")) = False Then
                                    lblbeschreibung.Text = reader2("Beschreibung")

                                End If
                                If IsDBNull(reader2("Steuergruppe")) = False Then
                                    lblsteuer.Text = reader2("Steuergruppe")
                                    Try
                                        checkst = CType(reader2("Steuergruppe"), Double)
                                    Catch ex As Exception

                                    End Try

                                Else
                                    lblsteuer.Text = ""
                                End If
                                If IsDBNull(reader2("Preisgruppe")) = False Then
                                    lblvk.Text = reader2("Preisgruppe")
                                    Try
                                        checkvk = CType(reader2("Preisgruppe"), Double)
                                    Catch ex As Exception

                                    End Try
                                Else
                                    lblvk.Text = ""
                                End If
                                If IsDBNull(reader2("Lieferantennummer")) = False Then
                                    lbllieferant.Text = reader2("Lieferantennummer")

                                End If
                                If IsDBNull(reader2("Bild")) = False Then
                                    lblbild.Text = reader2("Bild")

                                End If
                                If IsDBNull(reader2("ekpreis")) = False Then
                                    lblek.Text = reader2("ekpreis")

                                End If

                                If IsDBNull(reader2("warenbestand")) = False Then
                                    ' Prefills the quantity with the stored stock.
                                    ' InventurDataGridView_CellClick overwrites it afterwards with
                                    ' the value of its inventur row.
                                    tbwarenbestand.Text = CType(reader2("warenbestand"), String)

                                End If
                                If IsDBNull(reader2("ean")) = False Then

                                End If

                            End While
                            reader2.Close()
                            con2.Close()

                        Catch ex As Exception
                            reader2.Close()
                            con2.Close()

                            MsgBox(ex.Message)

                        End Try
                        If checkid > 0 Then
                            lblvkbrutto.Visible = True
                            Try
                                lblvkbrutto.Text = (((checkst / 100) * checkvk) + checkvk).ToString("C2")
                            Catch ex As Exception

                            End Try

                        Else
                            lblvkbrutto.Visible = False
                        End If

                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Any change of the quantity hides the year label and Button3, so deleting is offered only
    ''' until the quantity of the chosen row is edited. lblaaenderung stays visible, so Button2
    ''' still saves the change as an edit.
    ''' </summary>
    Private Sub tbwarenbestand_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbwarenbestand.TextChanged
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False

    End Sub

    ''' <summary>
    ''' Enters edit mode for the clicked inventur row. It fills the form from that row, shows the
    ''' year, Button3 and lblaaenderung, and leaves the inventur row ID in lblid for Button2 and
    ''' Button3. The order of reads matters: Artikelnummer is set first, so the lookup it raises has
    ''' filled lblid with the artikel ID before the ID column is handled.
    ''' </summary>
    Private Sub InventurDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventurDataGridView.CellClick
        ' Clearing the number first makes the later assignment a real change, so the lookup is
        ' raised even when the same number was shown before.
        tbartikelnummer.Text = ""
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        PictureBox1.ImageLocation = ""
        tbartikelnummer.Focus()
        lblvkbrutto.Visible = False
        Dim checkid As Integer = 0
        Dim checkvk As Double = 0
        Dim checkst As Double = 0
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"
        Dim rowIndex As String
        ' The first cell of the current row is taken as the inventur row ID.
        rowIndex = Me.InventurDataGridView.CurrentRow.Cells(0).Value.ToString

        Application.DoEvents()

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from inventur where ID = @id"
            cmd.Parameters.Clear()
            AddParam(cmd, "@id", rowIndex)
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read


                If IsDBNull(reader("Artikelnummer")) = False Then
                    tbartikelnummer.Text = reader("Artikelnummer")

                End If
                If IsDBNull(reader("ID")) = False Then
                    ' This replaces the artikel ID that tbartikelnummer_TextChanged wrote into
                    ' lblid with the inventur row ID. lblid.Tag keeps the artikel ID for Button2.
                    lblid.Tag = lblid.Text
                    lblid.Text = rowIndex
                    Try
                        checkid = CType(reader("ID"), Integer)
                    Catch ex As Exception

                    End Try

                End If
                If IsDBNull(reader("Artikel")) = False Then
                    lblartikel.Text = reader("Artikel")

                End If
                If IsDBNull(reader("Beschreibung")) = False Then
                    lblbeschreibung.Text = reader("Beschreibung")

                End If
                ' The gross price here comes from Steuer and VKPreis stored in the inventur row,
                ' not from the current artikel values.
                If IsDBNull(reader("Steuer")) = False Then
                    lblsteuer.Text = reader("Steuer")
                    Try
                        checkst = CType(reader("Steuer"), Double)
                    Catch ex As Exception

                    End Try

                End If
                If IsDBNull(reader("VKPreis")) = False Then
                    lblvk.Text = reader("VKPreis")
                    Try
                        checkvk = CType(reader("VKPreis"), Double)
                    Catch ex As Exception

                    End Try

                End If
                If IsDBNull(reader("Lieferantennummer")) = False Then
                    lbllieferant.Text = reader("Lieferantennummer")

                End If
                If IsDBNull(reader("Bild")) = False Then
                    lblbild.Text = reader("Bild")

                End If
                If IsDBNull(reader("ekpreis")) = False Then
                    lblek.Text = reader("ekpreis")

                End If
                If IsDBNull(reader("warenbestand")) = False Then
                    tbwarenbestand.Text = CType(reader("warenbestand"), String)
                End If
                ' Column jahr fills lblinventurjahr, which is shown after the loop together with
                ' Button3.
                If IsDBNull(reader("jahr")) = False Then
                    lblinventurjahr.Text = CType(reader("jahr"), String)
                End If
            End While
            ' These controls are shown after the loop because the handlers raised inside it,
            ' tbartikelnummer_TextChanged and tbwarenbestand_TextChanged, hide them.
            lblinventurjahr.Visible = True
            Label15.Visible = True
            Button3.Visible = True
            reader.Close()
            con.Close()
            PictureBox1.ImageLocation = lblbild.Text
            ' lblid is set again and lblaaenderung is shown last, after all the raised handlers
            ' have run, because tbartikelnummer_TextChanged clears lblid and hides lblaaenderung.
            lblid.Text = rowIndex
            lblaaenderung.Visible = True


        Catch ex As Exception
            MsgBox(ex.Message)
            reader.Close()
            con.Close()
            Exit Sub
        End Try
        If checkid > 0 Then
            lblvkbrutto.Visible = True

            Try
                lblvkbrutto.Text = (((checkst / 100) * checkvk) + checkvk).ToString("C2")
            Catch ex As Exception

            End Try

        Else
            lblvkbrutto.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Switching the year rebuilds every command, connection and adapter for the chosen provider
    ''' and reloads that year's inventur rows, newest first. It then recomputes the value and the
    ''' count and clears the form out of edit mode. The year is also copied to Form6.Label3.
    ''' </summary>
    Private Sub cbjahr_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbjahr.SelectedIndexChanged
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblaaenderung.Visible = False
        Form6.Label3.Text = cbjahr.Text
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"
        If pw.sqlauswahl = "sqlce" Then

            ' Replaces the objects built in Load with new ones for the same provider choice, so
            ' all later handlers use these.
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & _
                                                   ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & _
                                                   ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Database=" & pw.sqldb & ";")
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
            con.Open()
            ' The result of this statement is not read. Only the filtered query below fills the
            ' grid.
            cmd.CommandText = "select * from inventur"
            cmd.ExecuteNonQuery()


            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from inventur where Jahr=@jahr order by id DESC"
            myOleDbSelectCommand.Parameters.Clear()
            AddParam(myOleDbSelectCommand, "@jahr", cbjahr.Text)
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myCB As New DataSet
            myCB.Clear()
            myOleDbDataAdapter.Fill(myCB, "artikel")

            InventurDataGridView.DataSource = myCB
            InventurDataGridView.DataMember = "artikel"
            con.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
        ' Uses the same total as at the end of Button2: cell 5 times cell 8 per row, with rows
        ' that do not convert skipped.
        Dim wertges As Double = 0
        For index As Integer = 0 To InventurDataGridView.RowCount - 1
            Try
                wertges = wertges + CType(InventurDataGridView.Rows(index).Cells(5).Value, Double) * CType(InventurDataGridView.Rows(index).Cells(8).Value, Double)
            Catch ex As Exception

            End Try

        Next
        lblwarenwert.Text = wertges.ToString("C2")
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        PictureBox1.ImageLocation = ""
        lblaaenderung.Visible = False
        tbean.Text = ""
        ' Clearing tbartikelnummer and tbean raises their TextChanged handlers, which only clear
        ' fields when the text is empty.
        tbartikelnummer.Text = ""
        tbwarenbestand.Text = ""
        lblvkbrutto.Visible = False
        lblanzart.Text = InventurDataGridView.RowCount.ToString
    End Sub

    ''' <summary>
    ''' Exports InventurDataGridView to an .xlsx file. Each cell becomes a string in a DataTable
    ''' whose columns are named after the grid's header texts. SpreadsheetLight then writes the
    ''' table from cell A1 onward, with a header row.
    ''' </summary>
    Private Sub btnRun_Click(sender As System.Object, e As System.EventArgs) Handles btnRun.Click

        Me.Cursor = Cursors.WaitCursor
        Dim dt As New DataTable

        For Each column As DataGridViewColumn In InventurDataGridView.Columns
            ' Columns are added in grid order, so cell.ColumnIndex addresses the matching
            ' DataTable column. Two grid columns with the same header text make Add throw, because
            ' DataTable column names must be unique.
            dt.Columns.Add(column.HeaderText, Type.GetType("System.String"))
        Next

        For Each row As DataGridViewRow In InventurDataGridView.Rows
            ' Appends a new empty row for each grid row and fills it by index. A cell with no
            ' value becomes an empty string.
            dt.Rows.Add()
            For Each cell As DataGridViewCell In row.Cells
                If cell.Value Is Nothing Then
                    dt.Rows(dt.Rows.Count - 1)(cell.ColumnIndex) = ""
                Else
                    dt.Rows(dt.Rows.Count - 1)(cell.ColumnIndex) = cell.Value.ToString
                End If

            Next

        Next
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "Excel Dateien (*.xlsx)|*.xlsx"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True
        ' Nothing is written when the dialog is cancelled. The cursor is reset in both cases.
        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Using doc As New SpreadsheetLight.SLDocument()

                doc.SelectWorksheet("Konfigvariablen")
                ' Imports the table at row 1, column A. The True argument writes the column names
                ' as the first row.
                doc.ImportDataTable(1, SpreadsheetLight.SLConvert.ToColumnIndex("A"), dt, True)
                ' The default first sheet is renamed to "1" before saving.
                doc.RenameWorksheet(SpreadsheetLight.SLDocument.DefaultFirstSheetName, "1")
                doc.SaveAs(saveFileDialog1.FileName)

            End Using
            MsgBox("Datei erfolgreich gespeichert")

        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes the inventur row whose ID is in lblid.Text. Button3 is made visible only in
    ''' InventurDataGridView_CellClick, so lblid then holds an inventur row ID. The handler reloads
    ''' the year's rows, updates the count and clears the form, and it leaves artikel.Warenbestand
    ''' unchanged.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        lblaaenderung.Visible = False
        Dim a As String = cbjahr.Text
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"
        Try
            con.Open()
            cmd.CommandText = "delete from inventur where ID = @id"
            cmd.Parameters.Clear()
            AddParam(cmd, "@id", lblid.Text)
            Dim lastId As Integer
            lastId = cmd.ExecuteNonQuery()
            ' ExecuteNonQuery returns the number of deleted rows. A value of 0 means no row had
            ' that ID, and no message appears.
            If lastId > 0 Then

                MsgBox("Artikel wurde aus Inventurdaten gelöscht.")

            End If
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from inventur where jahr = @jahr order by id DESC"
            myOleDbSelectCommand.Parameters.Clear()
            AddParam(myOleDbSelectCommand, "@jahr", a)
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myCB As New DataSet
            myOleDbDataAdapter.Fill(myCB, "artikel")
            InventurDataGridView.DataSource = myCB
            InventurDataGridView.DataMember = "artikel"
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' lblanzart follows the reloaded grid.
        lblanzart.Text = InventurDataGridView.RowCount.ToString
        tbartikelnummer.Text = ""
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        tbwarenbestand.Text = ""
        tbean.Text = ""

    End Sub

    ''' <summary>
    ''' Double-clicking Label17 opens Form6 with the current year copied into its Label3.
    ''' </summary>
    Private Sub Label17_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Label17.DoubleClick
        Form6.Label3.Text = cbjahr.Text
        Form6.Show()

    End Sub

    Private Sub InventurDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventurDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter moves focus to the quantity box; all other keys pass through unchanged.
    ''' </summary>
    Private Sub tbean_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbean.KeyPress
        Dim mywert As Integer

        mywert = Asc(e.KeyChar)
        If mywert = 13 Then
            tbwarenbestand.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Looks the article up by EAN on every change of the text. A non-empty EAN empties
    ''' tbartikelnummer, which is not refilled from the found row.
    ''' </summary>
    Private Sub tbean_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbean.TextChanged
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        PictureBox1.ImageLocation = ""
        lblaaenderung.Visible = False
        ' Emptying the number box raises its handler, whose guard leaves tbean alone because the
        ' number is now empty.
        If tbean.Text <> "" Then tbartikelnummer.Text = ""
        tbwarenbestand.Text = ""
        lblvkbrutto.Visible = False
        Dim checkid As Integer = 0
        Dim checkvk As Double = 0
        Dim checkst As Double = 0
        ' From the first character on, each keystroke runs a query. The EAN is passed as text, so
        ' it matches only an exact stored value.
        Select Case tbean.Text.Length
            Case Is >= 1


                sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                If Not sAppPath.EndsWith("\") Then sAppPath += "\"
                dbfile = sAppPath + "db.sdf"

                Try
                    Dim ean As Integer = CType(tbean.Text, Integer)
                Catch ex As Exception

                End Try


                Application.DoEvents()

                Try
                    cmd.CommandText = "select * from artikel where ean = @ean"
                    cmd.Parameters.Clear()
                    AddParam(cmd, "@ean", tbean.Text)
                    con.Open()
                    reader = cmd.ExecuteReader
                    ' Unlike the lookup by number, most labels here, all but lblbeschreibung, are
                    ' emptied when their column is null, so a null in the found row leaves no old
                    ' text. If several rows share the EAN, the last one read wins.
                    While reader.Read


                        If IsDBNull(reader("ID")) = False Then
                            lblid.Text = CType(reader("ID"), String)

                            Try
                                checkid = CType(reader("ID"), Integer)
                            Catch ex As Exception

                            End Try
                        Else
                            lblid.Text = ""
                        End If
                        If IsDBNull(reader("Artikel")) = False Then
                            lblartikel.Text = reader("Artikel")

                        Else
                            lblartikel.Text = ""
                        End If
                        If IsDBNull(reader("Artikelnummer")) = False Then
                        End If

                        If IsDBNull(reader("Beschreibung")) = False Then
                            lblbeschreibung.Text = reader("Beschreibung")

                        End If
                        If IsDBNull(reader("Steuergruppe")) = False Then
                            lblsteuer.Text = reader("Steuergruppe")

                            Try
                                checkst = CType(reader("Steuergruppe"), Double)
                            Catch ex As Exception

                            End Try
                        Else
                            lblsteuer.Text = ""
                        End If
                        If IsDBNull(reader("Preisgruppe")) = False Then
                            lblvk.Text = reader("Preisgruppe")

                            Try
                                checkvk = CType(reader("Preisgruppe"), Double)
                            Catch ex As Exception

                            End Try

                        Else
                            lblvk.Text = ""
                        End If
                        If IsDBNull(reader("Lieferantennummer")) = False Then
                            lbllieferant.Text = reader("Lieferantennummer")

                        Else
                            lbllieferant.Text = ""
                        End If
                        If IsDBNull(reader("Bild")) = False Then
                            lblbild.Text = reader("Bild")

                        Else
                            lblbild.Text = ""
                        End If
                        If IsDBNull(reader("ekpreis")) = False Then
                            lblek.Text = reader("ekpreis")

                        Else
                            lblek.Text = ""
                        End If
                        If IsDBNull(reader("warenbestand")) = False Then
                            tbwarenbestand.Text = CType(reader("warenbestand"), String)
                        Else
                            tbwarenbestand.Text = ""
                        End If
                    End While
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    reader.Close()
                    MsgBox(ex.Message)

                End Try
                ' Uses the same gross price rule as ArtikelDataGridView_CellClick, with the values
                ' of the row found by EAN.
                If checkid > 0 Then
                    lblvkbrutto.Visible = True
                    Try
                        lblvkbrutto.Text = (((checkst / 100) * checkvk) + checkvk).ToString("C2")
                    Catch ex As Exception

                    End Try

                Else
                    lblvkbrutto.Visible = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Looks up the article by the EAN in tbean, like tbean_TextChanged, but only on request and
    ''' without the gross price: lblvkbrutto stays hidden. An empty EAN only shows a message.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If tbean.Text = "" Then
            MsgBox("Bitte eine EAN eingeben.")
            Exit Sub
        End If
        Dim checkid As Integer = 0


        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblinventurjahr.Visible = False
        Label15.Visible = False
        Button3.Visible = False
        lblartikel.Text = ""
        lblbeschreibung.Text = ""
        lblbild.Text = ""
        lblek.Text = ""
        lblid.Text = ""
        lbllieferant.Text = ""
        lblsteuer.Text = ""
        lblvk.Text = ""
        PictureBox1.ImageLocation = ""
        lblaaenderung.Visible = False
        ' Emptying the number box raises its TextChanged handler, whose guard leaves tbean
        ' untouched because the new text is empty.
        tbartikelnummer.Text = ""
        tbwarenbestand.Text = ""
        lblvkbrutto.Visible = False

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath + "db.sdf"

        Try
            Dim ean As Integer = CType(tbean.Text, Integer)
        Catch ex As Exception

        End Try


        Application.DoEvents()

        Try
            cmd.CommandText = "select * from artikel where ean = @ean"
            cmd.Parameters.Clear()
            AddParam(cmd, "@ean", tbean.Text)
            con.Open()
            reader = cmd.ExecuteReader
            ' The found values fill the labels, and lblid gets the artikel ID that Button2 later
            ' updates.
            While reader.Read


                If IsDBNull(reader("ID")) = False Then
                    lblid.Text = CType(reader("ID"), String)
                    Try
                        checkid = CType(reader("ID"), Integer)
                    Catch ex As Exception

                    End Try
                Else
                    lblid.Text = ""
                End If
                If IsDBNull(reader("Artikel")) = False Then
                    lblartikel.Text = reader("Artikel")

                Else
                    lblartikel.Text = ""
                End If
                If IsDBNull(reader("Artikelnummer")) = False Then
                End If

                If IsDBNull(reader("Beschreibung")) = False Then
                    lblbeschreibung.Text = reader("Beschreibung")

                End If
                If IsDBNull(reader("Steuergruppe")) = False Then
                    lblsteuer.Text = reader("Steuergruppe")
                    Try
                        Dim steu As Double = CType(reader("Steuergruppe"), Double)
                    Catch ex As Exception

                    End Try
                Else
                    lblsteuer.Text = ""
                End If
                If IsDBNull(reader("Preisgruppe")) = False Then
                    lblvk.Text = reader("Preisgruppe")
                    Try
                        Dim vk2 As Double = CType(reader("Preisgruppe"), Double)
                    Catch ex As Exception

                    End Try
                Else
                    lblvk.Text = ""
                End If
                If IsDBNull(reader("Lieferantennummer")) = False Then
                    lbllieferant.Text = reader("Lieferantennummer")

                Else
                    lbllieferant.Text = ""
                End If
                If IsDBNull(reader("Bild")) = False Then
                    lblbild.Text = reader("Bild")

                Else
                    lblbild.Text = ""
                End If
                If IsDBNull(reader("ekpreis")) = False Then
                    lblek.Text = reader("ekpreis")

                Else
                    lblek.Text = ""
                End If
                If IsDBNull(reader("warenbestand")) = False Then
                    tbwarenbestand.Text = CType(reader("warenbestand"), String)
                Else
                    tbwarenbestand.Text = ""
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub InventurBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles InventurBindingSource.CurrentChanged

    End Sub

    Private Sub ArtikelDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ArtikelDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Lists in inventurvergleich each article with Warenbestand above 0 that has no row in
    ''' InventurDataGridView, and sums the EKPreis of those articles. A row matches by article
    ''' number or, when that comparison throws, by EAN. A COUNT query first sizes the progress bar,
    ''' and the select then walks the same condition.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' The window is shown and painted first, so its panel and progress bar are visible while
        ' this handler blocks.
        inventurvergleich.Show()
        Application.DoEvents()
        inventurvergleich.Label5.Text = "0"
        inventurvergleich.Label3.Text = cbjahr.Text
        inventurvergleich.DataGridView1.Rows.Clear()
        Dim artanzahl As Integer = 0
        inventurvergleich.Panel1.Visible = True
        Me.Cursor = Cursors.WaitCursor
        Try
            con.Open()
            cmd.CommandText = "SELECT COUNT(*) FROM artikel where Warenbestand > 0 "
            ' ExecuteScalar returns the count as an object, which is converted to Integer on
            ' assignment and becomes the progress bar maximum.
            artanzahl = cmd.ExecuteScalar()

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub

        End Try


        inventurvergleich.lblanzartikel.Text = artanzahl.ToString
        inventurvergleich.ProgressBar1.Maximum = artanzahl

        Dim checkartikel As String = ""
        Dim checkbeschreibung As String = ""
        Dim checkean As String = ""
        Dim checkwbestand As String = ""
        Dim checkek As Double = 0
        Dim checkekges As Double = 0
        Dim checkartikelnummer As Integer = 0
        Dim mykontrolle As Boolean = False
        ' progval starts at 1, so the bar reaches its maximum on the last article when the count
        ' and the select see the same rows. For example, 3 articles give the values 1, 2 and 3
        ' with a maximum of 3.
        Dim progval As Integer = 1
        Try
            cmd.CommandText = "select * from artikel where Warenbestand > 0 "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                mykontrolle = False
                If IsDBNull(reader("Artikelnummer")) = False Then
                    checkartikelnummer = CType(reader("Artikelnummer"), Integer)
                End If
                If IsDBNull(reader("Artikel")) = False Then
                    checkartikel = CType(reader("Artikel"), String)
                End If
                If IsDBNull(reader("Beschreibung")) = False Then
                    checkbeschreibung = CType(reader("Beschreibung"), String)
                End If
                If IsDBNull(reader("ean")) = False Then
                    checkean = CType(reader("ean"), String)
                End If
                If IsDBNull(reader("Warenbestand")) = False Then
                    checkwbestand = CType(reader("Warenbestand"), String)
                End If
                Try
                    If IsDBNull(reader("EKPreis")) = False Then
                        checkek = CType(reader("EKPreis"), Double)
                    End If
                Catch ex As Exception

                End Try
                Application.DoEvents()
                ' Example: article number 17 with EAN "400". A grid row with 17 in cell 2 marks
                ' the article as found. A row whose cell 2 holds "A-17" cannot convert to Integer,
                ' so its cell 9 is compared with "400" instead. A row with 18 in cell 2 is simply
                ' no match, and its EAN is not checked.
                For index As Integer = 0 To InventurDataGridView.Rows.Count - 1
                    Try
                        If CType(InventurDataGridView.Rows(index).Cells(2).Value, Integer) = checkartikelnummer Then
                            mykontrolle = True
                        End If
                    Catch ex As Exception
                        Try
                            If CType(InventurDataGridView.Rows(index).Cells(9).Value, String) = checkean Then
                                mykontrolle = True
                            End If
                        Catch ex3 As Exception

                        End Try

                    End Try
                Next
                ' Only unmatched articles are added. Their EKPreis is added to the running sum,
                ' and lblekges is updated on each addition.
                If mykontrolle = False Then
                    inventurvergleich.DataGridView1.Rows.Add(checkartikel, checkbeschreibung, checkartikelnummer, checkean, checkwbestand)
                    checkekges = checkek + checkekges
                    inventurvergleich.lblekges.Text = checkekges.ToString("C2")
                End If
                inventurvergleich.ProgressBar1.Value = progval
                progval = progval + 1
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)

        End Try


        ' The panel is hidden once the walk ends, including after a walk that failed with an
        ' error.
        inventurvergleich.Panel1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
End Class
