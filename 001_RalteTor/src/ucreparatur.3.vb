' Fills the customer and article fields of a repair form from the database selected by
' pw.sqlauswahl. A click on an article row first builds the shared command, connection, adapter
' and parameter fields for either SQL Server Compact (db.sdf beside the executable) or MySQL, then
' loads that article by ID. Setting an article number or customer number text reloads the matching
' row by number. Customer lookups by number use the separate cmd2/con2 pair, so they can run while
' a reader on con is still open. Every query gets its one value through SetQueryParameter.
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Reflection
Imports Ionic.Zip

Partial Public Class ucreparatur
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Drops every parameter already on the command before adding the new one, so a command reused
    ''' for several queries never carries a stale value. It builds the parameter through
    ''' DbCommand.CreateParameter, so it works for both the SqlCe and MySql commands. Nothing is
    ''' sent as DBNull.Value.
    ''' </summary>
    Private Sub SetQueryParameter(command As DbCommand, name As String, value As Object)
        command.Parameters.Clear()
        Dim queryParameter As DbParameter = command.CreateParameter()
        queryParameter.ParameterName = name
        If value Is Nothing Then
            queryParameter.Value = DBNull.Value
        Else
            queryParameter.Value = value
        End If
        command.Parameters.Add(queryParameter)
    End Sub

    'Kundenliste
    Private Sub dgvkunden_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvkunden.CellMouseClick

        ' Any exception is caught and ignored here, so a failed lookup leaves the customer fields
        ' as they were and shows no message.
        Try
            ' Lets pending window messages run before the query blocks the UI thread. Other
            ' handlers can therefore run at this point.
            Application.DoEvents()
            cmd.CommandText = "select * from kunden where ID = @id"
            ' The customer ID is taken from column index 20 of the current grid row. That column
            ' must hold the kunden ID value.
            SetQueryParameter(cmd, "@id", dgvkunden.CurrentRow.Cells(20).Value)
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                ' Each column is copied only when it is not DBNull, so a null column keeps the
                ' box's current text. Assigning tbkdnr.Text raises tbkdnr_TextChanged at once.
                ' That handler clears the address boxes and reloads them through cmd2/con2,
                ' because con is still busy with this reader. The assignments that follow then
                ' write this row's values again.
                If Not IsDBNull(reader("kundennummer")) Then
                    tbkdnr.Text = reader("kundennummer")
                End If
                If Not IsDBNull(reader("firma")) Then
                    tbfirma.Text = reader("firma")
                End If
                If Not IsDBNull(reader("nachname")) Then
                    tbname.Text = reader("nachname")
                End If
                If Not IsDBNull(reader("vorname")) Then
                    tbvorname.Text = reader("vorname")
                End If
                If Not IsDBNull(reader("strasse")) Then
                    tbstrasse.Text = reader("strasse")
                End If
                If Not IsDBNull(reader("hausnummer")) Then
                    tbhausnr.Text = reader("hausnummer")
                End If
                If Not IsDBNull(reader("plz")) Then
                    tbplz.Text = reader("plz")
                End If
                If Not IsDBNull(reader("stadt")) Then
                    tbort.Text = reader("stadt")
                End If
                If Not IsDBNull(reader("telefon")) Then
                    tbtelefon.Text = reader("telefon")
                End If
                If Not IsDBNull(reader("email")) Then
                    tbemail.Text = reader("email")
                End If
                If Not IsDBNull(reader("handy")) Then
                    tbmobil.Text = reader("handy")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception

        End Try

    End Sub
    'Artikelliste
    Private Sub dgvartikel_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvartikel.CellMouseClick

        ' Hides the two buttons and two labels whenever an article row is picked.
        Button5.Visible = False
        Button6.Visible = False
        Label29.Visible = False
        Label30.Visible = False

        ' Ensures a trailing backslash so that appending the file name gives a path in the
        ' executable's folder, e.g. folder C:\App becomes C:\App\db.sdf.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If Not (sAppPath.EndsWith("\")) Then sAppPath += "\"

        dbfile = sAppPath & "db.sdf"
        ' Only "sqlce" and "mysql" are handled. Any other value leaves cmd, con and the other
        ' shared fields as they were before this click.
        If pw.sqlauswahl = "sqlce" Then

            cmd = New SqlCeCommand()
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'")
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand()
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            ' The adapters and select commands are replaced with fresh, unconfigured objects of
            ' the chosen provider on every article click. Any setup they had before is discarded.
            myOleDbSelectCommand2 = New SqlCeCommand()
            myOleDbDataAdapter2 = New SqlCeDataAdapter()
            myOleDbSelectCommand = New SqlCeCommand()
            myOleDbDataAdapter = New SqlCeDataAdapter()
            myOleDbSelectCommand3 = New SqlCeCommand()
            myOleDbDataAdapter3 = New SqlCeDataAdapter()

            cmd.Connection = con

            reppara = New SqlCeParameter()
            reppara2 = New SqlCeParameter()
            reppara3 = New SqlCeParameter()
            reppara4 = New SqlCeParameter()
            reppara5 = New SqlCeParameter()

            parameters = New SqlCeParameter()

        ElseIf pw.sqlauswahl = "mysql" Then

            cmd = New MySqlCommand()
            ' Both MySQL connection strings are built from the same pw settings, so con and con2
            ' reach the same server and database.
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

            reppara = New MySqlParameter()
            reppara2 = New MySqlParameter()
            reppara3 = New MySqlParameter()
            reppara4 = New MySqlParameter()
            reppara5 = New MySqlParameter()

            parameters = New MySqlParameter()

        End If

        ' opened records whether Open succeeded, so the error path closes the reader and
        ' connection only when they were actually opened.
        Dim opened As Boolean = False
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from artikel where ID = @id"
            ' The article ID comes from column index 9 of the current grid row.
            SetQueryParameter(cmd, "@id", dgvartikel.CurrentRow.Cells(9).Value)
            con.Open()
            opened = True
            reader = cmd.ExecuteReader()
            While reader.Read()
                ' Assigning the article number raises ArtikelnummerTextBox_TextChanged
                ' synchronously, whenever the value differs from the box's current text. That
                ' handler clears the other article fields, Rabatt and tbanzahl. The assignments
                ' below then refill the article fields from this row.
                If Not IsDBNull(reader("artikelnummer")) Then
                    ArtikelnummerTextBox.Text = reader("artikelnummer")
                End If
                If Not IsDBNull(reader("Artikel")) Then
                    ArtikelTextBox.Text = reader("Artikel")
                End If
                If Not IsDBNull(reader("Beschreibung")) Then
                    BeschreibungTextBox.Text = reader("Beschreibung")
                End If
                If Not IsDBNull(reader("Preisgruppe")) Then
                    PreisgruppeTextBox.Text = reader("Preisgruppe")
                End If
                If Not IsDBNull(reader("Steuergruppe")) Then
                    SteuergruppeComboBox.Text = reader("Steuergruppe")
                End If
                If Not IsDBNull(reader("einheit")) Then
                    cbeinheit.Text = reader("einheit")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If opened Then
                If reader IsNot Nothing Then reader.Close()
                con.Close()
            End If
            ' On error the message is shown and the method returns, so tbanzahl is not set.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Set after the reading loop because the article-number change handler, fired inside the
        ' loop, clears tbanzahl. Setting it here leaves a quantity of 1.
        tbanzahl.Text = "1"

    End Sub

    Private Sub ArtikelnummerTextBox_TextChanged(sender As Object, e As EventArgs) Handles ArtikelnummerTextBox.TextChanged

        ' An empty number is ignored, so clearing the box does not clear or query the other
        ' fields.
        If ArtikelnummerTextBox.Text = "" Then Exit Sub

        ' The fields are cleared before the lookup, so a number with no matching row leaves them
        ' empty. tbanzahl and RabattTextBox are not refilled by this method.
        ArtikelTextBox.Text = ""
        BeschreibungTextBox.Text = ""
        PreisgruppeTextBox.Text = ""
        SteuergruppeComboBox.Text = ""
        RabattTextBox.Text = ""
        tbanzahl.Text = ""
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If Not (sAppPath.EndsWith("\")) Then sAppPath += "\"

        dbfile = sAppPath & "db.sdf"

        Dim opened As Boolean = False
        Try
            Application.DoEvents()
            ' Uses cmd and con, so it needs an earlier article-row click (or other setup) to have
            ' given them a connection. If con is already open, Open throws and the catch path
            ' below runs.
            cmd.CommandText = "select * from artikel where Artikelnummer = @artikelnummer"
            SetQueryParameter(cmd, "@artikelnummer", ArtikelnummerTextBox.Text)
            con.Open()
            opened = True
            reader = cmd.ExecuteReader()
            ' If several rows share the number, the last one read wins. Writing the number back
            ' can raise this handler again when the stored text differs from what was typed.
            While reader.Read()
                If Not IsDBNull(reader("artikelnummer")) Then
                    ArtikelnummerTextBox.Text = reader("artikelnummer")
                End If
                If Not IsDBNull(reader("Artikel")) Then
                    ArtikelTextBox.Text = reader("Artikel")
                End If
                If Not IsDBNull(reader("Beschreibung")) Then
                    BeschreibungTextBox.Text = reader("Beschreibung")
                End If
                If Not IsDBNull(reader("Preisgruppe")) Then
                    PreisgruppeTextBox.Text = reader("Preisgruppe")
                End If
                If Not IsDBNull(reader("Steuergruppe")) Then
                    SteuergruppeComboBox.Text = reader("Steuergruppe")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            If opened Then
                If reader IsNot Nothing Then reader.Close()
                con.Close()
            End If
            ' On any failure the descriptive fields are emptied and SteuergruppeComboBox gets the
            ' fixed text "19".
            ArtikelTextBox.Text = ""
            BeschreibungTextBox.Text = ""
            PreisgruppeTextBox.Text = ""
            SteuergruppeComboBox.Text = "19"
        End Try

    End Sub

    ''' <summary>
    ''' Fires whenever tbkdnr changes, including when dgvkunden_CellMouseClick writes the number
    ''' while its own reader is open.
    ''' </summary>
    Private Sub tbkdnr_TextChanged(sender As Object, e As EventArgs) Handles tbkdnr.TextChanged

        If tbkdnr.Text = "" Then Exit Sub

        ' Cleared first so that a number with no matching customer shows empty fields. tbmobil is
        ' neither cleared nor filled here.
        tbfirma.Text = ""
        tbname.Text = ""
        tbvorname.Text = ""
        tbstrasse.Text = ""
        tbort.Text = ""
        tbplz.Text = ""
        tbhausnr.Text = ""
        tbtelefon.Text = ""
        tbemail.Text = ""

        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        If Not (sAppPath.EndsWith("\")) Then sAppPath += "\"

        dbfile = sAppPath & "db.sdf"

        Try
            Application.DoEvents()
            ' Uses cmd2/con2 rather than cmd/con. This lets the lookup run while a reader on con
            ' is still open in the customer-row click handler.
            cmd2.CommandText = "select * from kunden where Kundennummer = @kundennummer"
            SetQueryParameter(cmd2, "@kundennummer", tbkdnr.Text)
            con2.Open()
            reader2 = cmd2.ExecuteReader()
            ' Unlike the click handler, null columns here set an empty string explicitly. If
            ' several rows match, the last row's values remain.
            While reader2.Read()
                If Not IsDBNull(reader2("firma")) Then
                    tbfirma.Text = reader2("firma")
                Else
                    tbfirma.Text = ""
                End If
                If Not IsDBNull(reader2("nachname")) Then
                    tbname.Text = reader2("nachname")
                Else
                    tbname.Text = ""
                End If
                If Not IsDBNull(reader2("vorname")) Then
                    tbvorname.Text = reader2("vorname")
                Else
                    tbvorname.Text = ""
                End If
                If Not IsDBNull(reader2("strasse")) Then
                    tbstrasse.Text = reader2("strasse")
                Else
                    tbstrasse.Text = ""
                End If
                If Not IsDBNull(reader2("hausnummer")) Then
                    tbhausnr.Text = reader2("hausnummer")
                Else
                    tbhausnr.Text = ""
                End If
                If Not IsDBNull(reader2("plz")) Then
                    tbplz.Text = reader2("plz")
                Else
                    tbplz.Text = ""
                End If
                If Not IsDBNull(reader2("stadt")) Then
                    tbort.Text = reader2("stadt")
                Else
                    tbort.Text = ""
                End If
                If Not IsDBNull(reader2("telefon")) Then
                    tbtelefon.Text = reader2("telefon")
                Else
                    tbtelefon.Text = ""
                End If
                If Not IsDBNull(reader2("email")) Then
                    tbemail.Text = reader2("email")
                Else
                    tbemail.Text = ""
                End If
            End While
            reader2.Close()
            con2.Close()
        Catch ex As Exception
            ' On failure all address fields are emptied and the error is shown. The reader and
            ' connection are then closed only when they exist.
            tbfirma.Text = ""
            tbname.Text = ""
            tbvorname.Text = ""
            tbstrasse.Text = ""
            tbort.Text = ""
            tbplz.Text = ""
            tbhausnr.Text = ""
            tbtelefon.Text = ""
            tbemail.Text = ""
            MsgBox(ex.Message)
            If reader2 IsNot Nothing Then reader2.Close()
            If con2 IsNot Nothing Then con2.Close()
        End Try

    End Sub

End Class
