' A user control for viewing, creating and deleting customer records kept in SQL Server Compact
' database files in the executable's folder. Typing a four- or five-character postal code looks up
' place names in plz.sdf and offers them in the city combo box. Clicking a grid row copies that
' customer into the form and remembers its ID in geladeneKundeID, which the delete handler later
' uses before reloading the grids here and on the other forms. The new-customer handler clears the
' form and proposes a number from the highest stored number and a configured start value. All
' handlers share con, cmd and reader, so each opens con itself and closes it again before another
' handler can open it.
Imports System.Data.SqlServerCe
Partial Public Class uckundenverwaltung
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' ID cell value of the customer last loaded by DataGridView1_CellMouseClick; Button2_Click
    ''' deletes the row with this ID. It is Object because it holds the raw grid cell value, and it
    ''' stays Nothing until a row has been loaded.
    ''' </summary>
    Friend geladeneKundeID As Object

    ''' <summary>
    ''' Any non-empty text enables Button4; clearing the text does not disable it again. Exactly one
    ''' lookup branch can run, because a length of five uses table plz and a length of four uses
    ''' table plzat, both in plz.sdf.
    ''' </summary>
    Private Sub PLZTextBox_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles PLZTextBox.TextChanged

        If PLZTextBox.Text = "" Then
        Else
            Button4.Enabled = True
        End If
        ' Five characters: every matching row adds its place name to the combo list, and the name
        ' from the last row becomes the shown text. For example, a code shared by two places lists
        ' both and shows the second.
        If PLZTextBox.Text.Length = 5 Then
            Dim knr As String = PLZTextBox.Text
            Dim newname As String = ""
            ' Cleared first so the list holds only the places for the code just typed, not those
            ' of an earlier code.
            StadtTextBox.Items.Clear()
            ' The database path is built from the executable's folder, with a backslash added when
            ' the folder path lacks one.
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath = sAppPath & "\"
            End If
            dbfile = sAppPath & "plz.sdf"
            cmd5 = New SqlCeCommand
            con5 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<password>'")
            ' This second constructor binds the command to con5; its real query text is set inside
            ' the Try.
            cmd5 = New SqlCeCommand(cmd5.CommandText, con5)
            Try
                cmd5.CommandText = "select * from plz where plz= @plz"
                ' Passing the code as a parameter leaves its quoting to the provider rather than
                ' to string building.
                cmd5.Parameters.AddWithValue("@plz", knr)
                con5.Open()
                reader5 = cmd5.ExecuteReader()
                Do While reader5.Read
                    ' A row with a null place name reuses the previous name, or the empty string
                    ' for the first row, so the list can get a repeated or empty entry.
                    If Not IsDBNull(reader5("ort")) Then
                        newname = reader5("ort")
                    End If
                    StadtTextBox.Items.Add(newname)
                Loop
                ' With no matching rows newname is still "", so the city text is cleared.
                StadtTextBox.Text = newname
                reader5.Close()
                con5.Close()
            Catch ex2 As Exception
                If reader5 IsNot Nothing Then reader5.Close()
                con5.Close()
            End Try

        End If

        ' Four characters: the same lookup, but against table plzat.
        If PLZTextBox.Text.Length = 4 Then
            'PLZ vorhanden
            Dim knr As String = PLZTextBox.Text
            Dim newname As String = ""
            StadtTextBox.Items.Clear()
            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath = sAppPath & "\"
            End If
            dbfile = sAppPath & "plz.sdf"
            cmd5 = New SqlCeCommand
            con5 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<password>'")
            cmd5 = New SqlCeCommand(cmd5.CommandText, con5)
            Try
                cmd5.CommandText = "select * from plzat where plz= @plz"
                cmd5.Parameters.AddWithValue("@plz", knr)
                con5.Open()
                reader5 = cmd5.ExecuteReader()
                Do While reader5.Read
                    If Not IsDBNull(reader5("ort")) Then
                        newname = reader5("ort")
                    End If
                    StadtTextBox.Items.Add(newname)
                Loop
                StadtTextBox.Text = newname
                reader5.Close()
                con5.Close()
            Catch ex2 As Exception
                con5.Close()
                reader5.Close()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class attaches it to a control. It resets the
    ''' basic address fields to blank, discount to 0 and price group to 1, and disables Button4 and
    ''' Button1. AngelegtDateTimePicker.Update only redraws the picker and keeps its date.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As System.Object, e As System.EventArgs)

        KundennummerTextBox.Text = ""
        FirmaTextBox.Text = ""
        NachnameTextBox.Text = ""
        VornameTextBox.Text = ""
        StrasseTextBox.Text = ""
        HausnummerTextBox.Text = ""
        PLZTextBox.Text = ""
        StadtTextBox.Text = ""
        LandTextBox.Text = ""
        ZusatzTextBox.Text = ""
        TelefonTextBox.Text = ""
        FaxTextBox.Text = ""
        EMailTextBox.Text = ""
        InternetTextBox.Text = ""
        LAStrasseTextBox.Text = ""
        LAHausnummerTextBox.Text = ""
        LAPLZTextBox.Text = ""
        LAStadtTextBox.Text = ""
        LALandTextBox.Text = ""
        LAZusatzTextBox.Text = ""
        SonstigesTextBox.Text = ""
        RabattTextBox.Text = "0"
        PreisgruppeComboBox.Text = "1"
        AngelegtDateTimePicker.Update()
        Button4.Enabled = False
        Button1.Enabled = False
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Has no Handles clause here. It loads the customer whose ID is in the first cell of the
    ''' current grid row and enables both buttons.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        Button4.Enabled = True
        Button1.Enabled = True

        Dim sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        Dim dbfile = sAppPath & "db" & ".sdf"
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from kunden where ID = @id"
            ' cmd is shared with other handlers, so earlier parameters are removed before @id is
            ' added.
            cmd.Parameters.Clear()
            ' The ID is stored before the query runs, so Button2_Click deletes this row even if
            ' loading its fields fails below.
            geladeneKundeID = DataGridView1.CurrentRow.Cells(0).Value
            cmd.Parameters.AddWithValue("@id", geladeneKundeID)
            con.Open()
            reader = cmd.ExecuteReader()
            ' The reader has already executed, so clearing the parameters now does not affect it.
            cmd.Parameters.Clear()
            ' Each non-null column overwrites its field and a null column leaves the field
            ' unchanged, so a null here can show the value of the customer loaded before. If
            ' several rows match, the last one read wins.
            Do While reader.Read

                If IsDBNull(reader("Kundennummer")) Then
                Else
                    KundennummerTextBox.Text = reader("Kundennummer")
                End If
                If IsDBNull(reader("firma")) Then
                Else
                    FirmaTextBox.Text = reader("firma")
                End If
                If IsDBNull(reader("nachname")) Then
                Else
                    NachnameTextBox.Text = reader("nachname")
                End If
                If IsDBNull(reader("vorname")) Then
                Else
                    VornameTextBox.Text = reader("vorname")
                End If
                If IsDBNull(reader("strasse")) Then
                Else
                    StrasseTextBox.Text = reader("strasse")
                End If
                If IsDBNull(reader("hausnummer")) Then
                Else
                    HausnummerTextBox.Text = reader("hausnummer")
                End If
                If IsDBNull(reader("plz")) Then
                Else
                    PLZTextBox.Text = reader("plz")
                End If
                If IsDBNull(reader("stadt")) Then
                Else
                    StadtTextBox.Text = reader("stadt")
                End If
                If IsDBNull(reader("land")) Then
                Else
                    LandTextBox.Text = reader("land")
                End If
                If IsDBNull(reader("zusatz")) Then
                Else
                    ZusatzTextBox.Text = reader("zusatz")
                End If
                If IsDBNull(reader("telefon")) Then
                Else
                    TelefonTextBox.Text = reader("telefon")
                End If
                If IsDBNull(reader("fax")) Then
                Else
                    FaxTextBox.Text = reader("fax")
                End If
                If IsDBNull(reader("email")) Then
                Else
                    EMailTextBox.Text = reader("email")
                End If
                If IsDBNull(reader("Internet")) Then
                Else
                    InternetTextBox.Text = reader("Internet")
                End If
                If IsDBNull(reader("LAStrasse")) Then
                Else
                    LAStrasseTextBox.Text = reader("LAStrasse")
                End If
                If IsDBNull(reader("LAHausnummer")) Then
                Else
                    LAHausnummerTextBox.Text = reader("LAHausnummer")
                End If
                If IsDBNull(reader("LAPLZ")) Then
                Else
                    LAPLZTextBox.Text = reader("LAPLZ")
                End If
                If IsDBNull(reader("LAStadt")) Then
                Else
                    LAStadtTextBox.Text = reader("LAStadt")
                End If
                If IsDBNull(reader("LALand")) Then
                Else
                    LALandTextBox.Text = reader("LALand")
                End If
                If IsDBNull(reader("LAZusatz")) Then
                Else
                    LAZusatzTextBox.Text = reader("LAZusatz")
                End If
                If IsDBNull(reader("Preisgruppe")) Then
                Else
                    PreisgruppeComboBox.Text = reader("Preisgruppe")
                End If
                If IsDBNull(reader("Rabatt")) Then
                Else
                    RabattTextBox.Text = reader("Rabatt")
                End If
                If IsDBNull(reader("Zahlungsbedingungen")) Then
                Else
                    ZahlungsbedingungenComboBox.Text = reader("Zahlungsbedingungen")
                End If
                If IsDBNull(reader("Sonstiges")) Then
                Else
                    SonstigesTextBox.Text = reader("Sonstiges")
                End If
                If IsDBNull(reader("Angelegt")) Then
                Else
                    ' The stored date is assigned directly to the picker; the picker's own range
                    ' check applies.
                    AngelegtDateTimePicker.Value = reader("Angelegt")
                End If
                If IsDBNull(reader("letzterAuftrag")) Then
                Else
                    LetzterAuftragDateTimePicker.Value = reader("letzterAuftrag")
                End If
                If IsDBNull(reader("bank")) Then
                Else
                    BankTextBox.Text = reader("bank")
                End If
                If IsDBNull(reader("blz")) Then
                Else
                    BLZTextBox.Text = reader("blz")
                End If
                If IsDBNull(reader("kontonummer")) Then
                Else
                    KontonummerTextBox.Text = reader("kontonummer")
                End If

                If IsDBNull(reader("kundennummer")) Then
                Else
                    KundennummerTextBox.Text = reader("kundennummer")
                End If
            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            ' Shows the message and stack trace; the form keeps whatever fields were filled before
            ' the error.
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try
    End Sub

    Private Sub KryptonButton2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub KryptonButton3_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts a new customer: clears every field, shows Label2 and proposes a customer number.
    ''' Label2 being visible also makes Button2_Click return without deleting.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        tbvat.Text = ""
        KundennummerTextBox.Text = ""
        FirmaTextBox.Text = ""
        NachnameTextBox.Text = ""
        VornameTextBox.Text = ""
        StrasseTextBox.Text = ""
        HausnummerTextBox.Text = ""
        PLZTextBox.Text = ""
        StadtTextBox.Text = ""
        LandTextBox.Text = ""
        ZusatzTextBox.Text = ""
        TelefonTextBox.Text = ""
        FaxTextBox.Text = ""
        EMailTextBox.Text = ""
        InternetTextBox.Text = ""
        LAStrasseTextBox.Text = ""
        LAHausnummerTextBox.Text = ""
        LAPLZTextBox.Text = ""
        LAStadtTextBox.Text = ""
        LALandTextBox.Text = ""
        LAZusatzTextBox.Text = ""
        SonstigesTextBox.Text = ""
        RabattTextBox.Text = "0"
        PreisgruppeComboBox.Text = "1"
        AngelegtDateTimePicker.Value = Now()
        BankTextBox.Text = ""
        BLZTextBox.Text = ""
        tbskonto.Text = ""
        KontonummerTextBox.Text = ""

        Label2.Visible = True
        Button4.Enabled = False
        Dim myList As List(Of Integer)
        Dim maxID As Integer
        tbvat.Text = ""
        tbanrede.Text = ""
        tbhandy.Text = ""
        tbhandy2.Text = ""
        tbfax2.Text = ""
        tbanredewq.Text = ""
        tbansprechpartner.Text = ""
        tbbaustelle.Text = ""
        tbbemerkung.Text = ""
        tbemail2.Text = ""
        tbgeburtstag.Text = ""
        tbkreditrahmen.Text = ""
        tbname2.Text = ""
        tbname3.Text = ""
        tbnation.Text = ""
        tbskonto.Text = ""
        tbtelefon2.Text = ""
        StadtTextBox.Items.Clear()


        Dim kdnrstart As Integer = 0


        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db" & ".sdf"

        'nächsten Id wert ermitteln

        KundennummerTextBox.Text = "1"

        ' Proposed number is the highest Kundennummer plus one, for example 1042 becomes 1043. On
        ' an empty table MAX gives DBNull, converting it to Integer throws, and the catch leaves
        ' "1" and makes the number editable.
        cmd.CommandText = "SELECT MAX(Kundennummer) FROM kunden"
        Try
            con.Open()
            maxID = cmd.ExecuteScalar
            con.Close()
            maxID = maxID + 1
            KundennummerTextBox.Text = maxID
        Catch ex3 As Exception
            con.Close()

            KundennummerTextBox.ReadOnly = False
        End Try

        ' Collects every ID and reads the row with the highest one. An empty table makes
        ' myList.Max throw, and the catch sets the number to 1, even if the MAX step above had
        ' succeeded.
        myList = New List(Of Integer)

        Try
            cmd.CommandText = "select * from kunden "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read
                If Not IsDBNull(reader("ID")) Then

                    myList.Add(CInt(reader("ID")))
                End If
            Loop
            reader.Close()
            con.Close()

            Dim max As Integer = myList.Max()

            cmd.CommandText = "select * from kunden where ID='" & max & "'"
            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read()

                If Not IsDBNull(reader("Kundennummer")) Then
                Else
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            KundennummerTextBox.Text = 1
        End Try
        ' Reads kdnrstart from einstellungen; if there are several rows, the last non-null value
        ' wins, and if there are none it stays 0.
        Try
            Application.DoEvents()


            cmd.CommandText = "select * from einstellungen "

            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read

                If IsDBNull(reader("kdnrstart")) Then
                Else
                    kdnrstart = reader("kdnrstart")
                End If

            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' With late binding the text is compared as a number. If the proposal is 5 and kdnrstart
        ' is 10000, the number becomes 10000. A proposal of 10043 stays as it is.
        If KundennummerTextBox.Text < kdnrstart Then
            KundennummerTextBox.Text = kdnrstart
        Else
            ' Adding 0 turns the text into a number and back, so a value like "0012" becomes "12".
            KundennummerTextBox.Text = KundennummerTextBox.Text + 0
        End If

    End Sub

    ''' <summary>
    ''' Deletes the customer last loaded from the grid after the user confirms. It then reloads the
    ''' customer list into the grids on this control and on the other forms and clears the form.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If KundennummerTextBox.Text = "" Then
            MsgBox("Zu löschen erst einen Kunden auswählen.")
        Else
            ' OrElse skips the prompt while Label2 is visible, which Button1_Click sets for a new
            ' customer, so in that mode nothing is deleted. Otherwise answering No cancels.
            If Label2.Visible OrElse MsgBox("Soll folgender Kunde wirklich gelöscht werden?" & vbCrLf & "Kundennummer: " & KundennummerTextBox.Text & vbCrLf & FirmaTextBox.Text & "   " & NachnameTextBox.Text & "   " & StadtTextBox.Text, MsgBoxStyle.YesNo, "Kunden löschen?") = MsgBoxResult.No Then
                Exit Sub
            End If

            Dim sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath = sAppPath & "\"
            End If
            Dim dbfile = sAppPath & "db" & ".sdf"
            Dim myData As DataSet

            Try
                con.Open()
                ' The row deleted is the one last loaded into the form from the grid or the
                ' customer list, matched by its ID. The customer number shown on the form is not
                ' used for this.
                cmd.CommandText = "delete from kunden where ID = @id"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@id", geladeneKundeID)
                ' The success message appears only when a row was actually removed; an ID matching
                ' no row deletes nothing and shows no message.
                If cmd.ExecuteNonQuery() > 0 Then
                    MsgBox("Kunde wurde gelöscht.")
                End If
                cmd.Parameters.Clear()
                Application.DoEvents()
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox("Es trat ein Fehler auf. War evtl kein Kunde ausgewählt?" & ex.Message)
            End Try

            ' The reload runs even when the delete failed, so the grid always shows the current
            ' table, newest ID first.
            myOleDbSelectCommand.Connection = con
            myOleDbSelectCommand.CommandText = "select * from kunden order by id DESC"
            myOleDbDataAdapter.SelectCommand = myOleDbSelectCommand
            myData = New DataSet
            myOleDbDataAdapter.Fill(myData, "kunden")
            DataGridView1.DataSource = myData
            DataGridView1.DataMember = "kunden"
            ' The same DataSet is bound to this grid, the Ucauftragzwei grid on Form1 and the grid
            ' on Form2, so all three show the same reloaded rows.
            Form1.Ucauftragzwei.DataGridView1.DataSource = myData
            Form1.Ucauftragzwei.DataGridView1.DataMember = "kunden"
            ' An error while binding Form2's grid is ignored so that the form fields below are
            ' still cleared.
            Try
                Form2.DataGridView2.DataSource = myData
                Form2.DataGridView2.DataMember = "kunden"
            Catch ex As Exception
            End Try

            KundennummerTextBox.Text = ""
            FirmaTextBox.Text = ""
            NachnameTextBox.Text = ""
            VornameTextBox.Text = ""
            StrasseTextBox.Text = ""
            HausnummerTextBox.Text = ""
            PLZTextBox.Text = ""
            StadtTextBox.Text = ""
            LandTextBox.Text = ""
            ZusatzTextBox.Text = ""
            TelefonTextBox.Text = ""
            FaxTextBox.Text = ""
            EMailTextBox.Text = ""
            InternetTextBox.Text = ""
            LAStrasseTextBox.Text = ""
            LAHausnummerTextBox.Text = ""
            LAPLZTextBox.Text = ""
            LAStadtTextBox.Text = ""
            LALandTextBox.Text = ""
            LAZusatzTextBox.Text = ""
            SonstigesTextBox.Text = ""
            RabattTextBox.Text = "0"
            PreisgruppeComboBox.Text = "1"
            AngelegtDateTimePicker.Value = Now()
            BankTextBox.Text = ""
            BLZTextBox.Text = ""
            KontonummerTextBox.Text = ""
            tbvat.Text = ""
            tbanrede.Text = ""
            tbhandy.Text = ""
            tbhandy2.Text = ""
            tbfax2.Text = ""
            tbanredewq.Text = ""
            tbansprechpartner.Text = ""
            tbbaustelle.Text = ""
            tbbemerkung.Text = ""
            tbemail2.Text = ""
            tbgeburtstag.Text = ""
            tbkreditrahmen.Text = ""
            tbname2.Text = ""
            tbname3.Text = ""
            tbnation.Text = ""
            tbskonto.Text = ""
            tbtelefon2.Text = ""
            StadtTextBox.Items.Clear()
            ' After a delete no customer is loaded, so copying the address is disabled and
            ' creating a new customer is enabled.
            Button4.Enabled = False
            Button1.Enabled = True
        End If
        ' Runs even when no customer was selected, so the count label is refreshed on every click;
        ' label errors are ignored.
        Try
            lblanzahlkunden.Text = "(" & DataGridView1.Rows.Count.ToString() & " Kunden)"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads all customers into table kunden2 of DbDataSet, binds it to Form2's grid and shows
    ''' Form2.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Application.DoEvents()

        Dim sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        Dim dbfile = sAppPath & "db" & ".sdf"

        Try
            Application.DoEvents()

            con.Open()
            myOleDbSelectCommand2.Connection = con
            myOleDbSelectCommand2.CommandText = ("select * from kunden")
            myOleDbDataAdapter2.SelectCommand = myOleDbSelectCommand2
            ' Clearing first keeps repeated clicks from piling the same rows up again in
            ' DbDataSet.
            DbDataSet.Clear()
            Dim myData = New DataSet

            myOleDbDataAdapter2.Fill(DbDataSet, "kunden2")

            Form2.DataGridView2.DataSource = DbDataSet
            Form2.DataGridView2.DataMember = "kunden2"

            con.Close()
        Catch ex As Exception
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try
        ' Form2 is shown even when loading failed, with whatever its grid held before.
        Form2.Show()
    End Sub
    ''' <summary>
    ''' Copies the main address fields into the LA fields and then disables itself. It is enabled
    ''' again when the postal code text changes to a non-empty value or a grid row is loaded.
    ''' </summary>
    Private Sub Button4_Click_1(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        LAStrasseTextBox.Text = StrasseTextBox.Text
        LAHausnummerTextBox.Text = HausnummerTextBox.Text
        LAStadtTextBox.Text = StadtTextBox.Text
        LALandTextBox.Text = LandTextBox.Text
        LAZusatzTextBox.Text = ZusatzTextBox.Text
        LAPLZTextBox.Text = PLZTextBox.Text
        Button4.Enabled = False
    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
End Class
