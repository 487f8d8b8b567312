Imports System.Data.Common

Partial Public Class Form10

    ' Tabelle: Spalten (Typ nvarchar(4000), sonst Spalte=Typ); fehlende Tabellen werden mit id angelegt
    Private ReadOnly updatespalten() As String = {
        "auftrag: projektnummer tbzusatztext sg1 kategorie grund mobil smsrep",
        "einstellungen: fensterx fenstery anrede kurzbezeichnung reparaturstart mahnungstart lieferantennrstart waehrung steuersatz1 steuersatz2 steuersatz3 landesformat sqlauswahl sqlserver sqluid sqlpasswort sqlport sqlsslmode sqldb sqlprotocol sqltimeout lokaleid kbourl kbouser kbopasswort kbofirma kboemailsteuerberater passwortschl uc9an uc9rg uc9gu uc9be uc9li uc9ko uc9au uc9ma",
        "kalender: kalender terminstart terminende termintext farbe schraffur pc sms email bild bildausrichtung zeitspanne minutensms minutenemail smsid emailid minuten",
        "kostenvoranschlag: kostenvoranschlagnr",
        "einheit: einheit",
        "reparaturstart: reparaturstart",
        "auftragzwei: bezahlt=bit projektnummer mitarbeiter wz wztage wzerledigt wznexttermin=datetime",
        "artikel: kategorie meldebestand einheit keinwarenbestandabziehen",
        "kassenlade: pin ontime offtime terminalid",
        "reparaturauftrag: mobil",
        "users: smsrep bearbeitbar rgname artikelstatistik backupp",
        "woerterbuch: kategorie artnr einzelpreis mitarbeiter",
        "onlinekassenbuch: benutzer datum=datetime fahrer text von nach km einzahlung wechselgeld einnahme ausgabe abgerechnet steuer",
        "statistik: datum=datetime artikelnummer artikel anzahl nettoeinzeln nettogesamt steuerprozent steuergeld brutto bruttogesamt warenbestand rabattprozent rabattgeld art kunde zahlart terminal verkaeufer ek kategorie belegnummer ekgesamt lieferant",
        "kasselokal: tabellenansicht ecauf",
        "kassenbuch: steuerp",
        "lieferanten: datum=datetime firma strasse hausnr plz land ansprechpartner telefona telefonb faxa faxb emaila emailb interneta internetb steuernummer bemerkung bank skonto bic iban lieferantennummer eigenekundennummer zahlungsbedingungen ort"}

    ' name, lix, liy, groesse, cb der Formularzeilen
    Private ReadOnly updateformular() As String = {
        "leeresextratextfeld|20|225|10|False", "falz1|0|105||True", "falz2|0|210||True", "pos|20|115|10|True",
        "einheittext|45|115|10|True", "gesamtbruttounterstreichen|||5|True", "dynamic|20|210|12|False", "empfaengermobil|20|85|10|False",
        "lochmarke|10|148|9|True", "gesamtbetragvonlinks|15,6|148|9|False", "produktbild|20|20||False"}

    ''' <summary>
    ''' Clears the protocol box, runs datenbankupdate with a wait cursor, then asks for a restart,
    ''' because the running program does not reload the new schema.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Cursor = Cursors.WaitCursor
        TextBox1.Text = ""
        datenbankupdate()
        Cursor = Cursors.Default
        MsgBox("Das Datenbankupdate ist abgeschlossen." & vbCrLf & "Bitte starten Sie das Programm neu.")
    End Sub

    ''' <summary>
    ''' Bringt db.sdf auf den Stand, den start.vb prüft: fehlende Tabellen, Spalten, Formularzeilen
    ''' und die lokaleid. Jeder Schritt wird in TextBox1 protokolliert.
    ''' </summary>
    Public Sub datenbankupdate()
        If pw.debug = True Then log("F10:: Datenbankupdate gestartet")
        ' Each entry reads "table: columns". The part before the colon is the table name.
        For Each zeile As String In updatespalten
            Dim tabelle As String = zeile.Split(":"c)(0)
            ' select count(*) returns a row for any existing table and fails otherwise, so a
            ' failure here means the table is missing.
            If Not abfrageok("select count(*) from " & tabelle) Then
                schritt("Tabelle " & tabelle & " anlegen", "CREATE TABLE " & tabelle & " (id int IDENTITY(1,1) PRIMARY KEY)")
            End If
            ' RemoveEmptyEntries drops the empty names that repeated spaces would otherwise
            ' produce.
            For Each spalte As String In zeile.Split(":"c)(1).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim typ As String = "nvarchar(4000)"
                ' A column written as name=type keeps its type. For example "bezahlt=bit" adds
                ' bezahlt of type bit, while plain names get nvarchar(4000).
                If spalte.Contains("=") Then
                    typ = spalte.Split("="c)(1)
                    spalte = spalte.Split("="c)(0)
                End If
                Dim vorhanden As Boolean = dbFieldExists(tabelle, spalte)
                ' Closed here so that schritt's con.Open starts from a closed connection.
                con.Close()
                If Not vorhanden Then
                    schritt("Tabelle " & tabelle & " - " & spalte & " - anlegen", "ALTER TABLE " & tabelle & " ADD " & spalte & " " & typ)
                    ' A new woerterbuch column gets a default label in row ID 1: artnr becomes
                    ' "Art-Nr", einzelpreis "E-Preis", mitarbeiter "Mitarbeiter: ", and any other
                    ' column "Kategorie".
                    If tabelle = "woerterbuch" Then
                        Dim wort As String = If(spalte = "artnr", "Art-Nr", If(spalte = "einzelpreis", "E-Preis", If(spalte = "mitarbeiter", "Mitarbeiter: ", "Kategorie")))
                        schritt("Wörterbuch " & spalte & " vorbelegen", "UPDATE woerterbuch SET " & spalte & " = @p0 where ID = '1'", wort)
                    End If
                End If
            Next
        Next

        ' Each document type has its own copy of the form layout, in table formular plus the type
        ' name.
        Dim arten() As String = {"angebot", "auftragsbestaetigung", "bestellung", "gutschrift", "kostenvoranschlag", "lieferschein", "mahnung"}
        For Each art As String In arten
            ' A missing type table is created and filled with every row of formular. INSERT ...
            ' SELECT * needs formular to have the same number and order of columns.
            If Not abfrageok("select count(*) from formular" & art) Then
                schritt("Tabelle formular" & art & " anlegen", "CREATE TABLE formular" & art & " (id bigint, name nvarchar(100), lix nvarchar(100), liy nvarchar(100), rex nvarchar(100), rey nvarchar(100), fett nvarchar(100), groesse nvarchar(100), cb nvarchar(100), text nvarchar(4000))")
                schritt("Formular " & art & " aus Rechnung übernehmen", "INSERT INTO formular" & art & " SELECT * FROM formular")
            End If
        Next
        ' Each entry is split on "|" into name, lix, liy, groesse and cb. Empty positions 1-3
        ' become NULL, so "falz1|0|105||True" stores groesse as NULL.
        For Each zeile As String In updateformular
            Dim w() As Object = zeile.Split("|"c).Cast(Of Object).ToArray()
            For i As Integer = 1 To 3
                If w(i) = "" Then w(i) = DBNull.Value
            Next
            Dim name As String = w(0)
            ' A layout line is added only when formular has no row with that name. rex, rey and
            ' fett start as '0' and text as NULL. The new row is then copied by name into every
            ' type table.
            If Not abfrageok("select id from formular where name = @p0", name) Then
                schritt("Formular - " & name & " - anlegen", "INSERT INTO formular (name,lix,liy,rex,rey,fett,groesse,cb,text) VALUES (@p0,@p1,@p2,'0','0','0',@p3,@p4,NULL)", w)
                For Each art As String In arten
                    schritt("Formular " & art & " - " & name & " - anlegen", "INSERT INTO formular" & art & " SELECT * FROM formular WHERE name = @p0", name)
                Next
            End If
        Next

        ' Stays 0 when the read fails, for example a missing einstellungen row or a NULL value
        ' that CInt cannot convert.
        Dim lokaleid As Integer = 0
        Try
            con.Open()
            cmd.Parameters.Clear()
            cmd.CommandText = "select lokaleid from einstellungen where ID = '4'"
            lokaleid = CInt(cmd.ExecuteScalar())
        Catch ex As Exception
        End Try
        con.Close()
        ' A missing or non-positive lokaleid gets a random number from 1 to 999999, since
        ' Random.Next excludes the upper bound. It is written as text.
        If lokaleid < 1 Then
            schritt("Lokale ID vergeben", "UPDATE einstellungen SET lokaleid = @p0 where ID = '4'", New Random().Next(1, 1000000).ToString())
        End If
        TextBox1.AppendText("Datenbankupdate beendet." & vbNewLine)
        If pw.debug = True Then log("F10:: Datenbankupdate beendet")
    End Sub

    Private Sub parametersetzen(ByVal werte() As Object)
        cmd.Parameters.Clear()
        For i As Integer = 0 To werte.Length - 1
            parameters = cmd.CreateParameter()
            parameters.ParameterName = "@p" & i
            parameters.Value = werte(i)
            cmd.Parameters.Add(parameters)
        Next
    End Sub

    ' True, wenn die Abfrage ohne Fehler mindestens eine Zeile liefert
    Private Function abfrageok(ByVal sql As String, ByVal ParamArray werte() As Object) As Boolean
        ' ExecuteScalar returns Nothing only when there are no rows. A first value that is NULL
        ' comes back as DBNull, so it still counts as a hit. The connection is closed on both
        ' paths.
        Try
            con.Open()
            parametersetzen(werte)
            cmd.CommandText = sql
            Dim ergebnis As Object = cmd.ExecuteScalar()
            con.Close()
            Return ergebnis IsNot Nothing
        Catch ex As Exception
            con.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs one update statement and writes success or the error message to TextBox1 and, in debug
    ''' mode, to debug.txt. Errors are caught, so the following steps still run. DoEvents lets the
    ''' box repaint during a long update.
    ''' </summary>
    Private Sub schritt(ByVal text As String, ByVal sql As String, ByVal ParamArray werte() As Object)
        Try
            con.Open()
            parametersetzen(werte)
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
            con.Close()
            TextBox1.AppendText(text & ": erfolgreich." & vbNewLine)
            If pw.debug = True Then log("F10:: " & text & ": erfolgreich")
        Catch ex As Exception
            con.Close()
            TextBox1.AppendText(text & ": Es ist ein Fehler aufgetreten: " & ex.Message & vbNewLine)
            If pw.debug = True Then log("F10:: " & text & ": FEHLER " & ex.Message)
        End Try
        Application.DoEvents()
    End Sub

End Class
