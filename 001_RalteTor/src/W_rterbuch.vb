' A form that loads one row of the woerterbuch table, the row with ID '1', into text boxes and
' writes the edited values back. On load it picks SQL Server Compact (the file db.sdf beside the
' executable) or a MySQL server, based on the value of sqlauswahl. It builds provider-specific
' objects but stores them in the common DbCommand and DbConnection types, so the read and write
' code is shared by both back ends. Button1 saves the row one column at a time, passing each text
' box value through WertSchreiben to the shared command. The load handler must run first, because
' it creates cmd and con, which the other two methods need.
Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Public Class Wörterbuch
    Public parameters As System.Data.Common.DbParameter
    ''' <summary>
    ''' Shared by the load handler, Button1_Click and WertSchreiben: its CommandText is replaced
    ''' before each statement, and its parameters are rebuilt for every write. Because it is typed
    ''' as the base DbCommand, the same calls work whether a SqlCeCommand or a MySqlCommand was put
    ''' here.
    ''' </summary>
    Public cmd As System.Data.Common.DbCommand
    Public reader As System.Data.Common.DbDataReader
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    ''' <summary>
    ''' The connection that cmd runs on. Each handler opens it at the start and closes it both on
    ''' success and in its Catch block.
    ''' </summary>
    Public con As System.Data.Common.DbConnection
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter

    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter

    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter

    Public con2 As System.Data.Common.DbConnection
    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand

    Private Sub Wörterbuch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The directory of the running assembly, used as the base folder for the SQL Server
        ' Compact database file.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)

        ' GetDirectoryName returns the folder without a trailing separator, so one is added before
        ' concatenating. For example, "C:\App" becomes "C:\App\" and dbfile becomes
        ' "C:\App\db.sdf".
        If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath & "\"
        dbfile = sAppPath & "db.sdf"


        ' Only the exact strings "sqlce" and "mysql" are matched. Any other value leaves cmd and
        ' con as Nothing.
        If pw.sqlauswahl = "sqlce" Then

            cmd = New SqlCeCommand()
            ' Data Source points at the db.sdf path built above, and a Database Password entry is
            ' added to the connection string.
            con = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")

            ' The command created just before only supplies its CommandText, which is empty at
            ' that point. This constructor call is what ties the new command to con.
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand()
            ' A second connection and command pair is built from the same connection string,
            ' independent of con and cmd.
            con2 = New SqlCeConnection("Data Source=" + dbfile + " ; Database Password='<db-password>'")

            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter

            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            ' Sets the connection again, pointing to the same object already passed to the
            ' constructor above.
            cmd.Connection = con
            parameters = New SqlCeParameter

        ElseIf pw.sqlauswahl = "mysql" Then

            cmd = New MySqlCommand()
            ' The MySQL connection string is concatenated from the stored settings: server, user,
            ' password, port, protocol, SSL mode, timeout and database name. Each value is
            ' inserted as-is, between "key=" and ";".
            con = New MySqlConnection("Data Source=" + pw.sqlserver + ";" + _
                                                "UID=" + pw.sqluid + ";" + _
                                                "Pwd=" + pw.sqlpasswort + ";" + _
                                                "Port=" + pw.sqlport + ";" + _
                                                "Protocol=" + pw.sqlprotocol + ";" + _
                                                "SslMode=" + pw.sqlsslmode + ";" + _
                                                "Connection Timeout=" + pw.sqltimeout + ";" + _
                                                "Database=" + pw.sqldb + ";")

            ' As in the SQL Server Compact branch, the throwaway command only provides its empty
            ' CommandText, and the constructor binds the new command to con.
            cmd = New MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" + pw.sqlserver + ";" + _
                                       "UID=" + pw.sqluid + ";" + _
                                       "Pwd=" + pw.sqlpasswort + ";" + _
                                       "Port=" + pw.sqlport + ";" + _
                                       "Protocol=" + pw.sqlprotocol + ";" + _
                                       "SslMode=" + pw.sqlsslmode + ";" + _
                                       "Connection Timeout=" + pw.sqltimeout + ";" + _
                                       "Database=" + pw.sqldb + ";")

            cmd2 = New MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter

            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter

            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter

            cmd.Connection = con
            parameters = New MySqlParameter

        End If


        ' The filter compares ID to the string '1'. Any matching row is read into the text boxes.
        ' With no match the loop body never runs, and the text boxes keep whatever text they
        ' already had.
        Try
            'Zuerst lesen wir aus der Datenbank alle vorhandenen Konstanten aus.
            cmd.CommandText = "select * from woerterbuch where ID='1' "

            con.Open()

            ' The reader holds the connection busy until it is closed below. That is why it is
            ' closed before con at the end of the Try block.
            reader = cmd.ExecuteReader

            'jetzt könne wir alle Werte aus der Datenbank in die TextBoxen laden
            While reader.Read
                If IsDBNull(reader.Item("Rechnung")) = False Then
                    ' reader.Item returns Object, and it is converted to String implicitly on
                    ' assignment. This relies on late-bound conversion, so a numeric or date
                    ' column is shown in its default string form.
                    tbrechnung.Text = reader.Item("Rechnung")
                End If
                If IsDBNull(reader.Item("Angebot")) = False Then
                    tbangebot.Text = reader.Item("Angebot")
                End If
                If IsDBNull(reader.Item("Auftragsbestaetigung")) = False Then
                    tbauftragsbestaetigung.Text = reader.Item("Auftragsbestaetigung")
                End If
                If IsDBNull(reader.Item("Lieferschein")) = False Then
                    tblieferschein.Text = reader.Item("Lieferschein")
                End If
                If IsDBNull(reader.Item("Gutschrift")) = False Then
                    tbgutschrift.Text = reader.Item("Gutschrift")
                End If
                If IsDBNull(reader.Item("Bestellung")) = False Then
                    tbbestellung.Text = reader.Item("Bestellung")
                End If
                If IsDBNull(reader.Item("Kostenvoranschlag")) = False Then
                    tbkostenvoranschlag.Text = reader.Item("Kostenvoranschlag")
                End If
                If IsDBNull(reader.Item("Mahnung")) = False Then
                    tbmahnung.Text = reader.Item("Mahnung")
                End If
                If IsDBNull(reader.Item("Nr")) = False Then
                    tbnr.Text = reader.Item("Nr")
                End If
                If IsDBNull(reader.Item("Telefon")) = False Then
                    tbtelefon.Text = reader.Item("Telefon")
                End If
                If IsDBNull(reader.Item("Fax")) = False Then
                    tbfax.Text = reader.Item("Fax")
                End If
                If IsDBNull(reader.Item("eMail")) = False Then
                    tbemail.Text = reader.Item("eMail")
                End If
                If IsDBNull(reader.Item("Internet")) = False Then
                    tbinternet.Text = reader.Item("Internet")
                End If
                If IsDBNull(reader.Item("Bank")) = False Then
                    tbbank.Text = reader.Item("Bank")
                End If
                If IsDBNull(reader.Item("BIC")) = False Then
                    tbbic.Text = reader.Item("BIC")
                End If
                If IsDBNull(reader.Item("IBAN")) = False Then
                    tbiban.Text = reader.Item("IBAN")
                End If
                If IsDBNull(reader.Item("Kontoinhaber")) = False Then
                    tbkontoinhaber.Text = reader.Item("Kontoinhaber")
                End If
                If IsDBNull(reader.Item("Steuernummer")) = False Then
                    tbsteuernummer.Text = reader.Item("Steuernummer")
                End If
                If IsDBNull(reader.Item("USTID")) = False Then
                    tbustidnr.Text = reader.Item("USTID")
                End If
                If IsDBNull(reader.Item("Seite")) = False Then
                    tbseite.Text = reader.Item("Seite")
                End If
                If IsDBNull(reader.Item("KdNr")) = False Then
                    tbkdnr.Text = reader.Item("KdNr")
                End If
                If IsDBNull(reader.Item("VAT")) = False Then
                    tbvat.Text = reader.Item("VAT")
                End If
                If IsDBNull(reader.Item("Projektnr")) = False Then
                    tbprojekt.Text = reader.Item("Projektnr")
                End If
                If IsDBNull(reader.Item("POS")) = False Then
                    tbpos.Text = reader.Item("POS")
                End If
                If IsDBNull(reader.Item("Menge")) = False Then
                    tbmenge.Text = reader.Item("Menge")
                End If
                If IsDBNull(reader.Item("Text")) = False Then
                    tbtext.Text = reader.Item("Text")
                End If
                If IsDBNull(reader.Item("MwSt")) = False Then
                    tbmwst.Text = reader.Item("MwSt")
                End If
                If IsDBNull(reader.Item("Preis")) = False Then
                    tbpreis.Text = reader.Item("Preis")
                End If
                If IsDBNull(reader.Item("Gesamt")) = False Then
                    tbgesamt.Text = reader.Item("Gesamt")
                End If
                If IsDBNull(reader.Item("gesamtNetto")) = False Then
                    tbgesamtnetto.Text = reader.Item("gesamtNetto")
                End If
                If IsDBNull(reader.Item("zzgl")) = False Then
                    tbzzgl.Text = reader.Item("zzgl")
                End If
                If IsDBNull(reader.Item("Gesamtbetrag")) = False Then
                    tbgesamtbetrag.Text = reader.Item("Gesamtbetrag")
                End If
                If IsDBNull(reader.Item("Rabatt")) = False Then
                    tbrabatt.Text = reader.Item("Rabatt")
                End If
                If IsDBNull(reader.Item("Datum")) = False Then
                    tbdatum.Text = reader.Item("Datum")
                End If
                ' kategorie is the only column with a fallback. A NULL here puts the literal text
                ' "Kategorie" into the box, so saving afterwards writes that text into the
                ' database. Every other NULL column leaves its text box unchanged.
                If IsDBNull(reader.Item("kategorie")) = False Then
                    tbkategorie.Text = reader.Item("kategorie")
                Else
                    tbkategorie.Text = "Kategorie"
                End If
                If IsDBNull(reader.Item("artnr")) = False Then
                    tbartnr.Text = reader.Item("artnr")
                End If
                If IsDBNull(reader.Item("mitarbeiter")) = False Then
                    tbmitarbeiter.Text = reader.Item("mitarbeiter")
                End If
                If IsDBNull(reader.Item("einzelpreis")) = False Then
                    tbeinzelpreis.Text = reader.Item("einzelpreis")
                End If

            End While

            reader.Close()
            con.Close()

        Catch ex As Exception
            ' con is closed first. If the exception came from con.Open or ExecuteReader, reader
            ' may still be Nothing, which is why it is checked before Close.
            con.Close()
            If reader IsNot Nothing Then reader.Close()
            ' Chr(13) & Chr(10) is a carriage return plus line feed, which puts the exception
            ' message on its own line below the German heading.
            MsgBox("Es ist folgender Fehler aufgetreten:" & Chr(13) & Chr(10) & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes every text box back to the row with ID '1'. It reuses cmd and con as set up by the
    ''' load handler and opens the connection once for all the UPDATE statements.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The statements run one by one without a transaction. If one fails, the columns already
        ' written stay changed, the remaining columns are not written, and the Catch block reports
        ' the error.
        Try
            ' Jetzt schreiben wir alle Änderungen in die Datenbank.

            con.Open()

            ' Each statement updates a single column through the @wert placeholder. WertSchreiben
            ' binds the value to that name, so the placeholder text must stay exactly "@wert".
            ' Setting CommandText before each call is what chooses the target column.
            cmd.CommandText = "UPDATE woerterbuch SET Rechnung = @wert   where ID = '1' "
            ' Text box values are always sent as strings. An empty box writes an empty string, not
            ' NULL.
            WertSchreiben(tbrechnung.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Angebot = @wert   where ID = '1' "
            WertSchreiben(tbangebot.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Auftragsbestaetigung = @wert   where ID = '1' "
            WertSchreiben(tbauftragsbestaetigung.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Lieferschein = @wert   where ID = '1' "
            WertSchreiben(tblieferschein.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Gutschrift = @wert   where ID = '1' "
            WertSchreiben(tbgutschrift.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Bestellung = @wert   where ID = '1' "
            WertSchreiben(tbbestellung.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Kostenvoranschlag = @wert   where ID = '1' "
            WertSchreiben(tbkostenvoranschlag.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Mahnung = @wert   where ID = '1' "
            WertSchreiben(tbmahnung.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Nr = @wert   where ID = '1' "
            WertSchreiben(tbnr.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Telefon = @wert   where ID = '1' "
            WertSchreiben(tbtelefon.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Fax = @wert   where ID = '1' "
            WertSchreiben(tbfax.Text)

            cmd.CommandText = "UPDATE woerterbuch SET eMail = @wert   where ID = '1' "
            WertSchreiben(tbemail.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Internet = @wert   where ID = '1' "
            WertSchreiben(tbinternet.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Bank = @wert   where ID = '1' "
            WertSchreiben(tbbank.Text)

            cmd.CommandText = "UPDATE woerterbuch SET BIC = @wert   where ID = '1' "
            WertSchreiben(tbbic.Text)

            cmd.CommandText = "UPDATE woerterbuch SET IBAN = @wert   where ID = '1' "
            WertSchreiben(tbiban.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Kontoinhaber = @wert   where ID = '1' "
            WertSchreiben(tbkontoinhaber.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Steuernummer = @wert   where ID = '1' "
            WertSchreiben(tbsteuernummer.Text)

            cmd.CommandText = "UPDATE woerterbuch SET USTID = @wert   where ID = '1' "
            WertSchreiben(tbustidnr.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Seite = @wert   where ID = '1' "
            WertSchreiben(tbseite.Text)

            cmd.CommandText = "UPDATE woerterbuch SET KdNr = @wert   where ID = '1' "
            WertSchreiben(tbkdnr.Text)

            cmd.CommandText = "UPDATE woerterbuch SET VAT = @wert   where ID = '1' "
            WertSchreiben(tbvat.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Projektnr = @wert   where ID = '1' "
            WertSchreiben(tbprojekt.Text)

            cmd.CommandText = "UPDATE woerterbuch SET POS = @wert   where ID = '1' "
            WertSchreiben(tbpos.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Menge = @wert   where ID = '1' "
            WertSchreiben(tbmenge.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Text = @wert   where ID = '1' "
            WertSchreiben(tbtext.Text)

            cmd.CommandText = "UPDATE woerterbuch SET MwSt = @wert   where ID = '1' "
            WertSchreiben(tbmwst.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Preis = @wert   where ID = '1' "
            WertSchreiben(tbpreis.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Gesamt = @wert   where ID = '1' "
            WertSchreiben(tbgesamt.Text)

            cmd.CommandText = "UPDATE woerterbuch SET gesamtNetto = @wert   where ID = '1' "
            WertSchreiben(tbgesamtnetto.Text)

            cmd.CommandText = "UPDATE woerterbuch SET zzgl = @wert   where ID = '1' "
            WertSchreiben(tbzzgl.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Gesamtbetrag = @wert   where ID = '1' "
            WertSchreiben(tbgesamtbetrag.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Rabatt = @wert   where ID = '1' "
            WertSchreiben(tbrabatt.Text)

            cmd.CommandText = "UPDATE woerterbuch SET Datum = @wert   where ID = '1' "
            WertSchreiben(tbdatum.Text)

            ' This writes back the "Kategorie" default if the load handler filled it in for a NULL
            ' column.
            cmd.CommandText = "UPDATE woerterbuch SET kategorie = @wert   where ID = '1' "
            WertSchreiben(tbkategorie.Text)

            cmd.CommandText = "UPDATE woerterbuch SET artnr = @wert   where ID = '1' "
            WertSchreiben(tbartnr.Text)

            cmd.CommandText = "UPDATE woerterbuch SET mitarbeiter = @wert   where ID = '1' "
            WertSchreiben(tbmitarbeiter.Text)

            cmd.CommandText = "UPDATE woerterbuch SET einzelpreis = @wert   where ID = '1' "
            WertSchreiben(tbeinzelpreis.Text)

            ' The connection is closed only after the last column has been written, and the
            ' success message is shown only when no statement threw.
            con.Close()

            MsgBox("Die Änderungen wurden gespeichert.")

        Catch ex As Exception
            con.Close()
            MsgBox("Es ist folgender Fehler aufgetreten:" & Chr(13) & Chr(10) & ex.Message)
        End Try

    End Sub

    Private Sub WertSchreiben(ByVal wert As String)
        ' Clearing first removes any parameter left over from an earlier statement, so exactly one
        ' @wert parameter is bound.
        cmd.Parameters.Clear()
        ' CreateParameter produces a parameter of the provider that cmd belongs to: SqlCeParameter
        ' or MySqlParameter. This lets the same code serve both back ends.
        Dim p As System.Data.Common.DbParameter = cmd.CreateParameter()
        p.ParameterName = "@wert"
        ' The value is a String, so the provider infers a string parameter type. The database
        ' converts it to the target column's type, and a failed conversion raises an exception
        ' from ExecuteNonQuery.
        p.Value = wert
        cmd.Parameters.Add(p)
        ' ExecuteNonQuery's exception is not handled here. It passes up to Button1_Click, which
        ' reports it and stops writing the remaining columns.
        Try
            cmd.ExecuteNonQuery()
        Finally
            ' Clearing in Finally leaves the parameter collection empty even when ExecuteNonQuery
            ' throws, so the next statement or the next save starts from a clean state.
            cmd.Parameters.Clear()
        End Try
    End Sub
End Class
