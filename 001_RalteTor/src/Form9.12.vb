' Lets the user export the layout of a chosen document form from its database table into a text
' file, read such a file back into that table, and preview layout settings on the form as they
' change. Both file handlers map the combo box text to a table name. They share the connection
' con, the command cmd and the reader, opening and closing con inside the handler. Export writes
' ten lines per row, and import walks the file in ten-line cycles, issuing one UPDATE per field
' and selecting rows by name. The remaining handlers turn numeric inputs and check boxes into the
' position, size, font and visibility of preview labels and picture boxes, mostly by doubling the
' input value.
Imports IDEALSoftware
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient


Imports ComponentFactory.Krypton.Toolkit
Imports Ionic.Zip
Imports System.Drawing.Drawing2D
Imports SpreadsheetLight

Imports System.Data.OleDb
Imports Zen.Barcode
Imports System.Data.SqlServerCe.SqlCeLockException

Partial Public Class Form9
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Exports the rows of the selected form table to a user-chosen ".sylerix" file. Each row
    ''' becomes ten lines in the fixed order id, name, lix, liy, rex, rey, fett, groesse, cb, text.
    ''' btnVorlageeinlesen_Click reads the fields back in exactly that order, so the two handlers
    ''' must change together.
    ''' </summary>
    Private Sub btnVorlagespeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVorlagespeichern.Click

        ' Builds the application folder path with a trailing backslash and the db.sdf path beside
        ' it, and stores them in the shared fields sAppPath and dbfile.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath + "db.sdf"


        Dim formularsuchname As String
        ' Maps the German display name to its table name; for example "Angebot" becomes
        ' "formularangebot". Any other text is kept unchanged as the table name. The import
        ' handler repeats the same mapping, so both must be kept in step.
        formularsuchname = cbformularauswahl.Text
        If formularsuchname = "Rechnung" Then
            formularsuchname = "formular"
        ElseIf formularsuchname = "Angebot" Then
            formularsuchname = "formularangebot"
        ElseIf formularsuchname = "Auftragsbestätigung" Then
            formularsuchname = "formularauftragsbestaetigung"
        ElseIf formularsuchname = "Lieferschein" Then
            formularsuchname = "formularlieferschein"
        ElseIf formularsuchname = "Gutschrift" Then
            formularsuchname = "formulargutschrift"
        ElseIf formularsuchname = "Bestellung" Then
            formularsuchname = "formularbestellung"
        ElseIf formularsuchname = "Kostenvoranschlag" Then
            formularsuchname = "formularkostenvoranschlag"
        ElseIf formularsuchname = "Mahnung" Then
            formularsuchname = "formularmahnung"
        End If


        Dim dateiname As String = ""

        Dim sw As StreamWriter

        With SaveFileDialog1
            ' Cancelling the dialog leaves the handler before any file or connection is touched.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                dateiname = .FileName
            Else
                Exit Sub
            End If
        End With


        ' The check is case-sensitive, so a name ending in ".SYLERIX" gets a second extension.
        If Not dateiname.EndsWith(".sylerix") Then
            dateiname = dateiname + ".sylerix"
        End If


        ' False means overwrite, so an existing file of that name is truncated rather than
        ' appended to.
        sw = My.Computer.FileSystem.OpenTextFileWriter(dateiname, False)
        Try
            ' Processes pending window messages so the form can repaint after the dialog closes
            ' and before the query runs.
            Application.DoEvents()


            ' The table name is concatenated into the SQL text, so it must name an existing table;
            ' text that matched none of the mapping branches reaches the query exactly as typed.
            cmd.CommandText = "select * from " + formularsuchname + " "

            con.Open()

            reader = cmd.ExecuteReader()

            While reader.Read()

                ' Null numeric columns are written as "0" and a null name or text as "", so every
                ' row always yields exactly ten lines and the import stays aligned.
                If IsDBNull(reader.Item("id")) = False Then
                    sw.WriteLine(CStr(reader.Item("id")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("name")) = False Then
                    sw.WriteLine(CStr(reader.Item("name")))
                Else
                    sw.WriteLine("")
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    sw.WriteLine(CStr(reader.Item("lix")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    sw.WriteLine(CStr(reader.Item("liy")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("rex")) = False Then
                    sw.WriteLine(CStr(reader.Item("rex")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("rey")) = False Then
                    sw.WriteLine(CStr(reader.Item("rey")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("fett")) = False Then
                    sw.WriteLine(CStr(reader.Item("fett")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    sw.WriteLine(CStr(reader.Item("groesse")))
                Else
                    sw.WriteLine("0")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    sw.WriteLine(CStr(reader.Item("cb")))
                Else
                    sw.WriteLine("0")
                End If

                ' Each field must occupy exactly one line. A text value containing a line break
                ' would span several lines and shift every following field during import.
                If IsDBNull(reader.Item("text")) = False Then
                    sw.WriteLine(CStr(reader.Item("text")))
                Else
                    sw.WriteLine("")
                End If

            End While
            ' On success the reader, the connection and the file are closed in this order. The
            ' message then shows the full path, including any appended extension.
            reader.Close()
            con.Close()

            sw.Close()

            MsgBox("Das Formular wurde erfolgreich exportiert nach " + vbCrLf + dateiname)

            ' Logging happens only when pw.debug is set.
            If pw.debug = True Then
                log("F9#42884:: Vorlagenexportdaten aus DB einstellungen geladen")
            End If

        Catch ex As Exception
            ' On any failure the connection and the file are closed. Whatever was already written
            ' stays in the file on disk.
            con.Close()
            sw.Close()
            If pw.debug = True Then
                log("F9#42889:: FEHLER: beim Vorlagenexportdaten aus DB einstellungen laden " & ex.Message)
            End If

            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Imports a ".sylerix" file into the selected form table without inserting rows. Each ten-line
    ''' record updates the existing rows whose name equals the record's second line. A record whose
    ''' name does not occur in the table changes nothing.
    ''' </summary>
    Private Sub btnVorlageeinlesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVorlageeinlesen.Click


        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath + "db.sdf"

        Dim formularsuchname As String

        Dim formularname As String
        ' formularname keeps the display text for the final message, while formularsuchname is
        ' mapped to the table name.
        formularname = cbformularauswahl.Text

        formularsuchname = cbformularauswahl.Text
        If formularsuchname = "Rechnung" Then
            formularsuchname = "formular"
        ElseIf formularsuchname = "Angebot" Then
            formularsuchname = "formularangebot"
        ElseIf formularsuchname = "Auftragsbestätigung" Then
            formularsuchname = "formularauftragsbestaetigung"
        ElseIf formularsuchname = "Lieferschein" Then
            formularsuchname = "formularlieferschein"
        ElseIf formularsuchname = "Gutschrift" Then
            formularsuchname = "formulargutschrift"
        ElseIf formularsuchname = "Bestellung" Then
            formularsuchname = "formularbestellung"
        ElseIf formularsuchname = "Kostenvoranschlag" Then
            formularsuchname = "formularkostenvoranschlag"
        ElseIf formularsuchname = "Mahnung" Then
            formularsuchname = "formularmahnung"
        End If


        Dim dateiname As String = ""

        With OpenFileDialog1
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                dateiname = .FileName
            Else
                Exit Sub
            End If
        End With

        Dim sr As StreamReader
        ' The reader is opened before the Try and is closed on both exit paths below.
        sr = New StreamReader(dateiname)

        Dim ReadLine As String = ""

        Dim i As Integer = 1
        Dim formulareinzelname As String = ""
        Dim loopzaehler As Integer = 0

        ' The connection opens inside the Try, and both exit paths close it together with the
        ' reader.

        Try
            con.Open()
            Do
                If i = 11 Then
                    i = 1
                End If
                ReadLine = sr.ReadLine()


                ' ReadLine returns Nothing only at end of file; that pass skips the updates and
                ' ends the loop.
                If ReadLine Is Nothing = False Then
                    Try
                        ' The parameters are rebuilt for every line. On a record's second line
                        ' @name is the line itself, because formulareinzelname still holds the
                        ' previous record's name until it is assigned below.
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@wert", ReadLine)
                        cmd.Parameters.AddWithValue("@name", If(i = 2, ReadLine, formulareinzelname))

                        ' The id is only parsed and is never used to select rows. A non-numeric
                        ' first line throws into the inner Catch, which reports it and continues
                        ' with the next line.
                        If i = 1 Then
                            Dim tmpid As Integer = 0
                            tmpid = CInt(ReadLine)
                        End If
                        If i = 2 Then
                            ' Here @wert and @name are both this line, so the update sets name to
                            ' the value it already has and no column changes. The step's real
                            ' effect is to record the name that selects rows for the next eight
                            ' lines.
                            formulareinzelname = ReadLine

                            cmd.CommandText = "UPDATE " + formularsuchname + " SET name = @wert   where name = @name"
                            cmd.ExecuteNonQuery()

                        End If
                        If i = 3 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET lix = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 4 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET liy = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 5 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET rex = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 6 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET rey = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 7 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET fett = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 8 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET groesse = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 9 Then
                            cmd.CommandText = "UPDATE " + formularsuchname + " SET cb = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                        End If
                        If i = 10 Then

                            cmd.CommandText = "UPDATE " + formularsuchname + " SET text = @wert   where name = @name"
                            cmd.ExecuteNonQuery()
                            If ReadLine <> "" Then
                                i = 0
                            End If
                        End If

                    Catch ex As Exception
                        ' A failure on one line shows the error together with the SQL text, and
                        ' the loop goes on with the next line. A record can therefore end up only
                        ' partly applied.
                        MsgBox(ex.Message + vbCrLf + cmd.CommandText)

                    End Try
                End If
                i = i + 1

                loopzaehler = loopzaehler + 1
            Loop Until ReadLine Is Nothing
        Catch ex As Exception
            ' This is reached if the connection cannot open or reading the file fails. Parameters,
            ' connection and file are released, and the success message is skipped.
            cmd.Parameters.Clear()
            con.Close()
            sr.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The success message below appears even when some lines failed in the inner Catch.
        cmd.Parameters.Clear()
        con.Close()
        sr.Close()


        ' The user is told to reopen the editor because this handler does not refresh the preview
        ' controls from the table.
        MsgBox("Datei erfolgreich eingelesen und als Vorlage für ->" + formularname + "<- gespeichert." + vbCrLf + "Um die neue Vorlage zu bearbeiten, bitte den Formulareditor schliessen und neu öffnen.")



    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    Private Sub cbgesamtbruttounterstrichen_CheckedChanged(sender As Object, e As EventArgs) Handles cbgesamtbruttounterstrichen.CheckedChanged

        ' Shows or hides the bar preview under the gross total.
        If cbgesamtbruttounterstrichen.Checked Then
            pbgesamtbrutto.Visible = True

        Else
            pbgesamtbrutto.Visible = False
        End If
    End Sub

    Private Sub cbunterstreichen_CheckedChanged(sender As Object, e As EventArgs) Handles cbunterstreichen.CheckedChanged

        If cbunterstreichen.Checked Then
            ' New Font(font, style) replaces the whole style, so unchecking the box also drops any
            ' bold or italic lblbrutto had.
            lblbrutto.Font = New Font(lblbrutto.Font, FontStyle.Underline)
        Else
            lblbrutto.Font = New Font(lblbrutto.Font, FontStyle.Regular)
        End If

    End Sub

    Private Sub cbextralinie1_CheckedChanged(sender As Object, e As EventArgs) Handles cbextralinie1.CheckedChanged
        If cbextralinie1.Checked Then
            pblinie1.Visible = True

        Else
            pblinie1.Visible = False
        End If
    End Sub

    Private Sub numextralinievonoben1_ValueChanged(sender As Object, e As EventArgs) Handles numextralinievonoben1.ValueChanged
        pblinie1.Location = New Point(40, CInt(numextralinievonoben1.Value * 2))
    End Sub

    Private Sub cbextralinie2_CheckedChanged(sender As Object, e As EventArgs) Handles cbextralinie2.CheckedChanged
        If cbextralinie2.Checked Then
            pblinie2.Visible = True

        Else
            pblinie2.Visible = False
        End If
    End Sub

    Private Sub cbextralinie3_CheckedChanged(sender As Object, e As EventArgs) Handles cbextralinie3.CheckedChanged
        If cbextralinie3.Checked Then
            pblinie3.Visible = True

        Else
            pblinie3.Visible = False
        End If
    End Sub

    Private Sub cbextralinie4_CheckedChanged(sender As Object, e As EventArgs) Handles cbextralinie4.CheckedChanged
        If cbextralinie4.Checked Then
            pblinie4.Visible = True

        Else
            pblinie4.Visible = False
        End If
    End Sub

    Private Sub numextralinievonoben2_ValueChanged(sender As Object, e As EventArgs) Handles numextralinievonoben2.ValueChanged
        pblinie2.Location = New Point(40, CInt(numextralinievonoben2.Value * 2))
    End Sub

    Private Sub numextralinievonoben3_ValueChanged(sender As Object, e As EventArgs) Handles numextralinievonoben3.ValueChanged
        pblinie3.Location = New Point(40, CInt(numextralinievonoben3.Value * 2))
    End Sub

    Private Sub numextralinievonoben4_ValueChanged(sender As Object, e As EventArgs) Handles numextralinievonoben4.ValueChanged
        pblinie4.Location = New Point(40, CInt(numextralinievonoben4.Value * 2))
    End Sub

    Private Sub numextraliniedicke1_ValueChanged(sender As Object, e As EventArgs) Handles numextraliniedicke1.ValueChanged
        pblinie1.Size = New Size(608 / 1.75, CInt(numextraliniedicke1.Value))
    End Sub

    Private Sub numextraliniedicke2_ValueChanged(sender As Object, e As EventArgs) Handles numextraliniedicke2.ValueChanged
        pblinie2.Size = New Size(608 / 1.75, CInt(numextraliniedicke2.Value))
    End Sub

    Private Sub numextraliniedicke3_ValueChanged(sender As Object, e As EventArgs) Handles numextraliniedicke3.ValueChanged
        pblinie3.Size = New Size(608 / 1.75, CInt(numextraliniedicke3.Value))
    End Sub

    Private Sub numextraliniedicke4_ValueChanged(sender As Object, e As EventArgs) Handles numextraliniedicke4.ValueChanged
        pblinie4.Size = New Size(608 / 1.75, CInt(numextraliniedicke4.Value))
    End Sub

    Private Sub numgesamtbruttounterstreichendicke_ValueChanged(sender As Object, e As EventArgs) Handles numgesamtbruttounterstreichendicke.ValueChanged
        ' The width 188 / 1.75 ≈ 107.43 becomes 107 px, and the input sets the thickness.
        pbgesamtbrutto.Size = New Size(188 / 1.75, CInt(numgesamtbruttounterstreichendicke.Value))
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens the Wörterbuch form.
        Wörterbuch.Show()
    End Sub

    Private Sub kategoriegroesse_ValueChanged(sender As Object, e As EventArgs) Handles kategoriegroesse.ValueChanged
        ' The font size is half the input, in Arial regular; for example, 20 gives 10 pt. The
        ' other size inputs below use the same halving, and the label's previous font family is
        ' not kept.
        Label180.Font = New Font("Arial", CSng(kategoriegroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub kategoriex_ValueChanged(sender As Object, e As EventArgs) Handles kategoriex.ValueChanged
        ' x is twice the input and y is fixed at 210. Label181, Label193 and pbproduktbild share
        ' this item-row height.
        Label180.Location = New Point(CInt(kategoriex.Value * 2), 210)
    End Sub

    Private Sub CheckBox27_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked Then
            Label180.Visible = True
        Else
            Label180.Visible = False
        End If
    End Sub

    Private Sub artnrx_ValueChanged(sender As Object, e As EventArgs) Handles artnrx.ValueChanged
        Label181.Location = New Point(CInt(artnrx.Value * 2), 210)
    End Sub

    Private Sub artnrgroesse_ValueChanged(sender As Object, e As EventArgs) Handles artnrgroesse.ValueChanged
        Label181.Font = New Font("Arial", CSng(artnrgroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub CheckBox33_CheckedChanged_2(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.Checked Then
            Label181.Visible = True
        Else
            Label181.Visible = False
        End If
    End Sub

    Private Sub cbdynamic_CheckedChanged(sender As Object, e As EventArgs) Handles cbdynamic.CheckedChanged
        ' Checking disables the three fixed item-layout inputs and unchecking enables them again.
        ' The second If block sets the same states as the first and runs last, so an edit to one
        ' block must be mirrored in the other.
        If cbdynamic.Checked Then
            numartikelbeschreibungrandy.Enabled = False
            numzeilenabstandx.Enabled = False
            numanzahlartikelx.Enabled = False
        Else
            numartikelbeschreibungrandy.Enabled = True
            numanzahlartikelx.Enabled = True
            numzeilenabstandx.Enabled = True
        End If
        If cbdynamic.Checked = False Then
            numartikelbeschreibungrandy.Enabled = True
            numzeilenabstandx.Enabled = True
            numanzahlartikelx.Enabled = True
        Else
            numartikelbeschreibungrandy.Enabled = False
            numzeilenabstandx.Enabled = False
            numanzahlartikelx.Enabled = False
        End If

    End Sub

    Private Sub CheckBox34_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked Then
            Label182.Visible = True
        Else
            Label182.Visible = False
        End If
    End Sub

    Private Sub nummitarbeiterx_ValueChanged(sender As Object, e As EventArgs) Handles nummitarbeiterx.ValueChanged
        ' The X and Y handlers both rebuild the location from both inputs, so changing one
        ' coordinate keeps the other as set. The recipient phone, mobile, punch mark and VAT
        ' handlers follow the same pattern.
        Label182.Location = New Point(CInt(nummitarbeiterx.Value * 2), CInt(nummitarbeitery.Value * 2))
    End Sub

    Private Sub nummitarbeitery_ValueChanged(sender As Object, e As EventArgs) Handles nummitarbeitery.ValueChanged
        Label182.Location = New Point(CInt(nummitarbeiterx.Value * 2), CInt(nummitarbeitery.Value * 2))
    End Sub

    Private Sub mitarbeitergroesse_ValueChanged(sender As Object, e As EventArgs) Handles mitarbeitergroesse.ValueChanged
        Label182.Font = New Font("Arial", CSng(mitarbeitergroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub numempfaengertelefonx_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengertelefonx.ValueChanged
        lblempfaengertelefon.Location = New Point(CInt(numempfaengertelefonx.Value * 2), CInt(numempfaengertelefony.Value * 2))
    End Sub

    Private Sub numempfaengermobilx_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengermobilx.ValueChanged
        lblempfaengermobil.Location = New Point(CInt(numempfaengermobilx.Value * 2), CInt(numempfaengermobily.Value * 2))
    End Sub

    Private Sub numempfaengertelefony_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengertelefony.ValueChanged
        lblempfaengertelefon.Location = New Point(CInt(numempfaengertelefonx.Value * 2), CInt(numempfaengertelefony.Value * 2))
    End Sub

    Private Sub numempfaengermobily_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengermobily.ValueChanged
        lblempfaengermobil.Location = New Point(CInt(numempfaengermobilx.Value * 2), CInt(numempfaengermobily.Value * 2))
    End Sub

    Private Sub numempfaengertelefongroesse_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengertelefongroesse.ValueChanged
        lblempfaengertelefon.Font = New Font("Arial", CSng(numempfaengertelefongroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub numempfaengermobilgroesse_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengermobilgroesse.ValueChanged
        lblempfaengermobil.Font = New Font("Arial", CSng(numempfaengermobilgroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub CheckBox35_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.Checked Then
            lblempfaengertelefon.Visible = True
        Else
            lblempfaengertelefon.Visible = False
        End If

    End Sub

    Private Sub CheckBox36_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked Then
            lblempfaengermobil.Visible = True
        Else
            lblempfaengermobil.Visible = False
        End If
    End Sub

    Private Sub Numlochx_ValueChanged(sender As Object, e As EventArgs) Handles Numlochx.ValueChanged
        ' Positions the punch mark label at twice each coordinate input.
        Label191.Location = New Point(CInt(Numlochx.Value * 2), CInt(Numlochy.Value * 2))
    End Sub

    Private Sub Numlochy_ValueChanged(sender As Object, e As EventArgs) Handles Numlochy.ValueChanged
        Label191.Location = New Point(CInt(Numlochx.Value * 2), CInt(Numlochy.Value * 2))
    End Sub

    Private Sub cbloch_CheckedChanged(sender As Object, e As EventArgs) Handles cbloch.CheckedChanged
        If cbloch.Checked Then
            Label191.Visible = True
        Else
            Label191.Visible = False
        End If
    End Sub


    Private Sub cbeinzelpreis_CheckedChanged(sender As Object, e As EventArgs) Handles cbeinzelpreis.CheckedChanged
        If cbeinzelpreis.Checked Then
            ' Shows or hides the unit price column label.
            Label193.Visible = True
        Else
            Label193.Visible = False
        End If
    End Sub

    Private Sub numeinzelpreisx_ValueChanged(sender As Object, e As EventArgs) Handles numeinzelpreisx.ValueChanged
        Label193.Location = New Point(CInt(numeinzelpreisx.Value * 2), 210)
    End Sub

    Private Sub einzelpreisgroesse_ValueChanged(sender As Object, e As EventArgs) Handles einzelpreisgroesse.ValueChanged
        Label193.Font = New Font("Arial", CSng(einzelpreisgroesse.Value / 2), FontStyle.Regular)

    End Sub

    Private Sub numgesamtbetragvonlinks_ValueChanged(sender As Object, e As EventArgs) Handles numgesamtbetragvonlinks.ValueChanged
        ' The label sits 40 px left of twice the input, with y fixed at 500; for example, 100
        ' gives x = 160.
        lblbrutto.Location = New Point(CInt(numgesamtbetragvonlinks.Value * 2) - 40, 500)
    End Sub

    Private Sub cbproduktbild_CheckedChanged(sender As Object, e As EventArgs) Handles cbproduktbild.CheckedChanged
        If cbproduktbild.Checked Then
            ' Checking also checks cbdynamic, whose handler then disables the fixed layout inputs.
            ' Unchecking leaves cbdynamic as it is.
            pbproduktbild.Visible = True
            cbdynamic.Checked = True
        Else
            pbproduktbild.Visible = False
        End If
    End Sub

    Private Sub numproduktbildx_ValueChanged(sender As Object, e As EventArgs) Handles numproduktbildx.ValueChanged
        pbproduktbild.Location = New Point(CInt(numproduktbildx.Value * 2), 210)
    End Sub

    Private Sub produktbildgroesse_ValueChanged(sender As Object, e As EventArgs) Handles produktbildgroesse.ValueChanged
        Try
            ' The box is square, with each side twice the input. Any exception from the resize is
            ' discarded, and the box keeps its previous size.
            pbproduktbild.Size = New Size(CInt(produktbildgroesse.Value) * 2, CInt(produktbildgroesse.Value) * 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub numempfaengervatx_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengervatx.ValueChanged
        Label_empfaenger_vat.Location = New Point(CInt(numempfaengervatx.Value * 2), CInt(numempfaengervaty.Value * 2))
    End Sub

    Private Sub numempfaengervaty_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengervaty.ValueChanged
        Label_empfaenger_vat.Location = New Point(CInt(numempfaengervatx.Value * 2), CInt(numempfaengervaty.Value * 2))
    End Sub

    Private Sub numempfaengervatgroesse_ValueChanged(sender As Object, e As EventArgs) Handles numempfaengervatgroesse.ValueChanged
        ' The VAT label font follows the same halving rule as the other size inputs.
        Label_empfaenger_vat.Font = New Font("Arial", CSng(numempfaengervatgroesse.Value / 2), FontStyle.Regular)
    End Sub

    Private Sub CheckBox_Empfaenger_VAT_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Empfaenger_VAT.CheckedChanged
        ' Shows or hides the recipient VAT label preview.
        If CheckBox_Empfaenger_VAT.Checked Then
            Label_empfaenger_vat.Visible = True
        Else
            Label_empfaenger_vat.Visible = False
        End If
    End Sub

End Class
