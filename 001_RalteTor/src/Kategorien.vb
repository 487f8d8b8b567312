' Manages product categories: on load it reads which database backend to use from the local SQL
' Server Compact file, then lists the categories with their pictures, and its buttons add, delete
' or rename a category. Every query goes through the shared cmd and con fields, which
' Kategorien_Load must set up before any button works. Each block opens con, reads or writes, and
' closes it again so the next block can reopen it. After every change the form reloads the
' category name lists and image list views here and on controls of Form1 and warengruppeauswahl,
' so they match the kategorie table. Selecting a category lists the articles filed under it.
Imports System.Data.Common
Imports System.Data.SqlServerCe

Public Class Kategorien

    ''' <summary>
    ''' The data fields are typed as the provider-neutral Db* base classes, so the same methods run
    ''' unchanged whether Kategorien_Load filled them with SqlCe or MySql objects.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' Replaced in Kategorien_Load by the executable's folder, with a trailing backslash, and by
    ''' the path of db.sdf inside it.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' Shared by all handlers; each block opens it and closes it when done, because opening an
    ''' already open connection throws.
    ''' </summary>
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand

    Private Sub Kategorien_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets pending window messages run before the blocking database work starts.
        Application.DoEvents()
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location())

        ' Ensures a trailing backslash so the file name can be appended directly, e.g. C:\App
        ' becomes C:\App\db.sdf.
        If (Not sAppPath.EndsWith("\")) Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' The first query always goes to the local db.sdf, because the backend choice is stored
        ' there. The command is then rebuilt bound to con, carrying over the still empty
        ' CommandText.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)

        Try
            Application.DoEvents()
            ' Only the settings row with ID '4' is read; if several rows match, the last non-null
            ' sqlauswahl wins, and if none match, pw.sqlauswahl keeps its earlier value.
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

        ' "sqlce" rebuilds the objects for db.sdf, "mysql" switches them to the server settings
        ' below; any other value leaves cmd and con as the SqlCe pair made above, so later queries
        ' still reach db.sdf.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            ' The adapters and select commands are only created here; the rename handler attaches
            ' con and a query to them when it needs them.
            cmd.Connection = con
            parameters = New SqlCeParameter()

        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The connection string is put together from the sql* values held in pw; con2 below
            ' gets an identical one.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver _
                                                                                            & ";UID=" & pw.sqluid _
                                                                                            & ";Pwd=" & pw.sqlpasswort _
                                                                                            & ";Port=" & pw.sqlport _
                                                                                            & ";Protocol=" & pw.sqlprotocol _
                                                                                            & ";SslMode=" & pw.sqlsslmode _
                                                                                            & ";Connection Timeout=" & pw.sqltimeout _
                                                                                            & ";Database=" & pw.sqldb & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver _
                                                                                            & ";UID=" & pw.sqluid _
                                                                                            & ";Pwd=" & pw.sqlpasswort _
                                                                                            & ";Port=" & pw.sqlport _
                                                                                            & ";Protocol=" & pw.sqlprotocol _
                                                                                            & ";SslMode=" & pw.sqlsslmode _
                                                                                            & ";Connection Timeout=" & pw.sqltimeout _
                                                                                            & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter

            cmd.Connection = con
            parameters = New MySql.Data.MySqlClient.MySqlParameter()

        End If

        ' Both combo boxes are cleared first so reloading never adds the names a second time.
        cbkat.Items.Clear()
        cbkatumb.Items.Clear()
        Try
            Application.DoEvents()
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kategorie")) Then
                    cbkat.Items.Add(reader("kategorie"))
                    cbkatumb.Items.Add(reader("kategorie"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

        ' The image list is attached before items are added so each item's image index resolves
        ' against it.
        ListView1.LargeImageList = ImageList1
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                Try
                    If Not IsDBNull(reader("kategoriebild")) Then
                        ' The picture is loaded from the file path stored in kategoriebild; a
                        ' missing or unreadable file only skips the image, so the remaining rows
                        ' still load.
                        ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                    End If
                Catch ex As Exception
                End Try
                Try
                    If Not IsDBNull(reader("kategorie")) Then
                        ' The index is the most recently added image. Example: row A loads its
                        ' picture as index 0, row B's file fails, so B also gets index 0; if the
                        ' first row has no picture, its index is -1 and it shows none.
                        ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)
                    End If
                Catch ex As Exception
                End Try
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Builds the parameter through cmd.CreateParameter so it has the type of the active provider.
    ''' Callers clear cmd.Parameters first, since cmd is reused, and the name must match the @
    ''' placeholder in the query.
    ''' </summary>
    Private Sub SetParameter(ByVal name As String, ByVal value As Object)
        Dim p As DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = value
        cmd.Parameters.Add(p)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' An empty name is rejected, and so is one with an apostrophe.
        If tbkat.Text = "" Then
            MsgBox("Bitte Namen angeben.")
            Exit Sub
        End If
        If tbkat.Text.Contains("'") Then
            MsgBox("Bitte kein  '  im Namen.")
            Exit Sub
        End If

        Dim result As String = ""
        Dim bildordner As String = ""
        Dim bildname As String = ""
        ' result is the picture path saved with the category: the chosen file, or kat.png in the
        ' program folder when the dialog is cancelled.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            bildname = OpenFileDialog1.FileName
            result = bildname
            If pw.sqlauswahl = "mysql" Then
                ' For mysql, only the preview path gets doubled backslashes; result, which is
                ' saved, keeps the path as the dialog returned it.
                PictureBox1.ImageLocation = bildname.Replace("\", "\\")
            Else
                PictureBox1.ImageLocation = bildname
            End If
        Else
            ' Same folder logic as Kategorien_Load, adding a trailing backslash before the file
            ' name.
            bildordner = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location())

            If (Not bildordner.EndsWith("\")) Then
                bildordner = bildordner & "\"
            End If
            result = bildordner & "kat.png"
            If pw.sqlauswahl = "mysql" Then
                PictureBox1.ImageLocation = result.Replace("\", "\\")
            Else
                PictureBox1.ImageLocation = result
            End If
        End If

        Try
            ' Compares each stored name with the entered one before inserting; katvergleich holds
            ' the last non-null name read.
            Dim katvergleich As String = ""
            Application.DoEvents()
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kategorie")) Then
                    katvergleich = reader("kategorie")

                End If
                If katvergleich = tbkat.Text Then
                    MsgBox("Diese Kategorie gibt es schon.")
                    ' On a match, the connection is closed and the handler returns, so nothing is
                    ' inserted.
                    con.Close()
                    Exit Sub
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' If the insert fails, the error is shown and the name stays in tbkat; nothing below runs.
        Try
            con.Open()
            ' Name and picture path are passed as parameters; the collection is cleared before and
            ' after so no parameters are left over for the next query on cmd.
            cmd.CommandText = "insert into kategorie (kategorie, kategoriebild) values (@kategorie, @kategoriebild) "
            cmd.Parameters.Clear()
            SetParameter("@kategorie", tbkat.Text)
            SetParameter("@kategoriebild", result)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()

            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' All five lists that show category names are emptied before the single query below fills
        ' them all again.
        cbkat.Items.Clear()
        Form1.Ucartikelverwaltung2.cbkat.Items.Clear()
        cbkatumb.Items.Clear()
        Form1.Ucauftragzwei.cbwarengruppe.Items.Clear()
        warengruppeauswahl.ComboBox1.Items.Clear()
        Try
            Application.DoEvents()
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kategorie")) Then
                    cbkat.Items.Add(reader("kategorie"))
                    cbkatumb.Items.Add(reader("kategorie"))
                    Form1.Ucartikelverwaltung2.cbkat.Items.Add(reader("kategorie"))
                    Form1.Ucauftragzwei.cbwarengruppe.Items.Add(reader("kategorie"))
                    warengruppeauswahl.ComboBox1.Items.Add(reader("kategorie"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
        End Try

        ' Shows the name just added before the input box is cleared at the end.
        lblkat.Text = tbkat.Text
        ListView1.LargeImageList = ImageList1
        ListView1.Items.Clear()
        ' Images are cleared along with the items so the image indexes start again at 0 and match
        ' the rows read below.
        ImageList1.Images.Clear()
        Form1.UcPOS1.ListView1.Items.Clear()
        Form1.UcPOS1.ImageList1.Images.Clear()
        ' UcPOS1's list view is pointed at this form's ImageList1, so the indexes computed from
        ' ImageList1 are the ones it displays; its own ImageList1 is filled alongside.
        Form1.UcPOS1.ListView1.LargeImageList = ImageList1
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                Try
                    If Not IsDBNull(reader("kategoriebild")) Then
                        ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                        ' FromFile runs a second time so each image list gets its own Image
                        ' object.
                        Form1.UcPOS1.ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                    End If
                Catch ex As Exception
                End Try
                Try
                    If Not IsDBNull(reader("kategorie")) Then
                        ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)

                        Form1.UcPOS1.ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)

                    End If
                Catch ex As Exception
                End Try
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            MsgBox(ex.Message)
            con.Close()

        End Try
        ' Reloads Form1.Ucartikelverwaltung2.cbkat from the table again after the lists above.
        kategorie()
        tbkat.Text = ""

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The category view is cleared before the delete and is filled again after it.
        ListView1.Items.Clear()
        ImageList1.Images.Clear()

        ' With checkboxalle checked every category row is removed; otherwise only rows whose name
        ' equals cbkat.Text, which a click in ListView1 also sets. Rows in artikel are not touched
        ' here.
        If checkboxalle.Checked = True Then

            Try
                con.Open()
                cmd.CommandText = "delete from kategorie  "
                cmd.ExecuteNonQuery()
                con.Close()
            Catch ex As Exception
                con.Close()

            End Try

        Else

            Try
                con.Open()
                cmd.CommandText = "delete from kategorie where kategorie= @kategorie "
                cmd.Parameters.Clear()
                SetParameter("@kategorie", cbkat.Text)
                ' Every row with that exact name is removed; a name with no match deletes nothing
                ' and raises no error.
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        End If

        ' The combo boxes are reloaded from what remains in the table after the delete.
        cbkat.Items.Clear()
        cbkatumb.Items.Clear()
        Try
            Application.DoEvents()
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kategorie")) Then
                    cbkat.Items.Add(reader("kategorie"))
                    cbkatumb.Items.Add(reader("kategorie"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Clears the selection, so the removed name is no longer shown.
        cbkat.Text = ""

        ListView1.LargeImageList = ImageList1
        ListView1.Items.Clear()
        ImageList1.Images.Clear()

        ' As when adding, UcPOS1's list view shares this form's ImageList1 and is rebuilt in the
        ' same loop.
        Form1.UcPOS1.ListView1.LargeImageList = ImageList1
        Form1.UcPOS1.ListView1.Items.Clear()
        Form1.UcPOS1.ImageList1.Images.Clear()

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                Try
                    If Not IsDBNull(reader("kategoriebild")) Then
                        ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                        Form1.UcPOS1.ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                    End If
                Catch ex As Exception
                End Try
                Try
                    If Not IsDBNull(reader("kategorie")) Then
                        ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)
                        Form1.UcPOS1.ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)

                    End If
                Catch ex As Exception
                End Try
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()

        End Try
        ' Ucartikelverwaltung2.cbkat is refreshed only through kategorie(), since this handler
        ' does not clear that list itself.
        kategorie()
        MsgBox("Kategorie wurde gelöscht.")

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        ' The article view is emptied each time the category selection changes, before the new
        ' articles are loaded.
        ListView2.Items.Clear()
        ImageList2.Images.Clear()

        ' SelectedIndexChanged also fires when the selection is cleared; SelectedItems(0) then
        ' throws, the error is ignored, and cbkat keeps its earlier text, so that category's
        ' articles are listed again.
        Try
            cbkat.Text = ListView1.SelectedItems(0).Text
        Catch ex As Exception
        End Try
        ListView2.LargeImageList = ImageList2
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from artikel where kategorie=@kategorie "
            cmd.Parameters.Clear()
            SetParameter("@kategorie", cbkat.Text)
            con.Open()
            reader = cmd.ExecuteReader
            ' The parameters can be cleared right after ExecuteReader because the reader has
            ' already been created with the query.
            cmd.Parameters.Clear()
            While reader.Read
                Try

                    ' The article picture comes from the file path in the Bild column; load
                    ' failures are ignored as for categories.
                    If Not IsDBNull(reader("Bild")) Then
                        ImageList2.Images.Add(Image.FromFile(reader("Bild")))
                    End If
                Catch ex As Exception
                End Try
                Try
                    If Not IsDBNull(reader("Artikel")) Then
                        ' Same index rule as for categories: each article gets the last image
                        ' added to ImageList2, or -1 before any loads.
                        ListView2.Items.Add(reader("Artikel"), ImageList2.Images.Count - 1)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Refills only Form1.Ucartikelverwaltung2.cbkat with the current category names; used after
    ''' adding and deleting.
    ''' </summary>
    Private Sub kategorie()
        Form1.Ucartikelverwaltung2.cbkat.Items.Clear()

        Try
            Application.DoEvents()
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kategorie")) Then
                    Form1.Ucartikelverwaltung2.cbkat.Items.Add(reader("kategorie"))
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()

        End Try

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The new name may not contain an apostrophe; both the old and the new name must be filled
        ' in.
        If tbumb.Text.Contains("'") Then
            MsgBox("Bitte kein  '  im Namen.")
            Exit Sub
        End If

        If cbkatumb.Text = "" Then
            MsgBox("Bitte eine vorhandene Kategorie auswählen.")
            Exit Sub
        End If
        If tbumb.Text = "" Then
            MsgBox("Bitte einen neuen Kategorienamen angeben.")
            Exit Sub
        End If
        Try
            con.Open()
            ' Renames every category row carrying the old name.
            cmd.CommandText = "update kategorie set kategorie = @neu where kategorie = @alt"
            cmd.Parameters.Clear()
            SetParameter("@neu", tbumb.Text)
            SetParameter("@alt", cbkatumb.Text)

            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Try
            con.Open()
            ' Moves the articles to the new name so they stay filed under the renamed category.
            ' This runs in its own Try, so it still runs when the first update failed.
            cmd.CommandText = "update artikel set kategorie = @neu where kategorie = @alt"
            cmd.Parameters.Clear()
            SetParameter("@neu", tbumb.Text)
            SetParameter("@alt", cbkatumb.Text)

            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The three name lists are emptied and then refilled from the table, which now holds the
        ' new name.
        cbkat.Items.Clear()
        Form1.Ucartikelverwaltung2.cbkat.Items.Clear()
        cbkatumb.Items.Clear()
        Try
            Application.DoEvents()
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader("kategorie")) Then
                    cbkat.Items.Add(reader("kategorie"))
                    cbkatumb.Items.Add(reader("kategorie"))
                    Form1.Ucartikelverwaltung2.cbkat.Items.Add(reader("kategorie"))
                End If
            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()

        End Try
        ' The image views are rebuilt from scratch so the renamed item shows with its picture at a
        ' matching index.
        ListView1.LargeImageList = ImageList1
        ListView1.Items.Clear()
        ImageList1.Images.Clear()
        Form1.UcPOS1.ListView1.Items.Clear()
        Form1.UcPOS1.ImageList1.Images.Clear()

        Form1.UcPOS1.ListView1.LargeImageList = ImageList1
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kategorie "
            con.Open()
            reader = cmd.ExecuteReader
            While reader.Read
                Try
                    If Not IsDBNull(reader("kategoriebild")) Then
                        ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                        Form1.UcPOS1.ImageList1.Images.Add(Image.FromFile(reader("kategoriebild")))
                    End If
                Catch ex As Exception
                End Try
                Try
                    If Not IsDBNull(reader("kategorie")) Then
                        ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)
                        Form1.UcPOS1.ListView1.Items.Add(reader("kategorie"), ImageList1.Images.Count - 1)
                    End If
                Catch ex As Exception
                End Try
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()

        End Try

        ' Reloads the article grid on Form1.Ucartikelverwaltung2, newest id first, so it shows the
        ' moved category values; the adapter is given con and its query only here.
        Try
            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from artikel order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            ' A new DataSet is filled on every rename, and the grid is bound to its "artikel"
            ' table through DataMember.
            Dim myDataSet6 As New DataSet
            myOleDbDataAdapter.Fill(myDataSet6, "artikel")
            Form1.Ucartikelverwaltung2.DataGridView1.DataSource = myDataSet6
            Form1.Ucartikelverwaltung2.DataGridView1.DataMember = "artikel"
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Both inputs are cleared once the rename and the refreshes are done.
        cbkatumb.Text = ""
        tbumb.Text = ""
        MsgBox("Kategorie wurde umbenannt.")

    End Sub
End Class
