' Handles part of the point-of-sale control's input: a button that checks a booking limit and
' binds the shared command, connection, adapter and parameter fields to a local SQL Server Compact
' file or a MySQL server, a plus/minus key for the on-screen keypad, and barcode lookup in the
' article field. The shared fields tastatur and touch decide which text box the sign key edits and
' whether the keypad panel appears. The lookup relies on cmd and con already being bound by the
' button. It runs a parameterised query against artikel, fills the labels and text boxes, and
' reveals the sale controls only when an article name came back.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports Zen.Barcode
Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads the settings row, then binds the shared data fields to the selected backend, and
    ''' checks the booking count before showing the sale panels.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        ' The settings query always uses the db.sdf file beside the executable, whatever backend
        ' is selected later.
        dbfile = sAppPath & "db.sdf"
        cmd = New System.Data.SqlServerCe.SqlCeCommand
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
        ' The first command exists only to supply its empty CommandText; the second one is the
        ' command actually bound to con.
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        ' anzahl ends up holding the reparatur value of the last row read. It stays 0 if the table
        ' is empty, the value is null, or the read fails.
        Dim anzahl As Integer = 0
        ' Errors here are swallowed without a message, so a missing file or column simply leaves
        ' anzahl at 0.
        Try
            cmd.CommandText = "select * from einstellungen"
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read
                If IsDBNull(reader.Item("reparatur")) = False Then
                    anzahl = reader.Item("reparatur")
                End If
            End While

            reader.Close()
            con.Close()
        Catch ex As Exception

        End Try
        ' If sqlauswahl is neither "sqlce" nor "mysql", cmd and con keep the SQL Compact objects
        ' created above, and the adapters and parameters are not recreated.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New System.Data.SqlServerCe.SqlCeCommand
            con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            cmd2 = New System.Data.SqlServerCe.SqlCeCommand
            con2 = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD_PLACEHOLDER'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlCeParameter()


            para2 = New SqlCeParameter()
        ElseIf pw.sqlauswahl = "mysql" Then

            cmd = New MySqlCommand
            ' The MySQL connection string is assembled entirely from the pw settings, including
            ' the timeout and SSL mode.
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
            parameters = New MySqlParameter()
            para2 = New MySqlParameter()
        End If

        ' A reparatur value of exactly 1 skips the booking count check entirely.
        If anzahl <> 1 Then

            Try
                cmd.CommandText = "select id from kassenbuch"
                con.Open()
                reader = cmd.ExecuteReader()
                While reader.Read
                    If IsDBNull(reader.Item("id")) = False Then
                        ' Without ORDER BY, anzahl takes the id of whichever row the reader
                        ' returns last. If there are no rows, it keeps the value read from
                        ' einstellungen.
                        anzahl = reader.Item("id")
                    End If
                End While

                reader.Close()
                con.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Example: a last id of 150 gives "50" remaining bookings. At 200 or more, the second
            ' message shows and Exit Sub skips the panel changes below.
            If anzahl < 200 Then
                MsgBox("Zum testen können Sie noch " & 200 - anzahl & " Kassenbuchungen anlegen.")
            Else
                MsgBox("Vielen Dank für Ihr Interesse an SYLERIX-Auftrag. Sie haben jetzt 200 Kassenbuchungen erstellt." & vbCrLf & "Um das Programm zu erwerben besuchen Sie unseren Shop unter http://shop.example ")
                Exit Sub
            End If
        End If


        ' Hiding the checkbox does not change its Checked state, so the following test still sees
        ' the user's choice.
        cbausgabe.Visible = False

        If cbausgabe.Checked = True Then
            Button7.Visible = False
        End If


        ' Panel2 is shown only when the grid already has at least one row, and it is never hidden
        ' here.
        If DataGridView1.Rows.Count >= 1 Then
            Panel2.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Toggles a leading minus sign on the field the keypad currently targets. For example, "5"
    ''' becomes "-5" and then "5" again.
    ''' </summary>
    Private Sub btnpm_Click(sender As Object, e As EventArgs) Handles btnpm.Click
        If tastatur = "geld" Then
            ' Only a minus at position 0 counts as the sign. A minus elsewhere leads to a new one
            ' being prepended. When tastatur is "ean" or anything else, nothing changes.
            If tbgeld.Text.IndexOf("-") = 0 Then
                tbgeld.Text = tbgeld.Text.Remove(0, 1)
            Else
                tbgeld.Text = "-" & tbgeld.Text
            End If
        ElseIf tastatur = "anzahl" Then
            If tbanzahl.Text.IndexOf("-") = 0 Then
                tbanzahl.Text = tbanzahl.Text.Remove(0, 1)

            Else
                tbanzahl.Text = "-" & tbanzahl.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pairs with the MouseDown handler, which shows the keypad in touch mode; losing focus hides
    ''' it again.
    ''' </summary>
    Private Sub btnpm_LostFocus(sender As Object, e As EventArgs) Handles btnpm.LostFocus
        pntastatur.Visible = False
    End Sub

    Private Sub btnpm_MouseDown(sender As Object, e As MouseEventArgs) Handles btnpm.MouseDown
        If touch = True Then
            pntastatur.Visible = True
        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub tbartnr_GotFocus(sender As Object, e As EventArgs) Handles tbartnr.GotFocus
        ' Setting "ean" means the sign key ignores this field.
        tastatur = "ean"
        If touch = True Then
            pntastatur.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only the Enter key starts a lookup; other keys just edit the text.
    ''' </summary>
    Private Sub tbartnr_KeyDown(sender As Object, e As KeyEventArgs) Handles tbartnr.KeyDown


        If e.KeyCode = Keys.Enter Then
            Kassiervorgang.TextBox1.Text = ""
            If cbdebug.Checked = True Then
                Kassiervorgang.Show()

            End If
            Kassiervorgang.TextBox1.Text = ""
            ' DoEvents lets the form repaint the cleared fields before the blocking database call.
            System.Windows.Forms.Application.DoEvents()
            log(vbCrLf & "Neue EAN-Suche")
            ' An empty scan clears and hides the sale controls and exits before any database
            ' access.
            If tbartnr.Text = "" Then
                log(vbCrLf & "keine Artikelnummer, leere Anzeige")
                lblek.Text = ""
                lblbestand.Text = ""

                Button1.Enabled = False
                Button1.Visible = False
                Label5.Visible = False
                Label7.Visible = False
                tbgeld.Visible = False
                tbanzahl.Visible = False
                PictureBox1.Visible = False
                tbartikel.Text = ""
                tbbeschreibung.Text = ""
                tbgeld.Text = ""
                Label26.Visible = False
                Label23.Visible = False
                Label28.Visible = False
                cbrabatt.Visible = False
                log("alle Anzeigefelder geleert, beende EAN-Scan")
                Exit Sub
            End If

            ' These defaults remain if no row matches: article id "1" and tax "0".
            lblartikelid.Text = "1"
            lblek.Text = ""
            lblbestand.Text = ""
            lblmwst.Text = "0"
            Button1.Enabled = False
            Button1.Visible = False
            Label5.Visible = False
            Label7.Visible = False
            tbgeld.Visible = False
            tbanzahl.Visible = False
            PictureBox1.Visible = False
            Label28.Visible = False
            cbrabatt.Visible = False
            tbartikel.Text = ""
            tbbeschreibung.Text = ""
            tbgeld.Text = ""

            Label26.Visible = False
            Label23.Visible = False


            Dim psumme As Double = 0
            Dim rabatt As Double = 0
            Dim artikel As String = ""
            Dim eanParameter As System.Data.Common.DbParameter = Nothing
            log("Variablen deklariert")
            Try

                System.Windows.Forms.Application.DoEvents()
                log("Abfrage in DB nach EAN-Nr.")
                ' The scanned text is passed as a parameter rather than joined into the SQL, so
                ' any characters in the barcode reach the database only as a value.
                cmd.CommandText = "select * from artikel where ean = @ean "
                eanParameter = cmd.CreateParameter()
                eanParameter.ParameterName = "@ean"
                eanParameter.Value = tbartnr.Text
                cmd.Parameters.Add(eanParameter)
                log(cmd.CommandText)
                con.Open()
                reader = cmd.ExecuteReader()
                log("starte Auswerten der Abfrage")
                ' Each column is read in its own Try, so a missing or bad column is logged and the
                ' rest still load. If several rows share the EAN, the last row's values win.
                While reader.Read

                    Try
                        If IsDBNull(reader.Item("Bild")) = False Then
                            PictureBox1.ImageLocation = reader.Item("Bild")
                        Else
                            PictureBox1.ImageLocation = ""
                        End If
                        log("Bild: " & PictureBox1.ImageLocation)
                    Catch ex As Exception
                        log("Fehler beim abfragen des Bildes: " & ex.Message)
                    End Try
                    Try
                        If IsDBNull(reader.Item("id")) = False Then
                            lblartikelid.Text = CInt(reader.Item("id"))
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If IsDBNull(reader.Item("Artikel")) = False Then
                            tbartikel.Text = reader.Item("Artikel")
                            artikel = reader.Item("Artikel")
                            log("Artikel: " & artikel)
                        Else
                            log("Artikel: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen des Artikel: " & ex.Message)
                    End Try
                    Try
                        If IsDBNull(reader.Item("Artikelnummer")) = False Then
                            lblartikelnummer.Text = reader.Item("Artikelnummer")
                            log("Artikelnummer: " & lblartikelnummer.Text)
                        Else
                            log("Artikel: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen der Artikelnummer: " & ex.Message)
                    End Try
                    Try
                        If IsDBNull(reader.Item("Beschreibung")) = False Then
                            tbbeschreibung.Text = reader.Item("Beschreibung")
                            log("Beschreibung: " & tbbeschreibung.Text)
                        Else
                            log("Beschreibung: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen der Beschreibung: " & ex.Message)
                    End Try
                    Try
                        If IsDBNull(reader.Item("Preisgruppe")) = False Then
                            psumme = reader.Item("Preisgruppe")
                            log("Preis: " & psumme)
                        Else
                            log("Preis: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen des Preises: " & ex.Message)
                    End Try


                    Try
                        If IsDBNull(reader.Item("Steuergruppe")) = False Then
                            ' Steuergruppe is converted with CInt, which rounds, and used below as
                            ' the percentage added to the price. If it is null, rabatt stays 0 and
                            ' the shown price equals Preisgruppe.
                            rabatt = CInt(reader.Item("Steuergruppe"))
                            lblmwst.Text = rabatt.ToString
                            log("Steuer: " & rabatt)
                        Else
                            log("Steuer: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen der Steuer: " & ex.Message)
                        MsgBox(ex.Message)
                    End Try

                    Try
                        If IsDBNull(reader.Item("Warenbestand")) = False Then
                            lblbestand.Text = reader.Item("Warenbestand")
                            log("Warenbestand: " & lblbestand.Text)
                        Else
                            log("Warenbestand: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen des Warenbestand: " & ex.Message)
                    End Try
                    Try
                        If IsDBNull(reader.Item("EKPreis")) = False Then
                            ' "c2" formats the purchase price as currency with two decimals in the
                            ' current culture.
                            lblek.Text = CDbl(reader.Item("EKPreis")).ToString("c2")
                            log("Einkauf-Preise: " & lblek.Text)
                        Else
                            log("Einkauf-Preise: DBNULL")
                        End If
                    Catch ex As Exception
                        log("Fehler beim abfragen des Einkauf-Preises: " & ex.Message)
                    End Try

                    ' Example: Preisgruppe 10 and Steuergruppe 19 give 10 × 19 / 100 + 10 = 11.9,
                    ' shown as "11.90". The quantity always resets to 1 for each matched row.
                    tbgeld.Text = (((psumme * rabatt / 100) + psumme).ToString("n2"))
                    tbanzahl.Text = "1"
                End While
                reader.Close()
                con.Close()
                ' cmd is shared between handlers, so the parameter must be removed. Otherwise the
                ' next lookup would add a second @ean to the same collection.
                cmd.Parameters.Remove(eanParameter)
                log("Ende der DB-Abfrage und erfolgreiches einlesen")
            Catch ex As Exception
                ' On failure, the parameter is removed only if it was actually added, so the
                ' shared command is left without the lookup's parameter.
                log("Fehler beim einlesen der Daten aus der DB: " & ex.Message)
                con.Close()
                reader.Close()
                If eanParameter IsNot Nothing AndAlso cmd.Parameters.Contains(eanParameter) Then
                    cmd.Parameters.Remove(eanParameter)
                End If
                MsgBox("Fehler beim EAN  suchen" & vbCrLf & ex.Message)
            End Try
            ' The reveal depends on tbartikel, which is filled only when a matching row has a
            ' non-null Artikel. Otherwise the controls stay hidden from the reset above.
            If tbartikel.Text <> "" Then
                log("Artikeltext ist nicht leer, zeige alle Artikeldetails an")
                Button1.Enabled = True
                Button1.Visible = True
                Label5.Visible = True
                Label7.Visible = True
                tbgeld.Visible = True
                tbanzahl.Visible = True
                PictureBox1.Visible = True
                lblek.Visible = True
                lblbestand.Visible = True
                Label26.Visible = True
                Label23.Visible = True
                Label28.Visible = True
                cbrabatt.Visible = True

            End If
            ' Every lookup that reaches this point clears the article filter and hides Panel4,
            ' whether or not an article was found.
            globalerartikelfilter.Text = ""
            Panel4.Visible = False
            log("leere Artikelfilter")
            log("Ende EAN-Einlesen")
        End If

    End Sub

End Class
