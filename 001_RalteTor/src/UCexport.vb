Imports System.IO

''' <summary>
''' User control for writing customer, article or yearly stock-take data to a semicolon-separated
''' text file. Step 1 picks the data in ComboBox1, Button2 picks the target file, and Button1 writes
''' it.
''' </summary>
Public Class UCexport

    ''' <summary>
    ''' These fields are typed with the provider-neutral System.Data.Common base classes.
    ''' UCexport_Load assigns either SQL Server Compact or MySQL instances, so the export code runs
    ''' unchanged on both.
    ''' </summary>
    Public parameters As System.Data.Common.DbParameter
    ''' <summary>
    ''' cmd is created in UCexport_Load with con as its connection. Button1_Click only replaces its
    ''' CommandText before each query, so every export runs through this one command object and
    ''' relies on con being closed when it starts.
    ''' </summary>
    Public cmd As System.Data.Common.DbCommand
    ''' <summary>
    ''' Holds the reader of the latest query, either the settings read in UCexport_Load or an
    ''' export. It stays open if an export fails inside its loop, which is why the end of
    ''' Button1_Click checks IsClosed before closing it.
    ''' </summary>
    Public reader As System.Data.Common.DbDataReader

    ''' <summary>
    ''' Starts as "x" and is overwritten with the assembly folder, ending in a backslash, both in
    ''' UCexport_Load and at the start of each export branch.
    ''' </summary>
    Public sAppPath As String = "x"
    ''' <summary>
    ''' UCexport_Load sets this to the db.sdf path used in the SQL Server Compact connection
    ''' strings. Button1_Click declares a local variable of the same name, so its assignments leave
    ''' this field unchanged.
    ''' </summary>
    Public dbfile As String = "x"
    ''' <summary>
    ''' The connection the exports read from. Its concrete type is SqlCeConnection or
    ''' MySqlConnection, depending on the setting read in UCexport_Load. Button1_Click opens it once
    ''' per export, so it must be closed whenever no export is running.
    ''' </summary>
    Public con As System.Data.Common.DbConnection
    ''' <summary>
    ''' UCexport_Load creates this command and the other myOleDb commands and adapters below without
    ''' a connection or CommandText, so a caller must set both before using them.
    ''' </summary>
    Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand As System.Data.Common.DbCommand
    Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
    Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
    Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
    ''' <summary>
    ''' con2 and cmd2 are built in UCexport_Load with the same connection details as con and cmd,
    ''' but as separate objects. Opening or closing con2 therefore does not change the state of con.
    ''' </summary>
    Public con2 As System.Data.Common.DbConnection
    Public reader2 As System.Data.Common.DbDataReader
    Public cmd2 As System.Data.Common.DbCommand
    ''' <summary>
    ''' Exactly one branch runs, chosen by the text of ComboBox1. Each branch opens con, writes a
    ''' header line and one quoted line per row, then closes its reader, connection and writer.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ComboBox1 accepts typed text. A value that matches none of the seven items passes this
        ' check, but no branch below writes anything, so the target file is deleted and left
        ' without content.
        If ComboBox1.Text = "" Or TextBox1.Text = "" Then
            ' Shown when either the data choice or the target path is empty. Nothing is deleted or
            ' written in that case, and the method returns before any database access.
            MsgBox("Bitte erst auswählen welche Daten wohin exportiert werden sollen.")
            Exit Sub
        End If
        ' Declared once for the whole method, unlike the other field variables, which each branch
        ' declares for itself. The article branch and the stock-take branches both assign it for
        ' every row.
        Dim kategorie As String = ""
        Dim sOutputPath As String = ""
        ' Shadows the dbfile field for the rest of the method. Every assignment to dbfile below
        ' goes to this local.
        Dim dbfile As String
        ' The path is copied once. Clearing TextBox1 after a successful export therefore does not
        ' affect the writer, which already holds the file open under this path.
        sOutputPath = TextBox1.Text
        Try
            ' The writer below opens the file in append mode, so the old file is deleted first;
            ' otherwise a second export to the same path would add its header and rows after the
            ' earlier content. A failed delete is swallowed here, and the export then appends to
            ' whatever is already in the file.
            If File.Exists(sOutputPath) Then
                File.Delete(sOutputPath)
            End If
        Catch ex As Exception
        End Try
        ' Processes pending window messages once before the blocking file and database work
        ' starts.
        Application.DoEvents()
        ' The outer Try covers creating the writer and the final cleanup. Each branch has its own
        ' inner Try for the database work, so a query error is reported by that branch and the
        ' cleanup after all branches still runs.
        Try
            ' Encoding.Default is the system ANSI code page, so umlauts are written in the local
            ' code page and with no byte-order mark. A program reading the file must use the same
            ' code page.
            Dim sWriter As New StreamWriter(sOutputPath, True, System.Text.Encoding.Default)

            ' Exports every row of artikel with 14 quoted fields. The seven tests are separate If
            ' blocks rather than ElseIf, but each compares against a different literal, so at most
            ' one of them matches per click.
            If ComboBox1.Text = "Artikeldaten" Then

                ' Declared before the loop and overwritten for each row. Each If below has an Else
                ' that resets its variable to an empty string, so no value carries over from the
                ' previous row when a column is NULL.
                Dim ID As String = ""
                Dim Artikel As String = ""
                Dim Artikelnummer As String = ""
                Dim Beschreibung As String = ""
                Dim Steuergruppe As String = ""
                Dim Preisgruppe As String = ""
                Dim Lieferantennummer As String = ""
                Dim Bild As String = ""
                Dim EKPreis As String = ""

                Dim meldebestand As String = ""
                Dim warenbestand As String = ""
                Dim einheit As String = ""
                Dim ean As String = ""

                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    ' GetDirectoryName drops the trailing backslash except at a drive root such as
                    ' C:\. This check adds a backslash only when one is missing, so the path never
                    ' ends with a doubled separator.
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    ' cmd and con are the ones built in UCexport_Load, so this query runs on
                    ' whichever backend was selected there. The path and the local dbfile computed
                    ' just above do not change which database is read.
                    cmd.CommandText = "select * from artikel"
                    ' con must be closed on entry, because Open on an already open connection
                    ' throws. Each branch closes it after its loop completes normally, and it is
                    ' closed again once all branches have run.
                    con.Open()
                    ' The reader is forward-only: each Read moves to the next row and returns
                    ' False after the last one. An empty artikel table therefore produces a file
                    ' holding just the header line, and the success message still appears.
                    reader = cmd.ExecuteReader
                    ' Inside a VB string literal "" produces one quote character, so the file line
                    ' reads "ID";"Artikel";... with 14 columns. The header says Steuer and VKPreis
                    ' for the columns Steuergruppe and Preisgruppe. Header order must match the
                    ' field order in the WriteLine inside the loop.
                    sWriter.WriteLine("""ID"";""Artikel"";""Artikelnummer"";""Beschreibung"";""Steuer"";""VKPreis"";""Lieferantennummer"";""Bild"";""EK-Preis"";""Warenbestand"";""einheit"";""EAN"";""Kategorie"";""Meldebestand""")
                    While reader.Read()

                        ' NULL becomes an empty field, so NULL and an empty string look the same
                        ' in the file. Non-string values are converted by VB's implicit conversion
                        ' with the current culture; for example, a decimal 12.5 becomes "12,5"
                        ' under a German culture.
                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikel")) Then
                            ' The value is copied from the row before it is cleaned. The final
                            ' Replace in the next statement doubles every quote, so Schraube "M6"
                            ' is written as "Schraube ""M6""", and a reader that follows the
                            ' doubled-quote rule gets the original text back.
                            Artikel = reader.Item("Artikel")
                            ' Line breaks are replaced so each article stays on one line of the
                            ' file. vbCrLf is replaced before vbCr and vbLf, so "a" & vbCrLf & "b"
                            ' becomes "a b" rather than "a  b". Only Artikel and Beschreibung get
                            ' this treatment; all other fields are written as read.
                            Artikel = Artikel.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace("""", """""")
                        Else
                            Artikel = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikelnummer")) Then
                            Artikelnummer = reader.Item("Artikelnummer")
                        Else
                            Artikelnummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Beschreibung")) Then
                            Beschreibung = reader.Item("Beschreibung")
                            ' Same cleaning as for Artikel. A two-line description "rot" & vbLf &
                            ' "klein" becomes rot klein, and 12" Rohr becomes 12"" Rohr inside its
                            ' quoted field.
                            Beschreibung = Beschreibung.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace("""", """""")
                        Else
                            Beschreibung = ""
                        End If

                        If Not IsDBNull(reader.Item("Steuergruppe")) Then
                            Steuergruppe = reader.Item("Steuergruppe")
                        Else
                            Steuergruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Preisgruppe")) Then
                            Preisgruppe = reader.Item("Preisgruppe")
                        Else
                            Preisgruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                            Lieferantennummer = reader.Item("Lieferantennummer")
                        Else
                            Lieferantennummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Bild")) Then
                            Bild = reader.Item("Bild")
                        Else
                            Bild = ""
                        End If

                        If Not IsDBNull(reader.Item("EKPreis")) Then
                            EKPreis = reader.Item("EKPreis")
                        Else
                            EKPreis = ""
                        End If

                        If Not IsDBNull(reader.Item("Warenbestand")) Then
                            warenbestand = reader.Item("Warenbestand")
                        Else
                            warenbestand = ""
                        End If

                        If Not IsDBNull(reader.Item("einheit")) Then
                            einheit = reader.Item("einheit")
                        Else
                            einheit = ""
                        End If
                        If Not IsDBNull(reader.Item("ean")) Then
                            ean = reader.Item("ean")
                        Else
                            ean = ""
                        End If

                        If Not IsDBNull(reader.Item("kategorie")) Then
                            kategorie = reader.Item("kategorie")
                        Else
                            kategorie = ""
                        End If

                        ' Meldebestand is read last and written as the 14th field, after
                        ' Kategorie, which matches its last place in the header.
                        If Not IsDBNull(reader.Item("meldebestand")) Then
                            meldebestand = reader.Item("meldebestand")
                        Else
                            meldebestand = ""
                        End If

                        ' Field order must match the header above. For example, ID 7 with Artikel
                        ' Schraube starts the line as "7";"Schraube";.
                        sWriter.WriteLine("""" & ID & """;""" & Artikel & """;""" & Artikelnummer & """;""" & Beschreibung & """;""" & Steuergruppe & """;""" & Preisgruppe & """;""" & Lieferantennummer & """;""" & Bild & """;""" & EKPreis & """;""" & warenbestand & """;""" & einheit & """;""" & ean & """;""" & kategorie & """;""" & meldebestand & """")

                    End While
                    ' On the normal path the reader is closed before its connection. If an
                    ' exception skips these two lines, both stay open until the checks after the
                    ' last branch close them.
                    reader.Close()
                    con.Close()
                    ' MsgBox is modal, so sWriter.Close below runs only after the user dismisses
                    ' the message. Until then, rows still held in the writer's buffer may not yet
                    ' be in the file.
                    MsgBox("Die Artikeldaten wurden erfolgreich exportiert.")
                    ' The path is cleared only after success, so the next export needs a new
                    ' target. After an error the path stays, and a retry deletes the partial file
                    ' first.
                    TextBox1.Text = ""
                Catch ex As Exception
                    ' The error text is shown with the prefix fehler. Execution then continues
                    ' with sWriter.Close, and the reader and connection left open by the failure
                    ' are closed after the last branch.
                    MsgBox("fehler" & ex.Message)
                End Try
                ' Closing after the inner Try means that after a read error the file still holds
                ' the header and every row written before the failure.
                sWriter.Close()
            End If

            ' Each stock-take year needs both an exact matching item in ComboBox1, set in the
            ' designer, and a branch like this one. A year without a branch writes nothing.
            If ComboBox1.Text = "Inventur-2011" Then

                ' The stock-take branches declare their own copies of these variables. Jahr is
                ' added, and meldebestand and einheit are absent, matching the 13-column header
                ' these branches write.
                Dim ID As String = ""
                Dim Artikel As String = ""
                Dim Artikelnummer As String = ""
                Dim Beschreibung As String = ""
                Dim Steuergruppe As String = ""
                Dim Preisgruppe As String = ""
                Dim Lieferantennummer As String = ""
                Dim Bild As String = ""
                Dim EKPreis As String = ""
                Dim warenbestand As String = ""
                Dim Jahr As String = ""
                Dim ean As String = ""

                Try

                    ' Same folder computation as in UCexport_Load. For an assembly at
                    ' D:\App\prog.exe the folder becomes D:\App\ and the local dbfile becomes
                    ' D:\App\db.sdf.
                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    ' Jahr is compared as a string literal, and the header gets a Jahr column
                    ' between Bild and EK-Preis, giving 13 columns. In the inventur table the tax
                    ' and price columns are named Steuer and VKPreis, not Steuergruppe and
                    ' Preisgruppe as in artikel.
                    cmd.CommandText = "select * from inventur where Jahr='2011'"
                    ' Opens the shared connection again. Since only one branch runs per click, con
                    ' is still closed from the previous export, from the cleanup after a failed
                    ' one, or from UCexport_Load.
                    con.Open()
                    reader = cmd.ExecuteReader
                    ' Header for the stock-take exports: 13 columns, with ean in lowercase where
                    ' the article export writes EAN, and without Meldebestand and einheit. A
                    ' program that matches columns by header text must handle both spellings.
                    sWriter.WriteLine("""ID"";""Artikel"";""Artikelnummer"";""Beschreibung"";""Steuer"";""VKPreis"";""Lieferantennummer"";""Bild"";""Jahr"";""EK-Preis"";""Warenbestand"";""ean"";""Kategorie""")
                    While reader.Read()

                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        ' Unlike the article export, no line breaks are replaced here. A
                        ' multi-line Artikel or Beschreibung therefore spans several lines of the
                        ' file.
                        If Not IsDBNull(reader.Item("Artikel")) Then
                            Artikel = reader.Item("Artikel")
                        Else
                            Artikel = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikelnummer")) Then
                            Artikelnummer = reader.Item("Artikelnummer")
                        Else
                            Artikelnummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Beschreibung")) Then
                            Beschreibung = reader.Item("Beschreibung")
                        Else
                            Beschreibung = ""
                        End If

                        ' The inventur column Steuer goes into the variable Steuergruppe, and
                        ' VKPreis into Preisgruppe. This lets the WriteLine below use the same
                        ' variable names as the article export, in the fifth and sixth fields.
                        If Not IsDBNull(reader.Item("Steuer")) Then
                            Steuergruppe = reader.Item("Steuer")
                        Else
                            Steuergruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("VKPreis")) Then
                            Preisgruppe = reader.Item("VKPreis")
                        Else
                            Preisgruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                            Lieferantennummer = reader.Item("Lieferantennummer")
                        Else
                            Lieferantennummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Bild")) Then
                            Bild = reader.Item("Bild")
                        Else
                            Bild = ""
                        End If

                        ' Jahr is exported for each row even though the query already restricts
                        ' it. It is written as the ninth field, between Bild and EK-Preis.
                        If Not IsDBNull(reader.Item("Jahr")) Then
                            Jahr = reader.Item("Jahr")
                        Else
                            Jahr = ""
                        End If

                        If Not IsDBNull(reader.Item("EKPreis")) Then
                            EKPreis = reader.Item("EKPreis")
                        Else
                            EKPreis = ""
                        End If

                        If Not IsDBNull(reader.Item("Warenbestand")) Then
                            warenbestand = reader.Item("Warenbestand")
                        Else
                            warenbestand = ""
                        End If

                        If Not IsDBNull(reader.Item("ean")) Then
                            ean = reader.Item("ean")
                        Else
                            ean = ""
                        End If

                        If Not IsDBNull(reader.Item("kategorie")) Then
                            kategorie = reader.Item("kategorie")
                        Else
                            kategorie = ""
                        End If


                        ' Example: a row with ID 5 and Artikel Dübel starts the line with
                        ' "5";"Dübel";. A quote inside Artikel or Beschreibung is written
                        ' unchanged here, unlike in the article export.
                        sWriter.WriteLine("""" & ID & """;""" & Artikel & """;""" & Artikelnummer & """;""" & Beschreibung & """;""" & Steuergruppe & """;""" & Preisgruppe & """;""" & Lieferantennummer & """;""" & Bild & """;""" & Jahr & """;""" & EKPreis & """;""" & warenbestand & """;""" & ean & """;""" & kategorie & """")

                    End While
                    reader.Close()
                    con.Close()
                    ' The same text is shown for every stock-take year, so the message does not
                    ' say which year was exported.
                    MsgBox("Die Inventurdaten wurden erfolgreich exportiert.")
                    TextBox1.Text = ""
                Catch ex As Exception
                    MsgBox("fehler" & ex.Message)
                End Try
                sWriter.Close()
            End If
            ' Identical to the 2011 branch apart from the year literal in the query. A change to
            ' the columns or the header must be made in all five stock-take branches to keep their
            ' files alike.
            If ComboBox1.Text = "Inventur-2012" Then

                Dim ID As String = ""
                Dim Artikel As String = ""
                Dim Artikelnummer As String = ""
                Dim Beschreibung As String = ""
                Dim Steuergruppe As String = ""
                Dim Preisgruppe As String = ""
                Dim Lieferantennummer As String = ""
                Dim Bild As String = ""
                Dim EKPreis As String = ""
                Dim warenbestand As String = ""
                Dim Jahr As String = ""
                Dim ean As String = ""

                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    ' The year sits inside the SQL string as a quoted literal. For Inventur-2012,
                    ' the query selects the rows whose Jahr compares equal to '2012'.
                    cmd.CommandText = "select * from inventur where Jahr='2012'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    sWriter.WriteLine("""ID"";""Artikel"";""Artikelnummer"";""Beschreibung"";""Steuer"";""VKPreis"";""Lieferantennummer"";""Bild"";""Jahr"";""EK-Preis"";""Warenbestand"";""ean"";""Kategorie""")
                    While reader.Read()

                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikel")) Then
                            Artikel = reader.Item("Artikel")
                        Else
                            Artikel = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikelnummer")) Then
                            Artikelnummer = reader.Item("Artikelnummer")
                        Else
                            Artikelnummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Beschreibung")) Then
                            Beschreibung = reader.Item("Beschreibung")
                        Else
                            Beschreibung = ""
                        End If

                        If Not IsDBNull(reader.Item("Steuer")) Then
                            Steuergruppe = reader.Item("Steuer")
                        Else
                            Steuergruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("VKPreis")) Then
                            Preisgruppe = reader.Item("VKPreis")
                        Else
                            Preisgruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                            Lieferantennummer = reader.Item("Lieferantennummer")
                        Else
                            Lieferantennummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Bild")) Then
                            Bild = reader.Item("Bild")
                        Else
                            Bild = ""
                        End If

                        If Not IsDBNull(reader.Item("Jahr")) Then
                            Jahr = reader.Item("Jahr")
                        Else
                            Jahr = ""
                        End If

                        If Not IsDBNull(reader.Item("EKPreis")) Then
                            EKPreis = reader.Item("EKPreis")
                        Else
                            EKPreis = ""
                        End If

                        If Not IsDBNull(reader.Item("Warenbestand")) Then
                            warenbestand = reader.Item("Warenbestand")
                        Else
                            warenbestand = ""
                        End If

                        If Not IsDBNull(reader.Item("ean")) Then
                            ean = reader.Item("ean")
                        Else
                            ean = ""
                        End If

                        If Not IsDBNull(reader.Item("kategorie")) Then
                            kategorie = reader.Item("kategorie")
                        Else
                            kategorie = ""
                        End If


                        sWriter.WriteLine("""" & ID & """;""" & Artikel & """;""" & Artikelnummer & """;""" & Beschreibung & """;""" & Steuergruppe & """;""" & Preisgruppe & """;""" & Lieferantennummer & """;""" & Bild & """;""" & Jahr & """;""" & EKPreis & """;""" & warenbestand & """;""" & ean & """;""" & kategorie & """")

                    End While
                    reader.Close()
                    con.Close()
                    MsgBox("Die Inventurdaten wurden erfolgreich exportiert.")
                    TextBox1.Text = ""
                Catch ex As Exception
                    MsgBox("fehler" & ex.Message)
                End Try
                sWriter.Close()
            End If
            ' Matches the label Inventur-2013 only as an exact, case-sensitive string. A label
            ' typed with different case or extra spaces matches none of the branches.
            If ComboBox1.Text = "Inventur-2013" Then

                Dim ID As String = ""
                Dim Artikel As String = ""
                Dim Artikelnummer As String = ""
                Dim Beschreibung As String = ""
                Dim Steuergruppe As String = ""
                Dim Preisgruppe As String = ""
                Dim Lieferantennummer As String = ""
                Dim Bild As String = ""
                Dim EKPreis As String = ""
                Dim warenbestand As String = ""
                Dim Jahr As String = ""
                Dim ean As String = ""

                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    cmd.CommandText = "select * from inventur where Jahr='2013'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    sWriter.WriteLine("""ID"";""Artikel"";""Artikelnummer"";""Beschreibung"";""Steuer"";""VKPreis"";""Lieferantennummer"";""Bild"";""Jahr"";""EK-Preis"";""Warenbestand"";""ean"";""Kategorie""")
                    While reader.Read()

                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikel")) Then
                            Artikel = reader.Item("Artikel")
                        Else
                            Artikel = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikelnummer")) Then
                            Artikelnummer = reader.Item("Artikelnummer")
                        Else
                            Artikelnummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Beschreibung")) Then
                            Beschreibung = reader.Item("Beschreibung")
                        Else
                            Beschreibung = ""
                        End If

                        If Not IsDBNull(reader.Item("Steuer")) Then
                            Steuergruppe = reader.Item("Steuer")
                        Else
                            Steuergruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("VKPreis")) Then
                            Preisgruppe = reader.Item("VKPreis")
                        Else
                            Preisgruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                            Lieferantennummer = reader.Item("Lieferantennummer")
                        Else
                            Lieferantennummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Bild")) Then
                            Bild = reader.Item("Bild")
                        Else
                            Bild = ""
                        End If

                        If Not IsDBNull(reader.Item("Jahr")) Then
                            Jahr = reader.Item("Jahr")
                        Else
                            Jahr = ""
                        End If

                        If Not IsDBNull(reader.Item("EKPreis")) Then
                            EKPreis = reader.Item("EKPreis")
                        Else
                            EKPreis = ""
                        End If

                        If Not IsDBNull(reader.Item("Warenbestand")) Then
                            warenbestand = reader.Item("Warenbestand")
                        Else
                            warenbestand = ""
                        End If

                        If Not IsDBNull(reader.Item("ean")) Then
                            ean = reader.Item("ean")
                        Else
                            ean = ""
                        End If

                        If Not IsDBNull(reader.Item("kategorie")) Then
                            kategorie = reader.Item("kategorie")
                        Else
                            kategorie = ""
                        End If


                        sWriter.WriteLine("""" & ID & """;""" & Artikel & """;""" & Artikelnummer & """;""" & Beschreibung & """;""" & Steuergruppe & """;""" & Preisgruppe & """;""" & Lieferantennummer & """;""" & Bild & """;""" & Jahr & """;""" & EKPreis & """;""" & warenbestand & """;""" & ean & """;""" & kategorie & """")

                    End While
                    reader.Close()
                    con.Close()
                    MsgBox("Die Inventurdaten wurden erfolgreich exportiert.")
                    TextBox1.Text = ""
                Catch ex As Exception
                    MsgBox("fehler" & ex.Message)
                End Try
                sWriter.Close()
            End If
            If ComboBox1.Text = "Inventur-2014" Then

                Dim ID As String = ""
                Dim Artikel As String = ""
                Dim Artikelnummer As String = ""
                Dim Beschreibung As String = ""
                Dim Steuergruppe As String = ""
                Dim Preisgruppe As String = ""
                Dim Lieferantennummer As String = ""
                Dim Bild As String = ""
                Dim EKPreis As String = ""
                Dim warenbestand As String = ""
                Dim Jahr As String = ""
                Dim ean As String = ""

                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    ' If no row compares equal to '2014', the loop body never runs. The file then
                    ' holds just the header, and the success message still appears.
                    cmd.CommandText = "select * from inventur where Jahr='2014'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    sWriter.WriteLine("""ID"";""Artikel"";""Artikelnummer"";""Beschreibung"";""Steuer"";""VKPreis"";""Lieferantennummer"";""Bild"";""Jahr"";""EK-Preis"";""Warenbestand"";""ean"";""Kategorie""")
                    While reader.Read()

                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikel")) Then
                            Artikel = reader.Item("Artikel")
                        Else
                            Artikel = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikelnummer")) Then
                            Artikelnummer = reader.Item("Artikelnummer")
                        Else
                            Artikelnummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Beschreibung")) Then
                            Beschreibung = reader.Item("Beschreibung")
                        Else
                            Beschreibung = ""
                        End If

                        If Not IsDBNull(reader.Item("Steuer")) Then
                            Steuergruppe = reader.Item("Steuer")
                        Else
                            Steuergruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("VKPreis")) Then
                            Preisgruppe = reader.Item("VKPreis")
                        Else
                            Preisgruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                            Lieferantennummer = reader.Item("Lieferantennummer")
                        Else
                            Lieferantennummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Bild")) Then
                            Bild = reader.Item("Bild")
                        Else
                            Bild = ""
                        End If

                        If Not IsDBNull(reader.Item("Jahr")) Then
                            Jahr = reader.Item("Jahr")
                        Else
                            Jahr = ""
                        End If

                        If Not IsDBNull(reader.Item("EKPreis")) Then
                            EKPreis = reader.Item("EKPreis")
                        Else
                            EKPreis = ""
                        End If

                        If Not IsDBNull(reader.Item("Warenbestand")) Then
                            warenbestand = reader.Item("Warenbestand")
                        Else
                            warenbestand = ""
                        End If

                        If Not IsDBNull(reader.Item("ean")) Then
                            ean = reader.Item("ean")
                        Else
                            ean = ""
                        End If

                        If Not IsDBNull(reader.Item("kategorie")) Then
                            kategorie = reader.Item("kategorie")
                        Else
                            kategorie = ""
                        End If


                        sWriter.WriteLine("""" & ID & """;""" & Artikel & """;""" & Artikelnummer & """;""" & Beschreibung & """;""" & Steuergruppe & """;""" & Preisgruppe & """;""" & Lieferantennummer & """;""" & Bild & """;""" & Jahr & """;""" & EKPreis & """;""" & warenbestand & """;""" & ean & """;""" & kategorie & """")

                    End While
                    reader.Close()
                    con.Close()
                    MsgBox("Die Inventurdaten wurden erfolgreich exportiert.")
                    TextBox1.Text = ""
                Catch ex As Exception
                    MsgBox("fehler" & ex.Message)
                End Try
                sWriter.Close()
            End If
            ' Last stock-take branch. The ComboBox1 label and the year in the query must agree,
            ' because nothing else ties the chosen label to the rows that are read.
            If ComboBox1.Text = "Inventur-2015" Then

                Dim ID As String = ""
                Dim Artikel As String = ""
                Dim Artikelnummer As String = ""
                Dim Beschreibung As String = ""
                Dim Steuergruppe As String = ""
                Dim Preisgruppe As String = ""
                Dim Lieferantennummer As String = ""
                Dim Bild As String = ""
                Dim EKPreis As String = ""
                Dim warenbestand As String = ""
                Dim Jahr As String = ""
                Dim ean As String = ""

                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    cmd.CommandText = "select * from inventur where Jahr='2015'"
                    con.Open()
                    reader = cmd.ExecuteReader
                    sWriter.WriteLine("""ID"";""Artikel"";""Artikelnummer"";""Beschreibung"";""Steuer"";""VKPreis"";""Lieferantennummer"";""Bild"";""Jahr"";""EK-Preis"";""Warenbestand"";""ean"";""Kategorie""")
                    While reader.Read()

                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikel")) Then
                            Artikel = reader.Item("Artikel")
                        Else
                            Artikel = ""
                        End If

                        If Not IsDBNull(reader.Item("Artikelnummer")) Then
                            Artikelnummer = reader.Item("Artikelnummer")
                        Else
                            Artikelnummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Beschreibung")) Then
                            Beschreibung = reader.Item("Beschreibung")
                        Else
                            Beschreibung = ""
                        End If

                        If Not IsDBNull(reader.Item("Steuer")) Then
                            Steuergruppe = reader.Item("Steuer")
                        Else
                            Steuergruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("VKPreis")) Then
                            Preisgruppe = reader.Item("VKPreis")
                        Else
                            Preisgruppe = ""
                        End If

                        If Not IsDBNull(reader.Item("Lieferantennummer")) Then
                            Lieferantennummer = reader.Item("Lieferantennummer")
                        Else
                            Lieferantennummer = ""
                        End If

                        If Not IsDBNull(reader.Item("Bild")) Then
                            Bild = reader.Item("Bild")
                        Else
                            Bild = ""
                        End If

                        If Not IsDBNull(reader.Item("Jahr")) Then
                            Jahr = reader.Item("Jahr")
                        Else
                            Jahr = ""
                        End If

                        If Not IsDBNull(reader.Item("EKPreis")) Then
                            EKPreis = reader.Item("EKPreis")
                        Else
                            EKPreis = ""
                        End If

                        If Not IsDBNull(reader.Item("Warenbestand")) Then
                            warenbestand = reader.Item("Warenbestand")
                        Else
                            warenbestand = ""
                        End If

                        If Not IsDBNull(reader.Item("ean")) Then
                            ean = reader.Item("ean")
                        Else
                            ean = ""
                        End If

                        If Not IsDBNull(reader.Item("kategorie")) Then
                            kategorie = reader.Item("kategorie")
                        Else
                            kategorie = ""
                        End If


                        sWriter.WriteLine("""" & ID & """;""" & Artikel & """;""" & Artikelnummer & """;""" & Beschreibung & """;""" & Steuergruppe & """;""" & Preisgruppe & """;""" & Lieferantennummer & """;""" & Bild & """;""" & Jahr & """;""" & EKPreis & """;""" & warenbestand & """;""" & ean & """;""" & kategorie & """")

                    End While
                    reader.Close()
                    con.Close()
                    MsgBox("Die Inventurdaten wurden erfolgreich exportiert.")
                    TextBox1.Text = ""
                Catch ex As Exception
                    MsgBox("fehler" & ex.Message)
                End Try
                sWriter.Close()
            End If

            ' Exports every row of kunden with 32 fields. None of the values is cleaned, so line
            ' breaks or quotes inside, for example, Sonstiges or Zahlungsbedingungen are written
            ' exactly as stored.
            If ComboBox1.Text = "Kundendaten" Then
                Dim ID As String = ""
                Dim Firma As String = ""
                Dim Nachname As String = ""
                Dim Vorname As String = ""
                Dim Strasse As String = ""
                Dim Hausnummer As String = ""
                Dim PLZ As String = ""
                Dim Stadt As String = ""
                Dim Land As String = ""
                Dim Zusatz As String = ""
                Dim Telefon As String = ""
                Dim Fax As String = ""
                Dim eMail As String = ""
                Dim Internet As String = ""
                Dim LAStrasse As String = ""
                Dim LAHausnummer As String = ""
                Dim LAPLZ As String = ""
                Dim LAStadt As String = ""
                Dim LALand As String = ""
                Dim LAZusatz As String = ""
                Dim preisgruppe As String = ""
                Dim rabatt As String = ""
                Dim zahlungsbedingungen As String = ""
                Dim sonstiges As String = ""
                Dim letzterAuftrag As String = ""
                Dim angelegt As String = ""
                Dim Bank As String = ""
                Dim BLZ As String = ""
                Dim Kontonummer As String = ""
                Dim KundenNummer As String = ""
                Dim SkontoTage As String = ""
                Dim Handy As String = ""

                Try

                    sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                    If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
                    dbfile = sAppPath & "db.sdf"

                    Application.DoEvents()

                    cmd.CommandText = "select * from kunden"
                    con.Open()
                    reader = cmd.ExecuteReader
                    ' 32 columns. The header names Kundennummer, skonto and mobil map to the
                    ' variables KundenNummer, SkontoTage and Handy, which are read from the
                    ' columns Kundennummer, skonto and handy. Order must match the WriteLine
                    ' inside the loop.
                    sWriter.WriteLine("""ID"";""Firma"";""Nachname"";""Vorname"";""Strasse"";""Hausnummer"";""PLZ"";""Stadt"";""Land"";""Zusatz"";""Telefon"";""Fax"";""eMail"";""Internet"";""LAStrasse"";""LAHausnummer"";""LAPLZ"";""LAStadt"";""LALand"";""LAZusatz"";""Preisgruppe"";""Rabatt"";""Zahlungsbedingungen"";""Sonstiges"";""letzterAuftrag"";""angelegt"";""Bank"";""BLZ"";""Kontonummer"";""Kundennummer"";""skonto"";""mobil""")
                    ' One line is written per kunden row. Each of the 32 variables is set from the
                    ' current row, and a NULL becomes an empty field through the Else branch.
                    While reader.Read()

                        If Not IsDBNull(reader.Item("ID")) Then
                            ID = reader.Item("ID")
                        Else
                            ID = ""
                        End If

                        If Not IsDBNull(reader.Item("Firma")) Then
                            Firma = reader.Item("Firma")
                        Else
                            Firma = ""
                        End If

                        If Not IsDBNull(reader.Item("Nachname")) Then
                            Nachname = reader.Item("Nachname")
                        Else
                            Nachname = ""
                        End If
                        If Not IsDBNull(reader.Item("Vorname")) Then
                            Vorname = reader.Item("Vorname")
                        Else
                            Vorname = ""
                        End If
                        If Not IsDBNull(reader.Item("Strasse")) Then
                            Strasse = reader.Item("Strasse")
                        Else
                            Strasse = ""
                        End If
                        If Not IsDBNull(reader.Item("Hausnummer")) Then
                            Hausnummer = reader.Item("Hausnummer")
                        Else
                            Hausnummer = ""
                        End If
                        If Not IsDBNull(reader.Item("PLZ")) Then
                            PLZ = reader.Item("PLZ")
                        Else
                            PLZ = ""
                        End If
                        If Not IsDBNull(reader.Item("Stadt")) Then
                            Stadt = reader.Item("Stadt")
                        Else
                            Stadt = ""
                        End If
                        If Not IsDBNull(reader.Item("Land")) Then
                            Land = reader.Item("Land")
                        Else
                            Land = ""
                        End If
                        If Not IsDBNull(reader.Item("Zusatz")) Then
                            Zusatz = reader.Item("Zusatz")
                        Else
                            Zusatz = ""
                        End If
                        If Not IsDBNull(reader.Item("Telefon")) Then
                            Telefon = reader.Item("Telefon")
                        Else
                            Telefon = ""
                        End If
                        If Not IsDBNull(reader.Item("Fax")) Then
                            Fax = reader.Item("Fax")
                        Else
                            Fax = ""
                        End If
                        If Not IsDBNull(reader.Item("eMail")) Then
                            eMail = reader.Item("eMail")
                        Else
                            eMail = ""
                        End If
                        If Not IsDBNull(reader.Item("Internet")) Then
                            Internet = reader.Item("Internet")
                        Else
                            Internet = ""
                        End If
                        If Not IsDBNull(reader.Item("LAStrasse")) Then
                            LAStrasse = reader.Item("LAStrasse")
                        Else
                            LAStrasse = ""
                        End If
                        If Not IsDBNull(reader.Item("LAHausnummer")) Then
                            LAHausnummer = reader.Item("LAHausnummer")
                        Else
                            LAHausnummer = ""
                        End If
                        If Not IsDBNull(reader.Item("LAPLZ")) Then
                            LAPLZ = reader.Item("LAPLZ")
                        Else
                            LAPLZ = ""
                        End If
                        If Not IsDBNull(reader.Item("LAStadt")) Then
                            LAStadt = reader.Item("LAStadt")
                        Else
                            LAStadt = ""
                        End If
                        If Not IsDBNull(reader.Item("LALand")) Then
                            LALand = reader.Item("LALand")
                        Else
                            LALand = ""
                        End If
                        If Not IsDBNull(reader.Item("LAZusatz")) Then
                            LAZusatz = reader.Item("LAZusatz")
                        Else
                            LAZusatz = ""
                        End If
                        If Not IsDBNull(reader.Item("Preisgruppe")) Then
                            preisgruppe = reader.Item("Preisgruppe")
                        Else
                            preisgruppe = ""
                        End If
                        If Not IsDBNull(reader.Item("Rabatt")) Then
                            rabatt = reader.Item("Rabatt")
                        Else
                            rabatt = ""
                        End If
                        If Not IsDBNull(reader.Item("Zahlungsbedingungen")) Then
                            zahlungsbedingungen = reader.Item("Zahlungsbedingungen")
                        Else
                            zahlungsbedingungen = ""
                        End If
                        If Not IsDBNull(reader.Item("Sonstiges")) Then
                            sonstiges = reader.Item("Sonstiges")
                        Else
                            sonstiges = ""
                        End If
                        ' If letterAuftrag or angelegt hold date values, the implicit conversion
                        ' to String formats them with the current culture, including a time part.
                        ' The file then depends on the regional settings of the machine that runs
                        ' the export.
                        If Not IsDBNull(reader.Item("letzterAuftrag")) Then
                            letzterAuftrag = reader.Item("letzterAuftrag")
                        Else
                            letzterAuftrag = ""
                        End If
                        If Not IsDBNull(reader.Item("angelegt")) Then
                            angelegt = reader.Item("angelegt")
                        Else
                            angelegt = ""
                        End If
                        If Not IsDBNull(reader.Item("Bank")) Then
                            Bank = reader.Item("Bank")
                        Else
                            Bank = ""
                        End If
                        If Not IsDBNull(reader.Item("BLZ")) Then
                            BLZ = reader.Item("BLZ")
                        Else
                            BLZ = ""
                        End If
                        If Not IsDBNull(reader.Item("Kontonummer")) Then
                            Kontonummer = reader.Item("Kontonummer")
                        Else
                            Kontonummer = ""
                        End If
                        If Not IsDBNull(reader.Item("Kundennummer")) Then
                            KundenNummer = reader.Item("Kundennummer")
                        Else
                            KundenNummer = ""
                        End If
                        If Not IsDBNull(reader.Item("skonto")) Then
                            SkontoTage = reader.Item("skonto")
                        Else
                            SkontoTage = ""
                        End If
                        If Not IsDBNull(reader.Item("handy")) Then
                            Handy = reader.Item("handy")
                        Else
                            Handy = ""
                        End If


                        ' Field order matches the 32-name header: the LA fields follow Internet,
                        ' and KundenNummer, SkontoTage and Handy close the line.
                        sWriter.WriteLine("""" & ID & """;""" & Firma & """;""" & Nachname & """;""" & Vorname & """;""" & Strasse & """;""" & Hausnummer & """;""" & PLZ & """;""" & Stadt & """;""" & Land & """;""" & Zusatz & """;""" & Telefon & """;""" & Fax & """;""" & eMail & """;""" & Internet & """;""" & LAStrasse & """;""" & LAHausnummer & """;""" & LAPLZ & """;""" & LAStadt & """;""" & LALand & """;""" & LAZusatz & """;""" & preisgruppe & """;""" & rabatt & """;""" & zahlungsbedingungen & """;""" & sonstiges & """;""" & letzterAuftrag & """;""" & angelegt & """;""" & Bank & """;""" & BLZ & """;""" & Kontonummer & """;""" & KundenNummer & """;""" & SkontoTage & """;""" & Handy & """")

                    End While
                    reader.Close()
                    con.Close()
                    MsgBox("Die Kundendaten wurden erfolgreich exportiert.")
                    TextBox1.Text = ""

                Catch ex As Exception
                    ' Unlike the other branches, this message shows the exception text without the
                    ' fehler prefix.
                    MsgBox(ex.Message)
                End Try
                sWriter.Close()
            End If
            ' Closes the writer in every case, including a ComboBox1 text that matched no branch.
            ' Calling Close again on a StreamWriter that a branch already closed has no effect.
            sWriter.Close()
            ' After a query error inside a branch, the reader is still open. Closing it here ends
            ' the result set on the shared connection. After a normal export, IsClosed is already
            ' True and nothing happens.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            ' Closes con after a failed branch so that the next export can open it again. Close on
            ' an already closed connection has no effect, so the normal path is unaffected.
            If con IsNot Nothing Then con.Close()
        Catch ex As Exception
            ' Reached mainly when the StreamWriter cannot be created, for example because the path
            ' is invalid or not writable. Errors during reading are caught by the inner Try of
            ' each branch.
            MsgBox("Fehler  beim Exportieren. Kann nicht in die angegebene Datei schreiben. Wurden die richtigen Daten zum Export ausgewählt?")
        End Try

    End Sub

    ''' <summary>
    ''' fd is another reference to the designer's SaveFileDialog1, not a new dialog. Settings made
    ''' in the designer therefore apply, and the component keeps its last FileName between clicks.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The path is taken only when the dialog returns OK; cancelling keeps the previous path.
        Dim fd As SaveFileDialog = SaveFileDialog1
        If fd.ShowDialog = DialogResult.OK Then
            TextBox1.Text = fd.FileName
        End If

    End Sub

    ''' <summary>
    ''' Runs when the control loads, before any export. It produces the cmd and con pair that each
    ''' branch of Button1_Click queries through, together with a second connection, unbound
    ''' commands, adapters and an empty parameter, all of one provider type.
    ''' </summary>
    Private Sub UCexport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The database file db.sdf is expected in the same folder as the executing assembly.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' For an assembly at D:\App\prog.exe, GetDirectoryName gives D:\App. The backslash is
        ' appended and dbfile becomes D:\App\db.sdf.
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"

        ' The backend choice is stored in the local database file itself, so this first connection
        ' is always SQL Server Compact, whatever backend is configured. It is only used to read
        ' the setting below.
        cmd = New SqlServerCe.SqlCeCommand()
        ' Data Source is the db.sdf path built just above, and the file is opened with the
        ' password given in the same string.
        con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        ' A fresh command's CommandText is empty, so this constructor call only binds the command
        ' to con. The actual query is set below.
        cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
        ' Reading the setting is wrapped so that a missing or unreadable db.sdf does not stop the
        ' control from loading. The backend check after this block still runs.
        Try

            Application.DoEvents()

            ' ID is compared with the string '4'. The sqlauswahl column of that row decides the
            ' backend in the If below.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader
            ' If several rows match, the last non-null value wins. If there is no row, or the
            ' column is NULL, pw.sqlauswahl keeps whatever value it held before.
            While reader.Read()
                If Not IsDBNull(reader("sqlauswahl")) Then
                    ' The value is stored through implicit conversion into pw.sqlauswahl, and the
                    ' backend test after this block reads it from there, not from the reader.
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
            End While
            ' Closed here because both backend branches below replace con with a new object. After
            ' that, this connection could no longer be reached to close it.
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' con is closed before the reader. On failure the setting stays unread and the backend
            ' check below falls through as described there.
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        ' The comparison is exact and case-sensitive. If the setting is neither "sqlce" nor
        ' "mysql", or could not be read, neither branch runs and cmd and con stay the SQL Server
        ' Compact pair built above. cmd2, con2, the adapters and parameters then remain Nothing.
        If pw.sqlauswahl = "sqlce" Then

            ' Builds a new SQL Server Compact pair with the same connection string as the one used
            ' to read the setting. The earlier command and connection objects are replaced.
            cmd = New SqlServerCe.SqlCeCommand()
            con = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            ' Passing con binds the new command to it. CommandText starts empty, and each export
            ' sets it before calling ExecuteReader.
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)

            ' cmd2 and con2 get their own connection to the same db.sdf file, separate from con.
            cmd2 = New SqlServerCe.SqlCeCommand()
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter

            cmd.Connection = con
            ' parameters is one empty provider-specific parameter object. It is typed to match cmd
            ' because a command's Parameters collection accepts only parameters of its own
            ' provider.
            parameters = New SqlServerCe.SqlCeParameter

        ElseIf pw.sqlauswahl = "mysql" Then

            ' Builds the MySQL pair from sqlserver, sqluid, sqlpasswort and the other values on
            ' pw, none of which this method sets. Empty values go into the connection string as
            ' empty keys.
            cmd = New MySql.Data.MySqlClient.MySqlCommand()
            ' Each setting is inserted into the connection string as it is. Connection Timeout is
            ' given in seconds to MySQL Connector/NET.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            ' As with the SQL Server Compact command, passing con binds the command. Its empty
            ' CommandText is replaced before each query in Button1_Click.
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand()
            ' con2 gets the same connection string, but it is a separate connection object from
            ' con.
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            ' con2's connection string is built from the same values as con's. A change to the
            ' format of one string must be repeated in the other to keep both connections pointing
            ' at the same server.
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand
            myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter

            cmd.Connection = con
            parameters = New MySql.Data.MySqlClient.MySqlParameter

        End If

    End Sub

    ''' <summary>
    ''' Nothing happens on selection. Button1_Click reads ComboBox1.Text only when the export is
    ''' started, so a typed value is treated the same as a chosen item.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
