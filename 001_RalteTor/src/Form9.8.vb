Imports IDEALSoftware.VpeStandard
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Windows.Forms
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.Math
Imports SpreadsheetLight
Imports System.Convert
Imports Zen.Barcode

Partial Public Class Form9

    ''' <summary>
    ''' Builds the print preview for the form type chosen in cbformularauswahl. Each element is
    ''' placed from one row of that form's layout table, using the columns lix, liy, rex, rey,
    ''' groesse (font or pen size), cb (drawn or not) and text. The company's own details come from
    ''' the einstellungen table, and everything else is fixed sample content. Each row is loaded in
    ''' its own Try block that opens and closes con, so a missing row or a failed query never stops
    ''' the preview; it only leaves the earlier values in place.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' PerformClick runs Button1's Click handler synchronously on this thread. Whatever it does
        ' is finished before the form name is read and the document is reopened.
        Button1.PerformClick()

        ' The form name is read only after Button1's Click handler has returned, so any change
        ' that handler makes to cbformularauswahl is already in effect. wo then becomes the name
        ' of the layout table, and every layout query below builds its SQL text by joining "select
        ' * from " with it.
        Dim wo As String = cbformularauswahl.Text

        ' Maps the display name in the combo box to the layout table of that form type. Text that
        ' matches none of these names is kept unchanged and used directly as the table name. In
        ' that case every layout query below fails and is caught, and the variables keep their
        ' starting values.
        If wo = "Rechnung" Then
            ' Rechnung alone maps to the bare name formular. Each other form type adds its own
            ' word after "formular", such as formularangebot for Angebot.
            wo = "formular"
        ElseIf wo = "Angebot" Then
            wo = "formularangebot"
        ElseIf wo = "Auftragsbestätigung" Then
            ' The display text has the umlaut while the table name spells it "ae". Only the
            ' spelling with ä in the combo box reaches this table; any other spelling falls
            ' through and is used unchanged as the table name.
            wo = "formularauftragsbestaetigung"
        ElseIf wo = "Lieferschein" Then
            wo = "formularlieferschein"
        ElseIf wo = "Gutschrift" Then
            wo = "formulargutschrift"
        ElseIf wo = "Bestellung" Then
            wo = "formularbestellung"
        ElseIf wo = "Kostenvoranschlag" Then
            wo = "formularkostenvoranschlag"
        ElseIf wo = "Mahnung" Then
            wo = "formularmahnung"
        End If


        ' The wait cursor covers all the queries below. It is set back only at the very end, right
        ' before Doc.Preview.
        Cursor.Current = Cursors.WaitCursor
        ' Button2 stays disabled until just before the preview. A disabled button raises no Click,
        ' so the DoEvents calls below cannot start a second run of this handler while the first is
        ' still drawing.
        Button2.Enabled = False


        ' Closing and reopening the document discards everything drawn on an earlier click. Each
        ' press therefore starts on a blank page instead of drawing over the old preview.
        Doc.CloseDoc()
        ' OpenDoc gives the empty document that every Picture, Write and Line call below draws
        ' into. The font and margin settings that follow apply to this new document.
        Doc.OpenDoc()

        ' The font name and margins set here stay in force for the whole document. Every element
        ' below sets its own font size.
        Doc.FontName = "Arial"
        ' The right margin of 22 equals the right edge that most Write calls below pass. The
        ' bottom margin of 30 equals the bottom edge that many of those text boxes use.
        Doc.nBottomMargin = 30
        Doc.nTopMargin = 0.5
        Doc.nRightMargin = 22
        Doc.FontName = "Arial"

        ' Bold is switched off once here and never turned on again, so every element of the
        ' preview is drawn in regular weight.
        Doc.TextBold = False
        ' 12 is only the starting size. Nearly every element sets Doc.FontSize from its own row
        ' before writing, and the column headers of the item table set 12 again themselves.
        Doc.FontSize = 12


        ' These variables are shared by all element blocks below and are never reset between them.
        ' A NULL column, a missing row or a failed query leaves the previous block's position,
        ' font size, visibility flag or text in place. For example, if the row for ID 9 has a NULL
        ' cb, the name line is drawn or hidden according to the cb of ID 8.
        Dim fb3 As String = ""
        ' firma is general scratch text. It first holds the company name, then, one after another,
        ' each einstellungen value or layout text that is about to be printed.
        Dim firma As String = ""
        ' zusatz is set only by the three two-part lines (last name, house number, city) and
        ' otherwise keeps its last value. The next two-part line prints that old value after a
        ' space if its own value is NULL.
        Dim zusatz As String = ""
        ' liX1 and liY1 hold the top-left corner of the current element. Except for row 1, they
        ' are divided by 10 as they are read, so they are page positions and not raw column
        ' values.
        Dim liX1 As Double = 0
        Dim liY1 As Double = 0
        ' reX2 and reY2 are filled only by the logo row and give the lower-right corner of the
        ' picture.
        Dim reX2 As Double = 0
        Dim reY2 As Double = 0
        ' size starts at 0, so a Doc.FontSize = size that runs before any groesse has been read
        ' sets the font size to 0.
        Dim size As Integer = 0
        ' ok starts as False, so an element whose row is missing stays hidden only until the first
        ' cb value is read. After that, a missing row inherits the visibility of the row before
        ' it.
        Dim ok As Boolean = False
        ' The logo path is passed to Doc.Picture exactly as stored, and only the einstellungen
        ' table ever sets it.
        Dim logo As String = ""


        ' The trailing backslash is added only when it is missing, so dbfile is always the folder
        ' plus "db.sdf" with exactly one separator. con gets no connection string in this method,
        ' so it must already point at the settings database when the button is clicked.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath = sAppPath & "\"
        dbfile = sAppPath & "db.sdf"


        ' Each load from here to the end has the same shape: set cmd.CommandText, open con, read
        ' every row with reader, close reader and then con, and write a debug log line on success.
        ' The Catch closes con and logs ex.Message, and the method carries on with the next block.
        Try
            ' Application.DoEvents handles pending window messages before each query. This keeps
            ' the form repainting, and it also lets other handlers of this form run between the
            ' blocks.
            Application.DoEvents()

            ' Every row of einstellungen is read, and the last row with a non-NULL logo wins. With
            ' no row, or a NULL value, the logo path stays empty.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            ' cmd, con and reader are not declared in this method, so they are shared with the
            ' rest of the form. Each block overwrites cmd.CommandText and reader in turn, so every
            ' block has to leave the reader and the connection closed before the next one starts.
            reader = cmd.ExecuteReader()

            ' Read returns False once the rows are used up. An empty table therefore skips the
            ' body and leaves logo as it was.
            While (reader.Read() = True)

                If Not IsDBNull(reader("logo")) Then
                    ' The value arrives as Object and late binding turns it into a String. A value
                    ' that is not text becomes its text form.
                    logo = reader("logo")
                End If

            End While
            ' The reader is closed before the connection, so the connection is free again when the
            ' next block opens it.
            reader.Close()
            con.Close()

            ' Log lines are written only when pw.debug is True. The F9# tag and the element name
            ' in the message show which load ran.
            If pw.debug = True Then log("F9#4601:: Ausdruck: logo aus DB einstellungen geladen")
        Catch ex As Exception
            ' Close is also reached when Open itself failed. Calling Close on a connection that is
            ' not open does nothing, so the next block can open it again.
            con.Close()

            If pw.debug = True Then log("F9#4606:: FEHLER: Ausdruck: beim logo aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Unlike the later blocks, row ID 1 stores its four coordinates raw, and they are
            ' divided by 10 only when drawing.
            cmd.CommandText = ("select * from " & wo & " where ID='1' ")
            con.Open()
            reader = cmd.ExecuteReader()

            ' Every matching row is read. When more than one matches, the last row's non-NULL
            ' values count; when none matches, the earlier values stay.
            While (reader.Read() = True)

                ' Unlike every later row, lix goes into liX1 without being divided by 10. The
                ' division happens at the Picture call.
                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix")
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy")
                End If

                If Not IsDBNull(reader("rex")) Then
                    reX2 = reader("rex")
                End If

                If Not IsDBNull(reader("rey")) Then
                    reY2 = reader("rey")
                End If


                ' Late binding turns the cb value into a Boolean. A numeric 0 gives False and any
                ' other number gives True.
                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()

            ' ok is True here only if row 1 has a cb value of True. It starts as False, so a
            ' missing row draws no logo.
            If ok = True Then
                ' The pen size is set to zero so the picture is placed without a frame line. The
                ' saved value is put back so that later lines keep their width.
                Dim wy As Double = Doc.PenSize
                Doc.PenSize = 0
                ' All four coordinates are divided by 10 here. Stored values 20, 10, 80 and 40
                ' place the picture from (2, 1) to (8, 4).
                Doc.Picture(liX1 / 10, liY1 / 10, reX2 / 10, reY2 / 10, logo)
                Doc.PenSize = wy
            End If

            If pw.debug = True Then log("F9#4647:: Ausdruck: bild2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4647:: FEHLER: Ausdruck: beim bild2 aus DB einstellungen laden " & ex.Message)
        End Try


        ' absenderleiste is the sender line printed above the recipient address. The einstellungen
        ' block below builds it, and it is drawn at the position of row 2.
        Dim absenderleiste As String = ""

        Try
            Application.DoEvents()

            ' The separator for the sender line is stored as text in the lix column of the row
            ' named 'abstrennzeichen'. It must be loaded before the next block, which inserts it
            ' between company, street and postal code.
            cmd.CommandText = ("select * from " & wo & " where name='abstrennzeichen' ")
            ' The separator row is found by its name column and not by an ID, unlike rows 1 and 2
            ' around it.
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                ' A NULL lix leaves fb3 empty, and the parts are then joined with nothing between
                ' them. For example, firma "Firma", strasse "Weg", hausnummer "3", plz "12345" and
                ' stadt "Ort" give "FirmaWeg 312345 Ort".
                If Not IsDBNull(reader("lix")) Then
                    fb3 = reader("lix")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4677:: Ausdruck: abstrennzeichen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4682:: FEHLER: Ausdruck: beim abstrennzeichen aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' einstellungen is read again here instead of reusing the earlier read. Every
            ' einstellungen block below does the same and loads only the columns it needs.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                ' firma replaces the line instead of adding to it, so each row with a company name
                ' starts the line afresh. If a later row has a NULL firma, its address parts are
                ' appended to the full line of the row before.
                If Not IsDBNull(reader("firma")) Then
                    absenderleiste = reader("firma")
                End If

                If Not IsDBNull(reader("vorname")) Then
                End If

                If Not IsDBNull(reader("nachname")) Then
                End If

                ' With separator " | ", firma "Firma", strasse "Weg", hausnummer "3", plz "12345"
                ' and stadt "Ort" give "Firma | Weg 3 | 12345 Ort". A NULL firma makes the line
                ' start with the separator.
                If Not IsDBNull(reader("strasse")) Then
                    absenderleiste += fb3 & reader("strasse")
                End If

                If Not IsDBNull(reader("hausnummer")) Then
                    ' House number and city are joined with a plain space. Only the street and the
                    ' postal code get fb3 in front of them.
                    absenderleiste += " " & reader("hausnummer")
                End If

                If Not IsDBNull(reader("plz")) Then
                    absenderleiste += fb3 & reader("plz")
                End If

                If Not IsDBNull(reader("stadt")) Then
                    absenderleiste += " " & reader("stadt")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4724:: Ausdruck: absenderleiste aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4724:: FEHLER: Ausdruck: beim absenderleiste aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 2 positions the sender line. Its cb decides whether the line is drawn, and
            ' its groesse sets how large.
            cmd.CommandText = ("select * from " & wo & " where ID='2' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    ' From here on, positions are divided by 10 as they are read: lix 25 and liy
                    ' 45 become 2.5 and 4.5.
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    ' Row 2 gives only the top-left corner; rex and rey are not read for it.
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

                If Not IsDBNull(reader("groesse")) Then
                    ' groesse goes into an Integer, so late binding rounds a fractional value,
                    ' with halves going to the even neighbour: 8.5 becomes 8 and 9.5 becomes 10.
                    size = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4761:: Ausdruck: absenderleiste2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4765:: FEHLER: Ausdruck: beim absenderleiste2 aus DB einstellungen laden " & ex.Message)
        End Try

        ' The font size is set whether or not the line is drawn. Every later element sets the size
        ' again before writing.
        Doc.FontSize = size

        ' When row 2 has a NULL cb or no row at all, ok still holds row 1's value. The sender line
        ' then appears exactly when the logo does.
        If ok = True Then
            ' Only the top-left corner comes from the settings. The right edge 20 and bottom 30
            ' are fixed, so the sender text wraps at x 20.
            Doc.Write(liX1, liY1, 20, 20, absenderleiste)
        End If


        Try
            Application.DoEvents()

            ' The next element to print firma is row 8, and the same column is loaded again just
            ' before that block. The value read here only matters when that second read fails.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("firma")) Then
                    firma = reader("firma")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4795:: Ausdruck: Empfängerfirma aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4800:: FEHLER: Ausdruck: beim Empfängerfirma aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Rows 3 to 7 place the recipient address. Their cb column is not read, and their
            ' lines are drawn without checking ok, so the address block always appears with its
            ' sample text.
            cmd.CommandText = ("select * from " & wo & " where ID='3' ")
            ' Row ID 3 places the recipient company line.
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                ' A NULL groesse keeps row 2's size for the recipient company.
                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4831:: Ausdruck: Empfängerfirma2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4836:: FEHLER: Ausdruck: beim Empfängerfirma2 aus DB einstellungen laden " & ex.Message)
        End Try
        ' The recipient lines take their font size from their own groesse and are drawn with no
        ' visibility check.
        Doc.FontSize = size

        ' The recipient lines print fixed sample text, not einstellungen values; only their
        ' position and size come from the layout table. All their boxes end at right edge 20 and
        ' bottom 30.
        Doc.Write(liX1, liY1, 20, 30, "Musterfirma")

        Try
            Application.DoEvents()

            ' Row ID 4 places the recipient's name line.
            cmd.CommandText = ("select * from " & wo & " where ID='4' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4868:: Ausdruck: Name aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4873:: FEHLER: Ausdruck: beim Name aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        Doc.Write(liX1, liY1, 20, 30, "Herr Max Mustermann")

        Try
            Application.DoEvents()

            ' Row ID 5 places the recipient's street line.
            cmd.CommandText = ("select * from " & wo & " where ID='5' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4904:: Ausdruck: Strasse aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4910:: FEHLER: Ausdruck: beim Strasse aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        Doc.Write(liX1, liY1, 20, 30, "Musterstr. 10")

        Try
            Application.DoEvents()

            ' Row ID 6 places the recipient's postal code and town.
            cmd.CommandText = ("select * from " & wo & " where ID='6' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4942:: Ausdruck: Ort aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4947:: FEHLER: Ausdruck: beim Ort aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        Doc.Write(liX1, liY1, 20, 30, "12345 Musterstadt")

        Try
            Application.DoEvents()

            ' Row ID 7 places the recipient's country line.
            cmd.CommandText = ("select * from " & wo & " where ID='7' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#4979:: Ausdruck: Land aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#4984:: FEHLER: Ausdruck: beim Land aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        ' ok still holds row 2's cb here, because rows 3 to 7 do not read cb. The next value comes
        ' from row 8.
        Doc.Write(liX1, liY1, 20, 30, "Musterland")

        Try
            Application.DoEvents()

            ' This second read of the company name feeds the row 8 line below.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("firma")) Then
                    firma = reader("firma")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5014:: Ausdruck: absfirma aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5018:: FEHLER: Ausdruck: beim absfirma aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 8 starts the sender's own contact block. From here on each row reads cb
            ' again, so each line can be hidden on its own.
            cmd.CommandText = ("select * from " & wo & " where ID='8' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5051:: Ausdruck: absfirma2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5056:: FEHLER: Ausdruck: beim absfirma2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size
        If ok = True Then
            ' The company name from einstellungen is printed at row 8's position, in a box that
            ' ends at right edge 20.
            Doc.Write(liX1, liY1, 20, 30, firma)
        End If

        ' From here on, firma and zusatz serve as scratch text for each einstellungen value in
        ' turn. Each value is loaded right before the layout row that places it, so the two blocks
        ' of every pair must stay in this order.
        Try
            Application.DoEvents()

            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                ' On this first use zusatz is still empty, so a NULL nachname leaves it empty.
                ' With vorname "Max" the name line then reads "Max " with a trailing space.
                If Not IsDBNull(reader("vorname")) Then
                    firma = reader("vorname")
                End If

                If Not IsDBNull(reader("nachname")) Then
                    zusatz = reader("nachname")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5089:: Ausdruck: Vorname+ Nachname aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5094:: FEHLER: Ausdruck: beim Vorname+ Nachname aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 9 places the sender's first and last name.
            cmd.CommandText = ("select * from " & wo & " where ID='9' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5089:: Ausdruck: Vorname+ Nachname2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5094:: FEHLER: Ausdruck: beim Vorname+ Nachname2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' First and last name are joined with one space: "Max" and "Muster" give "Max Muster".
            Doc.Write(liX1, liY1, 20, 30, firma & " " & zusatz)
        End If

        Try
            Application.DoEvents()

            ' Street and house number are loaded into firma and zusatz, the same way as the name
            ' before them.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("strasse")) Then
                    firma = reader("strasse")
                End If

                If Not IsDBNull(reader("hausnummer")) Then
                    ' A NULL hausnummer keeps the last name in zusatz. For example, strasse "Weg"
                    ' with nachname "Muster" prints "Weg Muster".
                    zusatz = reader("hausnummer")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5164:: Ausdruck: str+hsnr aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5169:: FEHLER: Ausdruck: beim str+hsnr aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 10 places the sender's street line.
            cmd.CommandText = ("select * from " & wo & " where ID='10' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5200:: Ausdruck: str+hsnr2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5206:: FEHLER: Ausdruck: beim str+hsnr2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 20, 30, firma & " " & zusatz)
        End If

        Try
            Application.DoEvents()

            ' The postal code goes into firma and the town into zusatz. A NULL stadt keeps the
            ' house number in zusatz.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("plz")) Then
                    firma = reader("plz")
                End If

                If Not IsDBNull(reader("stadt")) Then
                    zusatz = reader("stadt")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5239:: Ausdruck: ort aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5243:: FEHLER: Ausdruck: beim ort aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 11 places the sender's postal code and town.
            cmd.CommandText = ("select * from " & wo & " where ID='11' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5276:: Ausdruck: ort2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5281:: FEHLER: Ausdruck: beim ort2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' From this line on, the sender block uses right edge 22, while the lines above it end
            ' at 20.
            Doc.Write(liX1, liY1, 22, 30, firma & " " & zusatz)
        End If

        Try
            Application.DoEvents()

            ' Only firma is set for the country line. zusatz keeps the town, which is not printed
            ' with it.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("land")) Then
                    firma = reader("land")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5313:: Ausdruck: land aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5317:: FEHLER: Ausdruck: beim land aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 12 places the sender's country.
            cmd.CommandText = ("select * from " & wo & " where ID='12' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5313:: Ausdruck: land2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5317:: FEHLER: Ausdruck: beim land2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If

        Try
            Application.DoEvents()

            ' The phone number replaces firma. If telefon is NULL, firma still holds the country,
            ' and the line reads "Telefon: " followed by the country.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("telefon")) Then
                    firma = reader("telefon")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5385:: Ausdruck: telefon aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5390:: FEHLER: Ausdruck: beim telefon aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 13 places the phone line.
            cmd.CommandText = ("select * from " & wo & " where ID='13' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5422:: Ausdruck: telefon2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5427:: FEHLER: Ausdruck: beim telefon2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' The label "Telefon: " is part of the printed text, so the stored value only needs
            ' the number itself.
            Doc.Write(liX1, liY1, 22, 30, "Telefon: " & firma)
        End If

        Try
            Application.DoEvents()

            ' Fax, email, internet and bank follow the same pair pattern: one einstellungen read
            ' into firma, then the layout row that places it with a fixed label in front.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("fax")) Then
                    firma = reader("fax")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5455:: Ausdruck: fax aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5461:: FEHLER: Ausdruck: beim fax aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 14 places the fax line, printed as "Fax: " followed by the number.
            cmd.CommandText = ("select * from " & wo & " where ID='14' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5492:: Ausdruck: fax2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5496:: FEHLER: Ausdruck: beim fax2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Fax: " & firma)
        End If

        Try
            Application.DoEvents()

            ' The email address goes into firma for the row 15 line.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("email")) Then
                    firma = reader("email")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5526:: Ausdruck: email aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5531:: FEHLER: Ausdruck: beim email aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 15 places the email line with the label "eMail: ".
            cmd.CommandText = ("select * from " & wo & " where ID='15' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5562:: Ausdruck: email2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5567:: FEHLER: Ausdruck: beim email2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "eMail: " & firma)
        End If

        Try
            Application.DoEvents()

            ' The internet address goes into firma for the row 16 line.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("internet")) Then
                    firma = reader("internet")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5596:: Ausdruck: internet aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5601:: FEHLER: Ausdruck: beim internet aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 16 places the internet line with the label "Internet: ".
            cmd.CommandText = ("select * from " & wo & " where ID='16' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5632:: Ausdruck: internet2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5637:: FEHLER: Ausdruck: beim internet2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Internet: " & firma)
        End If

        Try
            Application.DoEvents()

            ' The bank name goes into firma for the row 17 line.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("bank")) Then
                    firma = reader("bank")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5666:: Ausdruck: bank aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5671:: FEHLER: Ausdruck: beim bank aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 17 places the bank line with the label "Bank: ".
            cmd.CommandText = ("select * from " & wo & " where ID='17' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5702:: Ausdruck: bank2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5707:: FEHLER: Ausdruck: beim bank2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Bank: " & firma)
        End If

        Try
            Application.DoEvents()

            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                ' The blz column is printed with the label "B.I.C.:" and kontonummer with the
                ' label "IBAN:". Those two columns must hold the BIC and the IBAN for the preview
                ' to show matching labels.
                If Not IsDBNull(reader("blz")) Then
                    firma = reader("blz")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5736:: Ausdruck: blz aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5740:: FEHLER: Ausdruck: beim blz aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 18 places the line labelled "B.I.C.:".
            cmd.CommandText = ("select * from " & wo & " where ID='18' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5771:: Ausdruck: blz2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5777:: FEHLER: Ausdruck: beim blz2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' This line alone uses right edge 25 and bottom 33, so the BIC text has more room than
            ' its neighbours.
            Doc.Write(liX1, liY1, 25, 33, "B.I.C.: " & firma)
        End If

        Try
            Application.DoEvents()

            ' kontonummer goes into firma, and row 19 prints it after "IBAN: ".
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("kontonummer")) Then
                    firma = reader("kontonummer")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5806:: Ausdruck: Konto aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5811:: FEHLER: Ausdruck: beim Konto aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 19 places the IBAN line.
            cmd.CommandText = ("select * from " & wo & " where ID='19' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5842:: Ausdruck: Konto2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5847:: FEHLER: Ausdruck: beim Konto2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "IBAN: " & firma)
        End If

        Try
            Application.DoEvents()

            ' Row ID 20 is read here and again further down. The page number is then drawn a
            ' second time at the same position, normally with the same text.
            cmd.CommandText = ("select * from " & wo & " where ID='20' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5882:: Ausdruck: Seitenzahl aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5889:: FEHLER: Ausdruck: beim Seitenzahl aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' Row 20 places the page number, and the preview always shows page 1.
            Doc.Write(liX1, liY1, 22, 30, "Seite: 1")
        End If

        Try
            Application.DoEvents()

            ' Feld1 goes into firma, but row 22 below prints fixed sample text. firma keeps this
            ' value until the steuernummer read replaces it.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("Feld1")) Then
                    firma = reader("Feld1")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5917:: Ausdruck: Kontoinhaber aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5923:: FEHLER: Ausdruck: beim Kontoinhaber aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 22 places the account holder line. Row 21 is handled further down, after the
            ' second page number.
            cmd.CommandText = ("select * from " & wo & " where ID='22' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5954:: Ausdruck: Kontoinhaber2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#5959:: FEHLER: Ausdruck: beim Kontoinhaber2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' The account holder is the fixed sample name, not the Feld1 value loaded just before.
            Doc.Write(liX1, liY1, 22, 30, "Kontoinhaber: Max Mustermann")
        End If

        Try
            Application.DoEvents()

            ' Row ID 23 places the date line.
            cmd.CommandText = ("select * from " & wo & " where ID='23' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#5996:: Ausdruck: Datum aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6001:: FEHLER: Ausdruck: beim Datum aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        ' The date is today's date, so the preview changes from one day to the next.
        If ok = True Then
            ' Date.Now.Date carries a midnight time. Visual Basic converts a Date with no time
            ' part to text as the date alone, in the current culture's short date format.
            Doc.Write(liX1, liY1, 22, 30, "Datum: " & Date.Now.Date)
        End If

        Try
            Application.DoEvents()

            ' Row ID 24 places the document number line. Its sample text says "Rechnungsnummer"
            ' for every form type, whatever wo is.
            cmd.CommandText = ("select * from " & wo & " where ID='24' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6038:: Ausdruck: Rechnungsnummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6043:: FEHLER: Ausdruck: beim Rechnungsnummer aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Rechnungsnummer: 12345 ")
        End If

        Try
            Application.DoEvents()

            ' The tax number goes into firma for the row 25 line. A NULL steuernummer keeps
            ' whatever firma held, normally the Feld1 value.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("steuernummer")) Then
                    firma = reader("steuernummer")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6072:: Ausdruck: steuernummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6076:: FEHLER: Ausdruck: beim steuernummer aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 25 places the tax number line.
            cmd.CommandText = ("select * from " & wo & " where ID='25' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6108:: Ausdruck: steuernummer2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6113:: FEHLER: Ausdruck: beim steuernummer2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Steuer-Nr.: " & firma)
        End If

        Try
            Application.DoEvents()

            ' The VAT ID goes into firma for the row 26 line.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("ustid")) Then
                    firma = reader("ustid")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6147:: Ausdruck: ustid aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6152:: FEHLER: Ausdruck: beim ustid aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 26 places the VAT ID line, labelled "USt.-ID : " with a space before the
            ' colon.
            cmd.CommandText = ("select * from " & wo & " where ID='26' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6182:: Ausdruck: ustid2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6188:: FEHLER: Ausdruck: beim ustid2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "USt.-ID : " & firma)
        End If

        Try
            Application.DoEvents()

            ' Row ID 27 is the first free-text row. Unlike the rows before it, it takes its
            ' wording from the layout table, not from einstellungen.
            cmd.CommandText = ("select * from " & wo & " where ID='27' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                ' Rows 27 to 30 carry their own wording in the text column. A NULL text leaves the
                ' previous block's text in firma, and that text is then printed at this position.
                If Not IsDBNull(reader("text")) Then
                    firma = reader("text")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6228:: Ausdruck: Text1 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6288:: FEHLER: Ausdruck: beim Text1 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If

        Try
            Application.DoEvents()

            ' Row ID 28. With a NULL text, row 27's wording is printed again at row 28's position.
            cmd.CommandText = ("select * from " & wo & " where ID='28' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("text")) Then
                    firma = reader("text")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6273:: Ausdruck: Text2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6278:: FEHLER: Ausdruck: beim Text2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If


        Try
            Application.DoEvents()

            ' Row ID 29, the third free-text row, follows the same rules as rows 27 and 28.
            cmd.CommandText = ("select * from " & wo & " where ID='29' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("text")) Then
                    firma = reader("text")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6317:: Ausdruck: Text3 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6323:: FEHLER: Ausdruck: beim Text3 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If

        Try
            Application.DoEvents()

            ' Row ID 30 is the last of the four free-text rows.
            cmd.CommandText = ("select * from " & wo & " where ID='30' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("text")) Then
                    firma = reader("text")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6363:: Ausdruck: Text4 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6368:: FEHLER: Ausdruck: beim Text4 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If


        Try
            Application.DoEvents()

            ' Row ID 41 places the customer number line with the fixed sample number "0815".
            cmd.CommandText = ("select * from " & wo & " where ID='41' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6407:: Ausdruck: Kundennummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6412:: FEHLER: Ausdruck: beim Kundennummer aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Kd-Nr.: 0815")
        End If

        Try
            Application.DoEvents()

            ' Row ID 43 places the tax number/VAT line with fixed sample text.
            cmd.CommandText = ("select * from " & wo & " where ID='43' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6450:: Ausdruck: VAT aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6456:: FEHLER: Ausdruck: beim VAT aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Steuernr./VAT: 0815")
        End If


        Try
            Application.DoEvents()

            ' Row ID 44 places the project or order number line with fixed sample text.
            cmd.CommandText = ("select * from " & wo & " where ID='44' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6493:: Ausdruck: Projekt aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6498:: FEHLER: Ausdruck: beim Projekt aus DB einstellungen laden " & ex.Message)
        End Try

        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Projekt-/Auftragsnummer: 0815")
        End If

        Try
            Application.DoEvents()

            ' No column is read. The query only decides whether the assignment after the loop
            ' runs.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)


            End While
            ' The fixed page text "1" is assigned inside the Try, after the query. If the query
            ' fails, firma keeps the text last loaded (the row 30 text), and that is what gets
            ' printed after "Seite: ".
            firma = "1"
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6525:: Ausdruck: Seitenzahl aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6530:: FEHLER: Ausdruck: beim Seitenzahl aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 20 is loaded a second time. With firma at "1", the text matches the first
            ' page number line, so it is written again over the same spot.
            cmd.CommandText = ("select * from " & wo & " where ID='20' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6561:: Ausdruck: Seitenzahl2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6566:: FEHLER: Ausdruck: beim Seitenzahl2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "Seite: " & firma)
        End If

        Try
            Application.DoEvents()

            ' As with the page number, this query only decides whether the sample payment terms
            ' are assigned.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)


            End While
            reader.Close()
            con.Close()
            ' The sample payment terms are assigned only when this query succeeds. Otherwise row
            ' 21 prints whatever text firma held before.
            firma = "Rechnung ist sofort zahlbar"
            If pw.debug = True Then log("F9#6592:: Ausdruck: Zahlungsbedingungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6597:: FEHLER: Ausdruck: beim Zahlungsbedingungen aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 21 places the payment terms.
            cmd.CommandText = ("select * from " & wo & " where ID='21' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6628:: Ausdruck: Zahlungsbedingungen2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6633:: FEHLER: Ausdruck: beim Zahlungsbedingungen2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If

        Try
            Application.DoEvents()

            ' The delivery terms are assigned the same way, and only when the query succeeds.
            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)


            End While
            reader.Close()
            con.Close()
            ' Same rule for the delivery terms placed by row 39: if the query fails, the previous
            ' text in firma is printed there instead.
            firma = "Lieferung erfolgt frei Bordsteinkante."
            If pw.debug = True Then log("F9#6659:: Ausdruck: Lieferbedingungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6664:: FEHLER: Ausdruck: beim Lieferbedingungen aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' Row ID 39 places the delivery terms.
            cmd.CommandText = ("select * from " & wo & " where ID='39' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6695:: Ausdruck: Lieferbedingungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6700:: FEHLER: Ausdruck: beim Lieferbedingungen aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, firma)
        End If

        Try
            Application.DoEvents()

            ' This element, like the ones after it, is looked up by its name column instead of an
            ' ID.
            cmd.CommandText = ("select * from " & wo & " where name='leeresextratextfeld' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6735:: Ausdruck: Lieferbedingungen2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6742:: FEHLER: Ausdruck: beim Lieferbedingungen2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' The row 'leeresextratextfeld' only positions a fixed sample text; its text column is
            ' not read.
            Doc.Write(liX1, liY1, 22, 30, "spontaner Extratext")
        End If

        Try
            Application.DoEvents()

            cmd.CommandText = ("select * from einstellungen ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)


            End While
            reader.Close()
            con.Close()
            firma = "Lieferung erfolgt frei Bordsteinkante."
            If pw.debug = True Then log("F9#6769:: Ausdruck: Rechnungsblock aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6774:: FEHLER: Ausdruck: beim Rechnungsblock aus DB einstellungen laden " & ex.Message)
        End Try


        Try
            Application.DoEvents()

            ' Row ID 40 places the article text column. lix gives its left edge and liy its width.
            cmd.CommandText = ("select * from " & wo & " where ID='40' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    ' For row 40 the liy column holds a width, not a y position. It is divided by
                    ' 10 and then halved, and the result is used as the distance to the right
                    ' edge. So liy 340 gives 17, and the article text runs from liX1 to liX1 + 17.
                    liY1 = reader("liy") / 10 / 2
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6806:: Ausdruck: Artikeldaten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6811:: FEHLER: Ausdruck: beim Artikeldaten aus DB einstellungen laden " & ex.Message)
        End Try

        ' The two sample articles are drawn only when row 40's cb is True. If row 40 is missing,
        ' ok still holds the cb of the row named 'leeresextratextfeld'.
        If ok = True Then
            ' Unlike earlier elements, the font size is set inside the If, so a hidden article
            ' column leaves Doc.FontSize at the previous element's size. The long runs of
            ' asterisks fill the narrow box, so the preview shows how text wraps within the column
            ' width.
            Doc.FontSize = size
            ' The first article sits between fixed y 10 and 11, and the second article follows
            ' below it. liX1 and liY1 from row 40 are kept for the description block below.
            Doc.Write(liX1, 10, liX1 + liY1, 11, "Text" & vbCrLf & "Hemd, blau * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * " _
            & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * " _
            & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * " _
            & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * " _
            & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * " _
            & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * * *")

            ' The second article starts lower by the line spacing from numzeilenabstandx divided
            ' by 10; a value of 5 puts it at y 10.5. The leading line break leaves its first line
            ' empty.
            Doc.Write(liX1, 10 + numzeilenabstandx.Value / 10, liX1 + liY1, 30, vbCrLf & "2. Artikel " & vbCrLf & "Rock, grün * * * * * * * * * * * * * * * * *")
        End If

        ' Default height for the description if its row has no liy. The box then reaches down to
        ' 11 + 30 = 41.
        Dim za As Double = 30
        Try
            Application.DoEvents()

            ' This row reads no lix and no width, so the description block uses liX1 and liY1 as
            ' left by the row 40 block. It has to stay directly after that block.
            cmd.CommandText = ("select * from " & wo & " where name='artikeldatenbeschreibung' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ' If the description row has no cb, ok keeps row 40's value, so the
                    ' descriptions then appear exactly when the articles do.
                    ok = reader("cb")
                End If

                If Not IsDBNull(reader("groesse")) Then
                    ' A NULL groesse keeps row 40's size for the descriptions.
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("liy")) Then
                    ' The liy of this row is a height: 250 gives za 25 and a bottom edge of 11 +
                    ' 25 = 36.
                    za = reader("liy") / 10
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6848:: Ausdruck: Artikeldatenbeschreibung aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6853:: FEHLER: Ausdruck: beim Artikeldatenbeschreibung aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            ' The description's font size replaces the article's, and both descriptions are
            ' written at this size.
            Doc.FontSize = size
            ' The first description starts at y 11, directly under the first article box, which
            ' ends at 11. Both descriptions share the bottom edge 11 + za.
            Doc.Write(liX1, 10 + 1, liX1 + liY1, 11 + za, "Artikelbeschreibung: Stoff: Baumwolle, Stehkragen . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . .")

            ' The second description is moved down by the same line spacing as the second article.
            ' CDec keeps the Decimal value from the numeric control before it is added to 11.
            Doc.Write(liX1, 11 + CDec(numzeilenabstandx.Value / 10), liX1 + liY1, 11 + za, "Artikelbeschreibung: Stoff: Baumwolle, Stehkragen . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . .")
        End If

        Try
            Application.DoEvents()

            ' The row named 'pos' places the position-number column.
            cmd.CommandText = ("select * from " & wo & " where name='pos' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    ' Only lix decides the column's place. liy is loaded into liY1, but the column
                    ' is drawn at the fixed y values 10 and 10.5.
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6890:: Ausdruck: POS aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6806:: FEHLER: Ausdruck: beim POS aus DB einstellungen laden " & ex.Message)
        End Try


        If ok = True Then
            ' Column headers are always drawn at font size 12 at y 10. The sample value below uses
            ' the size from the settings at y 10.5. This column is 1 unit wide.
            Doc.FontSize = 12
            ' Centre alignment is not reset after this column. The next columns set their own
            ' alignment before writing.
            Doc.SetFontAttr(TextAlignment.Center, False, False, False, False)
            Doc.Write(liX1, 10, liX1 + 1, 30, "POS")
            Doc.FontSize = size
            ' The sample position number "1" sits half a unit below its header.
            Doc.Write(liX1, 10.5, liX1 + 1, 30, "1")
        End If

        Try
            Application.DoEvents()

            ' The row named 'menge' places the quantity column.
            cmd.CommandText = ("select * from " & wo & " where name='menge' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6934:: Ausdruck: Menge aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6940:: FEHLER: Ausdruck: beim Menge aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.FontSize = 12
            Doc.SetFontAttr(TextAlignment.Right, False, False, False, False)
            ' The quantity column is right-aligned within a width of 1.5 units, so numbers line up
            ' on their right edge.
            Doc.Write(liX1, 10, liX1 + 1.5, 30, "Menge")
            Doc.SetFontAttr(TextAlignment.Right, False, False, False, False)
            Doc.FontSize = size
            Doc.Write(liX1, 10.5, liX1 + 1.5, 30, "1")
            ' Left alignment is restored after the quantity column, so it does not carry into the
            ' columns that follow.
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        End If

        Try
            Application.DoEvents()

            ' The row named 'kategorie' places the category column.
            cmd.CommandText = ("select * from " & wo & " where name='kategorie' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6934:: Ausdruck: kategorie aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6940:: FEHLER: Ausdruck: beim Menge aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.FontSize = 12
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
            ' Category and article number columns are 15 units wide and left-aligned.
            Doc.Write(liX1, 10, liX1 + 15, 30, "Kategorie")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
            Doc.FontSize = size
            ' The sample category "Hemd" matches the first sample article.
            Doc.Write(liX1, 10.5, liX1 + 15, 30, "Hemd")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        End If

        Try
            Application.DoEvents()

            ' The row named 'artnr' places the article number column.
            cmd.CommandText = ("select * from " & wo & " where name='artnr' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6934:: Ausdruck: artnr aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6940:: FEHLER: Ausdruck: beim artnr aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.FontSize = 12
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
            ' The "Art-Nr" header and the sample "1234" use the same 15-unit width as the category
            ' column.
            Doc.Write(liX1, 10, liX1 + 15, 30, "Art-Nr")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
            Doc.FontSize = size
            Doc.Write(liX1, 10.5, liX1 + 15, 30, "1234")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        End If

        ' einheittext holds the header of the unit column. It starts empty and is filled only from
        ' the text column of its own row.
        Dim einheittext As String = ""

        Try
            Application.DoEvents()

            ' The unit column header is the text stored in row 'einheittext', and it stays empty
            ' when that row has none. It has to be loaded before the 'einheit' block, which draws
            ' it.
            cmd.CommandText = ("select * from " & wo & " where name='einheittext' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("text")) Then
                    einheittext = reader("text")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7310:: Ausdruck: Einheittext aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7310:: FEHLER: Ausdruck: beim Einheittext aus DB einstellungen laden " & ex.Message)
        End Try

        Try
            Application.DoEvents()

            ' The row named 'einheit' places the unit column, whose header is einheittext.
            cmd.CommandText = ("select * from " & wo & " where name='einheit' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                ' Row 'einheit' sets only x, size and visibility. The column's y positions and its
                ' width of 2 are fixed.
                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7205:: Ausdruck: Einheit aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7210:: FEHLER: Ausdruck: beim Einheit aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.FontSize = 12
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
            ' The header is einheittext as loaded. An empty value leaves the header blank, while
            ' "Stück" is still written below it.
            Doc.Write(liX1, 10, liX1 + 2, 30, einheittext)
            Doc.FontSize = size
            Doc.Write(liX1, 10.5, liX1 + 2, 30, "Stück")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        End If

        Try
            Application.DoEvents()

            ' The row named 'einzelpreissteuer' places the tax rate column.
            cmd.CommandText = ("select * from " & wo & " where name='einzelpreissteuer' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6977:: Ausdruck: Einzelsteuer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6983:: FEHLER: Ausdruck: beim Einzelsteuer aus DB einstellungen laden " & ex.Message)
        End Try

        ' The tax column sets no alignment of its own. It uses whatever the last drawn column
        ' left, which is Left when the unit column was drawn.
        If ok = True Then
            Doc.FontSize = 12
            ' The tax column has a fixed right edge of 22 instead of a width relative to liX1. The
            ' two sample values sit one unit apart, in line with the two sample articles.
            Doc.Write(liX1, 10, 22, 30, "MwSt")
            Doc.FontSize = size
            Doc.Write(liX1, 10.5, 22, 30, "19,00")
            ' The second tax value sits at y 11.5, level with the second article's price and
            ' total.
            Doc.Write(liX1, 11.5, 22, 30, "19,00")
        End If

        Try
            Application.DoEvents()

            ' The row named 'einzelpreis' places the unit price column.
            cmd.CommandText = ("select * from " & wo & " where name='einzelpreis' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7021:: Ausdruck: Einzelpreis aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7027:: FEHLER: Ausdruck: beim Einzelpreis aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            ' Prices are right-aligned within a 2.7-unit box, so amounts of different lengths end
            ' at the same x.
            Doc.SetFontAttr(TextAlignment.Right, False, False, False, False)
            Doc.FontSize = 12
            ' Only the currency symbol follows the current culture. The sample amounts are fixed
            ' strings with German separators and do not change with it.
            Doc.Write(liX1, 10, liX1 + 2.7, 30, "Preis(" & System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencySymbol & ")")
            Doc.FontSize = size
            Doc.Write(liX1, 10.5, liX1 + 2.7, 30, "10,00")
            ' The second price is one unit lower, at 11.5, level with the second tax value.
            Doc.Write(liX1, 11.5, liX1 + 2.7, 30, "1.000.000,00")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        End If

        Try
            Application.DoEvents()

            ' Row ID 31 places the discount column.
            cmd.CommandText = ("select * from " & wo & " where ID='31' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7065:: Ausdruck: Rabatt aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7070:: FEHLER: Ausdruck: beim Rabatt aus DB einstellungen laden " & ex.Message)
        End Try

        ' Like the tax column, the discount column reaches to the fixed right edge 22 and sets no
        ' alignment of its own. Only one sample value is written, for the first article.
        If ok = True Then
            Doc.FontSize = 12
            Doc.Write(liX1, 10, 22, 30, "Rabatt")
            Doc.FontSize = size
            Doc.Write(liX1, 10.5, 22, 30, "5%")
        End If

        Try
            Application.DoEvents()

            ' Row ID 35 places the line total column.
            cmd.CommandText = ("select * from " & wo & " where ID='35' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7101:: Ausdruck: Gesamtpreis pro Zeile aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7113:: FEHLER: Ausdruck: beim Gesamtpreis pro Zeile aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.SetFontAttr(TextAlignment.Right, False, False, False, False)
            Doc.FontSize = 12
            Doc.Write(liX1, 10, liX1 + 2.7, 30, "Gesamt(" & System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencySymbol & ")")
            Doc.FontSize = size
            ' The line totals are the prices plus 19 % tax: 10,00 × 1,19 = 11,90 and 1.000.000,00
            ' × 1,19 = 1.190.000,00. The 5 % shown in the discount column is not part of these
            ' sample figures.
            Doc.Write(liX1, 10.5, liX1 + 2.7, 30, "11,90")
            Doc.Write(liX1, 11.5, liX1 + 2.7, 30, "1.190.000,00")
            Doc.SetFontAttr(TextAlignment.Left, False, False, False, False)
        End If


        Try
            Application.DoEvents()

            ' The row named 'falz1' places the first fold mark.
            cmd.CommandText = ("select * from " & wo & " where name='falz1' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    ' For the fold marks the two columns are swapped: lix gives the y position and
                    ' liy gives the x position. So lix 105 and liy 3 put the mark at x 0.3, y
                    ' 10.5.
                    liY1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liX1 = reader("liy") / 10
                End If

                ' The mark is always drawn at font size 12, but only when a matching row exists.
                ' Without one, size keeps the value from the block before.
                size = 12

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7151:: Ausdruck: Falzmarken aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7156:: FEHLER: Ausdruck: beim Falzmarken aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' The mark is an em dash inside a text box that reaches to x 22, so it is drawn as
            ' text, not with Doc.Line.
            Doc.Write(liX1, liY1, 22, 30, "—")
        End If

        Try
            Application.DoEvents()

            ' The row named 'falz2' places the second fold mark, with the same swapped columns as
            ' the first.
            cmd.CommandText = ("select * from " & wo & " where name='falz2' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liY1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liX1 = reader("liy") / 10
                End If

                size = 12

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7191:: Ausdruck: Falzmarken2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7198:: FEHLER: Ausdruck: beim Falzmarken2 aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            Doc.Write(liX1, liY1, 22, 30, "—")
        End If

        Try
            Application.DoEvents()

            ' The row named 'rahmenunten' gives only a cb value; the line's position is fixed.
            cmd.CommandText = ("select * from " & wo & " where name = 'rahmenunten' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7101:: Ausdruck: Rahmen unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7113:: FEHLER: Ausdruck: beim Rahmen unten aus DB einstellungen laden " & ex.Message)
        End Try

        ' If the rahmenunten row is missing, ok keeps the second fold mark's value.
        If ok = True Then
            ' Line under the item area at fixed y 26.5, from x 2 to 19.7.
            Doc.Line(2, 26.5, 19.7, 26.5)
        End If

        Try
            Application.DoEvents()

            ' The row named 'rahmen' switches the full frame around the item area on or off.
            cmd.CommandText = ("select * from " & wo & " where name = 'rahmen' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7375:: Ausdruck: kompletter Rahmen unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7380:: FEHLER: Ausdruck: beim kompletter Rahmen unten aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            ' The full frame is a rectangle from (1.7, 9.8) to (20, 26.5), drawn as four lines.
            ' Its bottom line lies at the same height as the one from 'rahmenunten'.
            Doc.Line(1.7, 26.5, 20, 26.5)
            ' The top edge lies at y 9.8, just above the column headers at y 10.
            Doc.Line(1.7, 9.8, 20, 9.8)
            ' The left and right edges at x 1.7 and x 20 close the rectangle.
            Doc.Line(1.7, 9.8, 1.7, 26.5)
            Doc.Line(20, 9.8, 20, 26.5)
        End If

        ' Always drawn, whatever any cb says. The spaces push the sample amount toward the right
        ' edge 19.5, and the text uses the font size and alignment left by earlier blocks.
        Doc.Write(11.5, 25, 19.5, 30, "Gesamtbetrag:                              100,00€")

        ' The current pen size is saved here because the underline and extra-line blocks set
        ' Doc.PenSize from their groesse column. It is restored once all lines are drawn.
        Dim gu As Double = Doc.PenSize
        ' gu stays unchanged from here until it is put back at the end.
        Try
            Application.DoEvents()

            ' The row named 'gesamtbruttounterstreichen' switches the underline under the total on
            ' or off and sets its pen width.
            cmd.CommandText = ("select * from " & wo & " where name = 'gesamtbruttounterstreichen' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If

                If Not IsDBNull(reader("groesse")) Then
                    ' groesse is a pen width in hundredths, so 5 gives 0.05. The width is set even
                    ' when cb is False, so it also carries into the following lines whose rows
                    ' have no groesse.
                    Doc.PenSize = reader("groesse") / 100
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7375:: Ausdruck: gesamtbruttounterstreichen unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7380:: FEHLER: Ausdruck: beim gesamtbruttounterstreichen  aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            ' The underline spans x 11.5 to 19.5, the same width as the total's text box, and lies
            ' at y 25.7 under the total written at y 25.
            Doc.Line(11.5, 25.7, 19.5, 25.7)
        End If

        Try
            Application.DoEvents()

            ' The row named 'extralinie1' describes an extra horizontal line: cb sets its
            ' visibility, liy its height and groesse its pen width.
            cmd.CommandText = ("select * from " & wo & " where name = 'extralinie1' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("liy")) Then
                    ' CInt rounds to a whole number before the division, sending halves to the
                    ' even neighbour. So 231.5 becomes 232, and the line lies at y 23.2.
                    liY1 = CInt(reader("liy")) / 10
                End If
                If Not IsDBNull(reader("groesse")) Then
                    ' A NULL groesse keeps the pen width set by the underline row or by an earlier
                    ' extra line.
                    Doc.PenSize = reader("groesse") / 100
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7375:: Ausdruck: extralinie1 unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7380:: FEHLER: Ausdruck: beim extralinie1  aus DB einstellungen laden " & ex.Message)
        End Try

        ' If the row has no liy, liY1 keeps the last loaded value, and the line is drawn at that
        ' height.
        If ok = True Then
            ' Extra lines always run from x 2 to 19.7; only their height and width come from the
            ' settings.
            Doc.Line(2, liY1, 19.7, liY1)
        End If

        Try
            Application.DoEvents()

            ' 'extralinie2' follows the same rules as the first extra line.
            cmd.CommandText = ("select * from " & wo & " where name = 'extralinie2' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("liy")) Then
                    liY1 = CInt(reader("liy")) / 10
                End If
                If Not IsDBNull(reader("groesse")) Then
                    Doc.PenSize = reader("groesse") / 100
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7375:: Ausdruck: extralinie1 unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7380:: FEHLER: Ausdruck: beim extralinie2  aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.Line(2, liY1, 19.7, liY1)
        End If

        Try
            Application.DoEvents()

            ' 'extralinie3' follows the same rules as the first extra line.
            cmd.CommandText = ("select * from " & wo & " where name = 'extralinie3' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("liy")) Then
                    liY1 = CInt(reader("liy")) / 10
                End If
                If Not IsDBNull(reader("groesse")) Then
                    Doc.PenSize = reader("groesse") / 100
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7375:: Ausdruck: extralinie3 unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7380:: FEHLER: Ausdruck: beim extralinie3  aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.Line(2, liY1, 19.7, liY1)
        End If

        Try
            Application.DoEvents()

            ' 'extralinie4' is the last of the four extra lines and follows the same rules.
            cmd.CommandText = ("select * from " & wo & " where name = 'extralinie4' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
                If Not IsDBNull(reader("liy")) Then
                    liY1 = CInt(reader("liy")) / 10
                End If
                If Not IsDBNull(reader("groesse")) Then
                    Doc.PenSize = reader("groesse") / 100
                End If


            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#7375:: Ausdruck: extralinie4 unten aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#7380:: FEHLER: Ausdruck: beim extralinie4  aus DB einstellungen laden " & ex.Message)
        End Try

        If ok = True Then
            Doc.Line(2, liY1, 19.7, liY1)
        End If

        ' mitarbeitername starts empty, and only the users query below fills it.
        Dim mitarbeitername As String = ""
        ' This is the only query with a parameter and the only block that does not call DoEvents
        ' first.
        Try
            ' The employee name comes from the users row that matches the user name shown in
            ' Form1's status label. The parameters are cleared before and after because cmd is
            ' shared with every other query in this method.
            cmd.CommandText = ("select * from users  where users= @users ")
            cmd.Parameters.Clear()
            ' The user name goes in as a parameter value and is not joined into the SQL text.
            ' Form1.tsslbluser is read through the default instance of Form1.
            cmd.Parameters.AddWithValue("@users", Form1.tsslbluser.Text)
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                ' When several users rows match, the last non-NULL rgname wins.
                If Not IsDBNull(reader("rgname")) Then
                    mitarbeitername = reader("rgname")
                End If

            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            ' A failure here is not logged. mitarbeitername stays empty, and the line then prints
            ' "Mitarbeiter:" alone.
            con.Close()
        End Try
        ' Cleared again so the later layout queries, which have no placeholders, run with an empty
        ' parameter collection.
        cmd.Parameters.Clear()

        Try
            Application.DoEvents()

            ' The row named 'mitarbeiter' places the employee line.
            cmd.CommandText = ("select * from " & wo & " where name='mitarbeiter' ")
            con.Open()
            reader = cmd.ExecuteReader()

            While (reader.Read() = True)

                If Not IsDBNull(reader("lix")) Then
                    liX1 = reader("lix") / 10
                End If

                If Not IsDBNull(reader("liy")) Then
                    liY1 = reader("liy") / 10
                End If

                If Not IsDBNull(reader("groesse")) Then
                    size = reader("groesse")
                End If

                If Not IsDBNull(reader("cb")) Then
                    ok = reader("cb")
                End If
            End While
            reader.Close()
            con.Close()
            If pw.debug = True Then log("F9#6407:: Ausdruck: Kundennummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()

            If pw.debug = True Then log("F9#6412:: FEHLER: Ausdruck: beim Kundennummer aus DB einstellungen laden " & ex.Message)
        End Try
        Doc.FontSize = size

        If ok = True Then
            ' No space follows the colon, so rgname is printed directly after "Mitarbeiter:".
            Doc.Write(liX1, liY1, 22, 30, "Mitarbeiter:" & mitarbeitername)
        End If

        ' Restores the pen size saved before the line blocks, so later drawing on this Doc starts
        ' with the original width.
        Doc.PenSize = gu
        ' A last DoEvents lets the form repaint before the cursor is reset and the preview opens.
        Application.DoEvents()
        ' The wait cursor set at the start is reset before Preview opens the preview window.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' Button2 is enabled again before Preview is called, so it can be used once the preview
        ' has opened.
        Button2.Enabled = True
        ' Preview shows the document built above. Each click on Button2 builds it again from an
        ' empty document.
        Doc.Preview()

    End Sub


End Class
