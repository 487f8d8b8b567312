' Copies repair records from the local SQL Server Compact file db.sdf, found next to the running
' assembly, into a MySQL database whose connection settings come from the pw settings. Form10_Load
' prepares the local connection and creates empty SqlCe command and adapter objects. The
' Ctrl+Delete handler asks for confirmation, builds the local and network connections again, and
' runs three copy passes in a fixed order. Each pass streams one local table through a reader on
' con. For every row it opens con2, runs one parameterized insert and closes con2 again. Every
' copied row and every error, from either database, is written as one line to TextBox1, which is
' cleared at the start of each run.
Imports System.Data.SqlServerCe
Imports System.Data.Common
Imports System.IO
Imports MySql.Data.MySqlClient

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the reader of whichever pass is running; each pass replaces it. The outer catch blocks
    ''' close it only when it is not Nothing, because a failed Open leaves the older value in place.
    ''' </summary>
    Public reader As DbDataReader
    ''' <summary>
    ''' These six command and adapter fields use the provider-neutral base types. Form10_Load fills
    ''' them with SqlCe instances that have no connection and no query text.
    ''' </summary>
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter
    ''' <summary>
    ''' con2 and cmd2 also use base types, but the key handler always assigns MySQL objects to them.
    ''' That is why the parameter calls cast cmd2 back to MySqlCommand.
    ''' </summary>
    Public con2 As DbConnection
    Public cmd2 As DbCommand

    ''' <summary>
    ''' Ctrl+Delete copies three local tables into the network database, in this order:
    ''' reparaturstart, reparaturauftrag, then reparatur. Each table has its own outer Try, so if
    ''' one table cannot be read locally, the next table is still copied. A local read failure
    ''' is written to the log.
    ''' </summary>
    Private Sub Form10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        ' "And" evaluates both sides. e.Control is True whenever Ctrl is held, whatever other
        ' modifiers are down, so Ctrl+Shift+Delete also starts the copy.
        If e.KeyCode = Keys.Delete And e.Control = True Then


            ' With vbYesNo only Yes or No can come back. No takes the empty Then branch and does
            ' nothing; Yes runs the whole copy in the Else branch.
            If MsgBox("Netzwerkserver bereit? Zugangsdaten fürs Netzwerk hinterlegt? Programm im Netzwerkmodus gestartet?" & vbCrLf & vbCrLf & "Es werden alle lokalen Reparaturaufträge ins Netzwerk kopiert(vorhandene werden nicht überschrieben).", vbYesNo, "Kopieren der lokalen Reparaturaufträge ins Netzerk?") = vbNo Then
            Else

                ' Carries the reparaturstart value into the insert. It is set to empty once here
                ' and never reset per row, so a row whose column is NULL is inserted with the
                ' previous row's value, or with an empty string if it is the first row.
                Dim reparaturstartdatensatz As String

                reparaturstartdatensatz = ""

                ' Lets the form repaint before the copy starts; the copy then runs on the UI
                ' thread.
                Application.DoEvents()

                ' Rebuilds the local database path as in Form10_Load: the assembly's directory, a
                ' trailing backslash added if missing, then db.sdf. For example, ...\bin becomes
                ' ...\bin\db.sdf.
                sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath + "\"
                dbfile = sAppPath + "db.sdf"

                ' The first New only supplies an empty CommandText to the second constructor,
                ' which binds a fresh command to the new con. Each pass sets CommandText before it
                ' executes.
                cmd = New SqlCeCommand
                con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='DB_PASSWORD'")
                cmd = New SqlCeCommand(cmd.CommandText, con)

                ' The same pattern is used for the network side. The MySQL connection string is
                ' assembled from the pw settings, and nothing is opened here, because con2 is
                ' opened and closed around every single insert.
                cmd2 = New MySqlCommand 'initialisisiert das Datenbankkommando
                con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
                cmd2 = New MySqlCommand(cmd2.CommandText, con2) 'initialiesirt datenbankverbindung


                ' Clearing the box first means it shows only this run's messages.
                TextBox1.Text = ""

                ' Each column is converted to String when it is assigned to these variables.
                ' Numbers and dates therefore reach MySQL as text, and the server must convert
                ' them into the target column types.
                Dim artikelnummer As String
                Dim artikel As String
                Dim einheit As String
                Dim beschreibung As String
                Dim artikelbild As String
                Dim rabatt As String
                Dim prabatt As String
                Dim preis As String
                Dim anzahl As String
                Dim mwst As String
                Dim auftragsnummer As String
                Dim kundennummer As String
                Dim firma As String
                Dim vorname As String
                Dim strasse As String
                Dim plz As String
                Dim hausnummer As String
                Dim ort As String
                Dim telefon As String
                Dim email As String
                Dim angenommenvon As String
                Dim geraet As String
                Dim seriennummer As String
                Dim bemerkung As String
                Dim zubehoer As String
                Dim passwort As String
                Dim cbausgeliefertam As String
                Dim datum As String
                Dim lieferdatum As String
                Dim auslieferdatum As String

                Dim anrede As String
                Dim gesamtnetto As String
                Dim gesamtbrutto As String
                Dim gesamtsteuer As String
                Dim schadensbeschreibung As String


                Dim reparaturmax As String


                ' First pass. A failure to open the local database, to run the select or to read a
                ' column lands in the outer catch and ends this pass. A failed network insert is
                ' caught per row, so the loop goes on.
                Try


                    Application.DoEvents()
                    ' Reads every column, but only the reparaturstart column is used.
                    cmd.CommandText = "select * from reparaturstart "

                    ' con stays open for the whole loop because the reader streams rows from it,
                    ' and it is closed only after the reader.
                    con.Open()
                    reader = cmd.ExecuteReader


                    While reader.Read()

                        ' The IsDBNull guard is needed because converting DBNull to String raises.
                        ' A NULL column leaves the variable at its current value instead.
                        If Not IsDBNull(reader("reparaturstart")) Then

                            reparaturstartdatensatz = reader("reparaturstart")

                        End If

                        ' For each row, con2 is opened for one insert and closed again on both the
                        ' success path and the error path. The next row therefore starts with a
                        ' closed connection, and its Open does not meet one that is already open.
                        Try
                            'Reparaturstartdatensatz kopieren
                            con2.Open()

                            ' The value travels as a parameter, not inside the SQL text.
                            ' Parameters.Clear drops the previous row's @reparaturstart, so each
                            ' execution carries exactly one parameter.
                            cmd2.CommandText = "insert into reparaturstart (reparaturstart) values (@reparaturstart)"
                            cmd2.Parameters.Clear()
                            ' The cast is required because DbCommand.Parameters is a
                            ' DbParameterCollection, which has no AddWithValue.
                            DirectCast(cmd2, MySqlCommand).Parameters.AddWithValue("@reparaturstart", reparaturstartdatensatz)

                            ' If the server refuses the row, the exception raised here goes to the
                            ' inner catch. That row is reported in TextBox1 and skipped, and the
                            ' loop continues with the next local row.
                            cmd2.ExecuteNonQuery()

                            con2.Close()
                            ' This line is reached only after ExecuteNonQuery returned, so it
                            ' marks a row that was actually inserted.
                            TextBox1.AppendText("Reparaturstart Datensatz kopiert: " + reparaturstartdatensatz + vbCrLf)

                        Catch ex As Exception

                            con2.Close()
                            TextBox1.AppendText("Fehler(Reparaturstart): " + ex.Message + vbCrLf)
                        End Try


                    End While
                    ' The next pass reuses the same cmd and con and calls con.Open again. Both the
                    ' reader and con must therefore be closed here.
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    ' Reached when the local side fails, for example when the table or its
                    ' reparaturstart column is missing. Closing con first and then the reader
                    ' leaves both closed before the next pass.
                    con.Close()
                    If reader IsNot Nothing Then reader.Close()
                    TextBox1.AppendText("Fehler(Reparaturstart): " + ex.Message + vbCrLf)

                End Try





                ' These variables are reset here before the reparaturauftrag pass, and again at the
                ' start of every row in that pass and the reparatur pass, so a NULL column stays
                ' empty.
                artikelnummer = ""
                artikel = ""
                einheit = ""
                beschreibung = ""
                artikelbild = ""
                preis = ""
                anzahl = ""
                mwst = ""
                rabatt = ""
                prabatt = ""
                kundennummer = ""
                firma = ""
                vorname = ""
                strasse = ""
                hausnummer = ""
                plz = ""
                ort = ""
                telefon = ""
                email = ""
                geraet = ""
                seriennummer = ""
                bemerkung = ""
                zubehoer = ""
                passwort = ""
                schadensbeschreibung = ""
                cbausgeliefertam = ""

                datum = ""
                lieferdatum = ""
                auslieferdatum = ""
                auftragsnummer = ""
                angenommenvon = ""
                gesamtnetto = ""
                gesamtsteuer = ""
                gesamtbrutto = ""
                anrede = ""
                reparaturmax = ""


                ' Second pass: the same structure as the first, but with 37 columns per row.
                Try
                    Application.DoEvents()
                    cmd.CommandText = "select * from reparaturauftrag "
                    con.Open()
                    reader = cmd.ExecuteReader


                    ' A new row starts with every variable cleared on the next line. Without that,
                    ' a NULL column would inherit the previous order's value.
                    While reader.Read()
                        'Kopieren einfach Reparaturaufträge ohne Artikel
                        artikelnummer = "" : artikel = "" : einheit = "" : beschreibung = "" : artikelbild = "" : preis = "" : anzahl = "" : mwst = "" : rabatt = "" : prabatt = "" : kundennummer = "" : firma = "" : Name = "" : vorname = "" : strasse = "" : hausnummer = "" : plz = "" : ort = "" : telefon = "" : email = "" : geraet = "" : seriennummer = "" : bemerkung = "" : zubehoer = "" : passwort = "" : schadensbeschreibung = "" : cbausgeliefertam = "" : datum = "" : lieferdatum = "" : auslieferdatum = "" : auftragsnummer = "" : angenommenvon = "" : gesamtnetto = "" : gesamtsteuer = "" : gesamtbrutto = "" : anrede = "" : reparaturmax = ""

                        ' Columns are read by name. If a column is missing in the local table,
                        ' this read raises, the outer catch reports it, and the whole pass stops
                        ' after one error line.
                        If Not IsDBNull(reader("auftragsnummer")) Then

                            auftragsnummer = reader("auftragsnummer")


                        End If

                        If Not IsDBNull(reader("artikelnummer")) Then

                            artikelnummer = reader("artikelnummer")

                        End If
                        If Not IsDBNull(reader("artikel")) Then

                            artikel = reader("artikel")

                        End If
                        If Not IsDBNull(reader("einheit")) Then

                            einheit = reader("einheit")

                        End If
                        If Not IsDBNull(reader("beschreibung")) Then

                            beschreibung = reader("beschreibung")

                        End If
                        If Not IsDBNull(reader("artikelbild")) Then

                            artikelbild = reader("artikelbild")

                        End If
                        If Not IsDBNull(reader("preis")) Then

                            preis = reader("preis")

                        End If
                        If Not IsDBNull(reader("anzahl")) Then

                            anzahl = reader("anzahl")

                        End If
                        ' The local column steuer is stored in mwst and written back to the
                        ' network column steuer as werte(8), which is @p8.
                        If Not IsDBNull(reader("steuer")) Then

                            mwst = reader("steuer")

                        End If


                        If Not IsDBNull(reader("prabatt")) Then

                            prabatt = reader("prabatt")

                        End If
                        If Not IsDBNull(reader("rabatt")) Then

                            rabatt = reader("rabatt")

                        End If
                        If Not IsDBNull(reader("kundennummer")) Then

                            kundennummer = reader("kundennummer")

                        End If
                        If Not IsDBNull(reader("firma")) Then

                            firma = reader("firma")

                        End If
                        ' Name has no qualifier here, so it is the form's own Name property, not a
                        ' local variable. The reset above also blanks it for every row, and the
                        ' customer name travels through Me.Name into werte(13), which is @p13.
                        If Not IsDBNull(reader("name")) Then

                            Name = reader("name")

                        End If
                        If Not IsDBNull(reader("vorname")) Then

                            vorname = reader("vorname")

                        End If
                        If Not IsDBNull(reader("strasse")) Then

                            strasse = reader("strasse")

                        End If
                        If Not IsDBNull(reader("hausnummer")) Then

                            hausnummer = reader("hausnummer")

                        End If
                        If Not IsDBNull(reader("plz")) Then

                            plz = reader("plz")

                        End If
                        If Not IsDBNull(reader("ort")) Then

                            ort = reader("ort")

                        End If
                        If Not IsDBNull(reader("telefon")) Then

                            telefon = reader("telefon")

                        End If
                        If Not IsDBNull(reader("email")) Then

                            email = reader("email")

                        End If
                        If Not IsDBNull(reader("angenommenvon")) Then

                            angenommenvon = reader("angenommenvon")

                        End If
                        If Not IsDBNull(reader("geraet")) Then

                            geraet = reader("geraet")

                        End If
                        If Not IsDBNull(reader("seriennummer")) Then

                            seriennummer = reader("seriennummer")

                        End If
                        If Not IsDBNull(reader("bemerkung")) Then

                            bemerkung = reader("bemerkung")

                        End If
                        If Not IsDBNull(reader("zubehoer")) Then

                            zubehoer = reader("zubehoer")

                        End If
                        If Not IsDBNull(reader("passwort")) Then

                            passwort = reader("passwort")

                        End If

                        If Not IsDBNull(reader("reparaturmax")) Then

                            reparaturmax = reader("reparaturmax")

                        End If


                        If Not IsDBNull(reader("cbausgeliefertam")) Then

                            cbausgeliefertam = reader("cbausgeliefertam")

                        End If

                        If Not IsDBNull(reader("schadensbeschreibung")) Then

                            schadensbeschreibung = reader("schadensbeschreibung")

                        End If

                        If Not IsDBNull(reader("gesamtnetto")) Then

                            gesamtnetto = reader("gesamtnetto")

                        End If

                        If Not IsDBNull(reader("gesamtbrutto")) Then

                            gesamtbrutto = reader("gesamtbrutto")


                        End If

                        If Not IsDBNull(reader("datum")) Then

                            datum = reader("datum")

                        End If

                        If Not IsDBNull(reader("lieferdatum")) Then

                            lieferdatum = reader("lieferdatum")

                        End If

                        If Not IsDBNull(reader("auslieferdatum")) Then

                            auslieferdatum = reader("auslieferdatum")

                        End If

                        If Not IsDBNull(reader("anrede")) Then

                            anrede = reader("anrede")
                        End If

                        ' A single-line form of the same NULL guard.
                        If Not IsDBNull(reader("gesamtsteuer")) Then gesamtsteuer = reader("gesamtsteuer")

                        ' Per-row insert with the same open, execute and close cycle as the first
                        ' pass, so a failed order does not stop the remaining ones.
                        Try
                            con2.Open()

                            ' The column list and the placeholders must stay in the same order as
                            ' werte: 37 columns, @p0 through @p36. For example, werte(8) is mwst,
                            ' which becomes @p8 and the column steuer; werte(36) is anrede, which
                            ' becomes @p36 and the column anrede. A new column has to be added at
                            ' the same position in both the SQL and the array.
                            cmd2.CommandText = "insert into reparaturauftrag (auftragsnummer,artikelnummer,artikel,einheit,beschreibung,artikelbild,preis, anzahl,steuer,prabatt,rabatt,kundennummer,firma,name,vorname,strasse,hausnummer,plz,ort,telefon,email,angenommenvon,geraet,seriennummer,bemerkung,zubehoer,passwort,reparaturmax,cbausgeliefertam,schadensbeschreibung,gesamtnetto,gesamtsteuer,gesamtbrutto,datum,lieferdatum,auslieferdatum,anrede) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,@p31,@p32,@p33,@p34,@p35,@p36)"
                            ' Holds every value of the row, in column order. Index positions, not
                            ' variable names, decide which column a value reaches.
                            Dim werte() As String = {auftragsnummer, artikelnummer, artikel, einheit, beschreibung, artikelbild, preis, anzahl, mwst, prabatt, rabatt, kundennummer, firma, Me.Name, vorname, strasse, hausnummer, plz, ort, telefon, email, angenommenvon, geraet, seriennummer, bemerkung, zubehoer, passwort, reparaturmax, cbausgeliefertam, schadensbeschreibung, gesamtnetto, gesamtsteuer, gesamtbrutto, datum, lieferdatum, auslieferdatum, anrede}
                            cmd2.Parameters.Clear()
                            ' idx runs from 0 to Length-1 and builds the names "@p0" to "@p36", so
                            ' the length of the array decides how many parameters exist. It has to
                            ' match the placeholders in the SQL text above.
                            For idx As Integer = 0 To werte.Length - 1
                                DirectCast(cmd2, MySqlCommand).Parameters.AddWithValue("@p" & idx, werte(idx))
                            Next
                            cmd2.ExecuteNonQuery()

                            con2.Close()
                            ' The message is labelled by auftragsnummer, which is empty when that
                            ' column was NULL locally.
                            TextBox1.AppendText("Reparaturauftrag Datensatz kopiert: " + auftragsnummer + vbCrLf)

                        Catch ex As Exception
                            ' Closing con2 here keeps the next row's Open from meeting an open
                            ' connection. The error text names the pass so that messages in
                            ' TextBox1 can be told apart.
                            con2.Close()
                            TextBox1.AppendText("Fehler (Reparaturauftrag): " + ex.Message + vbCrLf)
                        End Try

                    End While
                    ' Both the reader and con are closed before the third pass opens con again
                    ' with its own select.
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    ' Reached when the local reparaturauftrag read fails. The third pass still
                    ' runs afterwards.
                    con.Close()
                    If reader IsNot Nothing Then reader.Close()
                    TextBox1.AppendText("Fehler (Reparaturauftrag): " + ex.Message + vbCrLf)

                End Try
                'sql reparatur kopieren
                Try
                    ' Third pass. It copies 36 columns: anrede is neither read nor inserted,
                    ' although the per-row reset below clears it along with the rest.
                    Application.DoEvents()
                    ' This pass reuses the variables from the reparaturauftrag pass and resets
                    ' them at the start of every row, so a NULL column here stays
                    ' empty.
                    cmd.CommandText = "select * from reparatur"
                    ' con is opened again for this pass's reader and stays open until every row
                    ' has been sent.
                    con.Open()
                    reader = cmd.ExecuteReader


                    ' Each row is handled exactly as in the second pass. Only the target table and
                    ' the absence of anrede differ.
                    While reader.Read()
                        'Kopieren einfach Reparaturaufträge ohne Artikel
                        artikelnummer = "" : artikel = "" : einheit = "" : beschreibung = "" : artikelbild = "" : preis = "" : anzahl = "" : mwst = "" : rabatt = "" : prabatt = "" : kundennummer = "" : firma = "" : Name = "" : vorname = "" : strasse = "" : hausnummer = "" : plz = "" : ort = "" : telefon = "" : email = "" : geraet = "" : seriennummer = "" : bemerkung = "" : zubehoer = "" : passwort = "" : schadensbeschreibung = "" : cbausgeliefertam = "" : datum = "" : lieferdatum = "" : auslieferdatum = "" : auftragsnummer = "" : angenommenvon = "" : gesamtnetto = "" : gesamtsteuer = "" : gesamtbrutto = "" : anrede = "" : reparaturmax = ""

                        ' The reads are by name, as before. A column missing in the local
                        ' reparatur table ends this pass through the outer catch below.
                        If Not IsDBNull(reader("auftragsnummer")) Then

                            auftragsnummer = reader("auftragsnummer")


                        End If

                        If Not IsDBNull(reader("artikelnummer")) Then

                            artikelnummer = reader("artikelnummer")

                        End If
                        If Not IsDBNull(reader("artikel")) Then

                            artikel = reader("artikel")

                        End If
                        If Not IsDBNull(reader("einheit")) Then

                            einheit = reader("einheit")

                        End If
                        If Not IsDBNull(reader("beschreibung")) Then

                            beschreibung = reader("beschreibung")

                        End If
                        If Not IsDBNull(reader("artikelbild")) Then

                            artikelbild = reader("artikelbild")

                        End If
                        If Not IsDBNull(reader("preis")) Then

                            preis = reader("preis")

                        End If
                        If Not IsDBNull(reader("anzahl")) Then

                            anzahl = reader("anzahl")

                        End If
                        ' Here too, the local column steuer goes through mwst into werte(8), which
                        ' is @p8.
                        If Not IsDBNull(reader("steuer")) Then

                            mwst = reader("steuer")

                        End If


                        If Not IsDBNull(reader("prabatt")) Then

                            prabatt = reader("prabatt")

                        End If
                        If Not IsDBNull(reader("rabatt")) Then

                            rabatt = reader("rabatt")

                        End If
                        If Not IsDBNull(reader("kundennummer")) Then

                            kundennummer = reader("kundennummer")

                        End If
                        If Not IsDBNull(reader("firma")) Then

                            firma = reader("firma")

                        End If
                        ' Name again refers to the form's Name property, and it is read back as
                        ' Me.Name into werte(13).
                        If Not IsDBNull(reader("name")) Then

                            Name = reader("name")

                        End If
                        If Not IsDBNull(reader("vorname")) Then

                            vorname = reader("vorname")

                        End If
                        If Not IsDBNull(reader("strasse")) Then

                            strasse = reader("strasse")

                        End If
                        If Not IsDBNull(reader("hausnummer")) Then

                            hausnummer = reader("hausnummer")

                        End If
                        If Not IsDBNull(reader("plz")) Then

                            plz = reader("plz")

                        End If
                        If Not IsDBNull(reader("ort")) Then

                            ort = reader("ort")

                        End If
                        If Not IsDBNull(reader("telefon")) Then

                            telefon = reader("telefon")

                        End If
                        If Not IsDBNull(reader("email")) Then

                            email = reader("email")

                        End If
                        If Not IsDBNull(reader("angenommenvon")) Then

                            angenommenvon = reader("angenommenvon")

                        End If
                        If Not IsDBNull(reader("geraet")) Then

                            geraet = reader("geraet")

                        End If
                        If Not IsDBNull(reader("seriennummer")) Then

                            seriennummer = reader("seriennummer")

                        End If
                        If Not IsDBNull(reader("bemerkung")) Then

                            bemerkung = reader("bemerkung")

                        End If
                        If Not IsDBNull(reader("zubehoer")) Then

                            zubehoer = reader("zubehoer")

                        End If
                        If Not IsDBNull(reader("passwort")) Then

                            passwort = reader("passwort")

                        End If

                        If Not IsDBNull(reader("reparaturmax")) Then

                            reparaturmax = reader("reparaturmax")

                        End If


                        If Not IsDBNull(reader("cbausgeliefertam")) Then

                            cbausgeliefertam = reader("cbausgeliefertam")

                        End If

                        If Not IsDBNull(reader("schadensbeschreibung")) Then

                            schadensbeschreibung = reader("schadensbeschreibung")

                        End If

                        If Not IsDBNull(reader("gesamtnetto")) Then

                            gesamtnetto = reader("gesamtnetto")

                        End If

                        If Not IsDBNull(reader("gesamtbrutto")) Then

                            gesamtbrutto = reader("gesamtbrutto")


                        End If

                        If Not IsDBNull(reader("datum")) Then

                            datum = reader("datum")

                        End If

                        If Not IsDBNull(reader("lieferdatum")) Then

                            lieferdatum = reader("lieferdatum")

                        End If

                        If Not IsDBNull(reader("auslieferdatum")) Then

                            auslieferdatum = reader("auslieferdatum")

                        End If

                        ' gesamtsteuer is the last column read for this table. Its value lands in
                        ' werte(31), which is @p31.
                        If Not IsDBNull(reader("gesamtsteuer")) Then gesamtsteuer = reader("gesamtsteuer")

                        ' Per-row insert into the network reparatur table, isolated so that one
                        ' refused row does not stop the rest.
                        Try
                            con2.Open()

                            ' This list has 36 columns, @p0 through @p35, with auslieferdatum as
                            ' werte(35), which is @p35. It must stay aligned with the werte array
                            ' on the next line.
                            cmd2.CommandText = "insert into reparatur (auftragsnummer,artikelnummer,artikel,einheit,beschreibung,artikelbild,preis, anzahl,steuer,prabatt,rabatt,kundennummer,firma,name,vorname,strasse,hausnummer,plz,ort,telefon,email,angenommenvon,geraet,seriennummer,bemerkung,zubehoer,passwort,reparaturmax,cbausgeliefertam,schadensbeschreibung,gesamtnetto,gesamtsteuer,gesamtbrutto,datum,lieferdatum,auslieferdatum) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,@p31,@p32,@p33,@p34,@p35)"
                            Dim werte() As String = {auftragsnummer, artikelnummer, artikel, einheit, beschreibung, artikelbild, preis, anzahl, mwst, prabatt, rabatt, kundennummer, firma, Me.Name, vorname, strasse, hausnummer, plz, ort, telefon, email, angenommenvon, geraet, seriennummer, bemerkung, zubehoer, passwort, reparaturmax, cbausgeliefertam, schadensbeschreibung, gesamtnetto, gesamtsteuer, gesamtbrutto, datum, lieferdatum, auslieferdatum}
                            cmd2.Parameters.Clear()
                            ' This loop yields 36 parameters because the array has 36 entries,
                            ' matching the placeholders above.
                            For idx As Integer = 0 To werte.Length - 1
                                DirectCast(cmd2, MySqlCommand).Parameters.AddWithValue("@p" & idx, werte(idx))
                            Next
                            cmd2.ExecuteNonQuery()

                            con2.Close()
                            ' Written only after a successful insert, labelled by auftragsnummer.
                            TextBox1.AppendText("Reparatur Datensatz kopiert: " + auftragsnummer + vbCrLf)

                        Catch ex As Exception
                            ' Reports the failed row and continues with the next local row. con2
                            ' is closed again first.
                            con2.Close()
                            TextBox1.AppendText("Fehler (Reparatur): " + ex.Message + vbCrLf)
                        End Try

                    End While
                    ' The local connection is left closed when the whole copy finishes.
                    reader.Close()
                    con.Close()
                Catch ex As Exception
                    ' Local failures in the last pass are reported, and then the handler ends.
                    con.Close()
                    If reader IsNot Nothing Then reader.Close()
                    TextBox1.AppendText("Fehler (Reparatur): " + ex.Message + vbCrLf)

                End Try

            End If
        End If
    End Sub


    ''' <summary>
    ''' Writes two debug log lines when pw.debug is True. It then prepares the local path,
    ''' connection and empty SqlCe objects. The Ctrl+Delete handler builds con and cmd again itself,
    ''' so the copy does not depend on the objects created here.
    ''' </summary>
    Private Sub Form10_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'im Debugmodus wird das Laden protokolliert
        If pw.debug = True Then log("F10#1693:: lade F10")
        If pw.debug = True Then log("F10#1696:: F10 geladen")
        ' The same path rule as in the key handler: the assembly directory with a trailing
        ' backslash, followed by db.sdf.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath + "\"
        dbfile = sAppPath + "db.sdf"

        ' As in the key handler, the first command only supplies an empty CommandText, and the
        ' second one is bound to con.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='DB_PASSWORD'")
        cmd = New SqlCeCommand(cmd.CommandText, con)


        ' The three command and adapter pairs get no connection and no query text here.
        myOleDbSelectCommand2 = New SqlCeCommand
        myOleDbDataAdapter2 = New SqlCeDataAdapter
        myOleDbSelectCommand = New SqlCeCommand
        myOleDbDataAdapter = New SqlCeDataAdapter

        myOleDbSelectCommand3 = New SqlCeCommand
        myOleDbDataAdapter3 = New SqlCeDataAdapter

        cmd.Connection = con

        ' Assigns a new SqlCeParameter with no name and no value to parameters.
        parameters = New SqlCeParameter

    End Sub

    ''' <summary>
    ''' The handler has an empty body, so text changes in TextBox1, including every append made
    ''' during a copy, trigger nothing.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub


End Class
