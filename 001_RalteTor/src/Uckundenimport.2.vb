' Imports customer records from a delimited text file into the kunden table, one line per record,
' and then rebinds the customer grids to the refreshed table. Button1_Click reads the column
' mapping from combo boxes and splits each line into fields. It then either inserts each record
' or, in update mode, updates an existing customer found by Kundennummer and inserts it otherwise.
' SetzeBefehl loads each SQL statement and its values into the shared cmd before it is run. The
' handler depends on the class fields cmd, con, reader and abr, and on lblanzahldatensätze already
' holding the number of lines to read. Progress goes to labels and a progress bar, and a line per
' record goes to the importfehler window.
Imports System.Data.OleDb
Imports System.IO
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Reflection

Partial Public Class uckundenimport
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs the whole import on the UI thread, one record per file line. Application.DoEvents keeps
    ''' the form responsive and lets the abr flag be checked between records.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Start time, subtracted at the end to report how many seconds the import took.
        Dim begintime As Date = Date.Now


        ' The record count is taken from the label text and converted implicitly. Progress is set
        ' to i + 1 after each record, so the bar reaches exactly this maximum on the last line.
        ProgressBar1.Maximum = lblanzahldatensätze.Text 'Für Progressbar

        ' Button2 is visible only while the import runs. It is hidden again when the import is
        ' cancelled and after the loop ends.
        Button2.Visible = True

        ' Label32 shows the total, and Label31 is advanced to the current record number inside the
        ' loop.
        Label32.Text = lblanzahldatensätze.Text
        Label30.Visible = True
        Label31.Visible = True
        Label32.Visible = True
        Dim i As Integer = 0

        Dim strDateiname As String 'kompletter Dateiname
        Dim errcount As Integer = 0 'Fehlerzähler, falls Datensatz nicht hinzugefügt/aktualisiert werden kann

        strDateiname = tbdateiname.Text.ToString


        ' The file is opened with the system's default ANSI code page, so umlauts in such files
        ' are read correctly but UTF-8 text is not decoded as UTF-8.
        Dim sr As StreamReader = New StreamReader(strDateiname.ToString, System.Text.Encoding.Default) 'Lies Datei


        'Überprüfe ob Auswahlspalte vornehmen
        Dim firma As String = ComboBox3.Text.ToString
        ' Each combo box text ends in a column index after its last "#". For example, "Firma#3"
        ' gives LastIndexOf 5 and Substring(6) "3", so column 3 (the fourth field) is used. With
        ' no "#", LastIndexOf is -1 and Substring(0) keeps the whole text, so a plain "3" works
        ' too.
        Dim lastIndex As Integer = firma.LastIndexOf("#")
        firma = firma.Substring(lastIndex + 1)

        Dim nachname As String = ComboBox5.Text.ToString
        lastIndex = nachname.LastIndexOf("#")
        nachname = nachname.Substring(lastIndex + 1)

        Dim vorname As String = ComboBox6.Text.ToString
        lastIndex = vorname.LastIndexOf("#")
        vorname = vorname.Substring(lastIndex + 1)

        Dim strasse As String = ComboBox7.Text.ToString
        lastIndex = strasse.LastIndexOf("#")
        strasse = strasse.Substring(lastIndex + 1)

        Dim hausnummer As String = ComboBox8.Text.ToString
        lastIndex = hausnummer.LastIndexOf("#")
        hausnummer = hausnummer.Substring(lastIndex + 1)

        Dim plz As String = ComboBox9.Text.ToString
        lastIndex = plz.LastIndexOf("#")
        plz = plz.Substring(lastIndex + 1)

        Dim stadt As String = ComboBox10.Text.ToString
        lastIndex = stadt.LastIndexOf("#")
        stadt = stadt.Substring(lastIndex + 1)

        Dim land As String = ComboBox11.Text.ToString
        lastIndex = land.LastIndexOf("#")
        land = land.Substring(lastIndex + 1)

        Dim laplz As String = ComboBox12.Text.ToString
        lastIndex = laplz.LastIndexOf("#")
        laplz = laplz.Substring(lastIndex + 1)

        Dim zusatz As String = ComboBox13.Text.ToString
        lastIndex = zusatz.LastIndexOf("#")
        zusatz = zusatz.Substring(lastIndex + 1)

        Dim telefon As String = ComboBox14.Text.ToString
        lastIndex = telefon.LastIndexOf("#")
        telefon = telefon.Substring(lastIndex + 1)

        Dim Fax As String = ComboBox15.Text.ToString
        lastIndex = Fax.LastIndexOf("#")
        Fax = Fax.Substring(lastIndex + 1)

        Dim Email As String = ComboBox16.Text.ToString
        lastIndex = Email.LastIndexOf("#")
        Email = Email.Substring(lastIndex + 1)

        Dim lahausnummer As String = ComboBox17.Text.ToString
        lastIndex = lahausnummer.LastIndexOf("#")
        lahausnummer = lahausnummer.Substring(lastIndex + 1)

        Dim Internet As String = ComboBox18.Text.ToString
        lastIndex = Internet.LastIndexOf("#")
        Internet = Internet.Substring(lastIndex + 1)

        Dim lastrasse As String = ComboBox19.Text.ToString
        lastIndex = lastrasse.LastIndexOf("#")
        lastrasse = lastrasse.Substring(lastIndex + 1)

        Dim anrede As String = ComboBox20.Text.ToString
        lastIndex = anrede.LastIndexOf("#")
        anrede = anrede.Substring(lastIndex + 1)

        Dim lastadt As String = ComboBox21.Text.ToString
        lastIndex = lastadt.LastIndexOf("#")
        lastadt = lastadt.Substring(lastIndex + 1)

        Dim laland As String = ComboBox22.Text.ToString
        lastIndex = laland.LastIndexOf("#")
        laland = laland.Substring(lastIndex + 1)

        Dim lazusatz As String = ComboBox23.Text.ToString
        lastIndex = lazusatz.LastIndexOf("#")
        lazusatz = lazusatz.Substring(lastIndex + 1)

        Dim preisgruppe As String = ComboBox24.Text.ToString
        lastIndex = preisgruppe.LastIndexOf("#")
        preisgruppe = preisgruppe.Substring(lastIndex + 1)

        Dim sonstiges As String = ComboBox25.Text.ToString
        lastIndex = sonstiges.LastIndexOf("#")
        sonstiges = sonstiges.Substring(lastIndex + 1)

        Dim rabatt As String = ComboBox26.Text.ToString
        lastIndex = rabatt.LastIndexOf("#")
        rabatt = rabatt.Substring(lastIndex + 1)

        Dim zahlungsbedingung As String = ComboBox27.Text.ToString
        lastIndex = zahlungsbedingung.LastIndexOf("#")
        zahlungsbedingung = zahlungsbedingung.Substring(lastIndex + 1)

        Dim bank As String = ComboBox28.Text.ToString
        lastIndex = bank.LastIndexOf("#")
        bank = bank.Substring(lastIndex + 1)

        Dim datensatzbearbeitung As String = ComboBox29.Text.ToString
        lastIndex = datensatzbearbeitung.LastIndexOf("#")
        datensatzbearbeitung = datensatzbearbeitung.Substring(lastIndex + 1)

        Dim blz As String = ComboBox30.Text.ToString
        lastIndex = blz.LastIndexOf("#")
        blz = blz.Substring(lastIndex + 1)

        Dim kontonummer As String = ComboBox31.Text.ToString
        lastIndex = kontonummer.LastIndexOf("#")
        kontonummer = kontonummer.Substring(lastIndex + 1)

        Dim kundennummer As String = ComboBox32.Text.ToString
        lastIndex = kundennummer.LastIndexOf("#")
        kundennummer = kundennummer.Substring(lastIndex + 1)

        Dim skonto As String = ComboBox33.Text.ToString
        lastIndex = skonto.LastIndexOf("#")
        skonto = skonto.Substring(lastIndex + 1)

        Dim handy As String = cbmobil.Text.ToString
        lastIndex = handy.LastIndexOf("#")
        handy = handy.Substring(lastIndex + 1)


        ' The log box is cleared and shown before the loop, because every record appends one
        ' success or failure line to it.
        importfehler.tberror.Text = ""
        importfehler.Show()


        'SQLCE-Verbindungsinfo
        Dim sFilePathName As String = Path.GetDirectoryName([Assembly].GetExecutingAssembly().Location)
        If (Not sFilePathName.EndsWith("\")) Then sFilePathName = sFilePathName & "\"
        Dim dbpath = sFilePathName & "db.sdf"


        Try
            ' i counts from 0, so the record numbers in the log are zero-based. Exactly the
            ' counted number of lines is read, whatever the file actually holds.
            For i = 0 To lblanzahldatensätze.Text - 1 Step 1 'Lies von 1. bis letztem Datensatz - startet bei 0 
                Dim s1 As String = sr.ReadLine
                Dim satz As String()
                Dim vorhandeneKundennummer As String = ""

                ' The chosen separator becomes "|" and every occurrence of the ComboBox4 character
                ' is deleted. For example, with ";" and a quote mark, the line "A1";"B2" becomes
                ' A1|B2 and then splits into A1 and B2. Quoting therefore does not protect a
                ' separator or a "|" inside a field: both split the field.
                s1 = Replace(s1, ComboBox2.Text, "|") 'Ersetze , durch 1 Spalte weiter im Satz
                s1 = Replace(s1, ComboBox4.Text, "")

                satz = s1.Split("|") 'lege Spaltenwerte in Array ab

                'Versuche Werte aus Array in Variable abzulegen
                Dim kundenkundennummer As String
                Dim kundenfirma As String
                Dim kundennachname As String
                Dim kundenvorname As String
                Dim kundenstrasse As String
                Dim kundenhausnummer As String
                Dim kundenplz As String
                Dim kundenstadt As String
                Dim kundenland As String
                Dim kundenzusatz As String
                Dim kundentelefon As String
                Dim kundenfax As String
                Dim kundenemail As String
                Dim kundeninternet As String
                Dim kundenlastrasse As String
                Dim kundenlahausnummer As String
                Dim kundenlaplz As String
                Dim kundenlastadt As String
                Dim kundenlaland As String
                Dim kundenlazusatz As String
                Dim kundenpreisgruppe As String
                Dim kundenrabatt As String
                Dim kundenzahlungsbedingungen As String
                Dim kundensonstiges As String
                Dim kundenanrede As String
                Dim kundenbank As String
                Dim kundenblz As String
                Dim kundenkontonummer As String
                Dim kundenskonto As String
                Dim kundenhandy As String


                Try
                    ' The mapped index is a string, converted implicitly to an array index. An
                    ' empty or non-numeric mapping, or an index past the end of the line, throws,
                    ' and the field becomes "". Every field below follows the same pattern.
                    kundenfirma = satz(firma).ToString

                Catch ex As Exception
                    kundenfirma = ""

                End Try
                Try
                    kundennachname = satz(nachname)

                Catch ex As Exception
                    kundennachname = ""
                End Try
                Try
                    kundenvorname = satz(vorname.ToString)

                Catch ex As Exception
                    kundenvorname = ""
                End Try
                Try
                    kundenstrasse = satz(strasse.ToString)

                Catch ex As Exception
                    kundenstrasse = ""
                End Try
                Try
                    kundenhausnummer = satz(hausnummer.ToString)

                Catch ex As Exception
                    kundenhausnummer = ""
                End Try
                Try
                    kundenplz = satz(plz.ToString)

                Catch ex As Exception
                    kundenplz = ""
                End Try
                Try
                    kundenstadt = satz(stadt.ToString)

                Catch ex As Exception
                    kundenstadt = ""
                End Try
                Try
                    kundenland = satz(land.ToString)

                Catch ex As Exception
                    kundenland = ""
                End Try
                Try
                    kundenzusatz = satz(zusatz.ToString)

                Catch ex As Exception
                    kundenzusatz = ""
                End Try
                Try
                    kundentelefon = satz(telefon.ToString)

                Catch ex As Exception
                    kundentelefon = ""
                End Try
                Try
                    kundenfax = satz(Fax.ToString)

                Catch ex As Exception
                    kundenfax = ""
                End Try
                Try
                    kundenemail = satz(Email.ToString)

                Catch ex As Exception
                    kundenemail = ""
                End Try
                Try
                    kundeninternet = satz(Internet.ToString)

                Catch ex As Exception
                    kundeninternet = ""
                End Try
                Try
                    kundenlastrasse = satz(lastrasse.ToString)

                Catch ex As Exception
                    kundenlastrasse = ""
                End Try
                Try
                    kundenlahausnummer = satz(lahausnummer.ToString)

                Catch ex As Exception
                    kundenlahausnummer = ""
                End Try
                Try
                    kundenlaplz = satz(laplz.ToString)

                Catch ex As Exception
                    kundenlaplz = ""
                End Try
                Try
                    kundenlastadt = satz(lastadt.ToString)

                Catch ex As Exception
                    kundenlastadt = ""
                End Try
                Try
                    kundenlaland = satz(laland.ToString)

                Catch ex As Exception
                    kundenlaland = ""
                End Try
                Try
                    kundenlazusatz = satz(lazusatz.ToString)

                Catch ex As Exception
                    kundenlazusatz = ""
                End Try
                Try
                    kundenpreisgruppe = satz(preisgruppe.ToString)
                    ' Preisgruppe falls back to "1" both for an empty field and for a missing or
                    ' unmapped column, so it is never stored empty.
                    If kundenpreisgruppe = "" Then kundenpreisgruppe = "1"

                Catch ex As Exception
                    kundenpreisgruppe = "1"
                End Try
                Try
                    kundenrabatt = satz(rabatt.ToString)
                    ' Rabatt likewise falls back to "0" when the field is empty or cannot be read.
                    If kundenrabatt = "" Then kundenrabatt = "0"

                Catch ex As Exception
                    kundenrabatt = "0"
                End Try
                Try
                    kundenzahlungsbedingungen = satz(zahlungsbedingung.ToString)

                Catch ex As Exception
                    kundenzahlungsbedingungen = ""
                End Try
                Try
                    kundensonstiges = satz(sonstiges.ToString)

                Catch ex As Exception
                    kundensonstiges = ""
                End Try
                Try
                    kundenanrede = satz(anrede.ToString)

                Catch ex As Exception

                End Try

                'Datensatzbearbeitung speichern
                Try
                    If satz(datensatzbearbeitung.ToString) = "" Then
                        Dim datumundzeit As String = Date.Now
                    End If

                Catch ex As Exception


                End Try

                Try
                    kundenbank = satz(bank.ToString)

                Catch ex As Exception
                    kundenbank = ""
                End Try
                Try
                    kundenblz = satz(blz.ToString)

                Catch ex As Exception
                    kundenblz = ""
                End Try
                Try
                    kundenkontonummer = satz(kontonummer.ToString)

                Catch ex As Exception
                    kundenkontonummer = ""
                End Try
                Try
                    ' Kundennummer is the key used for both the lookup and the UPDATE statements
                    ' in update mode. In insert mode it is only checked for being empty.
                    kundenkundennummer = satz(kundennummer.ToString)

                Catch ex As Exception
                    kundenkundennummer = ""
                End Try

                Try
                    kundenskonto = satz(skonto.ToString)

                Catch ex As Exception
                    kundenskonto = ""
                End Try

                Try
                    kundenhandy = satz(handy.ToString)

                Catch ex As Exception
                    kundenhandy = ""
                End Try


                ' DoEvents lets a pending click on Button2 run before the check. When abr is 1, it
                ' is reset to 0 so the next import starts uncancelled, and the handler leaves
                ' immediately. Records processed so far stay in the database.
                Application.DoEvents()
                If abr = 1 Then
                    abr = 0
                    MsgBox("Import durch Benutzer abgebrochen.")
                    Button2.Visible = False
                    Exit Sub
                End If



                Try
                    ' The connection is opened for each record and closed again at the end of the
                    ' same iteration, on both the success path and the failure path.
                    cmd.Connection = con
                    con.Open() 'SQL CE - Datenbank öffnen

                    ' When ComboBox1 shows 2, the first line (i = 0) does nothing but still counts
                    ' toward progress. RadioButton2 selects update mode, and any other case adds
                    ' every line as a new customer.
                    If ComboBox1.Text = 2 And i = 0 Then
                    ElseIf RadioButton2.Checked Then

                        Try
                            ' Finds out whether the imported Kundennummer already exists. The loop
                            ' below keeps the last non-null value read.
                            SetzeBefehl("select Kundennummer from kunden where Kundennummer = ?", kundenkundennummer.ToString)
                            reader = cmd.ExecuteReader

                            While reader.Read
                                ' A null Kundennummer leaves vorhandeneKundennummer unchanged.
                                If Not IsDBNull(reader.Item("Kundennummer")) Then vorhandeneKundennummer = reader.Item("Kundennummer")

                            End While
                            reader.Close()

                            'Konvertiert einen Wert in den Datentyp Integer.
                            Dim rc As Integer
                            ' CInt is what decides between update and insert here. If vorhandeneKundennummer is empty
                            ' or not a number, it throws and the Catch below adds the line as a
                            ' new customer. A customer number like K100 therefore always goes to
                            ' the insert. vorhandeneKundennummer is set only when the select returns a non-null
                            ' number.
                            rc = CInt(vorhandeneKundennummer)


                            ' Each column is written by its own UPDATE keyed on Kundennummer. An
                            ' unmapped or empty column writes "" over the stored value, except
                            ' Preisgruppe and Rabatt, which carry their defaults. Anrede and
                            ' Kundennummer itself are not changed.
                            SetzeBefehl("UPDATE kunden SET Firma = ?  where Kundennummer = ?", kundenfirma.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET Nachname = ? where Kundennummer = ?", kundennachname.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Vorname = ? where Kundennummer = ?", kundenvorname.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET Strasse = ? where Kundennummer = ?", kundenstrasse.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET Hausnummer = ? where Kundennummer = ?", kundenhausnummer.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET PLZ = ? where Kundennummer = ?", kundenplz.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Stadt = ?  where Kundennummer = ?", kundenstadt.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Land = ? where Kundennummer = ?", kundenland.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Zusatz = ? where Kundennummer = ?", kundenzusatz.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Telefon = ? where Kundennummer = ?", kundentelefon.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Fax = ? where Kundennummer = ?", kundenfax.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET eMail = ? where Kundennummer = ?", kundenemail.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET Internet = ?  where Kundennummer = ?", kundeninternet.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET LAStrasse = ? where Kundennummer = ?", kundenlastrasse.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET LAHausnummer = ? where Kundennummer = ?", kundenlahausnummer.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET LAPLZ = ? where Kundennummer = ?", kundenlaplz.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET LAStadt = ? where Kundennummer = ?", kundenlastadt.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET LALand = ? where Kundennummer = ?", kundenlaland.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET LAZusatz = ?  where Kundennummer = ?", kundenlazusatz.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Preisgruppe = ? where Kundennummer = ?", kundenpreisgruppe.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Rabatt = ? where Kundennummer = ?", kundenrabatt.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Zahlungsbedingungen = ? where Kundennummer = ?", kundenzahlungsbedingungen.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Sonstiges = ? where Kundennummer = ?", kundensonstiges.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET Bank = ? where Kundennummer = ?", kundenbank.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET BLZ = ? where Kundennummer = ?", kundenblz.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET Kontonummer = ? where Kundennummer = ?", kundenkontonummer.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            SetzeBefehl("UPDATE kunden SET skonto = ? where Kundennummer = ?", kundenskonto.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()

                            SetzeBefehl("UPDATE kunden SET handy = ? where Kundennummer = ?", kundenhandy.ToString, kundenkundennummer.ToString)
                            cmd.ExecuteNonQuery()


                            ' One log line per updated record, with the zero-based record number,
                            ' customer number, company and surname.
                            importfehler.tberror.AppendText(i & " Update erfolgreich: Kundennr:" & kundenkundennummer.ToString & "  Firma:" & kundenfirma.ToString & " Nachname:  " & kundennachname.ToString & vbCrLf)


                        Catch ex As Exception

                            ' The insert lists 29 columns and 29 ? marks, and the values are
                            ' passed in the same order. An exception from this insert is not
                            ' caught here: it falls through to the outer Catch, which logs the
                            ' statement and counts an error.
                            SetzeBefehl("insert into kunden (firma,nachname,vorname,strasse,hausnummer,plz,stadt,land,zusatz,telefon,fax,email,internet,lastrasse,lahausnummer,laplz,lastadt,laland,lazusatz,preisgruppe,rabatt,zahlungsbedingungen,sonstiges,bank,blz,kontonummer,kundennummer,skonto,handy) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ", kundenfirma, kundennachname, kundenvorname, kundenstrasse, kundenhausnummer, kundenplz, kundenstadt, kundenland, kundenzusatz, kundentelefon, kundenfax, kundenemail, kundeninternet, kundenlastrasse, kundenlahausnummer, kundenlaplz, kundenlastadt, kundenlaland, kundenlazusatz, kundenpreisgruppe, kundenrabatt, kundenzahlungsbedingungen, kundensonstiges, kundenbank, kundenblz, kundenkontonummer, kundenkundennummer, kundenskonto, kundenhandy)
                            cmd.ExecuteNonQuery()
                            importfehler.tberror.AppendText(i & " Hinzufügen erfolgreich: Kundennr:" & kundenkundennummer.ToString & "  Firma:" & kundenfirma.ToString & " Nachname:  " & kundennachname.ToString & vbCrLf)

                        End Try




                    Else
                        ' Als neuen Kunden hinzufügen

                        If kundenkundennummer = "" Then
                            ' The check runs for each record, so the first line without a customer
                            ' number stops the whole import at that point, and lines already
                            ' inserted are kept. Both the connection and the file are closed
                            ' before leaving.
                            MsgBox("Bitte ordnen Sie dem Feld Kundennummer etwas zu.")
                            con.Close()
                            sr.Close()
                            Exit Sub
                        End If




                        Try


                            ' Same column list and value order as the fallback insert in update
                            ' mode, and Anrede is not stored here either.
                            SetzeBefehl("insert into kunden (firma,nachname,vorname,strasse,hausnummer,plz,stadt,land,zusatz,telefon,fax,email,internet,lastrasse,lahausnummer,laplz,lastadt,laland,lazusatz,preisgruppe,rabatt,zahlungsbedingungen,sonstiges,bank,blz,kontonummer,kundennummer,skonto,handy) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ", kundenfirma, kundennachname, kundenvorname, kundenstrasse, kundenhausnummer, kundenplz, kundenstadt, kundenland, kundenzusatz, kundentelefon, kundenfax, kundenemail, kundeninternet, kundenlastrasse, kundenlahausnummer, kundenlaplz, kundenlastadt, kundenlaland, kundenlazusatz, kundenpreisgruppe, kundenrabatt, kundenzahlungsbedingungen, kundensonstiges, kundenbank, kundenblz, kundenkontonummer, kundenkundennummer, kundenskonto, kundenhandy)
                            cmd.ExecuteNonQuery()
                            importfehler.tberror.AppendText(i & " Hinzufügen erfolgreich: Kundennr:" & kundenkundennummer.ToString & "  Firma:" & kundenfirma.ToString & " Nachname:  " & kundennachname.ToString & vbCrLf)

                        Catch ex As Exception
                            ' A failed insert in this branch is counted and logged here and does
                            ' not reach the outer Catch, so the loop goes on to the next line.
                            errcount = errcount + 1
                            importfehler.tberror.AppendText(i & " !!! Hinzufügen fehlerhaft: Kundennr:" & kundenkundennummer.ToString & "  Firma:" & kundenfirma.ToString & " Nachname:  " & kundennachname.ToString & vbCrLf)
                        End Try
                    End If 'Neuen Kunden anlegen


                    'Kunde anlegen
                    con.Close()

                Catch ex As Exception
                    ' cmd.CommandText holds the last statement passed to SetzeBefehl, so the log
                    ' shows the statement that was running when the failure occurred. If the
                    ' failure came before any statement was set for this record, it shows the
                    ' previous record's statement. The connection is closed so the next record can
                    ' open it again.
                    importfehler.tberror.AppendText(vbCrLf & i & " !!! Hinzufügen fehlerhaft bei folgendem Befehl: " & cmd.CommandText & vbCrLf & vbCrLf)
                    errcount = errcount + 1
                    con.Close()

                End Try

                ' i + 1 turns the zero-based index into the count of records processed so far.
                Label31.Text = i + 1 'Für Prozessanzeige

                ProgressBar1.Value = i + 1 'Für Progressbar

                ' A second DoEvents repaints the label and progress bar before the next record is
                ' read.
                Application.DoEvents()


            Next


            sr.Close() 'Datei schliessen


            Dim endtime As Date = Date.Now

            ' The difference is a TimeSpan, and only its TotalSeconds appear in the summary,
            ' together with the number of failed records counted in errcount.
            Dim differenz = endtime.Subtract(begintime)
            MsgBox(" Kunden wurden importiert. Es traten dabei " & errcount & " Fehler auf." & vbCrLf & "Bei Fehlern aktivieren Sie Neue Daten überschreiben" & vbCrLf & "Zeitdauer:" & differenz.TotalSeconds & "Sekunden")

        Catch ex As Exception
            ' Reached only by exceptions raised outside the per-record Try, such as those from
            ' reading or splitting a line. The remaining lines are not processed, the summary
            ' message is skipped, and the file is not closed on this path.
            MsgBox("Datei konnte nicht gelesen werden: " & vbCrLf & ex.Message)
        End Try


        ' From here on the code runs after a completed import and after this read failure, but not
        ' after a cancel or a missing customer number, which both leave the handler early.
        Button2.Visible = False


        ' Reloads the whole kunden table through the shared select command so the grids show the
        ' imported and updated rows.
        myOleDbSelectCommand.Connection = con

        myOleDbSelectCommand.CommandText = "select * from kunden"

        myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

        Dim myDataSet As DataSet = New DataSet()


        ' The data adapter opens and closes the connection itself when it is closed, which it is
        ' after the loop.
        myOleDbDataAdapter.Fill(myDataSet, "kunden")

        ' The same DataSet and table are bound to the customer grid, the order grid and, when
        ' available, Form2's grid, so all three show one shared copy of the data.
        Form1.Uckundenverwaltung1.DataGridView1.DataSource = myDataSet
        Form1.Uckundenverwaltung1.DataGridView1.DataMember = "kunden"
        Try
            ' Any exception from binding Form2's grid is swallowed, and the order grid below is
            ' still bound.
            Form2.DataGridView2.DataSource = myDataSet
            Form2.DataGridView2.DataMember = "kunden"


        Catch ex As Exception

        End Try
        'Detailansicht Form1


        Form1.Ucauftragzwei.DataGridView1.DataSource = myDataSet
        Form1.Ucauftragzwei.DataGridView1.DataMember = "kunden"


    End Sub

    ''' <summary>
    ''' Loads a statement into the shared cmd and binds the values in the order given. For example,
    ''' ("UPDATE kunden SET PLZ = ? where Kundennummer = ?", "12345", "17") yields p0 = "12345" and
    ''' p1 = "17". Every value is bound as a string.
    ''' </summary>
    Private Sub SetzeBefehl(ByVal sql As String, ByVal ParamArray werte() As String)
        cmd.CommandText = sql
        ' The command object is reused for every statement, so the previous statement's parameters
        ' must be removed first. Otherwise the stale values would be bound in front of the new
        ' ones.
        cmd.Parameters.Clear()
        For n As Integer = 0 To werte.Length - 1
            cmd.Parameters.AddWithValue("p" & n, werte(n))
        Next
    End Sub


End Class
