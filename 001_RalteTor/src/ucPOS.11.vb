' Runs the point-of-sale screen's article search, article selection and cash-drawer opening
' against the local database through the shared command, connection and reader fields. Typing in
' the global filter reloads the article grid, and clicking a row loads that article's price, tax,
' stock and picture into the entry controls. The drawer-opening click writes a cash-book entry,
' builds an ESC/POS receipt with signature lines, reads the drawer pin and pulse times for this
' terminal, and sends the bytes to the chosen receipt printer. Every query opens and closes the
' shared connection itself, so calls must not overlap.
Imports RalteTor.BonPrinterUtilities
Imports System.Data.OleDb
Imports System.Data.SqlServerCe

Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds a provider-neutral parameter from the shared command and appends it, so callers must
    ''' clear cmd.Parameters first or old values stay bound.
    ''' </summary>
    Private Sub ParameterHinzufuegen(ByVal name As String, ByVal wert As Object)
        Dim p As System.Data.Common.DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = wert
        cmd.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' With an empty filter the Panel4 results view is hidden and the full article list is
    ''' reloaded. Otherwise the article-number box is cleared and the grid is filtered by the typed
    ''' text.
    ''' </summary>
    Private Sub globalerartikelfilter_TextChanged(sender As Object, e As EventArgs) Handles globalerartikelfilter.TextChanged
        If globalerartikelfilter.Text = "" Then
            Panel4.Visible = False
        Else
            tbartnr.Text = ""

            Panel4.Visible = True
        End If

        dgv2.Visible = False

        Dim sAppPath As String
        Dim dbPfad As String
        'pruefen ob AppPath mit \ endet und ggf. \ anhaengen
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' GetDirectoryName returns no trailing separator except at a drive root, so the check adds
        ' exactly one: "C:\Kasse" becomes "C:\Kasse\db.sdf".
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        'filenamen zu arbeitsverzeichnis hinzufuegen
        dbPfad = sAppPath + "db.sdf"


        ' The second grid is only shown when this terminal's row in kasselokal has tabellenansicht
        ' set. If several rows match, the last one read wins, and with no row or a NULL value it
        ' stays hidden.
        If globalerartikelfilter.Text = "" Then
            Dim nur_favos As Boolean = False
            Try
                cmd.Parameters.Clear()
                ' If() passes an empty string when lokaleid is Nothing, so the query simply
                ' matches no row instead of binding a null.
                ParameterHinzufuegen("@pid", If(lokaleid, ""))
                cmd.CommandText = "select * from kasselokal where pid=@pid"
                con.Open()
                reader = cmd.ExecuteReader()
                Do While reader.Read()
                    If Not (IsDBNull(reader("tabellenansicht"))) Then
                        nur_favos = CType(reader("tabellenansicht"), Boolean)
                    End If

                Loop


                reader.Close()

                con.Close()
            Catch ex As Exception
                reader.Close()
                con.Close()

                ' On a read failure the method returns before reloading the grid, so the article
                ' list keeps its previous contents.
                MsgBox("Fehler: " & ex.Message + ex.StackTrace)
                Exit Sub
            End Try

            If nur_favos = True Then
                dgv2.Visible = True

            Else
                dgv2.Visible = False

            End If

            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                myOleDbSelectCommand.CommandText = "select * from artikel"
                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                ' A new DataSet is filled on each change and rebound, replacing the previous rows
                ' rather than merging with them.
                Dim myData = New DataSet()
                myOleDbDataAdapter.Fill(myData, "artikel")
                ArtikelDataGridView.DataSource = myData
                ArtikelDataGridView.DataMember = "artikel"

                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)

            End Try
        Else
            Try
                Application.DoEvents()
                con.Open()
                myOleDbSelectCommand.Connection = con
                ' The same text is matched as a substring in eight columns joined with OR. Each
                ' single quote is doubled so it stays inside the SQL literal, e.g. O'Neil becomes
                ' O''Neil.
                myOleDbSelectCommand.CommandText = "select * from artikel where Artikel like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or Artikelnummer like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or Beschreibung like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or Preisgruppe like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or ean like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or einheit like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or Lieferantennummer like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%' or Warenbestand like '%" & globalerartikelfilter.Text.Replace("'", "''") & "%'"

                myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
                Dim myData = New DataSet()
                myOleDbDataAdapter.Fill(myData, "artikel")
                ArtikelDataGridView.DataSource = myData
                ArtikelDataGridView.DataMember = "artikel"

                con.Close()
            Catch ex As Exception
                con.Close()
                ' Clearing the filter raises this handler again with empty text, which reloads the
                ' unfiltered list after the error.
                globalerartikelfilter.Text = ""
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ArtikelDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArtikelDataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Loads the clicked article into the entry controls. Everything is first blanked and hidden,
    ''' so no value from the previously selected article remains if the new row lacks a column.
    ''' </summary>
    Private Sub ArtikelDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles ArtikelDataGridView.CellMouseClick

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
        PictureBox1.ImageLocation = ""

        tbartikel.Text = ""
        tbbeschreibung.Text = ""
        tbgeld.Text = ""
        Label26.Visible = False
        Label23.Visible = False
        Label28.Visible = False
        cbrabatt.Visible = False


        Dim preisgruppe As Double
        Dim mwst0 As Double
        preisgruppe = 0
        mwst0 = 0

        'pruefen ob AppPath mit \ endet und ggf. \ anhaengen
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath + "\"
        End If
        'filenamen zu arbeitsverzeichnis hinzufuegen
        dbfile = sAppPath + "db.sdf"

        Try
            Application.DoEvents()
            cmd.Parameters.Clear()
            ' Cell 0 of the current row is taken as the article ID. The click's row index is not
            ' used.
            ParameterHinzufuegen("@id", ArtikelDataGridView.CurrentRow.Cells(0).Value.ToString)
            cmd.CommandText = "select * from artikel where ID = @id"
            con.Open()
            reader = cmd.ExecuteReader()

            Do While reader.Read()


                ' Each column is read in its own Try, so a failed cast on one field leaves the
                ' other fields filled.
                Try
                    If Not (IsDBNull(reader("Bild"))) Then
                        PictureBox1.ImageLocation = CType(reader("Bild"), String)

                    End If

                Catch ex As Exception

                End Try

                Try
                    If Not (IsDBNull(reader("id"))) Then
                        lblartikelid.Text = CStr(CInt(reader("id")))

                    End If

                Catch ex As Exception

                End Try

                Try
                    If Not (IsDBNull(reader("Artikel"))) Then
                        tbartikel.Text = CType(reader("Artikel"), String)
                        Dim artikelname As String = CType(reader("Artikel"), String)

                    End If

                Catch ex As Exception

                End Try
                Try
                    If Not (IsDBNull(reader("Beschreibung"))) Then
                        tbbeschreibung.Text = CType(reader("Beschreibung"), String)

                    End If

                Catch ex As Exception

                End Try

                Try
                    If Not (IsDBNull(reader("Preisgruppe"))) Then
                        ' Preisgruppe is used as the net unit price in the total below. A failed
                        ' conversion falls back to 0.
                        preisgruppe = CType(reader("Preisgruppe"), Double)


                    End If

                Catch ex As Exception
                    preisgruppe = 0
                End Try

                Try
                    If Not (IsDBNull(reader("Steuergruppe"))) Then
                        ' Steuergruppe is read as a whole-number tax percentage and also shown in
                        ' lblmwst, which keeps "0" when the value is NULL.
                        mwst0 = CType(reader("Steuergruppe"), Integer)
                        lblmwst.Text = mwst0.ToString


                    End If

                Catch ex As Exception
                    mwst0 = 0
                End Try

                Try
                    If Not (IsDBNull(reader("Artikelnummer"))) Then
                        lblartikelnummer.Text = CType(reader("Artikelnummer"), String)
                    End If
                Catch ex As Exception

                End Try

                Try
                    If Not (IsDBNull(reader("Warenbestand"))) Then
                        lblbestand.Text = CType(reader("Warenbestand"), String)

                    End If

                Catch ex As Exception

                End Try

                Try
                    If Not (IsDBNull(reader("EKPreis"))) Then
                        ' Formatted as currency with two decimals in the current culture.
                        lblek.Text = CType(CType(reader("EKPreis"), Double).ToString("c2"), String)

                    End If

                Catch ex As Exception

                End Try

                ' Gross price is net plus net times rate / 100. For example, 10 and 19 give 1.90 +
                ' 10 = 11.90, shown as "11.90" or "11,90" depending on culture. The quantity is
                ' reset to 1.
                tbgeld.Text = ((preisgruppe * mwst0 / 100) + preisgruppe).ToString("n2")
                tbanzahl.Text = "1"

            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            MsgBox(ex.Message)
            Exit Sub
        End Try

        Panel4.Visible = False
        ' The filter is checked before it is cleared below, so the price and quantity controls
        ' only appear when the row was picked from a filtered search.
        If globalerartikelfilter.Text = "" Then
            'nix
        Else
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

        Application.DoEvents()
        ' Clearing the filter re-runs the TextChanged handler, which reloads the full article list
        ' and rereads the favourites setting.
        globalerartikelfilter.Text = ""
    End Sub

    Private Sub tbartnr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbartnr.KeyPress

        Dim KeyAscii As Integer = Microsoft.VisualBasic.Asc(e.KeyChar)

        ' Only the digits 0–9 (codes 48–57) and Backspace (8) pass. Any other key, such as "a"
        ' (97), is marked handled and never reaches the box.
        If KeyAscii < 48 OrElse KeyAscii > 57 Then

            If KeyAscii = 8 Then 'die 8 steht für eine Backspace

            Else

                e.Handled = True

            End If


        End If

    End Sub

    Private Sub tbartnr_LostFocus(sender As Object, e As EventArgs) Handles tbartnr.LostFocus
        pntastatur.Visible = False

    End Sub



    Private Sub tbartnr_TextChanged(sender As Object, e As EventArgs) Handles tbartnr.TextChanged

    End Sub



    ''' <summary>
    ''' Button7 is hidden exactly while cbausgabe is checked.
    ''' </summary>
    Private Sub cbausgabe_CheckedChanged(sender As Object, e As EventArgs) Handles cbausgabe.CheckedChanged
        'prüfen, ob cbausgabe Checked ist
        If cbausgabe.Checked = True Then
            Button7.Visible = False

        End If
        If cbausgabe.Checked = False Then
            Button7.Visible = True


        End If
    End Sub

    ''' <summary>
    ''' Opens the cash drawer for a new shift. It needs both a printer and a cashier label filled,
    ''' then asks for confirmation before writing anything.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If lbldrucker.Text = "" Or lblkassierer.Text = "" Then
            MsgBox("Bitte einen Kassierer und einen Bondrucker angeben.")
            Exit Sub
        End If

        If MsgBox("Kasse öffnen?", MsgBoxStyle.YesNo, "Kassenöffnung") = MsgBoxResult.No Then
            Exit Sub
        End If


        Dim datum As Date
        datum = Now

        cmd.Parameters.Clear()
        ' The shared parameters object is rebound to @datum and added after the Clear. @datum
        ' fills both the datum and kasseaufdate columns, so the two times are equal.
        parameters.ParameterName = "@datum"
        parameters.Value = datum
        cmd.Parameters.Add(parameters)
        ParameterHinzufuegen("@kassierer", lblkassierername.Text)
        ParameterHinzufuegen("@pid", If(lokaleid, ""))
        Try

            con.Open()
            ' The entry carries "Kassenöffnung" as both bon number and article, every amount as
            ' '0', and an empty payment type. If the insert fails, only a message is shown and the
            ' receipt is still printed.
            cmd.CommandText = "insert into kassenbuch (datum, kassenbonnummer,Artikel,preis,anzahl,gesamtnetto,gesamtbrutto,gesamtsteuer1,gesamtsteuer2,gesamtsteuer3,kasseaufdate, kassierer,zahlart,kassenbestand,pid) values (@datum,'Kassenöffnung','Kassenöffnung','0','0','0','0','0','0','0',@datum,@kassierer,  '" & "','0',@pid) "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)

        End Try
        'bongenerator starten
        Dim bon As New BonPrinterUtilities.EscPosPrinter()
        ' The code page is set before any text is written, so the receipt's characters go out in
        ' that page.
        bon.SetCodepage(EscPosPrinter.PrinterCodepage.Cp1252)
        bon.SetAlignment(EscPosPrinter.Alignment.Left)
        bon.SetFontSize(1, 1)
        bon.SetAlignment(EscPosPrinter.Alignment.Center)

        bon.WriteLine("Kassenöffnung")
        bon.SetFontSize(0, 0)

        Dim mitarbeitername As String = ""
        ' The employee name comes from the users row matching the logged-in user shown in Form1's
        ' status label. A failure is ignored, and the receipt then shows an empty name.
        Try

            cmd.Parameters.Clear()
            ParameterHinzufuegen("@user", Form1.tsslbluser.Text)
            cmd.CommandText = "select * from users  where users= @user "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()

                If Not (IsDBNull(reader("rgname"))) Then
                    mitarbeitername = CType(reader("rgname"), String)

                End If

            Loop
            reader.Close()
            con.Close()
        Catch
            If reader IsNot Nothing Then reader.Close()
            con.Close()
        End Try


        bon.WriteLine("Mitarbeiter: " & mitarbeitername)

        bon.WriteLine(datum.ToString & " Uhr")
        bon.WriteLine()
        bon.WriteLine()
        ' Three underlined blank lines with spacing, followed by extra feeds so the last line
        ' clears the cutter before CutPaper.
        bon.WriteLine("___________________________________")
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine("___________________________________")
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine("___________________________________")
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine()
        bon.WriteLine()

        bon.CutPaper(True)
        ' Defaults used when no kassenlade row exists for this terminal: pin "2", and on/off times
        ' of 0.
        Dim kassenladepin As String = "2"
        Dim impulse As Boolean = True
        Dim kassenontime As Byte
        Dim kassenofftime As Byte


        'wenn Kasse über Draht hängt
        Try
            cmd.Parameters.Clear()
            ParameterHinzufuegen("@terminalid", If(lokaleid, ""))
            cmd.CommandText = "select * from kassenlade where terminalid=@terminalid "
            con.Open()
            reader = cmd.ExecuteReader()
            ' When several rows match the terminal, each column keeps the value from the last row
            ' where it is not NULL.
            Do While reader.Read()

                If Not (IsDBNull(reader("pin"))) Then
                    kassenladepin = CType(reader("pin"), String)

                End If

                If Not (IsDBNull(reader("ontime"))) Then
                    kassenontime = CType(reader("ontime"), Byte)

                End If


                If Not (IsDBNull(reader("offtime"))) Then
                    kassenofftime = CType(reader("offtime"), Byte)

                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            MsgBox(ex.Message)
        End Try

        ' Pin text "2" sends the pulse with impulse False. Any other stored pin text sends it with
        ' True.
        If kassenladepin = "2" Then
            impulse = False


        End If


        'öffnet Kasse
        bon.SendDrawerKickoutPulse(impulse, kassenontime, kassenofftime)
        'drucken
        Dim s As Byte() = bon.GetCurrentBuffer
        Dim drucker As String = lbldrucker.Text
        Try
            Using Printer As RawPrinter = New RawPrinter(drucker)
                Using Doc As RawPrinter.RawDocumentStream = Printer.CreateDocument("Kassenbon")
                    Doc.Write(s, 0, s.Length)
                End Using
            End Using
        Catch

            ' Any failure while opening the printer or writing the document shows this same
            ' message.
            MsgBox("Bitte wählen Sie einen passenden Bon-Drucker.")
        End Try

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        ' Clears whichever input box the tastatur field currently names. Values other than the
        ' four listed do nothing.
        If tastatur = "geld" Then
            tbgeld.Text = ""
        ElseIf tastatur = "anzahl" Then
            tbanzahl.Text = ""

        ElseIf tastatur = "kundengeld" Then
            tbkundengeld.Text = ""
        ElseIf tastatur = "ean" Then
            tbartnr.Text = ""
        End If

    End Sub

    Private Sub Button13_LostFocus(sender As Object, e As EventArgs) Handles Button13.LostFocus

        pntastatur.Visible = False

    End Sub

    ''' <summary>
    ''' The on-screen keypad panel is shown on press only in touch mode, and it is hidden again when
    ''' the button loses focus.
    ''' </summary>
    Private Sub Button13_MouseDown(sender As Object, e As MouseEventArgs) Handles Button13.MouseDown

        If touch = True Then

            pntastatur.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reads this terminal's drawer pin and pulse times, using the same defaults and last-row-wins
    ''' rule as the drawer-opening click.
    ''' </summary>
    Private Sub kasseauf()
        Dim kassenladepin As String = "2"
        Dim kassenontime As Byte
        Dim kassenofftime As Byte
        Try
            Application.DoEvents()
            cmd.Parameters.Clear()
            ParameterHinzufuegen("@terminalid", If(lokaleid, ""))
            cmd.CommandText = "select * from kassenlade where terminalid=@terminalid "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()

                If Not (IsDBNull(reader("pin"))) Then
                    kassenladepin = CType(reader("pin"), String)

                End If

                If Not (IsDBNull(reader("ontime"))) Then
                    kassenontime = CType(reader("ontime"), Byte)

                End If


                If Not (IsDBNull(reader("offtime"))) Then
                    kassenofftime = CType(reader("offtime"), Byte)

                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            reader.Close()
            con.Close()

            MsgBox(ex.Message)
        End Try

        If kassenladepin = "2" Then


        End If

    End Sub

    ''' <summary>
    ''' Colours cells 1, 3, 5 and 9 of a row in the settings grid pale green when its cell 3 text
    ''' equals its cell 5 text. Every row needs non-Nothing values in cells 3 and 5, or ToString
    ''' throws.
    ''' </summary>
    Private Sub farbe()
        Dim kassenladepin As String = "2"
        For z = 0 To Form1.UcPOSEinstellungen1.DataGridView1.RowCount - 1

            Dim spalte3 As String = Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(3).Value.ToString
            kassenladepin = Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(5).Value.ToString
            If spalte3 = kassenladepin Then
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(3).Style.BackColor = System.Drawing.Color.PaleGreen
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(5).Style.BackColor = System.Drawing.Color.PaleGreen
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(9).Style.BackColor = System.Drawing.Color.PaleGreen
                Form1.UcPOSEinstellungen1.DataGridView1.Rows(z).Cells(1).Style.BackColor = System.Drawing.Color.PaleGreen

            End If

        Next
    End Sub

    ''' <summary>
    ''' Only processes pending window messages. A double-click has no other effect here.
    ''' </summary>
    Private Sub Button5_DoubleClick(sender As Object, e As EventArgs) Handles Button5.DoubleClick
        Application.DoEvents()
    End Sub

    Private Sub Button7_DoubleClick(sender As Object, e As EventArgs) Handles Button7.DoubleClick
        Application.DoEvents()
    End Sub


End Class
