' Maintains the article table of a local SQL Server CE database and previews article prices in a
' user control. Grid clicks read one article by ID through the shared con, cmd and reader fields
' into the edit boxes. Button handlers delete every article or fill Form3's grid with all articles
' and their gross prices. Key filters restrict what can be typed into the number fields. CheckBox1
' and CheckBox2 pick whether the typed price is net or tax-inclusive, and three handlers compute
' from it a ten-unit price with and without rounding. Each database step opens con and then closes
' it again.
Option Explicit On
Imports System.IO
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlServerCe


Partial Public Class ucartikelverwaltung
    Inherits UserControl

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Only a Yes answer runs the delete and reload. The Button2 click and the field clearing
        ' after End If run whether or not the user confirmed.
        If MsgBox("Wollen Sie wirklich alle Artikel aus der Datenbank löschen??", MsgBoxStyle.YesNo, "Alle Artikel löschen") = MsgBoxResult.Yes Then

            sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath = sAppPath & "\"
            End If

            dbfile = sAppPath & ("db.sdf")

            Try
                con.Open()

                cmd.CommandText = "delete from artikel"
                ' The message appears only when rows were removed, so running this on an already
                ' empty table shows nothing.
                If cmd.ExecuteNonQuery > 0 Then
                    MsgBox("Alle Artikel wurden gelöscht.")
                End If


                myOleDbSelectCommand.Connection = con
                ' This reloads the now empty table, and the same DataSet is bound to this grid,
                ' Form3's grid and the order grid on Form1, so all three show the deletion.
                myOleDbSelectCommand.CommandText = "select * from artikel order by id DESC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myDataSet As New DataSet()
                myOleDbDataAdapter.Fill(myDataSet, "artikel")
                DataGridView1.DataSource = myDataSet

                DataGridView1.DataMember = "artikel"

                ' This has its own empty Catch, so a failure while binding Form3's grid does not
                ' skip rebinding Form1's grid below.
                Try


                    Form3.DataGridView1.DataSource = myDataSet
                    Form3.DataGridView1.DataMember = "artikel"
                Catch ex As Exception

                End Try

                Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myDataSet
                Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"


                con.Close()

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

        End If

        ' This raises Button2's Click handlers before the edit fields and the picture are reset to
        ' their empty state.
        Button2.PerformClick()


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


    End Sub

    ''' <summary>
    ''' Loads the article whose ID sits in the first cell of the current grid row into the edit
    ''' fields, a smaller set than DataGridView1_CellClick fills. Any error, such as no current row,
    ''' is swallowed and leaves the fields as they are.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick1(sender As Object, e As DataGridViewCellMouseEventArgs)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & ("db.sdf")


        Try

            Application.DoEvents()

            ' CLng forces the cell to a whole number before it goes into the SQL text, so a cell
            ' holding 42 gives "select * from artikel where ID = 42", and non-numeric content
            ' throws before the query runs.
            cmd.CommandText = "select * from artikel where ID = " & CLng(DataGridView1.CurrentRow.Cells(0).Value.ToString).ToString & ""

            con.Open()
            reader = cmd.ExecuteReader
            ' Null columns leave their field unchanged. If several rows matched, the values of the
            ' last row read would remain.
            Do While reader.Read

                If Not IsDBNull(reader.Item("ID")) Then
                    IDTextBox.Text = reader.Item("ID")
                End If

                If Not IsDBNull(reader.Item("Artikel")) Then
                    ArtikelTextBox.Text = reader.Item("Artikel")
                End If

                If Not IsDBNull(reader.Item("Artikelnummer")) Then
                    ArtikelnummerTextBox.Text = reader.Item("Artikelnummer")
                End If

                If Not IsDBNull(reader.Item("Beschreibung")) Then

                    BeschreibungTextBox.Text = reader.Item("Beschreibung")
                End If

                If Not IsDBNull(reader.Item("Steuergruppe")) Then
                    SteuergruppeComboBox.Text = reader.Item("Steuergruppe")
                End If


                If Not IsDBNull(reader.Item("Preisgruppe")) Then

                    PreisgruppeComboBox.Text = reader.Item("Preisgruppe")


                End If

                If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                    LieferantennummerTextBox.Text = reader.Item("Lieferantennummer")
                End If

                If Not IsDBNull(reader.Item("Bild")) Then
                    BildLabel1.Text = reader.Item("Bild")

                End If


                If Not IsDBNull(reader.Item("ekpreis")) Then
                    EinkaufspreisTextBox.Text = reader.Item("ekpreis")
                End If

                If Not IsDBNull(reader.Item("warenbestand")) Then
                    WarenbestandTextBox.Text = reader.Item("warenbestand")
                End If

            Loop
            reader.Close()
            con.Close()

            ' The Bild column holds an image path, which the picture box loads from the label
            ' text.
            PictureBox1.ImageLocation = BildLabel1.Text


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills Form3's grid with every article, shows the form, then rewrites the price columns of
    ''' each row as currency text under a wait cursor.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Application.DoEvents()
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & ("db.sdf")




        Try

            Application.DoEvents()
            con.Open()
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from artikel"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet()
            myDataSet.Clear()
            myOleDbDataAdapter.Fill(myDataSet, "artikel")
            Form3.DataGridView1.DataSource = myDataSet

            Form3.DataGridView1.DataMember = "artikel"


            con.Close()

        Catch ex As Exception

        End Try

        Form3.Show()
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()

        For i = 0 To Form3.DataGridView1.RowCount - 1

            Try
                ' Cell 5 is replaced by its currency text. A cell that cannot be converted keeps
                ' its old value, because the empty Catch skips it.
                Form3.DataGridView1.Rows(i).Cells(5).Value = (CDbl(Form3.DataGridView1.Rows(i).Cells(5).Value).ToString("c2"))

            Catch ex As Exception

            End Try

            Try
                ' Cell 6 becomes cell5 / 100 * cell4 + cell5. With 10 in cell 5 and 19 in cell 4
                ' this gives 11.90. Cell 5 is read here after the line above has already turned it
                ' into currency text.
                Form3.DataGridView1.Rows(i).Cells(6).Value = (CDbl(Form3.DataGridView1.Rows(i).Cells(5).Value) / 100 * CDbl(Form3.DataGridView1.Rows(i).Cells(4).Value) + CDbl(Form3.DataGridView1.Rows(i).Cells(5).Value)).ToString("c2")

            Catch ex As Exception
            End Try


        Next
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Only digits 0–9 (codes 48–57) and backspace (8) get through. Setting e.Handled drops every
    ''' other key before it reaches the text box.
    ''' </summary>
    Private Sub ArtikelnummerTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ArtikelnummerTextBox.KeyPress
        Select Case Asc(e.KeyChar)

            Case 48 To 57
                ' Ziffern
            Case 8
                'Lösch- Taste
            Case Else
                ' alle Sonderzeichen unterdrücken
                e.Handled = True

        End Select
    End Sub

    ''' <summary>
    ''' Allows digits, comma, minus, backspace and Enter. It then limits what may follow once the
    ''' decimal part is long enough. The limit is 2 places when CheckBox2 is checked and 12 places
    ''' otherwise.
    ''' </summary>
    Private Sub PreisgruppeComboBox_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles PreisgruppeComboBox.KeyPress
        Select Case Asc(e.KeyChar)

            Case 48 To 57
                ' Ziffern
            Case 44
                ' Komma
            Case 45
                ' Minus-Zeichen
            Case 8
                'Lösch- Taste
            Case 13
                ' Enter - Taste
            Case Else
                ' alle anderen unterdrücken
                e.Handled = True
        End Select

        If CheckBox2.Checked = True Then


            If PreisgruppeComboBox.Text.Contains(",") Then
                ' The check measures the whole text, not the caret position. For "12,34" the comma
                ' is at index 2, so Stelle_I is 4 and the length 5 exceeds it. From then on only
                ' digits and backspace pass, and a further comma, minus or Enter is dropped.
                Dim Stelle_I As Integer = PreisgruppeComboBox.Text.LastIndexOf(",") + 2
                Try


                    If PreisgruppeComboBox.Text.Length > Stelle_I Then
                        Select Case Asc(e.KeyChar)

                            Case 48 To 57
                                ' Ziffern
                            Case 8
                                'Lösch- Taste
                            Case Else
                                ' alle anderen unterdrücken
                                e.Handled = True
                        End Select
                    End If
                Catch ex As Exception

                End Try
            End If

            ' A period already in the text gets the same two-place rule, measured from the last
            ' period.
            If PreisgruppeComboBox.Text.Contains(".") Then
                Dim Stelle_I As Integer = PreisgruppeComboBox.Text.LastIndexOf(".") + 2
                Try


                    If PreisgruppeComboBox.Text.Length > Stelle_I Then
                        Select Case Asc(e.KeyChar)

                            Case 48 To 57
                                ' Ziffern
                            Case 8
                                'Lösch- Taste
                            Case Else
                                ' alle anderen unterdrücken
                                e.Handled = True
                        End Select
                    End If
                Catch ex As Exception

                End Try
            End If
            ' Leaving here keeps the 12-place checks below from applying when CheckBox2 is
            ' checked.
            Exit Sub
        End If

        If PreisgruppeComboBox.Text.Contains(",") Then
            ' Length > LastIndexOf + 13 holds once more than 12 characters follow the last comma.
            ' This matches the ten decimals that DataGridView1_CellClick writes with "N10" plus
            ' room to edit.
            Dim Stelle_I As Integer = PreisgruppeComboBox.Text.LastIndexOf(",") + 13
            Try


                If PreisgruppeComboBox.Text.Length > Stelle_I Then
                    Select Case Asc(e.KeyChar)

                        Case 48 To 57
                            ' Ziffern
                        Case 8
                            'Lösch- Taste
                        Case Else
                            ' alle anderen unterdrücken
                            e.Handled = True
                    End Select
                End If
            Catch ex As Exception

            End Try
        End If

        If PreisgruppeComboBox.Text.Contains(".") Then
            Dim Stelle_I As Integer = PreisgruppeComboBox.Text.LastIndexOf(".") + 13
            Try


                If PreisgruppeComboBox.Text.Length > Stelle_I Then
                    Select Case Asc(e.KeyChar)

                        Case 48 To 57
                            ' Ziffern
                        Case 8
                            'Lösch- Taste
                        Case Else
                            ' alle anderen unterdrücken
                            e.Handled = True
                    End Select
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Despite its name, this handles the purchase price box. It applies the same character filter
    ''' as the price box, with no limit on decimal places.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles EinkaufspreisTextBox.KeyPress
        Select Case Asc(e.KeyChar)

            Case 48 To 57
                ' Ziffern
            Case 44
                ' Komma
            Case 45
                ' Minus-Zeichen
            Case 8
                'Lösch- Taste
            Case 13
                ' Enter - Taste
            Case Else
                ' alle anderen unterdrücken
                e.Handled = True
        End Select
    End Sub

    Private Sub WarenbestandTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles WarenbestandTextBox.KeyPress

    End Sub

    ''' <summary>
    ''' Reloads DbDataSet.artikel through the typed table adapter and shows any error message
    ''' instead of throwing.
    ''' </summary>
    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.ArtikelTableAdapter.Fill(Me.DbDataSet.artikel)
        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.ArtikelTableAdapter.FillBy(Me.DbDataSet.artikel)
        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Order matters here. Validate commits the focused control's value and EndEdit pushes the
    ''' pending row edit into DbDataSet. Only then can UpdateAll write the changed rows to the
    ''' database. Skipping EndEdit would lose the current row's edit.
    ''' </summary>
    Private Sub ArtikelBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ArtikelBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DbDataSet)

    End Sub

    ''' <summary>
    ''' Every field is cleared first, so a column that is null for the clicked article does not show
    ''' the previous article's value.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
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
        SteuergruppeComboBox.Text = ""
        lblbruttowert.Text = ""
        cbeinheit.Text = ""
        tbean.Text = ""
        cbkat.Text = ""
        tbmeldebestand.Text = ""
        cbkeinwarenbestandabziehen.Checked = False

        Dim keinwarenbestandabziehen As String = ""

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & ("db.sdf")

        Try

            Application.DoEvents()

            cmd.CommandText = "select * from artikel where ID = " & CLng(DataGridView1.CurrentRow.Cells(0).Value.ToString).ToString & ""

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader.Item("Artikelnummer")) Then
                    ArtikelnummerTextBox.Text = reader.Item("Artikelnummer")
                End If

                ' A null ID stops the load after Artikelnummer was already filled, leaving the
                ' other fields cleared and the checkboxes unchanged.
                If Not IsDBNull(reader.Item("ID")) Then
                    IDTextBox.Text = reader.Item("ID")
                Else
                    con.Close()
                    Exit Sub
                End If

                If Not IsDBNull(reader.Item("Artikel")) Then
                    ArtikelTextBox.Text = reader.Item("Artikel")
                End If

                If Not IsDBNull(reader.Item("Beschreibung")) Then

                    BeschreibungTextBox.Text = reader.Item("Beschreibung")
                End If

                If Not IsDBNull(reader.Item("Steuergruppe")) Then
                    SteuergruppeComboBox.Text = reader.Item("Steuergruppe")
                End If


                If Not IsDBNull(reader.Item("Preisgruppe")) Then

                    ' The net price is shown with ten decimal places, so 12.5 becomes 12.5
                    ' followed by nine zeros. The two-place truncation in CheckBox2_CheckedChanged
                    ' cuts this back when the user switches to gross entry.
                    PreisgruppeComboBox.Text = CDbl(CStr(reader.Item("Preisgruppe"))).ToString("N10")
                    Try
                        ' Gross price is net * (1 + rate / 100), so 10 at 19 % gives 11,90.
                        ' If the rate can't be converted, lblbruttowert stays cleared.
                        lblbruttowert.Text = CDbl(CDbl(reader.Item("Preisgruppe")) * (1 + SteuergruppeComboBox.Text / 100)).ToString("c2")
                    Catch ex As Exception

                    End Try


                End If

                If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                    LieferantennummerTextBox.Text = reader.Item("Lieferantennummer")
                End If

                If Not IsDBNull(reader.Item("Bild")) Then
                    BildLabel1.Text = reader.Item("Bild")
                Else
                    ' A null Bild falls back to this file name, which PictureBox1 then tries to
                    ' load as its image location.
                    BildLabel1.Text = "folder_delete_256.png"
                End If

                If Not IsDBNull(reader.Item("kategorie")) Then
                    cbkat.Text = reader.Item("kategorie")
                End If



                If Not IsDBNull(reader.Item("ekpreis")) Then
                    EinkaufspreisTextBox.Text = reader.Item("ekpreis")
                End If


                If Not IsDBNull(reader.Item("warenbestand")) Then
                    WarenbestandTextBox.Text = reader.Item("warenbestand")
                End If

                If Not IsDBNull(reader.Item("einheit")) Then
                    cbeinheit.Text = reader.Item("einheit")
                End If
                If Not IsDBNull(reader.Item("ean")) Then
                    tbean.Text = reader.Item("ean")
                End If

                If Not IsDBNull(reader.Item("meldebestand")) Then
                    tbmeldebestand.Text = reader.Item("meldebestand")
                End If

                ' The flag is reset for each row. Any non-empty text in the column, whatever it
                ' says, checks cbkeinwarenbestandabziehen.
                keinwarenbestandabziehen = ""
                If Not IsDBNull(reader.Item("keinwarenbestandabziehen")) Then
                    keinwarenbestandabziehen = reader.Item("keinwarenbestandabziehen")

                End If

                If Not keinwarenbestandabziehen = "" Then
                    cbkeinwarenbestandabziehen.Checked = True
                End If
            Loop
            reader.Close()
            con.Close()

            PictureBox1.ImageLocation = BildLabel1.Text

        Catch ex As Exception
            ' On failure the reader and connection are closed and the method returns early, so the
            ' checkbox reset below runs only after a successful load.
            If reader IsNot Nothing Then reader.Close()
            con.Close()
            Exit Sub

        End Try

        Application.DoEvents()
        ' Checking CheckBox1 runs its handler, which unchecks CheckBox2, hides Panel1 and enables
        ' Button1. A freshly loaded article therefore starts in net-entry mode.
        CheckBox1.Checked = True
        CheckBox2.Checked = False
    End Sub

    Private Sub BildLabel1_Click(sender As Object, e As EventArgs) Handles BildLabel1.Click

    End Sub

    ''' <summary>
    ''' CheckBox1 and CheckBox2 are kept opposite. Each handler sets the other box, and the
    ''' ping-pong stops because assigning the same Checked value raises no further CheckedChanged
    ''' event. Unchecking one box therefore checks the other.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            CheckBox2.Checked = False
            Panel1.Visible = False
            Button1.Enabled = True
        Else
            CheckBox2.Checked = True
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged


        If CheckBox2.Checked Then
            CheckBox1.Checked = False
            Try

                ' This truncates, not rounds, to two places after the last comma. "12,3456789000"
                ' has its comma at index 2, and Substring(0, 5) keeps "12,34". With fewer than two
                ' decimals, as in "12,5", Substring throws and the empty Catch leaves the text as
                ' it was.
                If PreisgruppeComboBox.Text.Contains(",") Then PreisgruppeComboBox.Text = PreisgruppeComboBox.Text.Substring(0, (PreisgruppeComboBox.Text.LastIndexOf(",") + 2 + 1))
            Catch ex As Exception

            End Try


            Panel1.Visible = False
            Button1.Enabled = True

            Try


                Dim Einkaufspreis As Double = 0

                Dim ust As Double = 1
                ' ust stays 1 unless the rate is above 0, and a rate of 19 gives 1.19. Empty or
                ' non-numeric rate text throws here, and the empty Catch leaves the labels as they
                ' were.
                If SteuergruppeComboBox.Text > 0 Then ust = CDbl(SteuergruppeComboBox.Text) / 100 + 1


                ' Inside this branch the typed price is taken as tax-inclusive, so the net value
                ' is text / ust. For example, 11,90 at 19 % gives 10.
                If CheckBox2.Checked Then
                    Einkaufspreis = PreisgruppeComboBox.Text / ust
                Else
                    Einkaufspreis = PreisgruppeComboBox.Text
                End If

                Dim Abnahmemenge As Double = 10
                Dim Preis_1_Alt As Double
                Dim Preis_1_Neu As Double


                ' Preis_1_Alt multiplies the exact net value for ten units, while Preis_1_Neu
                ' rounds the net to cents first. At net 10.004 and 19 %, Alt is 119.0476 and shows
                ' as 119,05, while Neu is 119.
                Preis_1_Alt = Einkaufspreis * Abnahmemenge * ust
                Preis_1_Neu = Math.Round(Einkaufspreis, 2) * 10 * ust

                ' The rounded Double is converted to text without a format, so 119 shows as "119"
                ' rather than "119,00".
                Label11.Text = Math.Round(Preis_1_Neu, 2)

                Label12.Text = Format(Preis_1_Alt, "N2")

                Label16.Text = Format(Einkaufspreis, "N8")
                Label15.Text = Format(Einkaufspreis, "N2")

            Catch ex As Exception

            End Try


        Else
            CheckBox1.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Resets the picture to the built-in placeholder and clears the stored image path.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        PictureBox1.Image = My.Resources.folder_delete_256
        BildLabel1.Text = ""
    End Sub

    ''' <summary>
    ''' Recalculates the price preview after every key release in the price box, using the same
    ''' arithmetic as CheckBox2_CheckedChanged but without truncating decimals. It always hides
    ''' Panel1, and only SteuergruppeComboBox_SelectedIndexChanged shows it again.
    ''' </summary>
    Private Sub PreisgruppeComboBox_KeyUp(sender As Object, e As KeyEventArgs) Handles PreisgruppeComboBox.KeyUp

        Panel1.Visible = False
        Button1.Enabled = True

        Try
            Dim Einkaufspreis As Double = 0

            Dim ust As Double = 1
            ' The rate text is compared with 0 through implicit conversion. Empty or non-numeric
            ' text throws, and the empty Catch leaves the labels unchanged.
            If SteuergruppeComboBox.Text > 0 Then ust = CDbl(SteuergruppeComboBox.Text) / 100 + 1


            If CheckBox2.Checked Then
                Einkaufspreis = PreisgruppeComboBox.Text / ust
            Else
                Einkaufspreis = PreisgruppeComboBox.Text
            End If

            Dim Abnahmemenge As Double = 10
            Dim Preis_1_Alt As Double
            Dim Preis_1_Neu As Double


            Preis_1_Alt = Einkaufspreis * Abnahmemenge * ust
            Preis_1_Neu = Math.Round(Einkaufspreis, 2) * 10 * ust

            Label11.Text = Math.Round(Preis_1_Neu, 2)

            Label12.Text = Format(Preis_1_Alt, "N2")

            Label16.Text = Format(Einkaufspreis, "N8")
            Label15.Text = Format(Einkaufspreis, "N2")

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' A change of tax rate first truncates a tax-inclusive price to two decimals. It then
    ''' recalculates the preview and is the only handler that reveals Panel1.
    ''' </summary>
    Private Sub SteuergruppeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SteuergruppeComboBox.SelectedIndexChanged

        Try

            If CheckBox2.Checked AndAlso PreisgruppeComboBox.Text.Contains(",") Then PreisgruppeComboBox.Text = PreisgruppeComboBox.Text.Substring(0, (PreisgruppeComboBox.Text.LastIndexOf(",") + 2 + 1))
        Catch ex As Exception

        End Try


        Panel1.Visible = False
        Button1.Enabled = True

        Try


            Dim Einkaufspreis As Double = 0

            Dim ust As Double = 1
            If SteuergruppeComboBox.Text > 0 Then ust = CDbl(SteuergruppeComboBox.Text) / 100 + 1


            If CheckBox2.Checked Then
                Einkaufspreis = PreisgruppeComboBox.Text / ust
            Else
                Einkaufspreis = PreisgruppeComboBox.Text
            End If

            Dim Abnahmemenge As Double = 10
            Dim Preis_1_Alt As Double
            Dim Preis_1_Neu As Double


            Preis_1_Alt = Einkaufspreis * Abnahmemenge * ust
            Preis_1_Neu = Math.Round(Einkaufspreis, 2) * 10 * ust

            Label11.Text = Math.Round(Preis_1_Neu, 2)

            Label12.Text = Format(Preis_1_Alt, "N2")

            Label16.Text = Format(Einkaufspreis, "N8")
            Label15.Text = Format(Einkaufspreis, "N2")


            ' Both values are rounded to two places and compared as text. In the 10.004 example,
            ' "119" differs from "119.05", so Panel1 becomes visible to show that rounding the
            ' unit price changes the ten-unit total.
            If Not CStr(Math.Round(Preis_1_Neu, 2)) = CStr(Math.Round(Preis_1_Alt, 2)) Then
                Panel1.Visible = True

            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
