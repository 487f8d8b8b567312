' Saves the customer entered on this form into the kunden table, either inserting a new row or
' overwriting the customer last loaded into the form. The save handler checks the required fields
' and looks the customer number up, then picks its path from whether Label2 is visible. On a new
' customer with MySQL it first works out the next number, then inserts every field through the
' class-level command cmd, with each value bound as a parameter. Either path then reloads the
' customer list into one DataSet that several grids share, and clears the form. A key filter keeps
' the number box to digits and backspace.
Imports System.Data.OleDb

Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.data
Imports System.Reflection

Imports MySql.Data.MySqlClient


Partial Public Class uckundenverwaltung
    Inherits System.Windows.Forms.UserControl

    ' database access variables 

    Private Function SqlParameterHinzufuegen(ByVal name As String, ByVal wert As Object) As String
        ' Creates a parameter on the shared cmd, adds it to cmd.Parameters and hands the name
        ' back, so the caller can splice the placeholder straight into the SQL text while the
        ' value travels separately. Nothing is cleared here, so parameters pile up across calls
        ' until a caller clears the collection, and a repeated name adds a second parameter rather
        ' than replacing the first.
        Dim neuerParameter As Common.DbParameter = cmd.CreateParameter()
        neuerParameter.ParameterName = name
        neuerParameter.Value = wert
        cmd.Parameters.Add(neuerParameter)
        Return name
    End Function

    Private Function SqlEinzelwert(ByVal wert As Object) As String
        cmd.Parameters.Clear()
        Return SqlParameterHinzufuegen("@wert", wert)
    End Function

    ''' <summary>
    ''' Save button handler. Label2 being visible selects the insert path; otherwise the loaded
    ''' customer is overwritten after a confirmation. Both paths end by clearing the form, except
    ''' when a validation check fails, the lookup fails or the user cancels the overwrite, because
    ''' those exit early and leave the entered data in place.
    ''' </summary>
    Private Sub btnkundenspeichern_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkundenspeichern.Click
        Dim tboxnull As String = ""
        ' A customer number is required on both paths, even though the insert path may replace it
        ' further down with a number computed on MySQL.
        If KundennummerTextBox.Text = "" Then
            MsgBox("Bitte Kundennummer eingeben. " & vbNewLine & "Neue Kunden bitte immer mit ""neuen Kunden anlegen"" anlegen.")

            Exit Sub
        End If


        ' The postal code is the only other required field; every other field may be saved empty.
        If PLZTextBox.Text = "" Then
            MsgBox("Bitte PLZ eingeben")
            Exit Sub
        End If

        ' Lets pending window messages run before the database work blocks the UI thread.
        Application.DoEvents()

        Try
            ' The typed number is bound as @wert rather than concatenated into the SQL text. The
            ' connection is opened and closed around this single query, as it is around every
            ' later statement in the handler.
            cmd.CommandText = "select Kundennummer from kunden where Kundennummer = " & SqlEinzelwert(KundennummerTextBox.Text)
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                Dim vorhandeneNummer As Integer = CInt(reader("Kundennummer"))
            Loop

            reader.Close()
            con.Close()
        Catch ex As Exception
            ' Any failure of the lookup, such as an unreachable database, shows the message with
            ' its stack trace and stops the save before anything is written.
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
            Exit Sub
        End Try
        '----------------------------------------kunden anlegen----------------------------------------------------
        If Label2.Visible = True Then

            ' Customer numbers are only assigned automatically on MySQL. With any other setting
            ' the number typed into the box is inserted unchanged.
            If pw.sqlauswahl = "mysql" Then
                Dim kundennummer As Integer
                Dim kdnrstart As Integer = 0

                'kundennummer vergeben
                cmd.CommandText = "SELECT MAX(Kundennummer) FROM kunden"

                Try

                    con.Open()
                    ' On an empty table MAX returns DBNull, and assigning that to an Integer
                    ' throws. The catch then closes the connection and makes the number box
                    ' editable, leaving the typed number in place.
                    kundennummer = cmd.ExecuteScalar()
                    con.Close()
                    ' The next number is the highest existing one plus one; with a maximum of 1041
                    ' the box receives 1042.
                    kundennummer = kundennummer + 1
                    KundennummerTextBox.Text = kundennummer



                Catch exx As Exception
                    con.Close()
                    KundennummerTextBox.ReadOnly = False


                End Try

                '----------------------------------------------------------------
                Dim listOfInts As New List(Of Integer)()
                ' Collects every non-null ID and then reads the row with the highest ID. If the
                ' table has no IDs, listOfInts.Max() throws on the empty list and the catch sets
                ' the number to 1. The same happens on any other exception in this block, which
                ' overwrites the number computed above.
                Try
                    cmd.CommandText = "select * from kunden "
                    con.Open()
                    reader = cmd.ExecuteReader()

                    Do While reader.Read()
                        If Not IsDBNull(reader("ID")) Then
                            listOfInts.Add(CInt(reader("ID")))
                        End If
                    Loop
                    reader.Close()
                    con.Close()


                    Dim ll = listOfInts.Max()
                    cmd.CommandText = "select * from kunden where ID='" & ll & "'"

                    con.Open()
                    reader = cmd.ExecuteReader()

                    Do While reader.Read()
                        If IsDBNull(reader("Kundennummer")) Then
                        End If
                    Loop
                    reader.Close()
                    con.Close()


                Catch ex As Exception
                    KundennummerTextBox.Text = 1
                End Try


                'kundennummer und kdnrstart vergleich
                Try

                    ' Reads the configured starting customer number from einstellungen. If several
                    ' rows hold a value, the last one read wins; if none does, or the read fails,
                    ' kdnrstart stays 0 and so never raises the number.
                    cmd.CommandText = "select * from einstellungen "
                    con.Open()
                    reader = cmd.ExecuteReader()

                    Do While reader.Read()
                        If Not IsDBNull(reader("kdnrstart")) Then
                            kdnrstart = CInt(reader("kdnrstart"))
                        End If
                    Loop
                    reader.Close()
                    con.Close()


                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
                ' Keeps new numbers at or above the configured start. With kdnrstart 5000 and a
                ' computed 1042 the box becomes 5000, while 5001 stays 5001. The +0 sends the text
                ' through Double and back, so "0042" is written as "42".
                If (CDbl(KundennummerTextBox.Text) < kdnrstart) Then

                    KundennummerTextBox.Text = kdnrstart

                Else
                    KundennummerTextBox.Text = CDbl(KundennummerTextBox.Text) + 0
                End If

            End If

            ' Removes the @wert parameter left over from the lookup before the insert parameters
            ' are bound. @angelegt comes from the date picker through the shared parameters
            ' object, so its placeholder is written literally into the values list instead of
            ' being produced by SqlParameterHinzufuegen.
            cmd.Parameters.Clear()
            Try

                parameters.ParameterName = "@angelegt"
                parameters.Value = AngelegtDateTimePicker.Value
                cmd.Parameters.Add(parameters)
                con.Open()
                '-----------insert--------------------
                cmd.CommandText = "insert into kunden (firma,nachname,Vorname,strasse,hausnummer,plz,stadt,land,zusatz,telefon,fax,email,internet,lastrasse,lahausnummer,laplz,lastadt,laland,lazusatz,preisgruppe,rabatt,zahlungsbedingungen,sonstiges,angelegt,bank,blz,kontonummer,kundennummer,skonto, vat,handy,namezwei,namedrei,anrede,telefonzwei,handyzwei,faxzwei,emailzwei,geburtstag,nation,kreditrahmen,baustelle,bemerkung) values (" & SqlParameterHinzufuegen("@firma", FirmaTextBox.Text) & " ," & SqlParameterHinzufuegen("@nachname", NachnameTextBox.Text) & " , " & SqlParameterHinzufuegen("@vorname", VornameTextBox.Text) & "," & SqlParameterHinzufuegen("@strasse", StrasseTextBox.Text) & " ," & SqlParameterHinzufuegen("@hausnummer", HausnummerTextBox.Text) & " ," & SqlParameterHinzufuegen("@plz", PLZTextBox.Text) & " ," & SqlParameterHinzufuegen("@stadt", StadtTextBox.Text) & " ," & SqlParameterHinzufuegen("@land", LandTextBox.Text) & " ," & SqlParameterHinzufuegen("@zusatz", ZusatzTextBox.Text) & " ," & SqlParameterHinzufuegen("@telefon", TelefonTextBox.Text) & " ," & SqlParameterHinzufuegen("@fax", FaxTextBox.Text) & " ," & SqlParameterHinzufuegen("@email", EMailTextBox.Text) & " ," & SqlParameterHinzufuegen("@internet", InternetTextBox.Text) & " ," & SqlParameterHinzufuegen("@lastrasse", LAStrasseTextBox.Text) & " ," & SqlParameterHinzufuegen("@lahausnummer", LAHausnummerTextBox.Text) & "," & SqlParameterHinzufuegen("@laplz", LAPLZTextBox.Text) & " ," & SqlParameterHinzufuegen("@lastadt", LAStadtTextBox.Text) & " ," & SqlParameterHinzufuegen("@laland", LALandTextBox.Text) & " ," & SqlParameterHinzufuegen("@lazusatz", LAZusatzTextBox.Text) & " ," & SqlParameterHinzufuegen("@preisgruppe", PreisgruppeComboBox.Text) & " ," & SqlParameterHinzufuegen("@rabatt", RabattTextBox.Text) & " ," & SqlParameterHinzufuegen("@zahlungsbedingungen", ZahlungsbedingungenComboBox.Text) & " ," & SqlParameterHinzufuegen("@sonstiges", SonstigesTextBox.Text) & " , @angelegt ," & SqlParameterHinzufuegen("@bank", BankTextBox.Text) & " ," & SqlParameterHinzufuegen("@blz", BLZTextBox.Text) & "," & SqlParameterHinzufuegen("@kontonummer", KontonummerTextBox.Text) & "," & SqlParameterHinzufuegen("@kundennummer", KundennummerTextBox.Text) & "," & SqlParameterHinzufuegen("@skonto", tbskonto.Text) & "," & SqlParameterHinzufuegen("@vat", tbvat.Text) & "," & SqlParameterHinzufuegen("@handy", tbhandy.Text) & "," & SqlParameterHinzufuegen("@namezwei", tbname2.Text) & "," & SqlParameterHinzufuegen("@namedrei", tbname3.Text) & "," & SqlParameterHinzufuegen("@anrede", tbanrede.Text) & "," & SqlParameterHinzufuegen("@telefonzwei", tbtelefon2.Text) & "," & SqlParameterHinzufuegen("@handyzwei", tbhandy2.Text) & "," & SqlParameterHinzufuegen("@faxzwei", tbfax2.Text) & "," & SqlParameterHinzufuegen("@emailzwei", tbemail2.Text) & "," & SqlParameterHinzufuegen("@geburtstag", tbgeburtstag.Text) & "," & SqlParameterHinzufuegen("@nation", tbnation.Text) & "," & SqlParameterHinzufuegen("@kreditrahmen", tbkreditrahmen.Text) & "," & SqlParameterHinzufuegen("@baustelle", tbbaustelle.Text) & "," & SqlParameterHinzufuegen("@bemerkung", tbbemerkung.Text) & ") "
                ' Only a positive row count counts as created. On MySQL a second connection then
                ' resets zu and uid to 0 in kdzu row 1 and turns the Form1 status label green. A
                ' failure there is swallowed after con2 is closed, so the success message still
                ' appears.
                If (cmd.ExecuteNonQuery() > 0) Then
                    If pw.sqlauswahl = "mysql" Then
                        Try

                            con2.Open()
                            cmd2.CommandText = "UPDATE kdzu SET zu = '" & 0 & "',uid= '" & 0 & "'  where id = 1 "
                            Dim aa = cmd2.ExecuteNonQuery()
                            con2.Close()
                            Form1.tslbldb.ForeColor = Color.Green
                            Form1.tslbldb.Text = "Datenbank OK"


                        Catch ex As Exception
                            con2.Close()
                        End Try


                    End If

                    MsgBox("Kunde wurde angelegt.")
                Else
                    If pw.sqlauswahl = "mysql" Then

                    End If
                End If

                ' The number box is emptied here as well as in the reset at the end. The catch
                ' below closes con too, so the connection is released whether or not the insert
                ' succeeded.
                KundennummerTextBox.Text = tboxnull
                con.Close()
            Catch ex As Exception
                MsgBox("Fehler: " & ex.Message & ex.StackTrace)

                con.Close()
                If pw.sqlauswahl = "mysql" Then

                End If

            End Try
            Application.DoEvents()
            ' Refills all customers, newest ID first, into a new DataSet. That same DataSet is
            ' bound to this grid, to Form2's grid only when FormIsLoaded reports form2 open, and
            ' to the customer grids on Form1's order and repair controls, so every list shows the
            ' same refreshed data.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kunden order by id DESC"

            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            ' Sie benötigen ein DataSet
            Dim myDataSet As New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "kunden")
            DataGridView1.DataSource = myDataSet
            DataGridView1.DataMember = "kunden"

            If FormIsLoaded("form2") = True Then
                Form2.DataGridView2.DataSource = myDataSet
                Form2.DataGridView2.DataMember = "kunden"
            End If

            Form1.Ucauftragzwei.DataGridView1.DataSource = myDataSet
            Form1.Ucauftragzwei.DataGridView1.DataMember = "kunden"
            Form1.Ucreparatur1.dgvkunden.DataSource = myDataSet
            Form1.Ucreparatur1.dgvkunden.DataMember = "kunden"

            Button4.Enabled = False

        Else
            ' The overwrite path writes over the customer whose ID is in geladeneKundeID. Choosing
            ' Cancel exits before anything is written and before the form is cleared.
            Dim result As MsgBoxResult = MsgBox("Vorhandene Daten überschreiben?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Achtung")
            If result = MsgBoxResult.Ok Then
                ' Stores the executable's directory with a trailing backslash in sAppPath and the
                ' path of db.sdf in that directory in dbfile.
                sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath & "\"
                dbfile = sAppPath & "db.sdf"
                con.Open()
                Try
                    ' Each column is written by its own statement, keyed by the ID of the customer
                    ' last loaded into the form, with no transaction. An exception part-way
                    ' leaves the earlier columns already changed. Kundennummer goes first, so if
                    ' that statement fails no other column has been touched.
                    cmd.CommandText = "UPDATE kunden SET Kundennummer = " & SqlEinzelwert(KundennummerTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Firma = " & SqlEinzelwert(FirmaTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Nachname = " & SqlEinzelwert(NachnameTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Vorname = " & SqlEinzelwert(VornameTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Strasse = " & SqlEinzelwert(StrasseTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Hausnummer = " & SqlEinzelwert(HausnummerTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET PLZ = " & SqlEinzelwert(PLZTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Stadt = " & SqlEinzelwert(StadtTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Land = " & SqlEinzelwert(LandTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Zusatz = " & SqlEinzelwert(ZusatzTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Telefon = " & SqlEinzelwert(TelefonTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Fax = " & SqlEinzelwert(FaxTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET eMail = " & SqlEinzelwert(EMailTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Internet = " & SqlEinzelwert(InternetTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET LAStrasse = " & SqlEinzelwert(LAStrasseTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET LAHausnummer = " & SqlEinzelwert(LAHausnummerTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET LAPLZ = " & SqlEinzelwert(LAPLZTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET LAStadt = " & SqlEinzelwert(LAStadtTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET LALand = " & SqlEinzelwert(LALandTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET LAZusatz = " & SqlEinzelwert(LAZusatzTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Preisgruppe = " & SqlEinzelwert(PreisgruppeComboBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Rabatt = " & SqlEinzelwert(RabattTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Zahlungsbedingungen = " & SqlEinzelwert(ZahlungsbedingungenComboBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Sonstiges = " & SqlEinzelwert(SonstigesTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""

                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Bank = " & SqlEinzelwert(BankTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET BLZ = " & SqlEinzelwert(BLZTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET Kontonummer = " & SqlEinzelwert(KontonummerTextBox.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()

                    cmd.CommandText = "UPDATE kunden SET vat = " & SqlEinzelwert(tbvat.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET skonto = " & SqlEinzelwert(tbskonto.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET namezwei = " & SqlEinzelwert(tbname2.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET namedrei = " & SqlEinzelwert(tbname3.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET anrede = " & SqlEinzelwert(tbanrede.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET telefonzwei = " & SqlEinzelwert(tbtelefon2.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET handy = " & SqlEinzelwert(tbhandy.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET handyzwei = " & SqlEinzelwert(tbhandy2.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET faxzwei = " & SqlEinzelwert(tbfax2.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET emailzwei = " & SqlEinzelwert(tbemail2.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET geburtstag = " & SqlEinzelwert(tbgeburtstag.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET nation = " & SqlEinzelwert(tbnation.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET kreditrahmen = " & SqlEinzelwert(tbkreditrahmen.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "UPDATE kunden SET baustelle = " & SqlEinzelwert(tbbaustelle.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    cmd.ExecuteNonQuery()
                    ' Only the row count of this last statement decides whether the success
                    ' message appears. If geladeneKundeID matches no row, every statement affects
                    ' 0 rows and no message is shown, yet the grids are still reloaded and the
                    ' form is still cleared.
                    cmd.CommandText = "UPDATE kunden SET bemerkung = " & SqlEinzelwert(tbbemerkung.Text) & "  where ID = " & geladeneKundeID.ToString & ""
                    If (cmd.ExecuteNonQuery() > 0) Then
                        MsgBox("Kunde wurde aktualisiert.")


                    End If

                    ' The reload is the same as on the insert path, but it sits inside the update
                    ' Try, so a failure while reloading also shows the update error message.
                    Application.DoEvents()
                    myOleDbSelectCommand.Connection = con
                    myOleDbSelectCommand.CommandText = "select * from kunden order by id DESC"

                    myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

                    ' Sie benötigen ein DataSet
                    Dim myDataSet3 As New DataSet
                    myOleDbDataAdapter.Fill(myDataSet3, "kunden")
                    DataGridView1.DataSource = myDataSet3
                    DataGridView1.DataMember = "kunden"

                    If FormIsLoaded("form2") = True Then
                        Form2.DataGridView2.DataSource = myDataSet3
                        Form2.DataGridView2.DataMember = "kunden"
                    End If

                    Form1.Ucauftragzwei.DataGridView1.DataSource = myDataSet3
                    Form1.Ucauftragzwei.DataGridView1.DataMember = "kunden"
                    Form1.Ucreparatur1.dgvkunden.DataSource = myDataSet3
                    Form1.Ucreparatur1.dgvkunden.DataMember = "kunden"
                Catch up As Exception
                    ' Every exception in the overwrite block, including no loaded customer, lands
                    ' here and shows the same message.
                    MsgBox("Updatefehler! Bitte verwenden Sie eine andere Kundennummer, da diese schon vergeben ist. ")


                End Try
                ' The connection was opened before the Try, so it is closed here after both
                ' success and failure.
                con.Close()

            Else
                Exit Sub
            End If

            ' After a confirmed overwrite Button1 is enabled again and the number box becomes
            ' editable, while Button4 is disabled on both paths.
            Button4.Enabled = False
            Button1.Enabled = True
            KundennummerTextBox.ReadOnly = False
        End If

        ' Resets the form for the next entry. Text fields are emptied, but Rabatt goes back to "0"
        ' and Preisgruppe to "1" as defaults.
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
        ' Update only repaints the picker, so its Value stays whatever it was before the save.
        AngelegtDateTimePicker.Update()
        BankTextBox.Text = ""
        BLZTextBox.Text = ""
        tbskonto.Text = ""
        KontonummerTextBox.Text = ""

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
        tbskonto.Text = ""
        ' Hiding Label2 sends the next save down the overwrite path unless other code shows the
        ' label again.
        Label2.Visible = False
        ' Empties the city suggestion list along with the text.
        StadtTextBox.Items.Clear()
        Try
            ' Refreshes the customer count from the grid's row count; if reading it throws, the
            ' label keeps its old text.
            lblanzahlkunden.Text = "(" & DataGridView1.Rows.Count.ToString & " Kunden)"
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Accepts only character codes 48 to 57, the ASCII digits 0 to 9, plus 8, which is backspace.
    ''' Any other key is marked handled and never reaches the box, so typing "a" (97) is dropped
    ''' while "7" (55) gets through.
    ''' </summary>
    Private Sub KundennummerTextBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles KundennummerTextBox.KeyPress
        Dim tastenwert As Integer
        tastenwert = Asc(e.KeyChar)
        If tastenwert < 48 Or tastenwert > 57 Then
            If tastenwert = 8 Then
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub KundennummerTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles KundennummerTextBox.TextChanged
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
    End Sub

    Private Sub DataGridView1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
    End Sub

End Class
