' Code for the repair-order control that computes EAN-style check digits, clears the order form,
' filters the article and customer grids from the search boxes, limits key input in numeric
' fields, and fills town and area code from the plz.sdf postcode database. A postcode of 5 or 4
' characters fills the town list from a separate table, and setting tbort.Text then raises the
' town handler, which prefixes the phone number with the area code for 5-character postcodes. Grid
' searches and customer saves use the class-level con, which each handler opens and closes itself.
' Postcode lookups build a new SqlCe connection every time and keep it in con5, cmd5 and reader5,
' which the postcode and town handlers share. Leaving the mobile, phone or email box writes that
' value back to the kunden row for the number in tbkdnr.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.IO
Imports System.Data.SqlServerCe
Imports Zen.Barcode
Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports System.Drawing.Text


Partial Public Class ucreparatur
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Weighted check digit: digits get weights 1,3,1,3… from the left, starting with 1 on the
    ''' first digit. Example "12": 1*1 + 2*3 = 7, so the result is (10-7) Mod 10 = 3. An empty
    ''' string gives 0.
    ''' </summary>
    Function GetChecknumber(ByVal EAN As String) As Integer
        Dim result As Integer


        Dim chars As Char() = EAN.ToCharArray()

        Dim multiplying As Integer = 1
        Dim sum As Integer = 0
        Dim iDummy As Integer = 0
        For Each currentChar As Char In chars
            ' A character that is not a digit is skipped and does not switch the weight, so "1-2"
            ' gives the same result as "12".
            If Int32.TryParse(currentChar, iDummy) Then
                sum += (iDummy Mod 10) * multiplying
                multiplying = If(multiplying = 1, 3, 1)
            End If
        Next

        ' The outer Mod 10 turns a sum that is already a multiple of 10 into 0 rather than 10.
        ' Example "123": 1+6+3 = 10, giving 0.
        result = (10 - (sum Mod 10)) Mod 10

        Return result
    End Function

    'reparaturbedingungen anzeigen
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        agb.Show()
    End Sub

    'offene reparaturdaten löschen
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Resets the whole open order. The price and total fields are set to "0" rather than left
        ' empty, and the order position rows are removed.
        tbkdnr.Text = ""
        tbfirma.Text = ""
        tbname.Text = ""
        tbvorname.Text = ""
        tbstrasse.Text = ""
        tbhausnr.Text = ""
        tbplz.Text = ""
        tbort.Text = ""
        tbtelefon.Text = ""
        tbemail.Text = ""
        tbangenommen.Text = ""
        tbgeraet.Text = ""
        tbseriennummer.Text = ""
        tbbemerkung.Text = ""
        tbzubehoer.Text = ""
        tbpasswort.Text = ""
        cbrepmax.Text = ""
        cbausgeliefertam.Checked = False
        tbschadensbeschreibung.Text = ""
        tbnetto.Text = "0"
        tbsteuer.Text = "0"
        tbrgbetrag.Text = "0"
        gesamtpreislabel.Text = "0"
        lblrepauftragsnummer.Text = ""
        tbmobil.Text = ""
        dgvauftrag.Rows.Clear()
    End Sub

    'globale artikelsuche in Datagridview
    Private Sub globalerartikelfilter_TextChanged(sender As System.Object, e As System.EventArgs) Handles globalerartikelfilter.TextChanged
        ' Sets sAppPath and dbfile to db.sdf beside the executable. The query below runs on con.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"

        ' An empty filter loads the whole article table again.
        If globalerartikelfilter.Text = "" Then
            Try
                ' Runs on every keystroke; DoEvents lets pending UI messages run before the query.
                Application.DoEvents()

                con.Open()


                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from artikel"

                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                'DataSet füllen 
                Dim mydatasetartikel As New DataSet
                myOleDbDataAdapter.Fill(mydatasetartikel, "artikel")


                ' Each search binds a new DataSet, so the grid shows only the latest result.
                dgvartikel.DataSource = mydatasetartikel
                dgvartikel.DataMember = "artikel"

                con.Close()

            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else

            Try
                Application.DoEvents()

                con.Open()

                ' Single quotes are doubled so the text fits inside the SQL string literals. For
                ' example O'Neil becomes like '%O''Neil%', a substring match against each listed
                ' column.
                Dim artikelfilter As String = globalerartikelfilter.Text.Replace("'", "''")
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from artikel where Artikel like '%" & artikelfilter & "%' or Artikelnummer like '%" & artikelfilter & "%' or Beschreibung like '%" & artikelfilter & "%' or Preisgruppe like '%" & artikelfilter & "%' or ean like '%" & artikelfilter & "%' or einheit like '%" & artikelfilter & "%' or Lieferantennummer like '%" & artikelfilter & "%' or Warenbestand like '%" & artikelfilter & "%'"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                Dim mydatasetartikel As New DataSet
                myOleDbDataAdapter.Fill(mydatasetartikel, "artikel")


                dgvartikel.DataSource = mydatasetartikel
                dgvartikel.DataMember = "artikel"

                con.Close()
            Catch ex As Exception
                con.Close()
                ' Clearing the box raises this handler again with empty text, so after an error
                ' the full article list is reloaded.
                globalerartikelfilter.Text = ""
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    'globale kundensuche in Datagridview
    Private Sub globalekundensuche_TextChanged(sender As System.Object, e As System.EventArgs) Handles globalekundensuche.TextChanged
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"

        If globalekundensuche.Text = "" Then
            Try
                Application.DoEvents()

                con.Open()


                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from kunden"

                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                'DataSet füllen 
                Dim mydatasetartikel As New DataSet
                myOleDbDataAdapter.Fill(mydatasetartikel, "kunden")


                dgvkunden.DataSource = mydatasetartikel
                dgvkunden.DataMember = "kunden"

                con.Close()

            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
        Else

            Try
                Application.DoEvents()

                con.Open()

                Dim kundenfilter As String = globalekundensuche.Text.Replace("'", "''")
                myOleDbSelectCommand.Connection = con
                ' Same substring search over the customer columns, with quotes doubled the same
                ' way.
                myOleDbSelectCommand.CommandText = "select * from kunden where Kundennummer like '%" & kundenfilter & "%' or Firma like '%" & kundenfilter & "%' or Nachname like '%" & kundenfilter & "%' or Vorname like '%" & kundenfilter & "%' or Strasse like '%" & kundenfilter & "%' or Hausnummer like '%" & kundenfilter & "%' or PLZ like '%" & kundenfilter & "%' or Stadt like '%" & kundenfilter & "%'"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                Dim mydatasetartikel As New DataSet
                myOleDbDataAdapter.Fill(mydatasetartikel, "kunden")


                dgvkunden.DataSource = mydatasetartikel
                dgvkunden.DataMember = "kunden"

                con.Close()
            Catch ex As Exception
                con.Close()
                ' Unlike the article search, errors show no message; the cleared box reloads all
                ' customers.
                globalekundensuche.Text = ""
            End Try
        End If
    End Sub

    'standardeingaben kontrollieren
    Private Sub tbanzahl_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbanzahl.KeyPress
        ' Lets through only digits (48–57), backspace (8), comma (44) and period (46). Any other
        ' key is marked handled and is not inserted; for example 'a' (97) is dropped.
        Dim key As Integer = Asc(e.KeyChar)
        If (key < 48 OrElse key > 57) Then
            Select Case key
                Case 8, 44, 46
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub tbanzahl_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbanzahl.TextChanged

    End Sub


    ''' <summary>
    ''' Same digit, comma and period filter as tbanzahl.
    ''' </summary>
    Private Sub SteuergruppeComboBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SteuergruppeComboBox.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        If (key < 48 OrElse key > 57) Then
            Select Case key
                Case 8, 44, 46
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub


    Private Sub SteuergruppeComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SteuergruppeComboBox.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Same digit, comma and period filter as tbanzahl.
    ''' </summary>
    Private Sub RabattTextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RabattTextBox.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        If (key < 48 OrElse key > 57) Then
            Select Case key
                Case 8, 44, 46
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub RabattTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles RabattTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Same digit, comma and period filter as tbanzahl.
    ''' </summary>
    Private Sub PreisgruppeTextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles PreisgruppeTextBox.KeyPress
        Dim key As Integer = Asc(e.KeyChar)
        If (key < 48 OrElse key > 57) Then
            Select Case key
                Case 8, 44, 46
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub PreisgruppeTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PreisgruppeTextBox.TextChanged

    End Sub


    Private Sub tbmobil_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbmobil.KeyPress
        'hier nur zahlen eingeben
        Dim key As Integer = Asc(e.KeyChar)
        ' The mobile number allows only digits, backspace and '+'; comma and period are rejected
        ' here.
        If (key < 48 OrElse key > 57) Then
            Select Case key
                Case 8, 43 '+ für internationale vorwahl 
                Case Else
                    e.Handled = True
            End Select
        End If
    End Sub


    'checkbox zubehör aktivieren
    Private Sub cbrepbon_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbrepbon.CheckedChanged
        ' The accessory list can be used only while cbrepbon is checked.
        If cbrepbon.Checked = True Then
            cbzubehoerliste.Enabled = True
        Else
            cbzubehoerliste.Enabled = False
        End If
    End Sub

    Private Sub tbplz_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbplz.TextChanged
        'plz vergleichen und ort eintragen
        If tbplz.Text.Length = 5 Then
            ' Five characters selects the plz table, and four characters the plzat table further
            ' down. The length counts characters, not digits.
            Dim suchplz = (tbplz.Text)
            Dim searchort As String = ""
            ' Emptied first so the list holds only the towns for the current postcode.
            tbort.Items.Clear()

            sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then sAppPath += "\"
            dbfile = sAppPath & "plz.sdf"

            ' The empty command only supplies a blank CommandText to the constructor that binds
            ' cmd5 to the new con5. The real query is set inside the Try.
            cmd5 = New SqlCeCommand()


            con5 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd5 = New SqlCeCommand(cmd5.CommandText, DirectCast(con5, SqlCeConnection))

            Try
                cmd5.CommandText = "select * from plz where plz= @plz"
                DirectCast(cmd5, SqlCeCommand).Parameters.AddWithValue("@plz", suchplz)
                con5.Open()
                reader5 = cmd5.ExecuteReader()

                ' Each row adds one town. If ort is null, searchort keeps the previous row's town,
                ' or "" on the first row, and that value is added again.
                While reader5.Read()

                    If Not IsDBNull(reader5.Item("ort")) Then
                        searchort = reader5("ort")
                    End If
                    tbort.Items.Add(searchort)
                End While

                reader5.Close()
                con5.Close()

                ' Set only after reader5 and con5 are closed, because this raises
                ' tbort_TextChanged, which replaces con5, cmd5 and reader5. With no rows the town
                ' becomes "".
                tbort.Text = searchort

            Catch ex As Exception
                ' Lookup errors are dropped without a message; the town list stays as far as it
                ' was filled.
                con5.Close()
                If reader5 IsNot Nothing Then reader5.Close()
            End Try
        End If

        'plz at vergleichen und ort eintragen
        If tbplz.Text.Length = 4 Then
            Dim suchplzat = (tbplz.Text)
            Dim searchortat As String = ""
            tbort.Items.Clear()

            sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then sAppPath += "\"
            dbfile = sAppPath & "plz.sdf"

            cmd5 = New SqlCeCommand()


            con5 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd5 = New SqlCeCommand(cmd5.CommandText, DirectCast(con5, SqlCeConnection))

            Try
                cmd5.CommandText = "select * from plzat where plz= @plz"
                DirectCast(cmd5, SqlCeCommand).Parameters.AddWithValue("@plz", suchplzat)
                con5.Open()
                reader5 = cmd5.ExecuteReader()

                While reader5.Read()

                    If Not IsDBNull(reader5.Item("ort")) Then
                        searchortat = reader5("ort")
                    End If
                    tbort.Items.Add(searchortat)
                End While

                ' Set while reader5 is still open. This is harmless because tbort_TextChanged does
                ' nothing for a 4-character postcode, so no area code is added here.
                tbort.Text = searchortat

                reader5.Close()
                con5.Close()

            Catch ex As Exception
                con5.Close()
                If reader5 IsNot Nothing Then reader5.Close()
            End Try
        End If
    End Sub


    'vorwahl auslesen und in telefonnummer übernehmen
    Private Sub tbort_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbort.TextChanged
        ' Runs both when the postcode handler sets the town and when the user types or picks one.
        ' The area code needs the postcode and the town to match a row together.
        If tbplz.Text.Length = 5 Then
            Dim suchplzv = (tbplz.Text)
            Dim searchort As String = ""

            sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then sAppPath += "\"
            dbfile = sAppPath & "plz.sdf"

            cmd5 = New SqlCeCommand()


            con5 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd5 = New SqlCeCommand(cmd5.CommandText, DirectCast(con5, SqlCeConnection))

            Try
                cmd5.CommandText = "select * from plz where plz= @plz and ort= @ort"
                DirectCast(cmd5, SqlCeCommand).Parameters.AddWithValue("@plz", suchplzv)
                DirectCast(cmd5, SqlCeCommand).Parameters.AddWithValue("@ort", tbort.Text)
                con5.Open()
                reader5 = cmd5.ExecuteReader()

                ' If several rows match, the last non-null vorwahl wins.
                While reader5.Read()

                    If Not IsDBNull(reader5.Item("vorwahl")) Then
                        searchort = reader5("vorwahl")
                    End If

                End While

                ' A short phone number without a trailing '-' gets the area code prefixed.
                ' Example: vorwahl "030" and phone "12345" give "030-12345"; an empty phone
                ' becomes "030-". If no row matched, searchort stays "", so an empty phone becomes
                ' "-".
                If tbtelefon.Text.Length < 7 And tbtelefon.Text.EndsWith("-") = False Then tbtelefon.Text = searchort & "-" & tbtelefon.Text
                ' A phone that is only an earlier prefix, such as "089-", is replaced by the new
                ' one, "030-", when the town changes. A longer number is left alone.
                If tbtelefon.Text.Length < 8 And tbtelefon.Text.EndsWith("-") = True Then tbtelefon.Text = searchort & "-"

                reader5.Close()
                con5.Close()

            Catch ex As Exception
                con5.Close()
                If reader5 IsNot Nothing Then reader5.Close()
            End Try
        End If
    End Sub


    Private Sub tbmobil_LostFocus(sender As Object, e As System.EventArgs) Handles tbmobil.LostFocus
        ' With no customer number there is no row to update, so nothing is saved.
        If (tbkdnr.Text = "") Then
            Return
        End If

        Try
            con.Open()
            ' Uses the shared cmd with quotes doubled in both values. If no customer has this
            ' number, nothing changes and no message appears.
            cmd.CommandText = "UPDATE kunden SET handy = '" & tbmobil.Text.Replace("'", "''") & "'   where Kundennummer = '" & tbkdnr.Text.Replace("'", "''") & "' "
            cmd.ExecuteNonQuery()

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub tbmobil_TextChanged(sender As Object, e As System.EventArgs) Handles tbmobil.TextChanged

    End Sub

    Private Sub tbtelefon_LostFocus(sender As Object, e As System.EventArgs) Handles tbtelefon.LostFocus
        If (tbkdnr.Text = "") Then
            Return
        End If

        Try
            con.Open()
            ' Same save pattern as the mobile field, writing the Telefon column.
            cmd.CommandText = "UPDATE kunden SET Telefon = '" & tbtelefon.Text.Replace("'", "''") & "'   where Kundennummer = '" & tbkdnr.Text.Replace("'", "''") & "' "
            cmd.ExecuteNonQuery()

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub tbtelefon_TextChanged(sender As Object, e As System.EventArgs) Handles tbtelefon.TextChanged

    End Sub


    Private Sub tbemail_LostFocus(sender As Object, e As System.EventArgs) Handles tbemail.LostFocus
        If (tbkdnr.Text = "") Then
            Return
        End If

        Try
            con.Open()
            ' Same save pattern, writing the eMail column of the current customer.
            cmd.CommandText = "UPDATE kunden SET eMail = '" & tbemail.Text.Replace("'", "''") & "'   where Kundennummer = '" & tbkdnr.Text.Replace("'", "''") & "' "
            cmd.ExecuteNonQuery()

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub tbemail_TextChanged(sender As Object, e As System.EventArgs) Handles tbemail.TextChanged

    End Sub

End Class
