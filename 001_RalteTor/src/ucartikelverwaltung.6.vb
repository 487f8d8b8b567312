' Event handlers of the article-management control: arrow keys in the article grid load the
' selected article into the edit fields, one button renumbers every Artikelnummer and rebuilds the
' artikel table, and a search panel fills the same fields by EAN. All database work uses the
' shared con/cmd/reader and con2/cmd2/reader2 objects, which are declared elsewhere in the class.
' Each step opens the connection, runs one command and closes it again, so no step may start while
' another still holds it open. The renumbering runs in a fixed order: read the IDs, rewrite the
' numbers, copy into artikelneu, drop artikel, rename artikelneu, and finally rebind the grids on
' this control, Form3 and Form1.
Imports System
Imports System.IO
Imports System.IO.File
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Ionic.Zip

Imports Zen.Barcode
Imports System.Drawing.Imaging

Partial Public Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' KeyUp fires after the grid has already moved CurrentRow, so the query reads the row the user
    ''' just arrived at. Only the Up and Down arrow keys trigger a reload.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        If e.KeyCode = Keys.Up = True Or e.KeyCode = Keys.Down = True Then

            ' The fields are cleared before loading so that NULL columns of the new article do not
            ' show values left over from the previous one.
            PictureBox1.Image = My.Resources.folder_delete_256
            IDTextBox.Text = ""
            ArtikelTextBox.Text = ""
            ArtikelnummerTextBox.Text = ""
            BeschreibungTextBox.Text = ""
            LieferantennummerTextBox.Text = ""
            BildLabel1.Text = ""
            WarenbestandTextBox.Text = ""
            EinkaufspreisTextBox.Text = ""
            PreisgruppeComboBox.Text = ""
            cbeinheit.Text = ""
            tbean.Text = ""
            cbkat.Text = ""
            tbmeldebestand.Text = ""

            ' dbfile is set to db.sdf in the executable's folder. The trailing-backslash check
            ' keeps the concatenation correct whether or not the directory path ends in a
            ' separator.
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then sAppPath &= "\"

            dbfile = sAppPath + "db.sdf"

            Try
                ' DoEvents lets the cleared fields repaint before the query blocks the UI thread.
                Application.DoEvents()

                ' The ID from the first cell of the current row is inserted unquoted as a numeric
                ' literal. With no current row, the exception goes to the Catch below.
                cmd.CommandText = "select * from artikel where ID = " & DataGridView1.CurrentRow.Cells(0).Value.ToString & ""
                con.Open()
                reader = cmd.ExecuteReader
                While reader.Read

                    ' A row whose ID is NULL ends the handler at once, so the checkbox updates at
                    ' the end are skipped.
                    If Not IsDBNull(reader("ID")) Then
                        IDTextBox.Text = reader("ID")
                    Else
                        con.Close()
                        Return

                    End If

                    If Not IsDBNull(reader("Artikel")) Then
                        ArtikelTextBox.Text = reader("Artikel")
                    End If

                    If Not IsDBNull(reader("Artikelnummer")) Then
                        ArtikelnummerTextBox.Text = reader("Artikelnummer")
                    End If
                    If Not IsDBNull(reader("Beschreibung")) Then
                        BeschreibungTextBox.Text = reader("Beschreibung")
                    End If
                    If Not IsDBNull(reader("Steuergruppe")) Then
                        SteuergruppeComboBox.Text = reader("Steuergruppe")
                    End If
                    If Not IsDBNull(reader("Preisgruppe")) Then
                        PreisgruppeComboBox.Text = reader("Preisgruppe")
                    End If

                    If Not IsDBNull(reader("Lieferantennummer")) Then
                        LieferantennummerTextBox.Text = reader("Lieferantennummer")
                    End If
                    ' An article without a picture gets the placeholder file name, which later
                    ' becomes the PictureBox location.
                    If Not IsDBNull(reader("Bild")) Then
                        BildLabel1.Text = reader("Bild")
                    Else
                        BildLabel1.Text = "folder_delete_256.png"
                    End If
                    If Not IsDBNull(reader("kategorie")) Then
                        cbkat.Text = reader("kategorie")
                    End If
                    If Not IsDBNull(reader("ekpreis")) Then
                        EinkaufspreisTextBox.Text = reader("ekpreis")
                    End If
                    If Not IsDBNull(reader("warenbestand")) Then
                        WarenbestandTextBox.Text = reader("warenbestand")
                    End If

                    If Not IsDBNull(reader("einheit")) Then
                        cbeinheit.Text = reader("einheit")
                    End If
                    If Not IsDBNull(reader("ean")) Then
                        tbean.Text = reader("ean")
                    End If
                    If Not IsDBNull(reader("meldebestand")) Then
                        tbmeldebestand.Text = reader("meldebestand")
                    End If



                End While


                reader.Close()
                con.Close()
                ' ImageLocation is set after the loop, so if several rows matched, the last row's
                ' Bild value decides the picture.
                PictureBox1.ImageLocation = BildLabel1.Text

            Catch ex As Exception
                ' Errors end the handler without a message, leaving whatever fields were already
                ' filled and skipping the checkbox updates.
                reader.Close()
                con.Close()

                Exit Sub
            End Try


            ' The checkboxes are set only after a successful load.
            CheckBox1.Checked = True
            CheckBox2.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Renumbers every article that has an Artikelnummer, starting at a number the user enters,
    ''' then rebuilds the artikel table through a copy. Answering No does nothing.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If MsgBox("Alle Artikelnummern werden gelöscht und das Programm vergibt die Artikelnummern neu.

Das ist nützlich, wenn zwischenzeitlich Artikel gelöscht worden sind, da diese (gelöschten)Artikelnummern nicht mehr vergeben werden. 

Ebenso können so Fehler beseitigt werden, wenn keine Artikelnummern mehr automatisch vergeben werden.
(Wenn z.B. bei einem Artikelimport Artikelnummern mit Buchstaben importiert werden, weiss das Programm sonst nicht wie es die Artikelnummern weiterzählen soll.)

Sie können festlegen mit welcher Zahl die Artikelnummern beginnen sollen.
Dieser Vorgang kann nicht abgebrochen werden!", MsgBoxStyle.YesNo, "Artikelnummern neu vergeben?") = MsgBoxResult.No Then
            'nichts tun
        Else
            ' InputBox returns text, and assigning it to an Integer converts it implicitly. Text
            ' that is not a number, or an empty string from Cancel, throws, and the Catch reports
            ' "numbers only" and exits.
            Dim start As Integer = Nothing
            Try
                start = InputBox("Ab welcher Zahl sollen die Artikelnummern neu nummeriert werden?)", "Artikelnummern beginnen bei?", 1)
                If start = -754662 Then Exit Sub

            Catch ex As Exception

                MsgBox("Bitte nur Zahlen  eingeben!")
                Exit Sub
            End Try


            TextBox4.Text = ""
            Panel3.Visible = True
            Cursor = Cursors.WaitCursor
            Dim zeile As Integer = 0
            Dim artikelnummer As String = Nothing
            Dim kopiert As Boolean = False
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then sAppPath &= "\"

            dbfile = sAppPath + "db.sdf"

            ' All IDs are collected to find the highest one. On an empty table idlist.Max throws;
            ' the Catch reports this and exits before anything is changed.
            Dim idlist As New List(Of Integer)
            Dim maxid As Integer
            Try
                Application.DoEvents()
                cmd.CommandText = "select * from artikel "
                con.Open()
                reader = cmd.ExecuteReader

                While reader.Read
                    If Not IsDBNull(reader("ID")) Then
                        idlist.Add(reader("ID"))
                    End If

                End While
                reader.Close()
                con.Close()
                maxid = idlist.Max
            Catch ex As Exception

                con.Close()

                MsgBox("Ein Fehler beim ermitteln der letzten Artikelnummer ist aufgetreten." & ex.Message)
                Exit Sub
            End Try

            ' The loop walks every integer from 0 to maxid, not just existing IDs. Example: IDs 1,
            ' 2 and 5 with numbers and start 100 give 1→100, 2→101 and 5→102. IDs 0, 3 and 4
            ' return no row, so start does not advance for them.
            For zeile = 0 To maxid
                artikelnummer = Nothing
                Try
                    con.Open()
                    ' ExecuteNonQuery runs the select once without using the result, and
                    ' ExecuteReader then runs it again to read the number.
                    cmd.CommandText = "select Artikelnummer from artikel where id = '" & zeile & "'  "
                    cmd.ExecuteNonQuery()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If Not IsDBNull(reader("Artikelnummer")) Then
                            artikelnummer = reader("Artikelnummer")
                        Else
                            'nichts tun---- id ohne artikelnummer vorkommen

                        End If


                    End While
                    reader.Close()

                    ' In VB, comparing a String with Nothing is also true for an empty string.
                    ' Rows with a NULL or empty Artikelnummer therefore keep it and consume no
                    ' number.
                    If artikelnummer = Nothing Then
                        'nichts
                    Else
                        Try
                            ' start advances only after a successful update, so a failed row's
                            ' number goes to the next article.
                            cmd.CommandText = "UPDATE artikel SET Artikelnummer = '" & start & "'  where ID = '" & zeile & "'"
                            cmd.ExecuteNonQuery()
                            Application.DoEvents()
                            con.Close()
                            start = start + 1
                        Catch ex As Exception
                            con.Close()

                            MsgBox(ex.Message)

                        End Try
                    End If
                    ' Label30 shows the ID just processed as progress.
                    Label30.Text = zeile.ToString

                Catch ex As Exception
                    MsgBox("Genaue Fehlermeldung:" & vbNewLine & ex.Message)
                    con.Close()

                End Try
                ' Closing on every path keeps the next iteration's Open from running into a
                ' connection that is still open, such as after the branch that skips the update.
                con.Close()
            Next

            ' A leftover artikelneu is dropped first. If it does not exist, the error is ignored.
            TextBox4.AppendText(vbNewLine & "lösche -Artikelneu-")
            Try
                con.Open()
                cmd.CommandText = "Drop Table artikelneu"
                cmd.ExecuteNonQuery()
                con.Close()
                TextBox4.AppendText(vbNewLine & "gelöscht -Artikelneu-")

            Catch ex As Exception
                con.Close()
            End Try
            TextBox4.AppendText(vbNewLine & "erstelle neu -Artikelneu-")


            ' For SQL CE, artikelneu is created without an ID column, so the INSERT ... SELECT
            ' copies the 17 other columns by position. The SELECT list must match the CREATE
            ' column order. ID is added afterwards as an IDENTITY column.
            If pw.sqlauswahl = "sqlce" Then
                Try
                    con.Open()
                    cmd.CommandText = " create TABLE [artikelneu]([Artikel] [nvarchar](4000), [Artikelnummer] [bigint], [Beschreibung] [nvarchar](4000), [Steuergruppe] [nvarchar](4000), [Preisgruppe] [nvarchar](4000), [Bild] [nvarchar](4000), [EKPreis] [nvarchar](4000), [Warenbestand] [nvarchar](4000), [Inventurjahr] [nvarchar](4000), [Lieferantennummer] [nvarchar](4000), [einheit] [nvarchar](4000), [ean] [nvarchar](4000), [kategorie] [nvarchar](4000), [kategoriebild] [nvarchar](4000), [meldebestand] [nvarchar](4000), [Lieferanten] [nvarchar](4000), [keinwarenbestandabziehen] [nvarchar](4000) )"
                    cmd.ExecuteNonQuery()
                    con.Close()
                    TextBox4.AppendText(vbNewLine & "Neue Daten hineinkopieren")


                    Try
                        con.Open()
                        ' kopiert becomes True only when the copy succeeds, which is the only way
                        ' the later DROP of artikel is reached.
                        cmd.CommandText = " INSERT INTO artikelneu SELECT Artikel,Artikelnummer,Beschreibung,Steuergruppe,Preisgruppe,Bild,EKPreis,Warenbestand,Inventurjahr,Lieferantennummer,einheit,ean,kategorie,kategoriebild,meldebestand,Lieferanten,keinwarenbestandabziehen FROM artikel "
                        cmd.ExecuteNonQuery()
                        kopiert = True
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        MsgBox("Tabelle artikel nicht erfolgreich nach auftragzwei kopiert" & vbNewLine & ex.Message & vbNewLine)
                    End Try


                Catch ex As Exception
                    MsgBox("Tabelle artikelneu nicht erfolgreich erstellt" & vbNewLine & ex.Message & vbNewLine & vbNewLine)
                End Try
            ElseIf pw.sqlauswahl = "mysql" Then
                Try
                    con.Open()
                    ' For MySQL, ID is part of the new table and is copied from artikel.id, so
                    ' existing IDs are kept. That is why the SELECT list here includes id in the
                    ' matching position.
                    cmd.CommandText = " CREATE TABLE IF NOT EXISTS `artikelneu` (`Artikel` text,`Artikelnummer` bigint(20) DEFAULT NULL,`Beschreibung` text,`Steuergruppe` text,`Preisgruppe` text, `Bild` text, `EKPreis` text,`Warenbestand` text,`Inventurjahr` text,`Lieferantennummer` text,`ID` bigint(20) NOT NULL AUTO_INCREMENT,`einheit` text,`ean` text,`kategorie` text,`kategoriebild` text,`meldebestand` text,`Lieferanten` text,`keinwarenbestandabziehen` text, PRIMARY KEY (`ID`))"
                    cmd.ExecuteNonQuery()
                    con.Close()
                    TextBox4.AppendText(vbNewLine & "Neue Daten hineinkopieren")


                    Try
                        con.Open()
                        cmd.CommandText = " INSERT INTO artikelneu SELECT Artikel,Artikelnummer,Beschreibung,Steuergruppe,Preisgruppe,Bild,EKPreis,Warenbestand,Inventurjahr,Lieferantennummer,id,einheit,ean,kategorie,kategoriebild,meldebestand,Lieferanten,keinwarenbestandabziehen FROM artikel "
                        cmd.ExecuteNonQuery()
                        kopiert = True
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        MsgBox("Tabelle artikel nicht erfolgreich nach auftragzwei kopiert" & vbNewLine & ex.Message & vbNewLine)
                    End Try


                Catch ex As Exception
                    MsgBox("Tabelle artikelneu nicht erfolgreich erstellt" & vbNewLine & ex.Message & vbNewLine & vbNewLine)
                End Try

            End If


            ' Without the copied rows artikel is kept; dropping it below would lose every article.
            If Not kopiert Then
                Panel3.Visible = False
                Cursor = Cursors.Default
                Exit Sub
            End If
            TextBox4.AppendText(vbNewLine & "id - autoinkrement hinzufügen")
            ' Only the SQL CE table still lacks its ID column at this point.
            If pw.sqlauswahl = "sqlce" Then
                Try
                    con.Open()
                    cmd.CommandText = " ALTER TABLE artikelneu ADD [ID] [bigint] IDENTITY(1,1) NOT NULL "
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            TextBox4.AppendText(vbNewLine & "alte Tabelle löschen")
            Try
                con.Open()
                ' artikel is dropped only after the copy succeeded. From here on, artikelneu holds
                ' the only copy of the data until the rename.
                cmd.CommandText = " DROP TABLE artikel"
                cmd.ExecuteNonQuery()
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try

            TextBox4.AppendText(vbNewLine & "neue Tabelle umbenennen")

            If pw.sqlauswahl = "sqlce" Then
                Try
                    con.Open()
                    ' SQL CE renames with sp_rename, while MySQL uses RENAME TABLE.
                    cmd.CommandText = "sp_rename 'artikelneu', 'artikel'"
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            ElseIf pw.sqlauswahl = "mysql" Then
                Try
                    con.Open()
                    cmd.CommandText = "RENAME TABLE `artikelneu` TO `artikel`"
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If

            Application.DoEvents()

            ' The renamed table is loaded into a fresh DataSet through the OleDb adapter on the
            ' same connection.
            myOleDbSelectCommand.Connection = con

            myOleDbSelectCommand.CommandText = "select * from artikel"

            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand

            Dim ds As New DataSet

            myOleDbDataAdapter.Fill(ds, "artikel")

            ' Column 5 is shown with two decimals (N2). The format is set before binding.
            DataGridView1.Columns(5).DefaultCellStyle.Format = "N2"

            ' The same DataSet is bound to the grids on this control, Form3 and the order control
            ' on Form1, so all three show the renumbered data.
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "artikel"
            Form3.DataGridView1.DataSource = ds
            Form3.DataGridView1.DataMember = "artikel"
            Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = ds
            Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"
            Panel3.Visible = False
            Cursor = Cursors.Default
            MsgBox("Artikelnummern erneuern wurde durchgeführt.")


        End If

    End Sub


    ''' <summary>
    ''' The EAN field accepts only the digits 0–9 (codes 48–57) and Backspace (8). Any other key is
    ''' swallowed by setting e.Handled.
    ''' </summary>
    Private Sub TextBox1_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbean.KeyPress

        Dim keyCode As Integer = Asc(e.KeyChar)

        If keyCode < 48 OrElse keyCode > 57 Then
            If keyCode <> 8 Then
                e.Handled = True
            End If

        End If

    End Sub

    Private Sub PreisgruppeComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreisgruppeComboBox.TextChanged
    End Sub

    ''' <summary>
    ''' Opens the category window through the form's default instance.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Kategorien.Show()
    End Sub

    Private Sub tbean_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbean.TextChanged

    End Sub


    ''' <summary>
    ''' Shows the EAN search panel and focuses TextBox1 so that typed or scanned input lands there.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Panel2.Visible = True
        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Clearing TextBox1 fires its TextChanged, which empties the edit fields and returns before
    ''' querying. Label24 goes back to "0".
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Panel2.Visible = False
        TextBox1.Text = ""
        TextBox2.Text = ""
        Label24.Text = "0"

    End Sub

    ''' <summary>
    ''' Allows digits, comma (44), period (46), Backspace (8) and Enter (13). Enter then moves focus
    ''' to TextBox2, so input ending with Enter passes on to the next field.
    ''' </summary>
    Private Sub TextBox1_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim keyCode As Integer = Asc(e.KeyChar)

        ' Abfrage, ob die eingegebene Taste eine Zahl ist.
        If keyCode < 48 OrElse keyCode > 57 Then
            Select Case keyCode
                Case 44
                Case 46
                Case Else
                    Select Case keyCode
                        Case 8
                        Case 13
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End If
        If Asc(e.KeyChar) = 13 Then
            TextBox2.Focus()
        End If

    End Sub

    Private Sub TextBox1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp

    End Sub

    ''' <summary>
    ''' Every change of the search text reruns the lookup. All fields are cleared first, and an
    ''' empty search exits before the query, leaving the panel green.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

        Panel2.BackColor = Color.PaleGreen
        PictureBox1.Image = My.Resources.folder_delete_256
        IDTextBox.Text = ""
        ArtikelTextBox.Text = ""
        ArtikelnummerTextBox.Text = ""
        BeschreibungTextBox.Text = ""
        LieferantennummerTextBox.Text = ""
        BildLabel1.Text = ""
        WarenbestandTextBox.Text = ""
        EinkaufspreisTextBox.Text = ""
        PreisgruppeComboBox.Text = ""
        cbeinheit.Text = ""
        tbean.Text = ""
        cbkat.Text = ""
        tbmeldebestand.Text = ""
        cbkeinwarenbestandabziehen.Checked = False
        If TextBox1.Text = "" Then Exit Sub
        Try

            ' The EAN is passed as a parameter. The collection is cleared before and after so that
            ' cmd2 does not carry @ean into later commands that share it.
            cmd2.Parameters.Clear()
            Dim eanParameter = cmd2.CreateParameter()
            eanParameter.ParameterName = "@ean"
            eanParameter.Value = TextBox1.Text
            cmd2.Parameters.Add(eanParameter)
            cmd2.CommandText = "select * from artikel where ean = @ean"
            con2.Open()
            reader2 = cmd2.ExecuteReader
            cmd2.Parameters.Clear()
            While reader2.Read

                If Not IsDBNull(reader2("ID")) Then
                    IDTextBox.Text = reader2("ID")
                End If

                If Not IsDBNull(reader2("Artikel")) Then
                    ArtikelTextBox.Text = reader2("Artikel")
                End If

                If Not IsDBNull(reader2("Artikelnummer")) Then
                    ArtikelnummerTextBox.Text = reader2("Artikelnummer")
                End If
                If Not IsDBNull(reader2("Beschreibung")) Then
                    BeschreibungTextBox.Text = reader2("Beschreibung")
                End If
                If Not IsDBNull(reader2("Steuergruppe")) Then
                    SteuergruppeComboBox.Text = reader2("Steuergruppe")
                End If
                If Not IsDBNull(reader2("Preisgruppe")) Then
                    PreisgruppeComboBox.Text = reader2("Preisgruppe")

                    Application.DoEvents()
                    Try

                        ' The gross price is net × (1 + tax/100); for example, 10 and 19 give
                        ' 11.90, formatted as currency in the current culture. Steuergruppe is
                        ' read just before this, so both values come from the same row. Text that
                        ' cannot be converted leaves lblbruttowert unchanged.
                        lblbruttowert.Text = (CDbl(PreisgruppeComboBox.Text) * (1 + (CDbl(SteuergruppeComboBox.Text) / 100))).ToString("c2")

                    Catch ex As Exception


                    End Try

                End If
                If Not IsDBNull(reader2("Lieferantennummer")) Then
                    LieferantennummerTextBox.Text = reader2("Lieferantennummer")
                End If
                If Not IsDBNull(reader2("Bild")) Then
                    ' Bild is used directly as the picture location.
                    PictureBox1.ImageLocation = reader2("Bild")
                    BildLabel1.Text = reader2("Bild")
                End If
                If Not IsDBNull(reader2("ekpreis")) Then
                    EinkaufspreisTextBox.Text = reader2("ekpreis")
                End If
                If Not IsDBNull(reader2("warenbestand")) Then
                    WarenbestandTextBox.Text = reader2("warenbestand")
                End If
                If Not IsDBNull(reader2("Artikelnummer")) Then
                    Dim anr As String = reader2("Artikelnummer")
                End If
                If Not IsDBNull(reader2("einheit")) Then
                    cbeinheit.Text = reader2("einheit")
                End If
                If Not IsDBNull(reader2("kategorie")) Then
                    cbkat.Text = reader2("kategorie")
                End If
                If Not IsDBNull(reader2("ean")) Then
                    tbean.Text = reader2("ean")
                End If
                If Not IsDBNull(reader2("meldebestand")) Then tbmeldebestand.Text = reader2("meldebestand")
                ' Any non-empty stored text, even "0", checks the box.
                If Not IsDBNull(reader2("keinwarenbestandabziehen")) Then cbkeinwarenbestandabziehen.Checked = reader2("keinwarenbestandabziehen") <> ""


            End While


            reader2.Close()
            con2.Close()
        Catch ex As Exception

            ' Unlike the grid handler, lookup errors are shown to the user.
            reader2.Close()
            con2.Close()
            MsgBox(ex.Message)
        End Try

        ' IDTextBox was cleared at the start, so it is still empty only if no row matched. A red
        ' panel signals that no article was found. lblean mirrors the searched code.
        If IDTextBox.Text = "" Then
            Panel2.BackColor = Color.Red
        Else
            Panel2.BackColor = Color.PaleGreen
        End If
        lblean.Text = TextBox1.Text
    End Sub


End Class
