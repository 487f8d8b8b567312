' Maintains the customer records held in the kunden table through a grid and a set of edit
' controls. A click on a grid row clears every edit control, then reads that row's ID, fetches the
' record, and copies each non-null column into its control. The delete-all button empties the
' table, reloads it into a new DataSet, and binds that DataSet to this grid and to grids on Form2
' and Form1.Ucauftragzwei. Both paths share the class-level con, cmd and reader objects, so each
' opens con before running cmd and closes it on success and on error.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Net.Mail
Imports System.IO
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class uckundenverwaltung
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Resets all edit controls first, so a column that is null in the newly selected record shows
    ''' empty instead of the previous customer's value. Rabatt and Preisgruppe are reset to "0" and
    ''' "1" rather than to blank.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick1(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        tbvat.Text = ""
        KundennummerTextBox.Text = ""
        FirmaTextBox.Text = ""
        NachnameTextBox.Text = ""
        VornameTextBox.Text = ""
        StrasseTextBox.Text = ""
        HausnummerTextBox.Text = ""
        PLZTextBox.Text = ""
        StadtTextBox.Text = ""
        LandTextBox.Text = ""
        ZusatzTextBox.Text = ""
        TelefonTextBox.Text = ""
        FaxTextBox.Text = ""
        EMailTextBox.Text = ""
        InternetTextBox.Text = ""
        LAStrasseTextBox.Text = ""
        LAHausnummerTextBox.Text = ""
        LAPLZTextBox.Text = ""
        LAStadtTextBox.Text = ""
        LALandTextBox.Text = ""
        LAZusatzTextBox.Text = ""
        SonstigesTextBox.Text = ""
        RabattTextBox.Text = "0"
        PreisgruppeComboBox.Text = "1"
        AngelegtDateTimePicker.Update()
        BankTextBox.Text = ""
        BLZTextBox.Text = ""
        tbskonto.Text = ""
        KontonummerTextBox.Text = ""
        ZahlungsbedingungenComboBox.Text = ""
        tbname2.Text = ""
        tbname3.Text = ""
        tbanrede.Text = ""
        tbtelefon2.Text = ""
        tbhandy.Text = ""
        tbhandy2.Text = ""
        tbfax2.Text = ""
        tbemail2.Text = ""
        tbgeburtstag.Text = ""
        tbnation.Text = ""
        tbkreditrahmen.Text = ""
        tbbaustelle.Text = ""
        tbbemerkung.Text = ""
        Label2.Visible = False

        ' Builds the path of db.sdf next to the running assembly; pfad is not read again in this
        ' handler.
        Dim pfad As String
        pfad = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' GetDirectoryName normally omits the trailing separator, so one is appended before the
        ' file name is joined on.
        If pfad.EndsWith("\") = False Then pfad = pfad & "\"
        pfad = pfad & "db.sdf"

        ' Convert.ToString turns a null or DBNull cell into "", so clicks on an empty row, such as
        ' the grid's new-row line, skip loading and leave the cleared controls as they are.
        If DataGridView1.CurrentRow IsNot Nothing AndAlso Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value) <> "" Then
            ' Keeps the selected ID in geladeneKundeID, which is set even if the query below then
            ' fails.
            geladeneKundeID = DataGridView1.CurrentRow.Cells(0).Value


            Try
                KundennummerTextBox.ReadOnly = False
                KundennummerTextBox.Enabled = True
                Application.DoEvents()
                ' CLng forces the cell text to a whole number before it is joined into the SQL; a
                ' cell value of 42 gives "select * from kunden where ID = 42". Non-numeric text
                ' makes CLng throw, and the Catch handles it.
                cmd.CommandText = "select * from kunden where ID = " & CLng(DataGridView1.CurrentRow.Cells(0).Value.ToString).ToString & ""
                con.Open()

                reader = cmd.ExecuteReader()
                ' ID is expected to match at most one row; if several matched, each later row
                ' would overwrite the controls, and the last one would win.
                While (reader.Read())
                    If Not IsDBNull(reader("Kundennummer")) Then KundennummerTextBox.Text = reader("Kundennummer")
                    If Not IsDBNull(reader("firma")) Then FirmaTextBox.Text = reader("firma")
                    If Not IsDBNull(reader("nachname")) Then NachnameTextBox.Text = reader("nachname")
                    If Not IsDBNull(reader("vorname")) Then VornameTextBox.Text = reader("vorname")
                    If Not IsDBNull(reader("strasse")) Then StrasseTextBox.Text = reader("strasse")
                    If Not IsDBNull(reader("hausnummer")) Then HausnummerTextBox.Text = reader("hausnummer")
                    If Not IsDBNull(reader("plz")) Then PLZTextBox.Text = reader("plz")
                    ' Lets the UI repaint partway through copying the long list of columns.
                    Application.DoEvents()
                    If Not IsDBNull(reader("stadt")) Then StadtTextBox.Text = reader("stadt")
                    If Not IsDBNull(reader("land")) Then LandTextBox.Text = reader("land")
                    If Not IsDBNull(reader("zusatz")) Then ZusatzTextBox.Text = reader("zusatz")
                    If Not IsDBNull(reader("telefon")) Then TelefonTextBox.Text = reader("telefon")
                    If Not IsDBNull(reader("fax")) Then FaxTextBox.Text = reader("fax")
                    If Not IsDBNull(reader("email")) Then EMailTextBox.Text = reader("email")
                    If Not IsDBNull(reader("Internet")) Then InternetTextBox.Text = reader("Internet")
                    If Not IsDBNull(reader("LAStrasse")) Then LAStrasseTextBox.Text = reader("LAStrasse")
                    If Not IsDBNull(reader("LAHausnummer")) Then LAHausnummerTextBox.Text = reader("LAHausnummer")
                    If Not IsDBNull(reader("LAPLZ")) Then LAPLZTextBox.Text = reader("LAPLZ")
                    If Not IsDBNull(reader("LAStadt")) Then LAStadtTextBox.Text = reader("LAStadt")
                    If Not IsDBNull(reader("LALand")) Then LALandTextBox.Text = reader("LALand")
                    If Not IsDBNull(reader("LAZusatz")) Then LAZusatzTextBox.Text = reader("LAZusatz")
                    If Not IsDBNull(reader("Preisgruppe")) Then PreisgruppeComboBox.Text = reader("Preisgruppe")
                    If Not IsDBNull(reader("Rabatt")) Then RabattTextBox.Text = reader("Rabatt")
                    If Not IsDBNull(reader("Zahlungsbedingungen")) Then ZahlungsbedingungenComboBox.Text = reader("Zahlungsbedingungen")
                    If Not IsDBNull(reader("Sonstiges")) Then SonstigesTextBox.Text = reader("Sonstiges")
                    ' Dates go into the pickers' Value, so a stored date outside a picker's
                    ' allowed range throws and ends the load in the Catch.
                    If Not IsDBNull(reader("Angelegt")) Then AngelegtDateTimePicker.Value = reader("Angelegt")
                    If Not IsDBNull(reader("letzterAuftrag")) Then LetzterAuftragDateTimePicker.Value = reader("letzterAuftrag")
                    If Not IsDBNull(reader("bank")) Then BankTextBox.Text = reader("bank")
                    If Not IsDBNull(reader("blz")) Then BLZTextBox.Text = reader("blz")
                    If Not IsDBNull(reader("kontonummer")) Then KontonummerTextBox.Text = reader("kontonummer")
                    ' Same column as the first line of the loop, assigned again to the same text
                    ' box.
                    If Not IsDBNull(reader("kundennummer")) Then KundennummerTextBox.Text = reader("kundennummer")
                    If Not IsDBNull(reader("vat")) Then tbvat.Text = reader("vat")
                    If Not IsDBNull(reader("skonto")) Then tbskonto.Text = reader("skonto")
                    If Not IsDBNull(reader("namezwei")) Then tbname2.Text = reader("namezwei")
                    If Not IsDBNull(reader("namedrei")) Then tbname3.Text = reader("namedrei")
                    If Not IsDBNull(reader("anrede")) Then tbanrede.Text = reader("anrede")
                    If Not IsDBNull(reader("telefonzwei")) Then tbtelefon2.Text = reader("telefonzwei")
                    If Not IsDBNull(reader("handy")) Then tbhandy.Text = reader("handy")
                    If Not IsDBNull(reader("handyzwei")) Then tbhandy2.Text = reader("handyzwei")
                    If Not IsDBNull(reader("faxzwei")) Then tbfax2.Text = reader("faxzwei")
                    If Not IsDBNull(reader("emailzwei")) Then tbemail2.Text = reader("emailzwei")
                    If Not IsDBNull(reader("geburtstag")) Then tbgeburtstag.Text = reader("geburtstag")
                    If Not IsDBNull(reader("nation")) Then tbnation.Text = reader("nation")
                    If Not IsDBNull(reader("kreditrahmen")) Then tbkreditrahmen.Text = reader("kreditrahmen")
                    If Not IsDBNull(reader("baustelle")) Then tbbaustelle.Text = reader("baustelle")
                    If Not IsDBNull(reader("bemerkung")) Then tbbemerkung.Text = reader("bemerkung")
                End While
                reader.Close()
                con.Close()
            Catch ex As Exception
                ' Shows the stack trace next to the message, and closing con here keeps the shared
                ' connection usable for the next click.
                MsgBox("Fehler: " & ex.Message & ex.StackTrace)
                con.Close()

            End Try

            ' Runs after both success and failure of the load.
            Button1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Runs only after the user answers Yes; any other answer leaves the table and the controls as
    ''' they are.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If MsgBox("Wollen Sie wirklich alle Kunden aus der Datenbank löschen??", MsgBoxStyle.YesNo, "Alle Kunden löschen?") = MsgBoxResult.Yes Then
            Dim pfad As String
            pfad = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            If pfad.EndsWith("\") = False Then pfad = pfad & "\"
            pfad = pfad & "db.sdf"
            Try

                con.Open()
                ' The statement has no WHERE clause, so every row of kunden is removed.
                cmd.CommandText = "delete from kunden "
                Dim ret As Integer = cmd.ExecuteNonQuery()
                ' ExecuteNonQuery returns the number of deleted rows, so an already empty table
                ' gives 0 and shows no confirmation.
                If ret > 0 Then
                    MsgBox("Kunden wurde gelöscht.")
                End If
                Application.DoEvents()

                con.Close()

            Catch ex As Exception
                MsgBox("Fehler: " & ex.Message & ex.StackTrace)
                con.Close()
            End Try

            ' The reload runs even when the delete failed. Fill opens and closes con itself when
            ' it is closed, which is why no explicit Open is needed here.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kunden order by id DESC"

            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            Dim myOleDbDataSet As DataSet
            ' A fresh DataSet is created on each reload, so the grids never show rows from an
            ' earlier fill.
            myOleDbDataSet = New DataSet
            myOleDbDataAdapter.Fill(myOleDbDataSet, "kunden")

            DataGridView1.DataSource = myOleDbDataSet
            DataGridView1.DataMember = "kunden"

            ' Errors while binding Form2's grid are swallowed, so the reload still reaches Form1's
            ' grid and the field reset.
            Try

                Form2.DataGridView2.DataSource = myOleDbDataSet
                Form2.DataGridView2.DataMember = "kunden"
            Catch ex As Exception

            End Try
            ' This binding is not wrapped in Try, so an exception here ends the handler before the
            ' controls are cleared.
            Form1.Ucauftragzwei.DataGridView1.DataSource = myOleDbDataSet
            Form1.Ucauftragzwei.DataGridView1.DataMember = "kunden"

            KundennummerTextBox.Text = ""
            FirmaTextBox.Text = ""
            NachnameTextBox.Text = ""
            VornameTextBox.Text = ""
            StrasseTextBox.Text = ""
            HausnummerTextBox.Text = ""
            PLZTextBox.Text = ""
            StadtTextBox.Text = ""
            LandTextBox.Text = ""
            ZusatzTextBox.Text = ""
            TelefonTextBox.Text = ""
            FaxTextBox.Text = ""
            EMailTextBox.Text = ""
            InternetTextBox.Text = ""
            LAStrasseTextBox.Text = ""
            LAHausnummerTextBox.Text = ""
            LAPLZTextBox.Text = ""
            LAStadtTextBox.Text = ""
            LALandTextBox.Text = ""
            LAZusatzTextBox.Text = ""
            SonstigesTextBox.Text = ""
            RabattTextBox.Text = "0"
            PreisgruppeComboBox.Text = "1"
            ' Unlike the row-click reset, which only calls Update, this sets the creation date to
            ' the current time.
            AngelegtDateTimePicker.Value = Now
            BankTextBox.Text = ""
            BLZTextBox.Text = ""
            KontonummerTextBox.Text = ""
            tbvat.Text = ""
            tbanrede.Text = ""
            ' After the table is emptied no record is loaded, so Button4 is disabled and Button1
            ' is enabled.
            Button4.Enabled = False
            Button1.Enabled = True
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub RabattTextBox_TextChanged(sender As Object, e As EventArgs) Handles RabattTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Allows only the digits 0 to 9 (character codes 48 to 57), backspace (code 8) and the comma
    ''' as a decimal separator. For example, typing "." sets Handled and the character is dropped.
    ''' No Handles clause is attached, so it acts only where it is wired up elsewhere.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs)

        Select Case Asc(e.KeyChar)
            Case Asc("0") To Asc("9"), Keys.Back, Asc(",")
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Compares form names in lower case, so "Form2" matches an open form named "form2". Returns
    ''' False when no open form has that name.
    ''' </summary>
    Function FormIsLoaded(ByVal sName As String) As Boolean
        Dim bResult As Boolean = False
        Dim aForm As Form

        ' Stops at the first match, since one open form is enough to return True.
        For Each aForm In Application.OpenForms
            If aForm.Name.ToLower = sName.ToLower Then
                bResult = True 'Die Form ist geöffnet
                Exit For 'die Schleife abbrechen
            End If
        Next

        Return bResult
    End Function

    Private Sub KundenBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KundenBindingSource.CurrentChanged

    End Sub

End Class
