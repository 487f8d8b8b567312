' Saves a repair order entered in this user control and then prints it. Button3_Click runs the
' whole chain on one shared command and connection: it picks the SQL CE or MySQL provider, creates
' or updates the customer record, works out the repair order number, writes the order header to
' reparaturauftrag and its grid lines to reparatur, and rebinds grids on other forms. It then lays
' out a two-page repair document with Doc and, when cbrepbon is checked, sends ESC/POS slips with
' Code128 barcodes to a raw printer. Each step opens and closes the connection itself, so the
' steps run strictly in sequence, and parameters one step leaves on the shared command are reused
' by later steps. SetParameter adds or overwrites parameters by name so that repeated calls never
' duplicate them, and the form is cleared at the end so that the next save starts as a new order.
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Imports Zen.Barcode
Imports RalteTor.BonPrinterUtilities

Partial Public Class ucreparatur
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Handles the save button. The outer Try has no Catch, so an exception that no inner block
    ''' handles leaves the method with only the Finally running. Examples are CInt on a non-numeric
    ''' order label, or the connection failing to open before the line loop. Order matters
    ''' throughout. The customer number must be in tbkdnr before kundennr is read, and the header
    ''' save must leave its date parameters on cmd for the line inserts. The order is also read back
    ''' from the database before anything is printed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' The button stays disabled for the whole run because Application.DoEvents is called
        ' repeatedly below, and while it pumps messages a second click could otherwise re-enter
        ' this handler and save the same order twice. The Finally at the end enables it again on
        ' every exit path, including Exit Sub and exceptions.
        Button3.Enabled = False
        Try
        ' Receives the next customer number only in the new-customer branch. It stays 0 otherwise
        ' and is not used there.
        Dim kundennummer As Integer
        Dim maxrep As Integer = 1
        ' Shared by both numbering steps. It first takes kdnrstart for the customer number and
        ' later reparaturstart for the order number. If neither setting is read it stays at its
        ' starting value of 1.
        Dim reparaturautofill As Integer = 1
        ' Builds the SQL CE database path in the folder of the executing assembly. Because of the
        ' trailing-backslash check, both "C:\App" and "C:\App\" give "C:\App\db.sdf".
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"


        ' Creates a SQL CE command and connection before the provider check, so cmd and con exist
        ' even when sqlauswahl matches neither branch below. In that case the adapters and
        ' parameter objects are not created here.
        cmd = New SqlCeCommand
        ' dbfile is used as the Data Source. The sqlce branch below builds the same connection
        ' string again.
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        cmd.Connection = con

        ' sqlauswahl picks the provider. Both branches assign the same field names: cmd, con, the
        ' select commands, the adapters and the reppara parameters. Every query below therefore
        ' runs unchanged against SQL CE or MySQL, and only the LAST_INSERT_ID step checks the
        ' provider again.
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
            cmd.Connection = con
            ' New parameter objects are created for each save. reppara carries the creation time
            ' of a new customer or the last-order date of an existing one, reppara3 to reppara5
            ' carry the three order dates, and parameters carries the last-order date of a new
            ' customer. All of them are attached to cmd by name later.
            reppara = New SqlCeParameter
            reppara2 = New SqlCeParameter
            reppara3 = New SqlCeParameter
            reppara4 = New SqlCeParameter
            reppara5 = New SqlCeParameter
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            ' The MySQL connection string is built from the stored server, user, port, protocol,
            ' SSL mode, timeout and database settings. con2 gets an identical string just below.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter
            cmd.Connection = con
            reppara = New MySqlParameter
            reppara2 = New MySqlParameter
            reppara3 = New MySqlParameter
            reppara4 = New MySqlParameter
            reppara5 = New MySqlParameter
            parameters = New MySqlParameter
        End If


        If maxrep <> 1 Then
            Try
                cmd.CommandText = "select id from reparaturauftrag"
                con.Open()
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If Not IsDBNull(reader.Item("id")) Then
                        maxrep = reader.Item("id")
                    End If
                Loop
                reader.Close()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            If maxrep < 50 Then
                MsgBox("Zum testen können Sie noch " & 50 - maxrep & " Reparaturaufträge anlegen.")
            Else
                If lblrepauftragsnummer.Text <> "" Then
                    MsgBox("Vielen Dank für Ihr Interesse an diesem Reparaturmodul. Sie haben jetzt 50 (Test)Reparaturaufträge erstellt." & vbNewLine & "Um das Reparaturmodul zu erwerben besuchen Sie unseren Shop unter http://shop.vendor.example ")
                Else
                    MsgBox("Vielen Dank für Ihr Interesse an diesem Reparaturmodul. Sie haben jetzt 50 (Test)Reparaturaufträge erstellt." & vbNewLine & "Um das Reparaturmodul zu erwerben besuchen Sie unseren Shop unter http://shop.vendor.example ")
                    Exit Sub
                End If

            End If
        End If


        ' Lets pending window messages run before the database work starts. Button3 is already
        ' disabled, so this cannot start a second save.
        Application.DoEvents()




        '###########################################################################################
        '####### Haben wir eine kundennummer ? ja --> ersetzen nein --> neuen Kunden anlegen
        '###########################################################################################

        If CheckBox3.Checked = True And tbkdnr.Text = "" Then
            ' Collects every non-null ID so that Max can find the newest customer row. On an empty
            ' table Max throws InvalidOperationException, and the Catch shows the message and sets
            ' kundennummer to 1.
            Dim kdnummer As New List(Of Integer)
            Try
                cmd.CommandText = "select * from kunden "
                con.Open()
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If Not IsDBNull(reader.Item("ID")) Then
                        kdnummer.Add(reader.Item("ID"))

                    End If

                Loop
                reader.Close()
                con.Close()
                Dim kunden As Integer
                kunden = kdnummer.Max
                ' bestimmt ID
                cmd.CommandText = "select * from kunden where ID='" & kunden & "'"
                con.Open()
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If Not IsDBNull(reader.Item("Kundennummer")) Then
                        kundennummer = reader.Item("Kundennummer")

                    End If

                Loop
                reader.Close()
                con.Close()
            Catch ex As Exception
                MsgBox("Fehler beim bestimmen der letzten Kundennummer:" & ex.Message)
                kundennummer = 1
            End Try

            'muss maxkdnr größer = 1000 beim initialen einrichten
            Try
                ' Reads kdnrstart from einstellungen. With several rows, the last non-null value
                ' wins. If the read fails, reparaturautofill stays at 1 and the connection is
                ' closed in the Catch.
                Application.DoEvents()
                cmd.CommandText = "select * from einstellungen "
                con.Open()
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If Not IsDBNull(reader.Item("kdnrstart")) Then
                        reparaturautofill = reader.Item("kdnrstart")
                    End If
                Loop
                reader.Close()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                con.Close()

            End Try
            ' Numbers below the configured start jump to the start, and all others are
            ' incremented. Last number 1004 with kdnrstart 1000 gives 1005. An empty customer
            ' table gives kundennummer 1, so with kdnrstart 1000 the result is 1000. With an empty
            ' table and no setting, 1 is not below 1, so the result is 2.
            If kundennummer < reparaturautofill Then
                kundennummer = reparaturautofill
            Else

                kundennummer += 1

            End If
            Try
                ' The connection is opened before the parameters are attached. @jetztxx carries
                ' the current time for angelegt, and @xxx carries the DateTimePicker1 date for
                ' letzterAuftrag. The text fields go through SetParameter, which creates or
                ' overwrites them by name.
                con.Open()
                Dim jetztxx As DateTime = Now()
                reppara.ParameterName = "@jetztxx"
                reppara.Value = jetztxx
                cmd.Parameters.Add(reppara)
                parameters.ParameterName = "@xxx"
                parameters.Value = DateTimePicker1.Value
                cmd.Parameters.Add(parameters)
                SetParameter(cmd, "@firma", tbfirma.Text)
                SetParameter(cmd, "@nachname", tbname.Text)
                SetParameter(cmd, "@vorname", tbvorname.Text)
                SetParameter(cmd, "@strasse", tbstrasse.Text)
                SetParameter(cmd, "@hausnummer", tbhausnr.Text)
                SetParameter(cmd, "@plz", tbplz.Text)
                SetParameter(cmd, "@stadt", tbort.Text)
                SetParameter(cmd, "@telefon", tbtelefon.Text)
                SetParameter(cmd, "@email", tbemail.Text)
                SetParameter(cmd, "@handy", tbmobil.Text)
                ' kundennummer is placed in the SQL text as a quoted literal, while the address
                ' fields are parameters. The column list and the value list must stay in the same
                ' order: angelegt takes @jetztxx and letzterAuftrag takes @xxx.
                cmd.CommandText = "insert into kunden (kundennummer,firma,nachname,Vorname,strasse,hausnummer,plz,stadt, angelegt, letzterAuftrag,Telefon, email,handy) values ('" & kundennummer & "',@firma ,@nachname , @vorname,@strasse ,@hausnummer ,@plz ,@stadt,  @jetztxx ,  @xxx , @telefon,@email,@handy  ) "
                cmd.ExecuteNonQuery()
                ' Writes the new number back into tbkdnr. The later CInt(tbkdnr.Text) reads it
                ' from there, so the order header and its lines get this customer number.
                tbkdnr.Text = kundennummer
                ' The collection is cleared on success and on failure. This stops reppara and
                ' parameters from staying on cmd under the customer parameter names when the order
                ' steps add their own.
                cmd.Parameters.Clear()
                con.Close()
            Catch ex As Exception
                MsgBox("Fehler beim abspeichern als neuen Kunden: " & ex.Message)
                con.Close()
                cmd.Parameters.Clear()
            End Try

        Else
            ' Existing customer: sets letzterAuftrag to the order date. The number is passed as a
            ' parameter. Errors are swallowed without a message, and cmd.Parameters is not
            ' cleared, so @datumstart3 and @kundennummer stay on cmd for the statements that
            ' follow.
            Try
                con.Open()
                reppara.ParameterName = "@datumstart3"
                reppara.Value = DateTimePicker1.Value
                cmd.Parameters.Add(reppara)


                SetParameter(cmd, "@kundennummer", tbkdnr.Text)
                cmd.CommandText = "UPDATE kunden SET letzterAuftrag = @datumstart3    where Kundennummer = @kundennummer"
                cmd.ExecuteNonQuery()
                con.Close()
            Catch ex As Exception
                con.Close()
            End Try
        End If

        ' Reloads the whole kunden table into a new DataSet and binds it to several grids, so a
        ' customer created above shows up in all of them at once. Fill opens and closes the
        ' connection itself when it finds it closed.
        myOleDbSelectCommand.Connection = con
        myOleDbSelectCommand.CommandText = "select * from kunden"
        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
        Dim myDataSet2 As New System.Data.DataSet
        myOleDbDataAdapter.Fill(myDataSet2, "kunden")
        Form1.Uckundenverwaltung1.DataGridView1.DataSource = myDataSet2
        Form1.Uckundenverwaltung1.DataGridView1.DataMember = "kunden"
        dgvkunden.DataSource = myDataSet2
        dgvkunden.DataMember = "kunden"

        ' Form2's grid is bound only when FormIsLoaded returns True for form2.
        If FormIsLoaded("form2") = True Then
            Form2.DataGridView2.DataSource = myDataSet2
            Form2.DataGridView2.DataMember = "kunden"
        End If
        Form1.Ucauftragzwei.DataGridView1.DataSource = myDataSet2
        Form1.Ucauftragzwei.DataGridView1.DataMember = "kunden"



        ' Keeps the window responsive between the customer step and the numbering step.
        Application.DoEvents()


        'Autofill bestimmen...

        Dim reparaturnummer As Integer

        'auftragsnummer aus reparatur
        Dim kdnummer0 As New List(Of Integer)
        ' Starts at 1. That value is used when reparaturstart has no rows or the read fails,
        ' because Max on an empty list throws and the Catch sets the number to 1 again.
        Dim reparaturauftragsnummer As Integer = 1
        Try
            Application.DoEvents()
            ' Finds the row with the highest id in reparaturstart and reads the number stored in
            ' it. Under SQL CE each save stores its order number there, so this is the last number
            ' handed out.
            cmd.CommandText = "select id from reparaturstart "
            con.Open()
            reader = cmd.ExecuteReader

            Do While reader.Read
                If Not IsDBNull(reader.Item("id")) Then
                    kdnummer0.Add(reader.Item("id"))


                End If

            Loop
            reader.Close()
            con.Close()
            Dim kunden0 As Integer
            kunden0 = kdnummer0.Max
            ' bestimmt ID
            cmd.CommandText = "select * from reparaturstart where ID='" & kunden0 & "'"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader.Item("reparaturstart")) Then
                    reparaturauftragsnummer = reader.Item("reparaturstart")


                End If

            Loop

            reader.Close()
            con.Close()

        Catch ex As Exception
            reparaturauftragsnummer = 1
        End Try
        'Autofill-Suchen
        'muss reparturnummer  kleiner als  reparaturnummerstart   sein   danach hochzählen
        Try
            ' Reads the configured starting number for repair orders, and the last non-null row
            ' wins. If the read fails, the message is shown and reparaturautofill falls back to 1.
            Application.DoEvents()
            ' reparaturautofill still holds kdnrstart when the new-customer path ran. If
            ' reparaturstart is NULL, that customer start value becomes the order start.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader.Item("reparaturstart")) Then
                    reparaturautofill = reader.Item("reparaturstart")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            reparaturautofill = 1
        End Try
        ' Uses the same rule as for customers. Last stored 250 with start 100 gives 251. An empty
        ' reparaturstart table leaves the number at 1, so with start 100 the result is 100.
        If reparaturauftragsnummer < reparaturautofill Then
            reparaturauftragsnummer = reparaturautofill
        Else

            reparaturauftragsnummer += 1

        End If

        '########################################
        '############# ist die Reparatur noch neu? Ja --> Auftragsumme hochzählen
        '########################################

        Dim neu As Boolean = True
        ' An empty order label means a new order. In that case neu becomes False, a number is
        ' reserved in reparaturstart, and the header is inserted. A filled label means the order
        ' already exists, so neu stays True and the header is updated under the label's number.
        If lblrepauftragsnummer.Text = "" Then

            neu = False
            ' For MySQL the number computed above is discarded. A row with reparaturstart '0' is
            ' inserted, and its auto-increment id, read with LAST_INSERT_ID, becomes the order
            ' number. Both statements run on the same open connection, which LAST_INSERT_ID needs
            ' because it reports the last insert of that connection.
            If pw.sqlauswahl = "mysql" Then

                Try
                    con.Open()
                    cmd.CommandText = "insert into reparaturstart (reparaturstart) values ('0')"
                    cmd.ExecuteNonQuery()
                    'determine auto number id
                    cmd.CommandText = "SELECT LAST_INSERT_ID()"
                    ' The scalar result is converted implicitly to Integer on assignment.
                    reparaturauftragsnummer = cmd.ExecuteScalar()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            Else


                Try
                    con.Open()
                    ' SQL CE stores the computed number itself, so the next save reads it back as
                    ' the highest-id row and counts up from it.
                    cmd.CommandText = "insert into reparaturstart (reparaturstart) values ('" & reparaturauftragsnummer & "')"
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            ' From here on, reparaturnummer is the number used for the line items, the printout
            ' and the barcodes.
            reparaturnummer = reparaturauftragsnummer
        Else
            ' CInt throws on label text that is not a number. Nothing catches that here, so the
            ' save ends.
            reparaturnummer = CInt(lblrepauftragsnummer.Text)

        End If


        '#################################################################
        '####  1. Schleife   Auslesen von DATAGRID und abspeichern
        '#################################################################
        Dim zahl As Integer = 0
        Dim artikelnummer As String = ""
        Dim artikel As String = ""
        Dim einheit As String = ""
        Dim beschreibung As String = ""
        Dim artikelbild As String = ""
        Dim preis As String = ""
        Dim anzahl As String = ""
        Dim steuer As String = ""
        Dim prabatt As String = ""
        Dim rabatt As String = ""

        ' Reads the first grid row in advance so that the header row in reparaturauftrag carries
        ' its article fields. Column indices: 1 article number, 2 article, 3 description, 4 price,
        ' 5 quantity, 6 tax, 10 and 11 the two discount columns, 12 picture, 13 unit. If the grid
        ' has no rows, Item throws and every value stays empty.
        Try


            artikelnummer = CStr(dgvauftrag.Item(1, zahl).Value)
            artikel = CStr(dgvauftrag.Item(2, zahl).Value)
            einheit = CStr(dgvauftrag.Item(13, zahl).Value)
            beschreibung = CStr(dgvauftrag.Item(3, zahl).Value)
            artikelbild = CStr(dgvauftrag.Item(12, zahl).Value)
            preis = CStr(dgvauftrag.Item(4, zahl).Value)
            anzahl = CStr(dgvauftrag.Item(5, zahl).Value)
            steuer = CStr(dgvauftrag.Item(6, zahl).Value)
            prabatt = CStr(dgvauftrag.Item(10, zahl).Value)
            rabatt = CStr(dgvauftrag.Item(11, zahl).Value)

        Catch ex As Exception
        End Try

        ' Reparaturdaten bearbeiten und abspeichern

        Dim kundennr As Integer = 0
        ' kundennr stays 0 when tbkdnr is empty or not numeric. That 0 is then written as the
        ' customer of the order header and of every line.
        Try
            kundennr = CInt(tbkdnr.Text)

        Catch ex As Exception
        End Try
        Dim firma As String = tbfirma.Text
        Dim name As String = tbname.Text
        Dim vorname As String = tbvorname.Text
        Dim strasse As String = tbstrasse.Text
        Dim hausnummer As String = tbhausnr.Text
        Dim plz As String = tbplz.Text
        Dim ort As String = tbort.Text
        Dim telefon As String = tbtelefon.Text
        Dim email As String = tbemail.Text
        Dim angenommenvon As String = tbangenommen.Text
        Dim geraet As String = tbgeraet.Text
        Dim seriennummer As String = tbseriennummer.Text
        Dim bemerkung As String = tbbemerkung.Text
        Dim zubehoer As String = tbzubehoer.Text
        Dim passwort As String = tbpasswort.Text
        Dim reparaturmax As String = cbrepmax.Text

        Dim ausgeliefertam As Boolean = False
        Try
            ' The checkbox value is kept as a Boolean and later goes into the SQL text as its text
            ' form.
            ausgeliefertam = cbausgeliefertam.Checked
        Catch ex As Exception
        End Try
        Dim schadensbeschreibung As String = tbschadensbeschreibung.Text

        ' The totals are copied as the text the boxes show, without parsing, so the columns
        ' receive exactly what tbnetto, tbsteuer and tbrgbetrag display.
        Dim gesamtnetto As String = tbnetto.Text
        Dim gesamtsteuer As String = tbsteuer.Text
        Dim gesamtbrutto As String = tbrgbetrag.Text

        'muss individuell sein je Kunde  ersten kunden anlegen und ersten Reparaturauftrag schreiben

        If neu = True Then
            ' Update path: reparaturauftragsnummer is set to the label's number, the same value
            ' reparaturnummer already holds, and is used in the WHERE clause.
            reparaturauftragsnummer = CInt(lblrepauftragsnummer.Text)

            Try
                con.Open()
                ' The three date parameters are added as objects rather than through SetParameter.
                ' After a successful save they stay on cmd, and the line inserts below depend on
                ' them.
                reppara3.ParameterName = "@datum"
                reppara3.Value = DateTimePicker1.Value
                cmd.Parameters.Add(reppara3)
                reppara4.ParameterName = "@lieferdatum"
                reppara4.Value = DateTimePicker2.Value
                cmd.Parameters.Add(reppara4)

                reppara5.ParameterName = "@auslieferdatum"
                reppara5.Value = DateTimePicker3.Value
                cmd.Parameters.Add(reppara5)
                SetParameter(cmd, "@artikelnummer", artikelnummer)
                SetParameter(cmd, "@artikel", artikel)
                SetParameter(cmd, "@einheit", einheit)
                SetParameter(cmd, "@beschreibung", beschreibung)
                SetParameter(cmd, "@artikelbild", artikelbild)
                SetParameter(cmd, "@preis", preis)
                SetParameter(cmd, "@anzahl", anzahl)
                SetParameter(cmd, "@steuer", steuer)
                SetParameter(cmd, "@prabatt", prabatt)
                SetParameter(cmd, "@rabatt", rabatt)
                SetParameter(cmd, "@firma", firma)
                SetParameter(cmd, "@name", name)
                SetParameter(cmd, "@vorname", vorname)
                SetParameter(cmd, "@strasse", strasse)
                SetParameter(cmd, "@hausnummer", hausnummer)
                SetParameter(cmd, "@plz", plz)
                SetParameter(cmd, "@ort", ort)
                SetParameter(cmd, "@telefon", telefon)
                SetParameter(cmd, "@email", email)
                SetParameter(cmd, "@angenommenvon", angenommenvon)
                SetParameter(cmd, "@geraet", geraet)
                SetParameter(cmd, "@seriennummer", seriennummer)
                SetParameter(cmd, "@bemerkung", bemerkung)
                SetParameter(cmd, "@zubehoer", zubehoer)
                SetParameter(cmd, "@passwort", passwort)
                SetParameter(cmd, "@reparaturmax", reparaturmax)
                SetParameter(cmd, "@gesamtnetto", gesamtnetto)
                SetParameter(cmd, "@gesamtsteuer", gesamtsteuer)
                SetParameter(cmd, "@gesamtbrutto", gesamtbrutto)
                SetParameter(cmd, "@schadensbeschreibung", schadensbeschreibung)
                SetParameter(cmd, "@mobil", tbmobil.Text)
                ' kundennr, ausgeliefertam and the order number are placed in the SQL text as
                ' quoted literals, and the Boolean appears as its text, for example 'True'. Every
                ' other column is filled from a parameter.
                cmd.CommandText = "update reparaturauftrag set  artikelnummer=@artikelnummer ,artikel=@artikel ,einheit=@einheit,beschreibung=@beschreibung ,artikelbild=@artikelbild ,preis=@preis ,anzahl=@anzahl,steuer=@steuer,prabatt=@prabatt ,rabatt=@rabatt ,kundennummer='" & kundennr & "',firma=@firma ,name=@name ,vorname=@vorname ,strasse=@strasse,hausnummer=@hausnummer,plz= @plz ,ort=@ort , telefon=@telefon, email=@email ,angenommenvon= @angenommenvon ,geraet=@geraet ,seriennummer=@seriennummer,bemerkung=@bemerkung,zubehoer=@zubehoer ,passwort=@passwort , reparaturmax=@reparaturmax,cbausgeliefertam='" & ausgeliefertam & "' ,gesamtnetto=@gesamtnetto,gesamtsteuer=@gesamtsteuer ,gesamtbrutto= @gesamtbrutto ,datum=@datum,lieferdatum=@lieferdatum ,auslieferdatum=@auslieferdatum,schadensbeschreibung=@schadensbeschreibung, mobil=@mobil  where auftragsnummer = '" & reparaturauftragsnummer & "'"

                cmd.ExecuteNonQuery()
                ' tbkdnr briefly shows the order number. It is set back to kundennr after the
                ' delete below, and kundennr was captured earlier, so nothing in between reads
                ' this value.
                tbkdnr.Text = reparaturnummer
                con.Close()
            Catch ex As Exception
                ' On failure the parameters are cleared, and that also removes the date parameters
                ' the line inserts rely on.
                MsgBox("Fehler -1 beim abspeichern als Update Reparaturauftrag: " & ex.Message)
                con.Close()
                cmd.Parameters.Clear()

            End Try

        Else

            ' Insert path for a new order. It uses the same parameters as the update, with
            ' reparaturnummer as auftragsnummer, so the header, the lines and the printout all
            ' share one number.
            Try
                con.Open()
                reppara3.ParameterName = "@datum"
                reppara3.Value = DateTimePicker1.Value
                cmd.Parameters.Add(reppara3)

                reppara4.ParameterName = "@lieferdatum"
                reppara4.Value = DateTimePicker2.Value
                cmd.Parameters.Add(reppara4)

                reppara5.ParameterName = "@auslieferdatum"
                reppara5.Value = DateTimePicker3.Value
                cmd.Parameters.Add(reppara5)
                SetParameter(cmd, "@artikelnummer", artikelnummer)
                SetParameter(cmd, "@artikel", artikel)
                SetParameter(cmd, "@einheit", einheit)
                SetParameter(cmd, "@beschreibung", beschreibung)
                SetParameter(cmd, "@artikelbild", artikelbild)
                SetParameter(cmd, "@preis", preis)
                SetParameter(cmd, "@anzahl", anzahl)
                SetParameter(cmd, "@steuer", steuer)
                SetParameter(cmd, "@prabatt", prabatt)
                SetParameter(cmd, "@rabatt", rabatt)
                SetParameter(cmd, "@firma", firma)
                SetParameter(cmd, "@name", name)
                SetParameter(cmd, "@vorname", vorname)
                SetParameter(cmd, "@strasse", strasse)
                SetParameter(cmd, "@hausnummer", hausnummer)
                SetParameter(cmd, "@plz", plz)
                SetParameter(cmd, "@ort", ort)
                SetParameter(cmd, "@telefon", telefon)
                SetParameter(cmd, "@email", email)
                SetParameter(cmd, "@angenommenvon", angenommenvon)
                SetParameter(cmd, "@geraet", geraet)
                SetParameter(cmd, "@seriennummer", seriennummer)
                SetParameter(cmd, "@bemerkung", bemerkung)
                SetParameter(cmd, "@zubehoer", zubehoer)
                SetParameter(cmd, "@passwort", passwort)
                SetParameter(cmd, "@reparaturmax", reparaturmax)
                SetParameter(cmd, "@gesamtnetto", gesamtnetto)
                SetParameter(cmd, "@gesamtsteuer", gesamtsteuer)
                SetParameter(cmd, "@gesamtbrutto", gesamtbrutto)
                SetParameter(cmd, "@schadensbeschreibung", schadensbeschreibung)
                SetParameter(cmd, "@mobil", tbmobil.Text)
                cmd.CommandText = "insert into reparaturauftrag (auftragsnummer,artikelnummer,artikel,einheit,beschreibung,artikelbild,preis,anzahl,steuer,prabatt,rabatt,kundennummer,firma,name,vorname,strasse,hausnummer,plz,ort, telefon, email,angenommenvon,geraet,seriennummer,bemerkung,zubehoer,passwort,reparaturmax,cbausgeliefertam,gesamtnetto,gesamtsteuer,gesamtbrutto,datum,lieferdatum,auslieferdatum,schadensbeschreibung,mobil) values ('" & reparaturnummer & "',@artikelnummer ,@artikel , @einheit,@beschreibung ,@artikelbild ,@preis ,@anzahl, @steuer,@prabatt ,@rabatt , '" & kundennr & "',@firma ,@name ,@vorname ,@strasse,@hausnummer,@plz ,@ort , @telefon,@email ,@angenommenvon ,@geraet ,@seriennummer,@bemerkung,@zubehoer ,@passwort , @reparaturmax,'" & ausgeliefertam & "' , @gesamtnetto,@gesamtsteuer ,@gesamtbrutto ,@datum, @lieferdatum , @auslieferdatum,@schadensbeschreibung,@mobil) "
                cmd.ExecuteNonQuery()
                tbkdnr.Text = reparaturnummer
                con.Close()
            Catch ex As Exception
                MsgBox("Fehler -1-2 beim abspeichern als neuen Reparaturauftrag: " & ex.Message)
                con.Close()
                cmd.Parameters.Clear()
            End Try


        End If
        Try
            con.Open()
            ' Deletes every existing line of this order before the loop inserts each grid row
            ' again. Saving an order a second time therefore replaces its lines instead of adding
            ' duplicates. For a new order, nothing matches.
            cmd.CommandText = "Delete from reparatur where auftragsnummer= '" & reparaturnummer & "'"
            cmd.ExecuteNonQuery()
            tbkdnr.Text = kundennr
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' Shows the customer number again, whether or not the delete above succeeded.
        tbkdnr.Text = kundennr
        ' The connection is opened once for the whole loop and outside any Try, so a failure to
        ' open ends the save.
        con.Open()
        ' Each grid row becomes one reparatur row under the same order number, with the header
        ' fields copied into it. A row that fails to insert shows a message, and the loop
        ' continues with the next row.
        For zahl = 0 To dgvauftrag.Rows.Count - 1

            artikelnummer = CStr(dgvauftrag.Item(1, zahl).Value)
            artikel = CStr(dgvauftrag.Item(2, zahl).Value)
            einheit = CStr(dgvauftrag.Item(13, zahl).Value)
            beschreibung = CStr(dgvauftrag.Item(3, zahl).Value)
            artikelbild = CStr(dgvauftrag.Item(12, zahl).Value)
            preis = CStr(dgvauftrag.Item(4, zahl).Value)
            anzahl = CStr(dgvauftrag.Item(5, zahl).Value)
            steuer = CStr(dgvauftrag.Item(6, zahl).Value)
            prabatt = CStr(dgvauftrag.Item(10, zahl).Value)
            rabatt = CStr(dgvauftrag.Item(11, zahl).Value)

            ' The customer and device fields are read from the form again for each row, even
            ' though they do not change between rows.
            firma = tbfirma.Text
            name = tbname.Text
            vorname = tbvorname.Text
            strasse = tbstrasse.Text
            hausnummer = tbhausnr.Text
            plz = tbplz.Text
            ort = tbort.Text

            telefon = tbtelefon.Text
            email = tbemail.Text
            angenommenvon = tbangenommen.Text
            geraet = tbgeraet.Text
            seriennummer = tbseriennummer.Text
            bemerkung = tbbemerkung.Text
            zubehoer = tbzubehoer.Text
            passwort = tbpasswort.Text
            reparaturmax = cbrepmax.Text

            ausgeliefertam = cbausgeliefertam.Checked

            schadensbeschreibung = tbschadensbeschreibung.Text

            gesamtnetto = tbnetto.Text
            gesamtsteuer = tbsteuer.Text
            gesamtbrutto = tbrgbetrag.Text

            Try
                ' SetParameter overwrites the values left by the previous row or by the header
                ' step, so the collection does not grow with each row.
                SetParameter(cmd, "@artikelnummer", artikelnummer)
                SetParameter(cmd, "@artikel", artikel)
                SetParameter(cmd, "@einheit", einheit)
                SetParameter(cmd, "@beschreibung", beschreibung)
                SetParameter(cmd, "@artikelbild", artikelbild)
                SetParameter(cmd, "@preis", preis)
                SetParameter(cmd, "@anzahl", anzahl)
                SetParameter(cmd, "@steuer", steuer)
                SetParameter(cmd, "@prabatt", prabatt)
                SetParameter(cmd, "@rabatt", rabatt)
                SetParameter(cmd, "@firma", firma)
                SetParameter(cmd, "@name", name)
                SetParameter(cmd, "@vorname", vorname)
                SetParameter(cmd, "@strasse", strasse)
                SetParameter(cmd, "@hausnummer", hausnummer)
                SetParameter(cmd, "@plz", plz)
                SetParameter(cmd, "@ort", ort)
                SetParameter(cmd, "@telefon", telefon)
                SetParameter(cmd, "@email", email)
                SetParameter(cmd, "@angenommenvon", angenommenvon)
                SetParameter(cmd, "@geraet", geraet)
                SetParameter(cmd, "@seriennummer", seriennummer)
                SetParameter(cmd, "@bemerkung", bemerkung)
                SetParameter(cmd, "@zubehoer", zubehoer)
                SetParameter(cmd, "@passwort", passwort)
                SetParameter(cmd, "@reparaturmax", reparaturmax)
                SetParameter(cmd, "@gesamtnetto", gesamtnetto)
                SetParameter(cmd, "@gesamtsteuer", gesamtsteuer)
                SetParameter(cmd, "@gesamtbrutto", gesamtbrutto)
                ' @datum, @lieferdatum and @auslieferdatum are not set inside the loop. They come
                ' from reppara3 to reppara5, which the header step left on cmd. If that step
                ' failed, its Catch cleared them.
                cmd.CommandText = "insert into reparatur (auftragsnummer,artikelnummer,artikel,einheit,beschreibung,artikelbild,preis,anzahl,steuer,prabatt,rabatt,kundennummer,firma,name,vorname,strasse,hausnummer,plz,ort, telefon, email,angenommenvon,geraet,seriennummer,bemerkung,zubehoer,passwort,reparaturmax,cbausgeliefertam,gesamtnetto,gesamtsteuer,gesamtbrutto,datum,lieferdatum,auslieferdatum) values ('" & reparaturnummer & "',@artikelnummer ,@artikel , @einheit,@beschreibung ,@artikelbild ,@preis ,@anzahl, @steuer,@prabatt ,@rabatt , '" & kundennr & "',@firma ,@name ,@vorname ,@strasse,@hausnummer,@plz ,@ort , @telefon,@email ,@angenommenvon ,@geraet ,@seriennummer,@bemerkung,@zubehoer ,@passwort , @reparaturmax,'" & ausgeliefertam & "' , @gesamtnetto,@gesamtsteuer ,@gesamtbrutto ,@datum, @lieferdatum , @auslieferdatum ) "
                cmd.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox("Fehler -2 beim abspeichern als neuen Reparaturauftrag: " & ex.Message)
            End Try


        Next
        con.Close()
        ' Clears all parameters once the lines are written, so the plain SELECTs that follow run
        ' with an empty collection.
        cmd.Parameters.Clear()


        Try
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from reparaturauftrag"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            ' Adds a reparaturauftrag table to the DataSet that already holds kunden. The orders
            ' grid and the customer grids therefore share one DataSet and differ only in
            ' DataMember. Errors in this block are ignored.
            myOleDbDataAdapter.Fill(myDataSet2, "reparaturauftrag")
            Form1.Ucreparaturauftraege1.DataGridView1.DataSource = myDataSet2
            Form1.Ucreparaturauftraege1.DataGridView1.DataMember = "reparaturauftrag"
        Catch ex As Exception
        End Try
        ' The entry grid is emptied only after the loop has read every row from it.
        dgvauftrag.Rows.Clear()
        ' Sorts the orders grid by the column at index 25, descending. This runs outside any Try,
        ' so an index beyond the column count throws out of the save.
        Form1.Ucreparaturauftraege1.DataGridView1.Sort(Form1.Ucreparaturauftraege1.DataGridView1.Columns.Item(25), System.ComponentModel.ListSortDirection.Descending)
        Dim strLogo As String = ""

        Dim auftragsbonummer As Integer
        auftragsbonummer = reparaturnummer

        ' Starts a new document. The rest of the method lays out two pages on it before Preview
        ' shows them.
        Doc.OpenDoc()

        Doc.nBottomMargin = 29
        Doc.nTopMargin = 1
        Doc.FontName = "Arial"
        Doc.TextBold = True
        Doc.FontSize = 22
        Dim dicke As Double = Doc.PenSize
        '############ Variablen auslesen
        Try
            Application.DoEvents()
            ' Reads the logo file path from einstellungen, and the last non-null row wins. An
            ' empty path is passed to Picture unchanged.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read

                If Not IsDBNull(reader.Item("logo")) Then
                    strLogo = reader.Item("logo")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The shop's data reuses firma, name, strasse and the other variables from the save. The
        ' customer fields read back from reparaturauftrag go into the variables ending in 1, so
        ' both addresses can be printed side by side.
        Dim erfassungsdatum As DateTime
        Dim angenommenvon1 As String = ""
        firma = ""
        vorname = ""
        name = ""
        strasse = ""
        hausnummer = ""
        plz = ""
        ort = ""
        telefon = ""
        Dim internet1 As String = ""
        email = ""
        Dim firma1 As String = ""
        Dim vorname1 As String = ""
        Dim name1 As String = ""
        Dim plz1 As String = ""
        Dim stadt1 As String = ""
        Dim telefon1 As String = ""
        Dim email1 As String = ""
        Dim strasse1 As String = ""
        Dim hausnummer1 As String = ""
        geraet = ""
        bemerkung = ""
        schadensbeschreibung = ""
        zubehoer = ""
        seriennummer = ""
        Dim vorauslieferdat As Date
        Dim reparaturmax1 As String = ""
        passwort = ""
        Dim agbtext As String = ""
        Dim geliefertam1 As Date
        '############# Variablen auslesen
        Try
            Application.DoEvents()
            ' Reads the shop's own address, website and terms text. For each column the loop keeps
            ' the last non-null value.
            cmd.CommandText = "select * from einstellungen "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read

                If Not IsDBNull(reader.Item("firma")) Then
                    firma = reader.Item("firma")
                End If
                If Not IsDBNull(reader.Item("vorname")) Then
                    vorname = reader.Item("vorname")
                End If
                If Not IsDBNull(reader.Item("nachname")) Then
                    name = reader.Item("nachname")
                End If
                If Not IsDBNull(reader.Item("strasse")) Then
                    strasse = reader.Item("strasse")
                End If
                If Not IsDBNull(reader.Item("hausnummer")) Then
                    hausnummer = reader.Item("hausnummer")
                End If
                If Not IsDBNull(reader.Item("plz")) Then
                    plz = reader.Item("plz")
                End If
                If Not IsDBNull(reader.Item("stadt")) Then
                    ort = reader.Item("stadt")
                End If
                If Not IsDBNull(reader.Item("telefon")) Then
                    telefon = reader.Item("telefon")
                End If
                If Not IsDBNull(reader.Item("email")) Then
                    email = reader.Item("email")
                End If
                If Not IsDBNull(reader.Item("internet")) Then
                    internet1 = reader.Item("internet")
                End If
                If Not IsDBNull(reader.Item("steuernummer")) Then
                    Dim steuernummer1 As String = reader.Item("steuernummer")
                End If
                If Not IsDBNull(reader.Item("agb")) Then
                    agbtext = reader.Item("agb")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        '########### Reparaturauftrag aus db lesen für Reparaturbeleg

        Dim mobil1 As String = ""

        Try
            Application.DoEvents()
            ' The printout is built from the order as stored, not from the form, so it shows what
            ' was actually saved. Dates that are not found keep their default value and print as
            ' the minimum date.
            cmd.CommandText = "select * from reparaturauftrag where auftragsnummer= '" & auftragsbonummer & "' "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader.Item("datum")) Then
                    erfassungsdatum = reader.Item("datum")
                End If
                If Not IsDBNull(reader.Item("angenommenvon")) Then
                    angenommenvon1 = reader.Item("angenommenvon")
                End If
                If Not IsDBNull(reader.Item("lieferdatum")) Then
                    geliefertam1 = reader.Item("lieferdatum")
                End If
                If Not IsDBNull(reader.Item("firma")) Then
                    firma1 = reader.Item("firma")
                End If
                If Not IsDBNull(reader.Item("vorname")) Then
                    vorname1 = reader.Item("vorname")
                End If
                If Not IsDBNull(reader.Item("name")) Then
                    name1 = reader.Item("name")
                End If
                If Not IsDBNull(reader.Item("plz")) Then
                    plz1 = reader.Item("plz")
                End If
                If Not IsDBNull(reader.Item("ort")) Then
                    stadt1 = reader.Item("ort")
                End If
                If Not IsDBNull(reader.Item("telefon")) Then
                    telefon1 = reader.Item("telefon")
                End If
                If Not IsDBNull(reader.Item("email")) Then
                    email1 = reader.Item("email")
                End If
                If Not IsDBNull(reader.Item("strasse")) Then
                    strasse1 = reader.Item("strasse")
                End If
                If Not IsDBNull(reader.Item("hausnummer")) Then
                    hausnummer1 = reader.Item("hausnummer")
                End If
                If Not IsDBNull(reader.Item("geraet")) Then
                    geraet = reader.Item("geraet")
                End If
                If Not IsDBNull(reader.Item("seriennummer")) Then
                    seriennummer = reader.Item("seriennummer")
                End If
                If Not IsDBNull(reader.Item("bemerkung")) Then
                    bemerkung = reader.Item("bemerkung")
                End If
                If Not IsDBNull(reader.Item("schadensbeschreibung")) Then
                    schadensbeschreibung = reader.Item("schadensbeschreibung")
                End If
                If Not IsDBNull(reader.Item("zubehoer")) Then
                    zubehoer = reader.Item("zubehoer")
                End If
                If Not IsDBNull(reader.Item("reparaturmax")) Then
                    reparaturmax1 = reader.Item("reparaturmax")
                End If
                If Not IsDBNull(reader.Item("auslieferdatum")) Then
                    vorauslieferdat = reader.Item("auslieferdatum")
                End If
                If Not IsDBNull(reader.Item("passwort")) Then
                    passwort = reader.Item("passwort")
                End If
                If Not IsDBNull(reader.Item("mobil")) Then
                    mobil1 = reader.Item("mobil")
                End If

            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '###############################################################################################
        '######################### PDF Reparaturbeleg schreiben
        '###############################################################################################


        Doc.PenSize = 0
        ' Page one: the logo, a title with the order number, the shop address on the right from x
        ' 13.5, and a rule at y 5.3. Below that come the order data on the right and the customer
        ' on the left, then the damage description, the accessories and the terms of business.
        Doc.Picture(1.5, 1, IDEALSoftware.VpeStandard.VpeControl.VFREE, 4.5, strLogo)
        Doc.Write(1.5, 5.5, 22, 30, "Reparaturauftrag   " & auftragsbonummer)
        Doc.FontSize = 10
        Doc.TextBold = False

        Doc.Write(13.5, 1, 20, 30, firma)
        Doc.Write(13.5, 1.5, 20, 30, vorname & " " & name)
        Doc.Write(13.5, 2, 20, 30, strasse & " " & hausnummer)
        Doc.Write(13.5, 2.5, 20, 30, plz & " " & ort)

        Doc.Write(13.5, 3, 20, 30, "Tel.: " & telefon)
        ' When the e-mail is empty, the line is skipped and its space at y 3.5 stays blank. The
        ' website line does not move up.
        If email <> "" Then
            Doc.Write(13.5, 3.5, 20, 30, "eMail: " & email)
        End If
        Doc.Write(13.5, 4, 20, 30, internet1)
        Doc.PenSize = 0.05
        Doc.Line(1.5, 5.3, 20, 5.3)
        Doc.Write(13.5, 6.5, 20, 30, "Datum:             " & erfassungsdatum.ToShortDateString)
        Doc.Write(13.5, 7, 20, 30, "angenommen von: ")
        Doc.Write(13.5, 7.5, 20, 30, angenommenvon1)
        ' reparaturmax1 is printed as stored text, with a euro sign appended.
        Doc.Write(13.5, 8, 20, 30, "Rep. bis max :    " & reparaturmax1 & "€")
        Doc.Write(13.5, 8.5, 20, 30, "auszuliefern am: " & vorauslieferdat.ToShortDateString)
        Doc.Write(13.5, 9, 20, 30, "Extra's:          " & passwort)

        Doc.Write(1.5, 6.5, 12, 30, firma1)
        Doc.Write(1.5, 7, 12, 30, vorname1 & " " & name1)
        Doc.Write(1.5, 7.5, 12, 30, strasse1 & " " & hausnummer1)
        Doc.Write(1.5, 8, 12, 30, plz1 & " " & stadt1)
        Doc.Write(1.5, 8.5, 12, 30, "Tel.:  " & telefon1 & "   Mobil: " & mobil1)
        Doc.Write(1.5, 9, 12, 30, "eMail: " & email1)

        Doc.Write(1.5, 10, 20, 30, "Gerät:              " & geraet)
        Doc.Write(1.5, 10.5, 20, 30, "SN:                  " & seriennummer)

        Doc.Write(1.5, 11.5, 20, 30, "Bemerkungen: " & bemerkung)

        Doc.FontSize = 12
        Doc.TextUnderline = True
        Doc.Write(1.5, 12.5, 12, 30, "Schadensbeschreibung: ")
        Doc.TextUnderline = False
        Doc.FontSize = 10
        ' The description box ends at 17, so it cannot run into the accessory heading at 17.5.
        Doc.Write(1.5, 13, 20, 17, schadensbeschreibung)

        Doc.FontSize = 12

        Doc.TextUnderline = True
        Doc.Write(1.5, 17.5, 20, 20, "mitgeliefertes Zubehör:")
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 18, 20, 21, zubehoer)
        Doc.FontSize = 10

        Doc.FontSize = 12
        Doc.TextUnderline = True
        ' VFREE as the last coordinate lets the terms heading and text take as much height as they
        ' need.
        Doc.Write(1.5, 21, 20, IDEALSoftware.VpeStandard.VpeControl.VFREE, "Unsere AGB:")
        Doc.TextUnderline = False
        Doc.FontSize = 8
        Doc.Write(1.5, 21.5, 20, IDEALSoftware.VpeStandard.VpeControl.VFREE, agbtext)


        Doc.FontSize = 10

        ' Page two repeats the header for the shop's copy. It adds the delivery date and moves the
        ' lines below it down by 0.5. The terms are replaced by a material list and two signature
        ' lines.
        Doc.PageBreak()

        Doc.nBottomMargin = 29
        Doc.nTopMargin = 1
        Doc.FontName = "Arial"
        Doc.TextBold = True
        Doc.FontSize = 22
        Doc.PenSize = 0
        Doc.Picture(1.5, 1, IDEALSoftware.VpeStandard.VpeControl.VFREE, 4.5, strLogo)
        Doc.Write(1.5, 5.5, 22, 30, "Reparaturauftrag   " & auftragsbonummer)
        Doc.FontSize = 10
        Doc.TextBold = False

        Doc.Write(13.5, 1, 20, 30, firma)
        Doc.Write(13.5, 1.5, 20, 30, vorname & " " & name)
        Doc.Write(13.5, 2, 20, 30, strasse & " " & hausnummer)
        Doc.Write(13.5, 2.5, 20, 30, plz & " " & ort)

        Doc.Write(13.5, 3, 20, 30, "Tel.: " & telefon)
        If email <> "" Then
            Doc.Write(13.5, 3.5, 20, 30, "eMail: " & email)
        End If
        Doc.Write(13.5, 4, 20, 30, internet1)
        Doc.PenSize = 0.05
        Doc.Line(1.5, 5.3, 20, 5.3)
        Doc.Write(13.5, 6.5, 20, 30, "Datum:             " & erfassungsdatum.ToShortDateString)
        Doc.Write(13.5, 7, 20, 30, "angenommen von: ")
        Doc.Write(13.5, 7.5, 20, 30, angenommenvon1)
        Doc.Write(13.5, 8, 20, 30, "Lieferatum:       " & geliefertam1.ToShortDateString)
        Doc.Write(13.5, 8.5, 20, 30, "Rep. bis max :    " & reparaturmax1 & "€")
        Doc.Write(13.5, 9, 20, 30, "auszuliefern am: " & vorauslieferdat.ToShortDateString)
        Doc.Write(13.5, 9.5, 20, 30, "Extra's:          " & passwort)

        Doc.Write(1.5, 6.5, 12, 30, firma1)
        Doc.Write(1.5, 7, 12, 30, vorname1 & " " & name1)
        Doc.Write(1.5, 7.5, 12, 30, strasse1 & " " & hausnummer1)
        Doc.Write(1.5, 8, 12, 30, plz1 & " " & stadt1)
        Doc.Write(1.5, 8.5, 12, 30, "Tel.:  " & telefon1 & "   Mobil: " & mobil1)
        Doc.Write(1.5, 9, 12, 30, "eMail: " & email1)

        Doc.Write(1.5, 10, 20, 30, "Gerät:              " & geraet)
        Doc.Write(1.5, 10.5, 20, 30, "SN:                  " & seriennummer)

        Doc.Write(1.5, 11.5, 20, 30, "Bemerkungen: " & bemerkung)

        Doc.TextUnderline = True
        Doc.Write(1.5, 12.5, 12, 30, "Schadensbeschreibung: ")
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 13, 20, 17, schadensbeschreibung)

        Doc.FontSize = 12

        Doc.TextUnderline = True
        Doc.Write(1.5, 17.5, 20, 20, "mitgeliefertes Zubehör:")
        Doc.TextUnderline = False
        Doc.FontSize = 10
        Doc.Write(1.5, 18, 20, 21, zubehoer)
        Doc.FontSize = 12
        Doc.TextUnderline = True
        Doc.Write(1.5, 21, 20, 21.5, "Material und Zeitprotokoll:")
        Doc.TextUnderline = False
        Doc.FontSize = 8
        Dim anzahl2 As String = ""
        Dim artikel2 As String = ""
        Dim alles As String = ""


        '########### Reparaturauftrag aus db lesen für Zuordnung Material
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from reparatur where auftragsnummer= '" & auftragsbonummer & "' "
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read

                If Not IsDBNull(reader.Item("anzahl")) Then
                    anzahl2 = reader.Item("anzahl")
                End If
                If Not IsDBNull(reader.Item("artikel")) Then
                    artikel2 = reader.Item("artikel")
                End If
                alles = alles & "; " & anzahl2 & "*" & artikel2


            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Written into the box from 21.5 to 27, which ends above the signature lines at 28.4.
        Doc.Write(1.5, 21.5, 20, 27, alles)

        Doc.FontSize = 12
        ' The two captions sit under the lines drawn at y 28.4, one for handing over the device
        ' and one for accepting the terms.
        Doc.Write(3.5, 28.5, 20, 30, "Gerät übernommen")
        Doc.Write(12.5, 28.5, 20, 30, "AGB gelesen und Auftrag erteilt")
        Doc.Line(1.5, 28.4, 9.5, 28.4)
        Doc.Line(11, 28.4, 19, 28.4)
        ' Shows both pages in the preview.
        Doc.Preview()
        ' Empties the two global filter text boxes.
        globalekundensuche.Text = ""
        globalerartikelfilter.Text = ""
        ' ################################
        ' bondruck / barcode falls gewünscht
        ' ################################
        If cbrepbon.Checked = True Then
            Try
                Dim bondrucker As String = ""
                'bondrücker bestimmen
                Try
                    ' The receipt printer name comes from the kasselokal row whose pid equals
                    ' lokaleid. If this read throws, the user is told to choose a printer and the
                    ' method exits. In that case the form is not cleared and the entered data
                    ' remains.
                    cmd.CommandText = "select * from kasselokal where pid='" & lokaleid & "'"
                    con.Open()
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        If Not IsDBNull(reader.Item("bondrucker")) Then
                            bondrucker = reader.Item("bondrucker")


                        End If

                    Loop
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    MsgBox("Es wurde kein Bondrucker festgelegt. Deshalb kann kein Reparaturbon ausgedruckt werden." & vbNewLine & "Der Bondrucker wird unter " & Chr(34) & "POS" & Chr(34) & " --> " & Chr(34) & "POS-Einstellungen" & Chr(34) & " festgelegt ")
                    Exit Sub
                End Try
                firma = ""
                vorname = ""
                name = ""
                strasse = ""
                hausnummer = ""
                plz = ""
                email = ""
                internet1 = ""
                Try
                    Application.DoEvents()
                    cmd.CommandText = "select * from einstellungen"
                    con.Open()
                    reader = cmd.ExecuteReader

                    Do While reader.Read

                        If Not IsDBNull(reader.Item("firma")) Then
                            firma = reader.Item("firma")
                        End If
                        If Not IsDBNull(reader.Item("vorname")) Then
                            vorname = reader.Item("vorname")
                        End If
                        If Not IsDBNull(reader.Item("nachname")) Then
                            name = reader.Item("nachname")
                        End If
                        If Not IsDBNull(reader.Item("strasse")) Then
                            strasse = reader.Item("strasse")
                        End If
                        If Not IsDBNull(reader.Item("hausnummer")) Then
                            hausnummer = reader.Item("hausnummer")
                        End If
                        If Not IsDBNull(reader.Item("plz")) Then
                            plz = reader.Item("plz")
                        End If
                        If Not IsDBNull(reader.Item("stadt")) Then
                            Dim stadt As String = reader.Item("stadt")
                        End If
                        If Not IsDBNull(reader.Item("land")) Then
                            Dim land As String = reader.Item("land")
                        End If
                        If Not IsDBNull(reader.Item("telefon")) Then
                            Dim tel As String = reader.Item("telefon")
                        End If
                        If Not IsDBNull(reader.Item("fax")) Then
                            Dim fax As String = reader.Item("fax")
                        End If
                        If Not IsDBNull(reader.Item("email")) Then
                            email = reader.Item("email")
                        End If
                        If Not IsDBNull(reader.Item("internet")) Then
                            internet1 = reader.Item("internet")
                        End If
                        If Not IsDBNull(reader.Item("ustid")) Then
                            Dim ustid As String = reader.Item("ustid")
                        End If

                        If Not IsDBNull(reader.Item("steuernummer")) Then
                            Dim steuernummer As String = reader.Item("steuernummer")
                        End If

                        If Not IsDBNull(reader.Item("steuersatz1")) Then
                            Dim steuersatz1 As String = reader.Item("steuersatz1")
                        End If

                        If Not IsDBNull(reader.Item("steuersatz2")) Then
                            Dim steuersatz2 As String = reader.Item("steuersatz2")
                        End If

                        If Not IsDBNull(reader.Item("steuersatz3")) Then
                            Dim steuersatz3 As String = reader.Item("steuersatz3")
                        End If

                    Loop
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                'text für bondruck festlegen
                Dim text1 As String = ""
                Dim text2 As String = ""
                Dim text3 As String = ""
                Dim text4 As String = ""
                Dim text5 As String = ""
                Dim text6 As String = ""
                Dim text7 As String = ""
                Dim text8 As String = ""
                Dim text9 As String = ""
                Dim text10 As String = ""

                Dim unter1 As Boolean = False
                Dim unter2 As Boolean = False
                Dim unter3 As Boolean = False
                Dim unter4 As Boolean = False
                Dim unter5 As Boolean = False
                Dim unter6 As Boolean = False
                Dim unter7 As Boolean = False
                Dim unter8 As Boolean = False
                Dim unter9 As Boolean = False
                Dim unter10 As Boolean = False

                Dim links1 As Boolean = False
                Dim links2 As Boolean = False
                Dim links3 As Boolean = False
                Dim links4 As Boolean = False
                Dim links5 As Boolean = False
                Dim links6 As Boolean = False
                Dim links7 As Boolean = False
                Dim links8 As Boolean = False
                Dim links9 As Boolean = False
                Dim links10 As Boolean = False

                Dim extrabreit1 As Boolean = False
                Dim extrabreit2 As Boolean = False
                Dim extrabreit3 As Boolean = False
                Dim extrabreit4 As Boolean = False
                Dim extrabreit5 As Boolean = False
                Dim extrabreit6 As Boolean = False
                Dim extrabreit7 As Boolean = False
                Dim extrabreit8 As Boolean = False
                Dim extrabreit9 As Boolean = False
                Dim extrabreit10 As Boolean = False

                Dim bonlogo As String = ""
                Dim text As String = ""
                Dim bold As String = "0"
                Dim unterstrichen As String = "0"
                Dim links As String = "0"
                Dim extrabreit As String = "0"
                Dim mod1 As Integer = 1
                ' Reads the receipt layout from bondruck. A row's id picks a slot: ids 1 to 10
                ' fill text1 to text10 together with their underline, left and wide flags, and id
                ' 12 supplies the logo file path. A flag is on for any value other than "0". Text,
                ' flags and id are not reset for each row, so a null column takes the previous
                ' row's value.
                Try
                    Application.DoEvents()
                    cmd.CommandText = "select * from bondruck"
                    con.Open()
                    reader = cmd.ExecuteReader

                    Do While reader.Read


                        If Not IsDBNull(reader.Item("text")) Then
                            text = reader.Item("text")
                        End If
                        If Not IsDBNull(reader.Item("fett")) Then
                            bold = reader.Item("fett")
                        End If
                        If Not IsDBNull(reader.Item("unterstrichen")) Then
                            unterstrichen = reader.Item("unterstrichen")
                        End If
                        If Not IsDBNull(reader.Item("links")) Then
                            links = reader.Item("links")
                        End If
                        If Not IsDBNull(reader.Item("extrabreit")) Then
                            extrabreit = reader.Item("extrabreit")
                        End If

                        If Not IsDBNull(reader.Item("id")) Then
                            mod1 = reader.Item("id")
                        End If

                        ' For example, a row with id 3, unterstrichen "1", links "0" and
                        ' extrabreit "0" sets text3 and makes it print underlined and centred at
                        ' normal size.
                        If mod1 = 1 Then

                            text1 = text
                            If unterstrichen = "0" Then
                                unter1 = False
                            Else
                                unter1 = True
                            End If
                            If links = "0" Then
                                links1 = False
                            Else
                                links1 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit1 = False
                            Else
                                extrabreit1 = True
                            End If
                        End If
                        If mod1 = 2 Then
                            text2 = text
                            If unterstrichen = "0" Then
                                unter2 = False
                            Else
                                unter2 = True
                            End If
                            If links = "0" Then
                                links2 = False
                            Else
                                links2 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit2 = False
                            Else
                                extrabreit2 = True
                            End If
                        End If
                        If mod1 = 3 Then
                            text3 = text
                            If unterstrichen = "0" Then
                                unter3 = False
                            Else
                                unter3 = True
                            End If
                            If links = "0" Then
                                links3 = False
                            Else
                                links3 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit3 = False
                            Else
                                extrabreit3 = True
                            End If
                        End If
                        If mod1 = 4 Then
                            text4 = text
                            If unterstrichen = "0" Then
                                unter4 = False
                            Else
                                unter4 = True
                            End If
                            If links = "0" Then
                                links4 = False
                            Else
                                links4 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit4 = False
                            Else
                                extrabreit4 = True
                            End If
                        End If
                        If mod1 = 5 Then
                            text5 = text
                            If unterstrichen = "0" Then
                                unter5 = False
                            Else
                                unter5 = True
                            End If
                            If links = "0" Then
                                links5 = False
                            Else
                                links5 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit5 = False
                            Else
                                extrabreit5 = True
                            End If
                        End If


                        If mod1 = 6 Then
                            text6 = text
                            If unterstrichen = "0" Then
                                unter6 = False
                            Else
                                unter6 = True
                            End If
                            If links = "0" Then
                                links6 = False
                            Else
                                links6 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit6 = False
                            Else
                                extrabreit6 = True
                            End If
                        End If


                        If mod1 = 7 Then
                            text7 = text
                            If unterstrichen = "0" Then
                                unter7 = False
                            Else
                                unter7 = True
                            End If
                            If links = "0" Then
                                links7 = False
                            Else
                                links7 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit7 = False
                            Else
                                extrabreit7 = True
                            End If
                        End If

                        If mod1 = 8 Then
                            text8 = text
                            If unterstrichen = "0" Then
                                unter8 = False
                            Else
                                unter8 = True
                            End If
                            If links = "0" Then
                                links8 = False
                            Else
                                links8 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit8 = False
                            Else
                                extrabreit8 = True
                            End If
                        End If

                        If mod1 = 9 Then
                            text9 = text
                            If unterstrichen = "0" Then
                                unter9 = False
                            Else
                                unter9 = True
                            End If
                            If links = "0" Then
                                links9 = False
                            Else
                                links9 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit9 = False
                            Else
                                extrabreit9 = True
                            End If
                        End If

                        If mod1 = 10 Then
                            text10 = text
                            If unterstrichen = "0" Then
                                unter10 = False
                            Else
                                unter10 = True
                            End If
                            If links = "0" Then
                                links10 = False
                            Else
                                links10 = True
                            End If
                            If extrabreit = "0" Then
                                extrabreit10 = False
                            Else
                                extrabreit10 = True
                            End If
                        End If
                        If mod1 = 11 Then
                            If unterstrichen = "0" Then
                            Else
                            End If
                            If links = "0" Then
                            Else
                            End If
                            If extrabreit = "0" Then
                            Else
                            End If
                        End If
                        If mod1 = 12 Then
                            bonlogo = text
                        End If
                        If mod1 = 13 Then
                            If bold = "0" Then
                            Else
                            End If
                        End If
                        If mod1 = 14 Then
                            If bold = "0" Then
                            Else
                            End If
                        End If
                    Loop

                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    reader.Close()
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                'oben erfasste Daten mit Bonprinterutilities 
                'einmal für Kunden einmal für uns

                Dim Printer As New EscPosPrinter()
                Printer.SetCodepage(BonPrinterUtilities.EscPosPrinter.PrinterCodepage.Cp1252)

                ' The logo prints only when a path is configured. A missing or unreadable file is
                ' ignored, and printing continues without it.
                If bonlogo <> "" Then
                    Try
                        Using bmp As New System.Drawing.Bitmap(bonlogo)
                            Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                            Printer.PrintImage(bmp)
                        End Using
                    Catch ex As Exception
                    End Try
                End If
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)

                ' Each of the ten header lines is printed with its own flags. Afterwards
                ' alignment, size and underline are set back to left, normal and off, so no flag
                ' carries over to the next line. A line whose left flag is off is centred.
                Printer.SetBarcodeHeight(40)
                If unter1 Then
                    Printer.SetUnderline(True, True)
                End If
                If links1 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit1 Then
                    Printer.SetFontSize(0, 1)
                End If
                ' Empty slots still print, as blank lines.
                Printer.WriteLine(text1)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter2 Then
                    Printer.SetUnderline(True, True)
                End If
                If links2 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit2 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text2)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter3 Then
                    Printer.SetUnderline(True, True)
                End If
                If links3 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit3 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text3)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter4 Then
                    Printer.SetUnderline(True, True)
                End If
                If links4 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit4 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text4)
                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter5 Then
                    Printer.SetUnderline(True, True)
                End If
                If links5 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit5 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text5)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter6 Then
                    Printer.SetUnderline(True, True)
                End If
                If links6 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit6 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text6)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter7 Then
                    Printer.SetUnderline(True, True)
                End If
                If links7 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit7 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text7)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter8 Then
                    Printer.SetUnderline(True, True)
                End If
                If links8 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit8 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text8)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter9 Then
                    Printer.SetUnderline(True, True)
                End If
                If links9 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit9 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text9)
                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter10 Then
                    Printer.SetUnderline(True, True)
                End If
                If links10 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit10 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text10)
                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                Printer.WriteLine()

                Printer.WriteLine()
                ' Customer copy: a centred, enlarged, underlined title, followed by the order,
                ' contact and device data. The device fields come from the form, which is still
                ' filled at this point, while the name and phones come from the order read back
                ' earlier. This copy has no password line.
                Printer.SetAlignment(EscPosPrinter.Alignment.Center)

                Printer.SetFontSize(1, 1)


                Printer.SetUnderline(True, True)
                Printer.WriteLine("Reparaturbon")
                Printer.SetUnderline(False, False)

                Printer.SetFontSize(0, 0)

                Printer.WriteLine("Kundenbeleg")
                Printer.WriteLine()
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)

                'Adresse

                Printer.WriteLine("Kunde: " & firma1 & "  " & vorname1 & " " & name1)


                Printer.WriteLine("Reparaturauftrag Nr: " & auftragsbonummer)

                Printer.WriteLine("angenommen von: " & tbangenommen.Text)
                ' The date is printed with DateTime.ToString, so it includes the time and uses the
                ' current culture's format.
                Printer.WriteLine("Datum: " & DateTimePicker1.Value.ToString)

                Printer.WriteLine("Tel.: " & telefon1)

                Printer.WriteLine(" Mobil: " & mobil1)

                Printer.WriteLine()
                Printer.WriteLine("Gerät: " & tbgeraet.Text)
                Printer.WriteLine("Seriennummer: " & tbseriennummer.Text)
                Printer.WriteLine("Bemerkung: " & tbbemerkung.Text)
                Printer.WriteLine("Zubehör: " & tbzubehoer.Text)

                Printer.WriteLine("max. Reparaturbetrag: " & cbrepmax.Text)

                Printer.WriteLine()
                Printer.WriteLine("Schadensbeschreibung: " & tbschadensbeschreibung.Text)
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                ' Code128 with checksum encodes the order number as text, and 48 is passed to Draw
                ' as the bar height. The number is printed again in plain text under the barcode.
                ' If drawing fails, the slip continues without the barcode.
                Dim dr As Zen.Barcode.Code128BarcodeDraw = BarcodeDrawFactory.Code128WithChecksum
                Try
                    Using _bitmap2 As New System.Drawing.Bitmap(dr.Draw(auftragsbonummer.ToString(), 48))
                        Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                        Printer.PrintImage(_bitmap2)
                        Printer.WriteLine(auftragsbonummer)
                    End Using
                Catch ex As Exception
                End Try
                ' Blank lines feed the paper past the cutter before CutPaper ends the customer
                ' slip.
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()

                Printer.CutPaper(True)
                'falls Logo sonst nicht drucken
                If bonlogo <> "" Then
                    Try
                        Using bmp As New System.Drawing.Bitmap(bonlogo)
                            Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                            Printer.PrintImage(bmp)
                        End Using
                    Catch ex As Exception
                    End Try
                End If
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)

                Printer.SetBarcodeHeight(40)
                If unter1 Then
                    Printer.SetUnderline(True, True)
                End If
                If links1 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit1 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text1)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter2 Then
                    Printer.SetUnderline(True, True)
                End If
                If links2 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit2 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text2)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter3 Then
                    Printer.SetUnderline(True, True)
                End If
                If links3 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit3 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text3)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter4 Then
                    Printer.SetUnderline(True, True)
                End If
                If links4 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit4 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text4)
                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter5 Then
                    Printer.SetUnderline(True, True)
                End If
                If links5 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit5 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text5)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter6 Then
                    Printer.SetUnderline(True, True)
                End If
                If links6 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit6 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text6)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter7 Then
                    Printer.SetUnderline(True, True)
                End If
                If links7 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit7 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text7)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter8 Then
                    Printer.SetUnderline(True, True)
                End If
                If links8 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit8 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text8)

                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter9 Then
                    Printer.SetUnderline(True, True)
                End If
                If links9 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit9 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text9)
                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                If unter10 Then
                    Printer.SetUnderline(True, True)
                End If
                If links10 = False Then
                    Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                End If
                If extrabreit10 Then
                    Printer.SetFontSize(0, 1)
                End If
                Printer.WriteLine(text10)
                Printer.SetUnderline(False, False)
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                Printer.SetFontSize(0, 0)
                Printer.WriteLine()

                Printer.WriteLine()
                Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                Printer.SetFontSize(1, 1)


                Printer.SetUnderline(True, True)
                Printer.WriteLine("Reparaturbon")
                Printer.SetUnderline(False, False)

                Printer.SetFontSize(0, 0)

                Printer.WriteLine()
                Printer.WriteLine()
                Printer.SetAlignment(EscPosPrinter.Alignment.Left)

                'Adresse

                Printer.WriteLine("Kunde: " & firma1 & "  " & vorname1 & " " & name1)


                Printer.WriteLine("Reparaturauftrag Nr: " & auftragsbonummer)

                Printer.WriteLine("angenommen von: " & tbangenommen.Text)
                Printer.WriteLine("Datum: " & DateTimePicker1.Value.ToString)

                Printer.WriteLine("Tel.: " & telefon1)

                Printer.WriteLine(" Mobil: " & mobil1)

                Printer.WriteLine()
                Printer.WriteLine("Gerät: " & tbgeraet.Text)
                Printer.WriteLine("Seriennummer: " & tbseriennummer.Text)
                Printer.WriteLine("Bemerkung: " & tbbemerkung.Text)
                Printer.WriteLine("Zubehör: " & tbzubehoer.Text)
                Printer.WriteLine("Passwort: " & tbpasswort.Text)
                Printer.WriteLine("max. Reparaturbetrag: " & cbrepmax.Text)

                Printer.WriteLine()
                Printer.WriteLine("Schadensbeschreibung: " & tbschadensbeschreibung.Text)
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()

                Printer.WriteLine()
                Printer.WriteLine()


                Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                Printer.WriteLine("__________________________________")
                Printer.WriteLine("AGB bestätigt und Auftrag erteilt.")
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()

                ' dr is fetched again here, and the accessory slips below reuse it.
                dr = BarcodeDrawFactory.Code128WithChecksum
                Try
                    Using _bitmap2 As New System.Drawing.Bitmap(dr.Draw(auftragsbonummer.ToString(), 48))
                        Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                        Printer.PrintImage(_bitmap2)
                        Printer.WriteLine(auftragsbonummer)
                    End Using
                Catch ex As Exception
                End Try

                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.WriteLine()
                Printer.CutPaper(True)
                '###############################
                'drucken kundenzubehör mit einzelbeleg
                '##############################
                If cbzubehoerliste.Checked = True And cbrepbon.Checked = True And tbzubehoer.Text <> "" Then
                    ' Splits on vbNewLine, the carriage-return and line-feed pair a multi-line
                    ' text box produces, so each typed line becomes one element. For example,
                    ' "Netzteil" and "Tasche" on two lines give two slips, and a blank line gives
                    ' a slip with an empty item.
                    Dim zubehoer1() As String = Split(tbzubehoer.Text, vbNewLine)
                    Dim zubehoernr As Integer = 0
                    For zubehoernr = 0 To UBound(zubehoer1) Step 1
                        Printer.SetAlignment(EscPosPrinter.Alignment.Center)

                        Printer.WriteLine("Kundenzubehör:")


                        Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                        Printer.WriteLine("Kunde: " & firma1 & "  " & vorname1 & " " & name1)

                        ' Each slip carries the customer's name, one accessory item and the order
                        ' barcode, so that item can be matched to the order.
                        Printer.WriteLine(zubehoer1(zubehoernr))
                        Printer.WriteLine()
                        Try
                            Using _bitmap2 As New System.Drawing.Bitmap(dr.Draw(auftragsbonummer.ToString(), 48))
                                Printer.SetAlignment(EscPosPrinter.Alignment.Center)
                                Printer.PrintImage(_bitmap2)
                                Printer.SetAlignment(EscPosPrinter.Alignment.Left)
                                Printer.WriteLine("Reparaturauftrag Nr.:" & auftragsbonummer)

                            End Using
                        Catch ex As Exception
                        End Try

                        Printer.WriteLine()
                        Printer.WriteLine()
                        Printer.WriteLine()
                        Printer.WriteLine()
                        Printer.WriteLine()
                        Printer.CutPaper(True)

                    Next
                End If

                ' Every slip, meaning both copies plus any accessory slips, goes to the printer
                ' from kasselokal as one raw job named "Kassenbon". Any failure while opening the
                ' printer or writing shows one message, and the buffer is discarded.
                Dim bon() As Byte = Printer.GetCurrentBuffer
                'Send to printer
                Try
                    Using rawPrinterHelper As New BonPrinterUtilities.RawPrinter(bondrucker)
                        Using document = rawPrinterHelper.CreateDocument("Kassenbon")
                            document.Write(bon, 0, bon.Length)
                        End Using
                    End Using
                Catch
                    MsgBox("Bitte wählen Sie einen passenden Bon-Drucker.")
                End Try

            Catch ex As Exception
                ' Catches failures elsewhere in the slip block and shows them in one message. The
                ' form is still cleared afterwards.
                MsgBox("Es ist ein Fehler beim Bondruck aufgetreten:" & vbNewLine & ex.Message)
            End Try
        End If


        '################################

        lblrepauftragsnummer.Text = ""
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

        ' The totals and the price label are set to "0", not to an empty string.
        tbnetto.Text = "0"
        tbsteuer.Text = "0"
        tbrgbetrag.Text = "0"

        gesamtpreislabel.Text = "0"

        Finally
            ' Runs on every exit from the outer Try, including Exit Sub and exceptions.
            Button3.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Sets a named parameter on any ADO.NET command, so one helper serves both SqlCeCommand and
    ''' MySqlCommand. A Nothing value becomes an empty string. If the name is already in the
    ''' collection, its value is overwritten; otherwise a provider-specific parameter is created
    ''' with CreateParameter and added. That is what lets the line loop call it for every row
    ''' without duplicates. Names must match the placeholders in the SQL text.
    ''' </summary>
    Private Sub SetParameter(ByVal command As System.Data.IDbCommand, ByVal parameterName As String, ByVal value As Object)
        If value Is Nothing Then value = ""
        If command.Parameters.Contains(parameterName) Then
            CType(command.Parameters(parameterName), System.Data.IDataParameter).Value = value
        Else
            Dim p As System.Data.IDbDataParameter = command.CreateParameter()
            p.ParameterName = parameterName
            p.Value = value
            command.Parameters.Add(p)
        End If
    End Sub

End Class
