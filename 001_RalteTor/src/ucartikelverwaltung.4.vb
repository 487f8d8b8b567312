' Creates, updates and deletes articles in the artikel table, then rebinds every article grid in
' the application to one freshly loaded DataSet. Saving reads the form fields, checks the stock
' and the tax rate against the rates stored in einstellungen, and turns an entered gross price
' into a net price when required. It then either inserts a new row or updates the selected one
' column by column. All database work goes through the shared connection con and command cmd,
' which must be closed when each handler starts, because each handler opens and closes it again.
' Parameters are attached through AddParameter, so cmd.Parameters must be cleared before each
' statement is built.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports System.Data.Common

Partial Public Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Saves the article in the form. An empty IDTextBox means a new row is inserted; otherwise the
    ''' row with that ID is updated. Validation runs first and leaves with a message, before any
    ''' write, if the stock, the article number, the tax group or the price is unusable.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' The three tax rates start at 0, so a rate column that is NULL or cannot be read still
        ' takes part in the comparison below as 0.
        Dim bestand As Double = 0
        Dim steuersatz1a As Double = 0
        Dim steuersatz2a As Double = 0
        Dim steuersatz3a As Double = 0
        ' CDbl follows the current culture, so under a German locale "12,5" becomes 12.5. Text
        ' that cannot be converted, including an empty box, stops the save.
        Try
            bestand = CDbl(WarenbestandTextBox.Text)
        Catch ex As Exception
            MsgBox("Der Warenbestand muss eine Zahl sein.")
            Exit Sub
        End Try

        ' With rounding on, a price such as "3,456" is rewritten as "3,46". Text that is not a
        ' number is left unchanged here and is rejected later in the price conversion.
        If cbrunden.Checked = True Then
            Try
                PreisgruppeComboBox.Text = CDbl(PreisgruppeComboBox.Text).ToString("n2")

            Catch ex As Exception

            End Try

        End If

        ' Builds the folder of the running assembly with a trailing backslash, so "C:\App" becomes
        ' "C:\App\db.sdf".
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If

        dbfile = sAppPath & "db.sdf"
        ' With no article number entered, one is proposed as the highest value in grid column 2
        ' plus one. The array gets Rows.Count + 1 slots, because a VB bound is the upper index,
        ' and the extra slot stays 0. For column values 3, 7 and 5 the array is {3, 7, 5, 0}, Max
        ' is 7, and "8" is proposed. Any conversion error is swallowed, so the box stays empty and
        ' the check below stops the save.
        If ArtikelnummerTextBox.Text = "" Then

            Try
                Dim i As Integer
                Dim numbers(DataGridView1.Rows.Count) As Integer
                For i = 0 To DataGridView1.Rows.Count - 1
                    numbers(i) = DataGridView1.Item(2, i).Value
                Next
                Array.Sort(numbers)
                Dim Max As String = numbers.Max + 1
                ArtikelnummerTextBox.Text = Max
            Catch ex As Exception

            End Try

        End If

        If ArtikelnummerTextBox.Text = "" Then
            MsgBox("Bitte Artikelnummer angeben.")
            Exit Sub
        End If
        If SteuergruppeComboBox.Text = "" Then
            MsgBox("Bitte den richtigen Steuersatz auswählen.")
            Exit Sub
        End If
        ' Loads the three permitted tax rates from the einstellungen row with ID 4. If that row is
        ' missing or the query fails, every rate stays 0 and the connection is closed.
        Try

            Application.DoEvents()

            cmd.Parameters.Clear()
            cmd.CommandText = "select * from einstellungen where ID = 4"
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()

                If IsDBNull(reader.Item("steuersatz2")) = False Then
                    steuersatz2a = reader.Item("steuersatz2")
                End If
                If IsDBNull(reader.Item("steuersatz1")) = False Then
                    steuersatz1a = reader.Item("steuersatz1")
                End If

                If IsDBNull(reader.Item("steuersatz3")) = False Then
                    steuersatz3a = reader.Item("steuersatz3")
                End If


            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            con.Close()
        End Try

        ' Each Double is compared with the combo text after converting the text to a number. With
        ' stored rates 19, 7 and 0, an entry of "16" is refused, while "19" or "0" passes.
        If steuersatz1a <> SteuergruppeComboBox.Text And
            steuersatz2a <> SteuergruppeComboBox.Text And
            steuersatz3a <> SteuergruppeComboBox.Text And SteuergruppeComboBox.Text <> "0" Then

            MsgBox("Bitte einen eingetragenen Steuersatz auswählen")

            Exit Sub
        End If

        If cbkat.Text = "" Then
            cbkat.Text = "ohne Kategorie"
        End If

        Dim neuepreisgrup As Double = 0
        Dim bruttotx As Double = 0

        ' bruttotx is the gross factor, so a rate of 19 gives 1.19. At rate 0 it stays 0 and is
        ' never used as a divisor.
        If SteuergruppeComboBox.Text > 0 Then
            bruttotx = (SteuergruppeComboBox.Text / 100) + 1
        End If


        ' When CheckBox2 is checked, the entered price is treated as gross and converted to net,
        ' so 119 at 19 % is stored as 100. Otherwise the price is stored as entered. In every
        ' branch, a price that is not numeric stops the save with a message.
        If CheckBox2.Checked = True Then
            If SteuergruppeComboBox.Text > 0 Then
                Try
                    neuepreisgrup = PreisgruppeComboBox.Text / bruttotx

                Catch ex As Exception
                    MsgBox("Fehler beim Preis. Bitte kontrollieren Sie den Preis.")
                    Exit Sub
                End Try

            Else
                Try
                    neuepreisgrup = PreisgruppeComboBox.Text
                Catch ex As Exception
                    MsgBox("Fehler beim Preis. Bitte kontrollieren Sie den Preis.")
                    Exit Sub
                End Try
            End If
        Else
            Try
                neuepreisgrup = PreisgruppeComboBox.Text
            Catch ex As Exception
                MsgBox("Fehler beim Preis. Bitte kontrollieren Sie den Preis.")
                Exit Sub
            End Try

        End If

        If IDTextBox.Text = "" Then


            ' For the mysql setting, the grids are first reloaded from the database. The article
            ' number is then replaced by the highest value in column 2 plus one, so the number in
            ' the box before this point is not the one inserted.
            If pw.sqlauswahl = "mysql" Then

                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from artikel order by id DESC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myDataSet1 As New DataSet
                myOleDbDataAdapter.Fill(myDataSet1, "artikel")

                DataGridView1.DataSource = myDataSet1
                DataGridView1.DataMember = "artikel"

                ' Column 5 of the grid is shown with two decimals. This assumes the column order
                ' that select * returns for artikel.
                DataGridView1.Columns(5).DefaultCellStyle.Format = "N2"

                ' Form3's grid is only rebound when that form is open. The Form1 grids are always
                ' rebound, and all of them share the same DataSet instance.
                If FormIsLoaded("form3") = True Then
                    Form3.DataGridView1.DataSource = myDataSet1
                    Form3.DataGridView1.DataMember = "artikel"
                End If

                Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myDataSet1
                Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"


                Form1.UserInventur2.ArtikelDataGridView.DataSource = myDataSet1
                Form1.UserInventur2.ArtikelDataGridView.DataMember = "artikel"

                Form1.Ucreparatur1.dgvartikel.DataSource = myDataSet1
                Form1.Ucreparatur1.dgvartikel.DataMember = "artikel"

                Application.DoEvents()

                Try
                    Dim i As Integer
                    Dim numbers(DataGridView1.Rows.Count) As Integer
                    For i = 0 To DataGridView1.Rows.Count - 1
                        numbers(i) = DataGridView1.Item(2, i).Value
                    Next
                    Array.Sort(numbers)
                    Dim Max As String = numbers.Max + 1
                    ArtikelnummerTextBox.Text = Max
                Catch ex As Exception

                End Try

            End If


            Try

                ' The "do not reduce stock" flag is stored as the string "1" when checked and as
                ' an empty string otherwise.
                Dim keinwbabziehen As String = ""
                If cbkeinwarenbestandabziehen.Checked = True Then
                    keinwbabziehen = "1"
                End If

                con.Open()
                cmd.Parameters.Clear()
                ' Every value is passed as text, including the net price and the stock, which are
                ' converted back with CStr. Turning that text into the column types is left to the
                ' provider.
                AddParameter("@artikel", ArtikelTextBox.Text)
                AddParameter("@artikelnummer", ArtikelnummerTextBox.Text)
                AddParameter("@beschreibung", BeschreibungTextBox.Text)
                AddParameter("@steuergruppe", SteuergruppeComboBox.Text)
                AddParameter("@preisgruppe", CStr(neuepreisgrup))
                AddParameter("@lieferantennummer", LieferantennummerTextBox.Text)
                AddParameter("@bild", BildLabel1.Text)
                AddParameter("@ekpreis", EinkaufspreisTextBox.Text)
                AddParameter("@warenbestand", CStr(bestand))
                AddParameter("@einheit", cbeinheit.Text)
                AddParameter("@ean", tbean.Text)
                AddParameter("@kategorie", cbkat.Text)
                AddParameter("@meldebestand", tbmeldebestand.Text)
                AddParameter("@keinwarenbestandabziehen", keinwbabziehen)
                cmd.CommandText = "insert into artikel (artikel, artikelnummer, beschreibung,steuergruppe,preisgruppe,lieferantennummer,bild,ekpreis,warenbestand,einheit,ean,kategorie,meldebestand,keinwarenbestandabziehen) values (@artikel, @artikelnummer, @beschreibung, @steuergruppe, @preisgruppe, @lieferantennummer, @bild, @ekpreis, @warenbestand, @einheit, @ean, @kategorie, @meldebestand, @keinwarenbestandabziehen) "

                ' The form is only cleared and ok() only called if the insert reports at least one
                ' affected row. A failed insert goes straight to the catch block below.
                Dim eingefuegt As Integer = cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                If eingefuegt > 0 Then

                    ' For the mysql setting, the arzu row with id 1 gets zu and uid reset to 0 and
                    ' the status label turns green. It opens con2 but executes through cmd. Any
                    ' error here is ignored, so the insert itself is still kept.
                    If pw.sqlauswahl = "mysql" Then
                        Try
                            con2.Open()
                            cmd.CommandText = "UPDATE arzu SET zu = '" & 0 & "',uid= '" & 0 & "'  where id = 1 "
                            cmd.ExecuteNonQuery()
                            con2.Close()
                            Form1.tslbldb.ForeColor = Color.Green
                            Form1.tslbldb.Text = "Datenbank OK"
                        Catch ex As Exception
                            con2.Close()
                        End Try
                    End If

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
                    cbkeinwarenbestandabziehen.Checked = False
                    lblbruttowert.Text = "0,00 €"

                    ok()
                End If


                ' The reload runs after every insert that does not throw, ordered by id
                ' descending, so the newest article appears first in every bound grid.
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from artikel order by id DESC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myDataSet As New DataSet
                myOleDbDataAdapter.Fill(myDataSet, "artikel")

                DataGridView1.DataSource = myDataSet
                DataGridView1.DataMember = "artikel"

                DataGridView1.Columns(5).DefaultCellStyle.Format = "N2"

                If FormIsLoaded("form3") = True Then
                    Form3.DataGridView1.DataSource = myDataSet
                    Form3.DataGridView1.DataMember = "artikel"
                End If

                Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myDataSet
                Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"


                Form1.UserInventur2.ArtikelDataGridView.DataSource = myDataSet
                Form1.UserInventur2.ArtikelDataGridView.DataMember = "artikel"

                Form1.Ucreparatur1.dgvartikel.DataSource = myDataSet
                Form1.Ucreparatur1.dgvartikel.DataMember = "artikel"

                Application.DoEvents()
                con.Close()


            Catch ex As Exception
                con.Close()

                MsgBox("Wahrscheinlich wurde ein neuer Artikel angelegt mit einer Artikelnummer die schon vorhanden ist. Ändern Sie den alten Artikel oder benutzen Sie eine andere Artikelnummer." & vbNewLine & vbNewLine & "Genaue Fehlermeldung:" & vbNewLine & ex.Message)
            End Try

        Else
            ' The update path writes each column with its own UPDATE statement. The ID is
            ' concatenated into the SQL, and the single @wert parameter is cleared and added again
            ' for each statement. No transaction is used, so a failure part way through leaves the
            ' columns written before it already changed.
            Dim uid As Integer = IDTextBox.Text
            Try

                con.Open()

                cmd.Parameters.Clear()
                AddParameter("@wert", ArtikelTextBox.Text)
                cmd.CommandText = "UPDATE artikel SET Artikel = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", ArtikelnummerTextBox.Text)
                cmd.CommandText = "UPDATE artikel SET Artikelnummer = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", BeschreibungTextBox.Text)
                cmd.CommandText = "UPDATE artikel SET Beschreibung = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", SteuergruppeComboBox.Text)
                cmd.CommandText = "UPDATE artikel SET Steuergruppe = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", CStr(neuepreisgrup))
                cmd.CommandText = "UPDATE artikel SET Preisgruppe = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()


                cmd.Parameters.Clear()
                AddParameter("@wert", LieferantennummerTextBox.Text)
                cmd.CommandText = "UPDATE artikel SET Lieferantennummer = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", BildLabel1.Text)
                cmd.CommandText = "UPDATE artikel SET Bild = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", cbkat.Text)
                cmd.CommandText = "UPDATE artikel SET kategorie = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()


                cmd.Parameters.Clear()
                AddParameter("@wert", EinkaufspreisTextBox.Text)
                cmd.CommandText = "UPDATE artikel SET ekpreis = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", CStr(bestand))
                cmd.CommandText = "UPDATE artikel SET warenbestand = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", cbeinheit.Text)
                cmd.CommandText = "UPDATE artikel SET einheit = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", tbean.Text)
                cmd.CommandText = "UPDATE artikel SET ean = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                cmd.Parameters.Clear()
                AddParameter("@wert", tbmeldebestand.Text)
                cmd.CommandText = "UPDATE artikel SET meldebestand = @wert  where ID = " & uid & ""
                cmd.ExecuteNonQuery()

                Dim keinwbabziehen As String = ""
                If cbkeinwarenbestandabziehen.Checked = True Then
                    keinwbabziehen = "1"
                End If

                cmd.Parameters.Clear()
                AddParameter("@wert", keinwbabziehen)
                cmd.CommandText = "UPDATE artikel SET keinwarenbestandabziehen = @wert  where ID = " & uid & ""



                ' Only the row count of this last statement, the flag column, decides whether
                ' okakt() is called.
                Dim geaendert As Integer = cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                If geaendert > 0 Then
                    okakt()
                End If

                Application.DoEvents()

                ' After an update the grids are reloaded ordered by article name rather than by
                ' id. Form3's grid is rebound here without checking whether that form is loaded.
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from artikel order by Artikel ASC"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myDataSet As New DataSet
                myOleDbDataAdapter.Fill(myDataSet, "artikel")


                DataGridView1.DataSource = myDataSet
                DataGridView1.DataMember = "artikel"
                DataGridView1.Columns(5).DefaultCellStyle.Format = "N2"

                Form3.DataGridView1.DataSource = myDataSet
                Form3.DataGridView1.DataMember = "artikel"

                Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myDataSet
                Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"

                Form1.UserInventur2.ArtikelDataGridView.DataSource = myDataSet
                Form1.UserInventur2.ArtikelDataGridView.DataMember = "artikel"

                Form1.Ucreparatur1.dgvartikel.DataSource = myDataSet
                Form1.Ucreparatur1.dgvartikel.DataMember = "artikel"

                con.Close()


            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try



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
            lblbruttowert.Text = "0,00 €"


        End If

        ' Runs after both paths and after any that stopped early inside a catch. It resets the two
        ' text boxes' colours, refreshes the article count and puts focus back on TextBox1.
        TextBox1.BackColor = Color.White
        TextBox2.BackColor = Color.White

        Try
            lblartikelanzahl.Text = "(" + DataGridView1.Rows.Count.ToString + " Artikel)"
        Catch ex As Exception

        End Try
        TextBox1.Focus()

    End Sub


    ''' <summary>
    ''' Clears every input field and proposes the next article number, using the same
    ''' highest-plus-one rule over grid column 2 as the save handler. An empty grid gives "1",
    ''' because the single array slot stays 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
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
        lblbruttowert.Text = "0,00 €"
        Try
            Dim i As Integer
            Dim numbers(DataGridView1.Rows.Count) As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                numbers(i) = DataGridView1.Item(2, i).Value
            Next
            Array.Sort(numbers)
            Dim Max As String = numbers.Max + 1
            ArtikelnummerTextBox.Text = Max
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes an article after a Yes/No confirmation. The confirmation text is built from the form
    ''' fields. However, the row that is deleted is chosen by the ID in cell 0 of the grid's current
    ''' row, so the form and the current row must refer to the same article.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        If IDTextBox.Text = "" Then
            MsgBox("Zu löschen erst einen Artikel auswählen.")
        Else
            Dim result As MsgBoxResult
            result = MsgBox("Soll folgender Artikel wirklich gelöscht werden?" & vbNewLine & "Artikelnummer: " & ArtikelnummerTextBox.Text & vbNewLine & ArtikelTextBox.Text & "   " & PreisgruppeComboBox.Text & " €  ", MsgBoxStyle.YesNo, "Artikel löschen?")
            If result = MsgBoxResult.No Then
                Exit Sub
            End If


            sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath &= "\"
            End If
            dbfile = sAppPath & "db.sdf"

            Try
                con.Open()

                cmd.Parameters.Clear()
                ' The ID is concatenated into the SQL. If no row is current, CurrentRow is
                ' Nothing, the resulting exception is shown as a message, and nothing is deleted.
                cmd.CommandText = "delete from artikel where ID = " & DataGridView1.CurrentRow.Cells(0).Value.ToString & ""
                If cmd.ExecuteNonQuery() > 0 Then
                    MsgBox("Artikel wurde gelöscht.")
                End If

                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try


            ' The reload runs whether or not the delete succeeded, and it sits outside the Try, so
            ' a failure here is not caught in this handler. Binding Form3's grid may fail and is
            ' ignored, and the inventory and repair grids are not rebound here.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from artikel order by Artikel ASC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            Dim myDataSet As New DataSet
            myOleDbDataAdapter.Fill(myDataSet, "artikel")

            DataGridView1.DataSource = myDataSet
            DataGridView1.DataMember = "artikel"
            Try
                Form3.DataGridView1.DataSource = myDataSet
                Form3.DataGridView1.DataMember = "artikel"
            Catch ex As Exception

            End Try

            Form1.Ucauftragzwei.ArtikelDataGridView.DataSource = myDataSet
            Form1.Ucauftragzwei.ArtikelDataGridView.DataMember = "artikel"
        End If


        ' Button2.PerformClick clears the form and proposes a number. The lines after it clear the
        ' same fields again, so the article number box ends up empty. This part also runs when no
        ' article was selected.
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
        cbkeinwarenbestandabziehen.Checked = False
        lblbruttowert.Text = "0,00 €"

        Try
            lblartikelanzahl.Text = "(" + DataGridView1.Rows.Count.ToString + " Artikel)"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Creates the parameter through cmd.CreateParameter, so it matches the ADO.NET provider behind
    ''' cmd, whichever connection type that is. The value is stored as given, and the parameter is
    ''' appended to cmd.Parameters, so duplicate names build up unless the caller clears the
    ''' collection first.
    ''' </summary>
    Private Sub AddParameter(ByVal name As String, ByVal value As Object)
        Dim p As DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = value
        cmd.Parameters.Add(p)
    End Sub

End Class
