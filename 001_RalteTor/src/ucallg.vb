' Maintains three lists of shared master data: payment terms (zahlungsbedingungen), delivery
' methods (lieferart) and article units (einheit). At load it also checks this terminal's
' activation code against the netz table. The Load handler reads settings from a local SQL Server
' Compact file beside the executable, then puts either SQL CE or MySQL command, connection and
' adapter objects into the public fields. Every other handler reuses those fields. Each edit
' handler opens con, runs one statement built by SetCommand and closes con. It then reloads its
' grid and rebuilds the matching lists on other controls reached through Form1. Because con and
' cmd start as Nothing, Load must run before any button or grid handler.
Imports MySql.Data
Imports System
Imports System.Data
Imports System.Data.Common

Public Class ucallg
    ''' <summary>
    ''' The DbCommand, DbConnection and DbDataReader fields are declared through the
    ''' provider-neutral base types. Load can therefore assign either SQL CE or MySQL objects, and
    ''' the handlers never need to know which provider is active.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader

    ''' <summary>
    ''' Several handlers recompute these two fields, but dbfile is only turned into a connection
    ''' string in the Load handler. Until Load runs again, con keeps the file chosen there.
    ''' </summary>
    Public sAppPath As String = "x", dbfile As String = "x"
    ''' <summary>
    ''' Shared by every handler. Each operation opens con and closes it again, so only one reader or
    ''' statement may use it at a time.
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

    Private Sub SetCommand(ByVal sql As String, ByVal ParamArray values() As Object)
        ' cmd is shared by all handlers, so parameters left over from the previous statement are
        ' removed before the new ones are added.
        cmd.Parameters.Clear()
        cmd.CommandText = sql
        For i As Integer = 0 To values.Length - 1
            Dim p As DbParameter = cmd.CreateParameter()
            p.ParameterName = "@p" & i
            p.Value = values(i)
            cmd.Parameters.Add(p)
        Next
    End Sub

    ''' <summary>
    ''' Startup sequence: read the settings row and pick the provider. For MySQL, check and register
    ''' the activation code. Then fill both grids and rebuild the unit lists.
    ''' </summary>
    Private Sub ucallg_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        System.Windows.Forms.Application.DoEvents()
        Dim code As String = ""
        Dim lokale_id As String = ""

        ' The database file is always looked up in the directory of the running assembly. A
        ' trailing backslash is added so that appending the file name gives a path such as
        ' C:\App\db.sdf rather than C:\Appdb.sdf.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' The settings are always read from the local SQL CE file, even when MySQL is chosen
        ' later. The second command is built from the blank text of the first and bound to con.
        cmd = New SqlServerCe.SqlCeCommand
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='ctm5000'")
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        Try
            System.Windows.Forms.Application.DoEvents()
            ' If more than one row matched, each later row would overwrite the values read so far,
            ' so the last row wins. A null column leaves the previous value, which means
            ' pw.sqlauswahl keeps whatever it already held.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
                If IsDBNull(reader("code")) = False Then
                    code = reader("code")
                End If
                If IsDBNull(reader("lokaleid")) = False Then
                    lokale_id = reader("lokaleid")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' For any value other than "sqlce" or "mysql", cmd and con stay the SQL CE objects from
        ' above and the adapters and select commands stay Nothing. The grid fill below then throws
        ' and is reported by its Catch, while the unit lists are still read from the SQL CE file.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='ctm5000'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='ctm5000'")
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

            cmd = New MySqlClient.MySqlCommand
            ' Builds the MySQL connection string entirely from the pw settings. con2 gets an
            ' identical string.
            con = New MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySqlClient.MySqlCommand
            con2 = New MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlClient.MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand = New MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlClient.MySqlCommand
            myOleDbDataAdapter3 = New MySqlClient.MySqlDataAdapter
            cmd.Connection = con
            parameters = New MySqlClient.MySqlParameter
        End If

        ' prüfen ob freischalncode schon in verwendung
        If pw.sqlauswahl = "mysql" Then
            Dim nr2 As String = ""
            Dim netznr As String = ""
            Dim netzid As Integer = -1

            Try
                cmd.CommandText = "select * from netz "
                con.Open()
                reader = cmd.ExecuteReader()
                ' Walks every netz row. nr2 and netznr keep the previous row's value when a column
                ' is null, and fall back to "0" when a column cannot be read or converted.
                Do While reader.Read()

                    Try
                        If IsDBNull(reader("nr")) = False Then
                            nr2 = reader("nr")
                        End If

                    Catch ex As Exception
                        nr2 = "0"
                    End Try
                    Try
                        If IsDBNull(reader("terminal")) = False Then
                            netznr = reader("terminal")
                        End If

                    Catch ex As Exception
                        netznr = "0"
                    End Try

                    ' A row with this terminal's code counts as a match. If its terminal id
                    ' differs from lokale_id, the code belongs to another terminal and the rest of
                    ' Load is skipped after the message. If it is the same terminal, netzid
                    ' records the row id and the loop continues.
                    If code = nr2 Then

                        Try
                            If IsDBNull(reader("id")) = False Then
                                netzid = reader("id")
                            End If

                        Catch ex As Exception

                        End Try
                        If lokale_id <> netznr Then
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


            ' netzid stays -1 when no row carried this code, or when the id could not be read. In
            ' that case a non-empty code is registered with this terminal's id. An empty code is
            ' never inserted.
            If netzid < 0 And code <> "" Then
                SetCommand("insert into netz (nr,terminal) values (@p0, @p1)", code, lokale_id)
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

        Try
            System.Windows.Forms.Application.DoEvents()
            ' Fill opens and closes con on its own when con is closed. Both adapters use the same
            ' select command object, and its text is switched to lieferart before the second fill.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from zahlungsbedingungen"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSetzb As New DataSet
            myOleDbDataAdapter.Fill(myDataSetzb, "zb")
            ' Both grids bind to one DataSet and choose their table through DataMember: "zb" for
            ' payment terms and "la" for delivery methods.
            ZahlungsbedingungenDataGridView.DataSource = myDataSetzb
            ZahlungsbedingungenDataGridView.DataMember = "zb"


            myOleDbSelectCommand.CommandText = "select * from lieferart"
            myOleDbDataAdapter2.SelectCommand = myOleDbSelectCommand
            Dim myDataSetla As New DataSet
            myOleDbDataAdapter2.Fill(myDataSetzb, "la")
            LieferartDataGridView.DataSource = myDataSetzb
            LieferartDataGridView.DataMember = "la"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' Three unit lists on other controls are cleared and refilled in one pass, so they
            ' share the same alphabetical order. Only the Ucauftragzwei list gets the extra
            ' "Textzeile" entry, which is appended after the sorted units.
            Form1.Ucallg2.ListBox1.Items.Clear()
            Form1.Ucartikelverwaltung2.cbeinheit.Items.Clear()
            Form1.Ucauftragzwei.cbeinheit.Items.Clear()
            cmd.CommandText = "select * from einheit order by einheit asc"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("einheit")) = False Then
                    Form1.Ucallg2.ListBox1.Items.Add(reader("einheit"))
                    Form1.Ucartikelverwaltung2.cbeinheit.Items.Add(reader("einheit"))
                    Form1.Ucauftragzwei.cbeinheit.Items.Add(reader("einheit"))
                End If

            Loop
            Form1.Ucauftragzwei.cbeinheit.Items.Add("Textzeile")
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            If reader IsNot Nothing Then reader.Close()
            con.Close()
        End Try
        ' Clears the unit input box so the editor starts empty after loading.
        TextBox3.Text = ""


    End Sub

    Private Sub ZahlungsbedingungenComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Deletes the payment term whose id is shown in lblid. Then it reloads the grid, resets the
    ''' editor and rebuilds the payment-term lists used elsewhere.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' lblid holds "0" when no row is selected. In that case there is nothing to delete, so
        ' only the text box is cleared.
        If lblid.Text = "0" Then
            TextBox1.Text = ""

            Exit Sub
        End If

        System.Windows.Forms.Application.DoEvents()
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Try
            System.Windows.Forms.Application.DoEvents()
            ' The id is passed as the label's text and bound as @p0. If no row has that id,
            ' nothing is deleted and no message appears.
            SetCommand("delete  from zahlungsbedingungen where id=@p0", lblid.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            ' On a failed delete the grid and lists are left unchanged.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        myOleDbSelectCommand.Connection = con
        myOleDbSelectCommand.CommandText = "select * from zahlungsbedingungen"
        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
        Dim myDataSetzb As New DataSet
        myOleDbDataAdapter.Fill(myDataSetzb, "zb")
        ZahlungsbedingungenDataGridView.DataSource = myDataSetzb
        ZahlungsbedingungenDataGridView.DataMember = "zb"
        ' Resetting lblid to "0" puts the editor back into insert mode for Button1.
        lblid.Text = "0"
        TextBox1.Text = ""
        System.Windows.Forms.Application.DoEvents()

        Try
            System.Windows.Forms.Application.DoEvents()
            ' Both the order screen and the customer screen lists are rebuilt here.
            Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Items.Clear()
            Form1.Uckundenverwaltung1.ZahlungsbedingungenComboBox.Items.Clear()
            System.Windows.Forms.Application.DoEvents()
            cmd.CommandText = "select * from zahlungsbedingungen "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                ' Only non-null Feld1 values are added, in the order the database returns them. No
                ' ORDER BY is used.
                If IsDBNull(reader("Feld1")) = False Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Items.Add(reader("Feld1"))
                    Form1.Uckundenverwaltung1.ZahlungsbedingungenComboBox.Items.Add(reader("Feld1"))
                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ZahlungsbedingungenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ZahlungsbedingungenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DbDataSet)

    End Sub

    Private Sub ZahlungsbedingungenDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ZahlungsbedingungenDataGridView.CellContentClick


    End Sub

    ''' <summary>
    ''' Loads the clicked payment term into the editor: Feld1 goes to TextBox1 and ID goes to lblid.
    ''' This switches Button1 from insert to update. The id comes from the first cell of the current
    ''' row. If no row is current, the resulting exception is shown in a message box.
    ''' </summary>
    Private Sub ZahlungsbedingungenDataGridView_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ZahlungsbedingungenDataGridView.CellMouseClick
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        Try
            System.Windows.Forms.Application.DoEvents()
            SetCommand("select * from zahlungsbedingungen where ID = @p0", ZahlungsbedingungenDataGridView.CurrentRow.Cells(0).Value.ToString)
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("Feld1")) = False Then
                    TextBox1.Text = reader("Feld1")
                End If
                If IsDBNull(reader("ID")) = False Then
                    lblid.Text = reader("ID")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

    End Sub

    ''' <summary>
    ''' Renders a preview of the payment-term text with its placeholders replaced by sample values.
    ''' Example: with the fixed amount 199.75 and 3 percent, skbetrag = 199.75 / 100 * 3 = 5.9925,
    ''' formatted as "5.99". "&lt;Skonto&gt;" becomes "3", "&lt;Skontobetrag&gt;" becomes "5.99",
    ''' and "&lt;Rechnungsdatum&gt;" becomes the date chosen in DateTimePicker1.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Dim vorschautext As String = TextBox1.Text
        Dim betrag As Double = 199.75
        Dim betragstr As String
        Dim proz As Double = 3
        Dim skbetrag As Double

        Try

            skbetrag = betrag / 100 * proz
            betragstr = skbetrag.ToString("#,###0.00")

            ' Replace matches the placeholder text exactly as written. Text without placeholders
            ' is copied to the preview unchanged.
            vorschautext = Replace(vorschautext, "<Skonto>", proz.ToString)
            vorschautext = Replace(vorschautext, "<Rechnungsdatum>", DateTimePicker1.Value.Date)
            vorschautext = Replace(vorschautext, "<Skontobetrag>", betragstr)
            tbzbvorschau.Text = vorschautext
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the payment term in TextBox1. lblid "0" means insert a new row; any other value
    ''' updates the row with that ID.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        If lblid.Text = "0" Then
            Try

                con.Open()
                SetCommand("insert into zahlungsbedingungen (Feld1) values (@p0) ", TextBox1.Text)
                ' anzahl is the number of affected rows. The confirmation appears only when it is
                ' above zero, so updating an id that no longer exists shows no message.
                Dim anzahl As Integer = cmd.ExecuteNonQuery()

                con.Close()
                If anzahl > 0 Then
                    MsgBox("Zahlungsbedingungen wurden gespeichert.")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        Else
            Try
                con.Open()
                SetCommand("UPDATE zahlungsbedingungen SET Feld1 = @p0  where ID = @p1", TextBox1.Text, lblid.Text)
                Dim anzahl As Integer = cmd.ExecuteNonQuery()
                con.Close()
                If anzahl > 0 Then
                    MsgBox("Zahlungsbedingungen wurden aktualisiert.")
                End If


            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()
            End Try
        End If

        ' The grid is reloaded and the editor reset whether or not the save succeeded.
        myOleDbSelectCommand.Connection = con
        myOleDbSelectCommand.CommandText = "select * from zahlungsbedingungen"
        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
        Dim myDataSetzb As New DataSet
        myOleDbDataAdapter.Fill(myDataSetzb, "zb")
        ZahlungsbedingungenDataGridView.DataSource = myDataSetzb
        ZahlungsbedingungenDataGridView.DataMember = "zb"

        lblid.Text = "0"
        TextBox1.Text = ""

        Try
            System.Windows.Forms.Application.DoEvents()
            ' Rebuilds the payment-term lists on the order and customer controls so that they show
            ' the saved text.
            Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Items.Clear()
            Form1.Uckundenverwaltung1.ZahlungsbedingungenComboBox.Items.Clear()
            System.Windows.Forms.Application.DoEvents()

            cmd.CommandText = "select * from zahlungsbedingungen "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("Feld1")) = False Then
                    Form1.Ucauftragzwei.ZahlungsbedingungenComboBox.Items.Add(reader("Feld1"))
                    Form1.Uckundenverwaltung1.ZahlungsbedingungenComboBox.Items.Add(reader("Feld1"))
                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Resets the payment-term editor to insert mode without touching the database.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        lblid.Text = "0"
        TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Resets the delivery-method editor to insert mode without touching the database.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox2.Text = ""
        lblid2.Text = "0"

    End Sub

    Private Sub LieferartDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LieferartDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Loads the clicked delivery method into TextBox2 and its ID into lblid2. This switches
    ''' Button6 from insert to update, and works the same way as the payment-term grid click.
    ''' </summary>
    Private Sub LieferartDataGridView_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles LieferartDataGridView.CellMouseClick
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        Try
            System.Windows.Forms.Application.DoEvents()
            SetCommand("select * from lieferart where ID = @p0", LieferartDataGridView.CurrentRow.Cells(0).Value.ToString)
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("Feld1")) = False Then
                    TextBox2.Text = reader("Feld1")
                End If
                If IsDBNull(reader("ID")) = False Then
                    lblid2.Text = reader("ID")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the delivery method whose id is in lblid2, reloads the grid and rebuilds the
    ''' delivery-method list on the order control. A "0" id only clears the text box.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If lblid2.Text = "0" Then
            TextBox2.Text = ""

            Exit Sub
        End If

        System.Windows.Forms.Application.DoEvents()
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Try
            System.Windows.Forms.Application.DoEvents()
            SetCommand("delete  from lieferart where id=@p0", lblid2.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        myOleDbSelectCommand.Connection = con
        myOleDbSelectCommand.CommandText = "select * from lieferart"
        ' The reload reuses the first adapter and select command, which now point at lieferart,
        ' and binds the grid to a fresh DataSet holding only the "la" table.
        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
        Dim myDataSetla As New DataSet
        myOleDbDataAdapter.Fill(myDataSetla, "la")
        LieferartDataGridView.DataSource = myDataSetla
        LieferartDataGridView.DataMember = "la"
        lblid2.Text = "0"
        TextBox2.Text = ""

        Try
            System.Windows.Forms.Application.DoEvents()
            ' Only the delivery-method list on Ucauftragzwei depends on this table, so it is the
            ' only one rebuilt.
            Form1.Ucauftragzwei.cbLieferart.Items.Clear()
            System.Windows.Forms.Application.DoEvents()

            cmd.CommandText = "select * from lieferart "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("Feld1")) = False Then
                    Form1.Ucauftragzwei.cbLieferart.Items.Add(reader("Feld1"))
                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the delivery method in TextBox2: insert when lblid2 is "0", otherwise update the row
    ''' with that ID. The grid reload, the reset to insert mode and the list rebuild then run
    ''' regardless of the outcome.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        If lblid2.Text = "0" Then
            Try

                con.Open()
                SetCommand("insert into lieferart (Feld1) values (@p0) ", TextBox2.Text)
                Dim anzahl As Integer = cmd.ExecuteNonQuery()

                con.Close()
                If anzahl > 0 Then
                    MsgBox("Lieferarten wurden gespeichert.")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                con.Open()
                SetCommand("UPDATE lieferart SET Feld1 = @p0  where ID = @p1", TextBox2.Text, lblid2.Text)
                Dim anzahl As Integer = cmd.ExecuteNonQuery()
                con.Close()
                If anzahl > 0 Then
                    MsgBox("Lieferarten wurden aktualisiert.")
                End If


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        myOleDbSelectCommand.Connection = con
        myOleDbSelectCommand.CommandText = "select * from lieferart"
        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
        Dim myDataSetla As New DataSet
        myOleDbDataAdapter.Fill(myDataSetla, "la")
        LieferartDataGridView.DataSource = myDataSetla
        LieferartDataGridView.DataMember = "la"

        lblid2.Text = "0"
        TextBox2.Text = ""

        Try
            System.Windows.Forms.Application.DoEvents()
            Form1.Ucauftragzwei.cbLieferart.Items.Clear()
            System.Windows.Forms.Application.DoEvents()

            cmd.CommandText = "select * from lieferart "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("Feld1")) = False Then
                    Form1.Ucauftragzwei.cbLieferart.Items.Add(reader("Feld1"))
                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Adds the unit typed into TextBox3. The three unit lists are rebuilt even if the insert
    ''' fails, so they always mirror what the einheit table currently holds.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Try

            con.Open()
            SetCommand(" INSERT INTO einheit (einheit) VALUES (@p0)", TextBox3.Text)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox("Es ist folgender Fehler beim hinzufügen der Einheit aufgetreten: " & ex.Message)

        End Try

        Try
            Form1.Ucallg2.ListBox1.Items.Clear()
            Form1.Ucartikelverwaltung2.cbeinheit.Items.Clear()
            Form1.Ucauftragzwei.cbeinheit.Items.Clear()

            System.Windows.Forms.Application.DoEvents()
            System.Windows.Forms.Application.DoEvents()
            cmd.CommandText = "select * from einheit order by einheit asc"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("einheit")) = False Then
                    Form1.Ucallg2.ListBox1.Items.Add(reader("einheit"))
                    Form1.Ucartikelverwaltung2.cbeinheit.Items.Add(reader("einheit"))
                    Form1.Ucauftragzwei.cbeinheit.Items.Add(reader("einheit"))
                End If

            Loop
            ' "Textzeile" is not stored in einheit; it is appended to the order control's list
            ' after each rebuild.
            Form1.Ucauftragzwei.cbeinheit.Items.Add("Textzeile")
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        TextBox3.Text = ""

    End Sub

    ''' <summary>
    ''' Copies the selected unit into TextBox3, which Button9 uses as the delete key.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        TextBox3.Text = ListBox1.SelectedItem

    End Sub

    ''' <summary>
    ''' Deletes every einheit row whose name equals TextBox3, then rebuilds the three unit lists and
    ''' clears the box.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        ' A unit named exactly "Text" is never deleted. Any other value, including an empty box,
        ' is passed to the delete.
        If TextBox3.Text = "Text" Then
            MsgBox("Die Artikeleinheit -> Text <- ist nicht löschbar")
            Exit Sub
        End If

        Try
            con.Open()
            ' Units are matched by name, not by id, so duplicate names are all removed together.
            SetCommand(" delete from einheit  where einheit=@p0 ", TextBox3.Text)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox("Es ist folgender Fehler beim löschen der Einheit aufgetreten: " & ex.Message)

        End Try

        Try
            Form1.Ucallg2.ListBox1.Items.Clear()
            Form1.Ucartikelverwaltung2.cbeinheit.Items.Clear()
            Form1.Ucauftragzwei.cbeinheit.Items.Clear()

            System.Windows.Forms.Application.DoEvents()
            System.Windows.Forms.Application.DoEvents()
            cmd.CommandText = "select * from einheit order by einheit asc"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If IsDBNull(reader("einheit")) = False Then
                    Form1.Ucallg2.ListBox1.Items.Add(reader("einheit"))
                    Form1.Ucartikelverwaltung2.cbeinheit.Items.Add(reader("einheit"))
                    Form1.Ucauftragzwei.cbeinheit.Items.Add(reader("einheit"))
                End If

            Loop
            Form1.Ucauftragzwei.cbeinheit.Items.Add("Textzeile")

            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Clearing the box means a second click without a new selection deletes by an empty name.
        TextBox3.Text = ""

    End Sub
End Class
