Imports System.IO
Imports System.Net.Mail
Imports MySql.Data.MySqlClient
Imports SpreadsheetLight
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.FileIO
Imports System.Security
Imports System.Threading
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the layout editor from the formular table with one query per printed element. It
    ''' also loads the sender data and the logo path from einstellungen. Each element has its
    ''' own Try, so a missing column, a failed conversion or an out-of-range value only stops
    ''' that element. Its error is logged when debug is on, and loading goes on with the next
    ''' element. A query that returns no row leaves the controls at their designer values. If
    ''' several rows come back, the last non-null value wins.
    ''' </summary>
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The log helper runs only while the debug flag on pw is set. Every log call in this
        ' method sits behind the same check, so with debug off the whole load writes nothing to
        ' the log.
        If My.Forms.pw.debug = True Then log("F3#23:: lade F9")
        ' The wait cursor covers the long run of sequential queries and is reset at the end of
        ' this method.
        Cursor.Current = Cursors.WaitCursor
        ' GetExecutingAssembly().Location names the assembly file that runs this code, so sAppPath
        ' becomes that file's folder, not the current working directory. db.sdf is therefore
        ' looked for next to the program however it was started.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        ' The trailing backslash is needed because the file name is appended by plain
        ' concatenation. Without it, the database file name would fuse with the last folder
        ' name.
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        ' In this method dbfile is used only by the SQL CE branch below. With MySQL selected the
        ' path is still computed, but the connection goes to the server named in the saved
        ' settings.
        dbfile = sAppPath & "db.sdf"
        ' Picks the provider from the saved choice. Both branches fill the same fields, so
        ' every block below runs unchanged on either database. Any value other than "sqlce" or
        ' "mysql" leaves these fields as they were. With no earlier connection, every block
        ' then ends in its Catch.
        If My.Forms.pw.sqlauswahl = "sqlce" Then
            ' cmd, con, reader and the other command fields are shared by every block in this
            ' method. They are rebuilt here on each load, so once one of the two branches has run,
            ' no object from an earlier provider choice reaches the blocks.
            cmd = New System.Data.SqlServerCe.SqlCeCommand
            ' Opens the db.sdf file next to the executable. The password in this string must
            ' match the one the file was created with, or Open fails in every block below.
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            ' Rebinds cmd to con. The CommandText passed along belongs to the fresh command
            ' from the line above, and each block sets its own text before executing.
            cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            ' The second command and connection are built the same way as cmd and con: a blank
            ' command first, then one bound to con2. con2 gets the identical connection string, so
            ' both connections open the same db.sdf with the same password.
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='YOUR_DB_PASSWORD'")
            cmd2 = New System.Data.SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)
            ' The three select commands and the three data adapters are created empty. No command
            ' text and no connection are assigned to them at this point.
            myOleDbSelectCommand2 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New System.Data.SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New System.Data.SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New System.Data.SqlServerCe.SqlCeDataAdapter
            ' The constructor above already bound cmd to con. This assignment binds it again to
            ' the same object, so cmd and con stay paired.
            cmd.Connection = con
            ' Every object made in this branch is of an SQL CE type, so the shared fields never
            ' mix the two providers within one load.
            parameters = New SqlCeParameter
        ElseIf My.Forms.pw.sqlauswahl = "mysql" Then
            ' Unlike the SQL CE branch, which opens a local file, this branch reaches a server.
            ' When the server does not answer, each Open below can wait up to the Connection
            ' Timeout from the settings, and each block waits again with its own Open.
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The connection string is built from the saved server settings each time the form
            ' loads. A changed setting therefore applies from the next load of this form.
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & My.Forms.pw.sqlserver & ";UID=" & My.Forms.pw.sqluid & ";Pwd=" & My.Forms.pw.sqlpasswort & ";Port=" & My.Forms.pw.sqlport & ";Protocol=" & My.Forms.pw.sqlprotocol & ";SslMode=" & My.Forms.pw.sqlsslmode & ";Connection Timeout=" & My.Forms.pw.sqltimeout & ";Database=" & My.Forms.pw.sqldb & ";")
            ' As in the SQL CE branch, the command handed to the constructor is blank, so cmd
            ' becomes an empty MySQL command bound to con.
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            ' con2 receives exactly the same string as con, so both connections reach the same
            ' server, account, port and database.
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & My.Forms.pw.sqlserver & ";UID=" & My.Forms.pw.sqluid & ";Pwd=" & My.Forms.pw.sqlpasswort & ";Port=" & My.Forms.pw.sqlport & ";Protocol=" & My.Forms.pw.sqlprotocol & ";SslMode=" & My.Forms.pw.sqlsslmode & ";Connection Timeout=" & My.Forms.pw.sqltimeout & ";Database=" & My.Forms.pw.sqldb & ";")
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


        'GP
        Try
            ' Only this value is scaled on load. The stored lix is multiplied by 10, so a
            ' stored 1.5 shows as 15. Saving this control has to divide by 10 for the value to
            ' round-trip.
            cmd.CommandText = "select lix from formular where name='gesamtbetragvonlinks' "

            ' Each block opens con itself and must close it again. The next block calls Open,
            ' and Open on a connection that is already open throws, which would make every
            ' following block fail.
            con.Open()
            ' ExecuteReader runs whatever CommandText holds at this moment against the open con.
            ' Every block sets its own text just before opening, so a block never runs the query
            ' of the block before it.
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' IsDBNull tests the raw column value first. Passing a DBNull to CDec would throw,
                ' so this test is what lets a null lix leave the control untouched instead of
                ' ending the block.
                If IsDBNull(reader.Item("lix")) = False Then
                    ' Assigning Value outside the control's Minimum and Maximum throws. The
                    ' exception lands in the Catch and the control keeps its previous value.
                    numgesamtbetragvonlinks.Value = CDec(reader.Item("lix")) * 10
                End If
            Loop
            ' Closing the reader first frees the shared reader field. The next block assigns a new
            ' reader to it after its own Open.
            reader.Close()
            con.Close()
            ' The success line is written only after both Close calls, so its presence in the log
            ' means this block finished without an exception.
            If My.Forms.pw.debug = True Then log("F9#113:: gesamtbetragvonlinks aus DB einstellungen geladen")
        Catch ex As Exception
            ' Closing here after a failed query or conversion keeps con usable for the next
            ' block.
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#118:: FEHLER: beim gesamtbetragvonlinks aus DB einstellungen laden " & ex.Message)
        End Try

        'logo
        Dim logo As String = ""
        Try
            ' DoEvents between queries lets the window repaint during the long load. It also
            ' lets user input and other event handlers run while the controls still hold a mix
            ' of loaded and default values.
            Application.DoEvents()
            ' Reads every einstellungen row with all its columns. This block uses only logo. The
            ' sender-line block further down queries the same table again for the address columns.
            cmd.CommandText = "select * from einstellungen "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' A row with a null logo is skipped, so a later null row does not erase a value
                ' found in an earlier row.
                If IsDBNull(reader.Item("logo")) = False Then
                    ' With several einstellungen rows, the last non-null logo value wins.
                    logo = reader.Item("logo")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#67:: Logo aus DB einstellungen geladen")
        Catch ex As Exception
            ' Close on a connection that is already closed, or that never opened because Open
            ' itself failed, does not throw. The call therefore also works when the error came
            ' from Open.
            con.Close()
            ' The error is written to the log before the message box appears. With debug off, only
            ' the box is shown.
            If My.Forms.pw.debug = True Then log("F9#72:: FEHLER: beim Logo aus DB einstellungen laden " & ex.Message)
            ' This is the only block that shows its error to the user. All other blocks only
            ' write to the log, and only in debug mode.
            MsgBox(ex.Message)
        End Try
        ' Runs even when the query failed, in which case logo still holds its initial value.
        PictureBox1.ImageLocation = logo


        'LOGO REIHE 2 LIX
        Try
            Application.DoEvents()
            ' Row ID 1 holds the logo rectangle. lix/liy and rex/rey feed the four numeric
            ' controls that the position and size formulas at the end of this method read. cb
            ' drives the logo's visibility further down.
            cmd.CommandText = "select * from formular where ID='1' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The corner values go in through Text. The position and size formulas at the
                    ' end read Value from these same controls, so they use whatever value each
                    ' control holds after taking this text.
                    numlogoliobx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numlogolioby.Text = reader.Item("liy")
                End If
                ' This DoEvents sits inside the row loop, between the left and the right corner
                ' values. Any handler that runs here sees the new left corner next to the old
                ' right corner.
                Application.DoEvents()
                ' rex and rey form the second corner of the logo rectangle. The size formula at
                ' the end subtracts the first corner from them.
                If IsDBNull(reader.Item("rex")) = False Then
                    numlogoreobx.Text = reader.Item("rex")
                End If
                If IsDBNull(reader.Item("rey")) = False Then
                    numlogoreoby.Text = reader.Item("rey")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' cb is assigned straight to Checked through implicit conversion. A value
                    ' that does not convert to Boolean throws into the Catch.
                    cblogo.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#113:: Logoeinstellungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#118:: FEHLER: beim Logoeinstellungen aus DB einstellungen laden " & ex.Message)
        End Try


        'produktbild reihe 10 liY

        Try
            Application.DoEvents()
            ' The product image row is looked up by name, while the logo row just above is looked
            ' up by ID 1.
            cmd.CommandText = "select * from formular where name='produktbild' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' lix is the only position loaded for the product image. liy of the same row
                    ' serves as a size, not as a vertical position.
                    numproduktbildx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    ' In this row, liy sets produktbildgroesse rather than a position. CInt
                    ' rounds half to even, so a stored 12.5 becomes 12.
                    produktbildgroesse.Value = CInt(reader.Item("liy"))
                End If

                If IsDBNull(reader.Item("cb")) = False Then
                    ' cbproduktbild receives only the stored flag. Unlike cblogo, nothing in this
                    ' method turns it into a visibility setting.
                    cbproduktbild.Checked = reader.Item("cb")
                End If

            Loop
            reader.Close()
            con.Close()
            ' This success line and the error line below carry the same text and number as those
            ' of the logo block. A log entry alone does not show which of the two blocks wrote it.
            If My.Forms.pw.debug = True Then log("F9#113:: Logoeinstellungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#118:: FEHLER: beim Logoeinstellungen aus DB einstellungen laden " & ex.Message)
        End Try

        'absenderleiste abstrennzichen einstellungen LIX
        Dim abstrennzeichen2 As String = ""
        Try
            Application.DoEvents()
            ' The separator must be loaded before the sender line below, because that block
            ' inserts abstrennzeichen.Text between the parts. If this block fails, the
            ' designer text of that control is used instead.
            cmd.CommandText = "select * from formular where name='abstrennzeichen' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The separator is taken exactly as stored, including any spaces around it.
                    ' Those characters appear unchanged between the parts of the sender line.
                    abstrennzeichen.Text = reader.Item("lix")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#142:: abstrennzeicheneinstellungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#147:: FEHLER: beim abstrennzeicheneinstellungen aus DB einstellungen laden " & ex.Message)
        End Try
        Application.DoEvents()

        'absenderleiste einstellungen LIX
        Try
            Application.DoEvents()
            ' Reads the same einstellungen table as the logo query, again in full. This time only
            ' the address columns are used.
            cmd.CommandText = "select * from einstellungen "

            con.Open()
            reader = cmd.ExecuteReader
            ' Builds the sender line in this order: firma, separator, strasse, space,
            ' hausnummer, separator, plz, space, stadt. With separator " | " and the values A,
            ' B, 1, 2 and C it reads "A | B 1 | 2 C". A null column is skipped together with
            ' the separator or space in front of it. If firma is null, the line starts with
            ' the separator before strasse.
            Do While reader.Read
                If IsDBNull(reader.Item("firma")) = False Then
                    ' A non-null firma restarts the string. With several rows, the line begins
                    ' again at each row that has a firma, and a row with a null firma appends
                    ' to the text of the row before it.
                    abstrennzeichen2 = reader.Item("firma")
                End If
                If IsDBNull(reader.Item("vorname")) = False Then

                End If
                If IsDBNull(reader.Item("nachname")) = False Then

                End If
                If IsDBNull(reader.Item("strasse")) = False Then
                    abstrennzeichen2 = abstrennzeichen2 & abstrennzeichen.Text & reader.Item("strasse")
                End If
                If IsDBNull(reader.Item("hausnummer")) = False Then
                    ' When strasse is null but hausnummer is set, the number still gets its
                    ' leading space and attaches to the part before it. Firma "A" with hausnummer
                    ' "1" reads "A 1".
                    abstrennzeichen2 = abstrennzeichen2 & " " & reader.Item("hausnummer")
                End If
                If IsDBNull(reader.Item("plz")) = False Then
                    ' If firma, strasse and hausnummer are all null, the line starts with the
                    ' separator in front of plz. With " | ", plz "2" and stadt "C", it reads " | 2
                    ' C".
                    abstrennzeichen2 = abstrennzeichen2 & abstrennzeichen.Text & (reader.Item("plz"))
                End If
                If IsDBNull(reader.Item("stadt")) = False Then
                    ' A stadt without a plz joins the previous part with one space and no
                    ' separator. Firma A, strasse B, hausnummer 1 and stadt C give "A | B 1 C".
                    abstrennzeichen2 = abstrennzeichen2 & " " & reader.Item("stadt")
                End If
            Loop
            ' Set after the loop, so the label shows the text built over all rows rather than
            ' only the first row.
            Label16.Text = abstrennzeichen2
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#195:: absenderleiste aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#200:: FEHLER: beim absenderleiste aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absenderleiste Reihe 3______________________________________
        Try
            Application.DoEvents()
            ' Position, size and visibility of the sender line built in the block above.
            cmd.CommandText = "select * from formular where ID='2' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The sender line's position comes from lix and liy of ID 2 and lands in
                    ' Numabsleistex and Numabsleistey.
                    Numabsleistex.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsleistey.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' cbabsenderleiste receives only the flag here. No visibility in this method
                    ' is set from it.
                    cbabsenderleiste.Checked = reader.Item("cb")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    ' groesse is read here for the sender line. The logo row, by contrast, has no
                    ' groesse read.
                    Numabsgroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#233:: absenderleiste aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#238:: FEHLER: beim absenderleiste aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ Empfängerfirma Reihe 4______________________________________
        Try
            Application.DoEvents()
            ' Rows 3 to 7 read only lix, liy and groesse. These recipient blocks load no
            ' visibility flag.
            cmd.CommandText = "select * from formular where ID='3' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' ID 3 fills the recipient company controls. Each of its three fields is
                    ' checked for null on its own, so a row with only lix set changes just
                    ' Numfirmax.
                    Numfirmax.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numfirmay.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numfirmagroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#269:: Empfängerfirma aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#274:: FEHLER: beim Empfängerfirma aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ Empfängername Reihe 5______________________________________
        Try
            Application.DoEvents()
            ' ID 4 follows the same pattern as ID 3 and fills the recipient name controls from
            ' lix, liy and groesse.
            cmd.CommandText = "select * from formular where ID='4' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numnamex.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numnamey.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numnamegroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#304:: Empfängername aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#309:: FEHLER: beim Empfängername aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ Empfängerstrasse Reihe 6______________________________________

        Try
            Application.DoEvents()
            ' ID 5 is the recipient street, loaded into the Numstr controls from the same three
            ' fields.
            cmd.CommandText = "select * from formular where ID='5' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numstrx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numstry.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numstrgroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#338:: Empfängerstrasse aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#344:: FEHLER: beim Empfängerstrasse aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ Empfängerstadt Reihe 7______________________________________
        Try
            Application.DoEvents()
            ' ID 6 is the recipient city, and its target controls are the Numstadt group.
            cmd.CommandText = "select * from formular where ID='6' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numstadtx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numstadty.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numstadtgroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#374:: Empfängerstadt aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#379:: FEHLER: beim Empfängerstadt aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ Empfängerland Reihe 8______________________________________
        Try
            Application.DoEvents()
            ' ID 7 is the recipient country, the last row of this group that loads no checkbox.
            cmd.CommandText = "select * from formular where ID='7' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numlandx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numlandy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numlandgroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#409:: Empfängerland aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#414:: FEHLER: beim Empfängerland aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ absfirma Reihe 9______________________________________
        Try
            Application.DoEvents()
            ' Rows 8 to 30 also read cb. The checkbox numbers do not follow the IDs, so match
            ' each checkbox to its row by block, not by number.
            cmd.CommandText = "select * from formular where ID='8' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsfirmax.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsfirmay.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsfirmagroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' For ID 8 the flag lands in CheckBox1. Together with the three Numabsfirma
                    ' controls this row forms the sender company block.
                    CheckBox1.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#446:: absfirma aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#452:: FEHLER: beim absfirma aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absname Reihe 10______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='9' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsnamex.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsnamey.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsnamegroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 9 sends its flag to CheckBox2 and its three values to the Numabsname
                    ' controls.
                    CheckBox2.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#485:: absname aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#490:: FEHLER: beim absname aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absstrasse Reihe 11______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='10' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsstrx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsstry.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsstrgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 10 sets CheckBox3 and the Numabsstr controls.
                    CheckBox3.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#523:: absstrasse aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#528:: FEHLER: beim absstrasse aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absort Reihe 12______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='11' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The x and y controls of ID 11 are spelled Numeabsstadtx and Numeabsstadty,
                    ' while its size control is Numabsstadtgroesse. Search for both spellings when
                    ' tracing this row.
                    Numeabsstadtx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numeabsstadty.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsstadtgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 11's flag goes to CheckBox4.
                    CheckBox4.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#561:: absort aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#566:: FEHLER: beim absort aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absland Reihe 13______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='12' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabslandx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabslandy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabslandgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 12 is the last row in ascending checkbox order, and its flag goes to
                    ' CheckBox5.
                    CheckBox5.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#600:: absland aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#605:: FEHLER: beim absland aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ abstel Reihe 14______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='13' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabstelx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabstely.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabstelgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' From ID 13 on the checkbox numbers jump, and ID 13 sets CheckBox10.
                    CheckBox10.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#638:: abstel aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#643:: FEHLER: beim abstel aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absfax Reihe 15______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='14' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsfaxx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsfaxy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsfaxgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 14 sets CheckBox9. IDs 13 to 17 count the checkboxes down from 10 to 6.
                    CheckBox9.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#676:: absfax aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#681:: FEHLER: beim absfax aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absemail Reihe 16______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='15' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsemailx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsemaily.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsemailgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 15 sets CheckBox8.
                    CheckBox8.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#714:: absemail aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#719:: FEHLER: beim absemail aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absinternet Reihe 17______________________________________

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='16' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsinternetx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsinternety.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsinternetgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 16 sets CheckBox7.
                    CheckBox7.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#752:: absinternet aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#756:: FEHLER: beim absinternet aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absbank Reihe 18______________________________________


        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='17' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsbankx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsbanky.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsbankgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 17 sets CheckBox6, the end of the first descending run.
                    CheckBox6.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#790:: absbank aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#795:: FEHLER: beim absbank aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absblz Reihe 19______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='18' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsblzx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsblzy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsblzgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' IDs 18 to 22 count down again, from CheckBox15 at ID 18 to CheckBox11 at ID
                    ' 22.
                    CheckBox15.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#828:: absblz aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#833:: FEHLER: beim absblz aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ abskonto Reihe 20______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='19' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabskontox.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabskontoy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabskontogroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 19 sets CheckBox14.
                    CheckBox14.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#866:: abskonto aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#871:: FEHLER: beim abskonto aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ Seitenzahl reihe 21______________________________________
        Try
            Application.DoEvents()
            ' The heading names a page number, but ID 20 is loaded into the Numabsiban controls
            ' and CheckBox13. Go by these controls, not the heading, when changing this row.
            cmd.CommandText = "select * from formular where ID='20' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsibanx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsibany.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsibangroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox13.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#904:: Seitenzahl aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#909:: FEHLER: beim Seitenzahl aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ absbic reihe 22______________________________________

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='21' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsbicx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsbicy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsbicgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 21 sets the Numabsbic controls and CheckBox12.
                    CheckBox12.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#941:: absbic aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#947:: FEHLER: beim absbic aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ abskundenr reihe 23______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='22' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabskundenrx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabskundenry.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabskundenrgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 22 ends the second descending run with CheckBox11.
                    CheckBox11.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#980:: abskundenr aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#985:: FEHLER: beim abskundenr aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absdatum Reihe 24______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='23' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsdatumx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsdatumy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsdatumgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 23 sets CheckBox16 and ID 24 below sets CheckBox17, so the count rises
                    ' again here.
                    CheckBox16.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1017:: absdatum aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1023:: FEHLER: beim absdatum aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ absrechnungsnummer Reihe 25______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='24' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsrgnrx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsrgnry.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsrgnrgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox17.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1056:: absrechnungsnummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1061:: FEHLER: beim absrechnungsnummer aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ abssteuernr Reihe 26______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='25' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsstnrx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsstnry.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsstnrgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 25 sets CheckBox19, while ID 26 below sets CheckBox18, so these two rows
                    ' and boxes are crossed.
                    CheckBox19.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1093:: abssteuernr aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1099:: FEHLER: beim abssteuernr aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ absustid Reihe 27______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='26' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsustidx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsustidy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsustidgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 26 sets CheckBox18.
                    CheckBox18.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1133:: absustid aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1138:: FEHLER: beim absustid aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ abstext1 Reihe 28______________________________________
        Try
            Application.DoEvents()
            ' ID 27 starts the last descending run, from CheckBox23 here down to CheckBox20 at ID
            ' 30.
            cmd.CommandText = "select * from formular where ID='27' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabstext1x.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabstext1y.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabstext1groesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox23.Checked = reader.Item("cb")
                End If
                ' Rows 27 to 30 also carry a text column that holds the free text for abstb1
                ' to abstb4.
                If IsDBNull(reader.Item("text")) = False Then
                    ' The text column is assigned as stored. A null text leaves abstb1 with
                    ' whatever it held before.
                    abstb1.Text = reader.Item("text")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1173:: abstext1 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1179:: FEHLER: beim abstext1 aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ abstext2 Reihe 29______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='28' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabstext2x.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabstext2y.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabstext2groesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox22.Checked = reader.Item("cb")
                End If
                If IsDBNull(reader.Item("text")) = False Then
                    ' abstb2 takes the text of ID 28 under the same rule.
                    abstb2.Text = reader.Item("text")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1215:: abstext2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1219:: FEHLER: beim abstext2 aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ abstext3 Reihe 30______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='29' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabstext3x.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabstext3y.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabstext3groesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox21.Checked = reader.Item("cb")
                End If
                If IsDBNull(reader.Item("text")) = False Then
                    ' ID 29's text goes to abstb3.
                    abstb3.Text = reader.Item("text")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1256:: abstext3 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1261:: FEHLER: beim abstext3 aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ abstext4 Reihe 31______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='30' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabstext4x.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabstext4y.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabstext4groesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox20.Checked = reader.Item("cb")
                End If
                If IsDBNull(reader.Item("text")) = False Then
                    ' ID 30's text goes to abstb4, the last of the four free texts.
                    abstb4.Text = reader.Item("text")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1297:: abstext4 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1302:: FEHLER: beim abstext4 aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ netto Reihe 32______________________________________
        Try
            Application.DoEvents()
            ' The number in the heading is not the row ID. Only the ID in the query links the
            ' row to its control.
            cmd.CommandText = "select * from formular where ID='37' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The netto and brutto rows supply only cb here.
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 37 feeds CheckBox24. The row's position and size columns are not read in
                    ' this block.
                    CheckBox24.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1327:: netto aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1332:: FEHLER: beim netto aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ brutto Reihe 33______________________________________
        Try
            Application.DoEvents()
            ' ID 38 feeds CheckBox25.
            cmd.CommandText = "select * from formular where ID='38' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    ' CBool gives the same result as the direct assignments used elsewhere in
                    ' this method.
                    CheckBox25.Checked = CBool(reader.Item("cb"))
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1357:: brutto aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1361:: FEHLER: beim brutto aus DB einstellungen laden " & ex.Message)
        End Try


        '_______________________________________________________________________________________________

        '__________________________Zahlungsbeginung Reihe 9 _______________________________________________
        '_____________________________ Zahlungsbedingungen Reihe 34______________________________________

        Try
            Application.DoEvents()
            ' ID 21 feeds the Numabsbic controls and CheckBox12 here, the same targets the absbic
            ' block set further up. If the row is unchanged between the two reads, the controls
            ' end with the same values.
            cmd.CommandText = "select * from formular where ID='21' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabsbicx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabsbicy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabsbicgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox12.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1395:: Zahlungsbedingungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1401:: FEHLER: beim Zahlungsbedingungen aus DB einstellungen laden " & ex.Message)
        End Try
        '_______________________________________________________________________________________________

        '__________________________lieferbedingung Reihe 10 _______________________________________________
        '_____________________________ lieferbedingungen Reihe 35______________________________________

        Try
            Application.DoEvents()
            ' ID 39 fills the Numabslieferbed controls, the size control numabslieferbedgroesse
            ' and CheckBox26.
            cmd.CommandText = "select * from formular where ID='39' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabslieferbedx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabslieferbedy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numabslieferbedgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox26.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1434:: Lieferbedingungen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1439:: FEHLER: beim Lieferbedingungen aus DB einstellungen laden " & ex.Message)
        End Try
        '_______________________________________________________________________________________________

        '__________________________Kundennummer Reihe 10 _______________________________________________
        '_____________________________ Kundennummer Reihe 36______________________________________

        Try
            Application.DoEvents()
            ' ID 41 fills the Numabskundennummer controls and CheckBox28. These are separate
            ' controls from the Numabskundenr group loaded from ID 22.
            cmd.CommandText = "select * from formular where ID='41' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numabskundennummerx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numabskundennummery.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    Numabskundennummergroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    CheckBox28.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1472:: Kundennummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1477:: FEHLER: beim Kundennummer aus DB einstellungen laden " & ex.Message)
        End Try
        '_______________________________________________________________________________________________
        '_____________________________ Rechnungsblock Reihe 37______________________________________

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='40' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    ' The If/Else sets Checked to exactly CBool(cb). A null cb leaves the box
                    ' unchanged.
                    If CBool(reader.Item("cb")) Then
                        cbartikeldaten.Checked = True
                    Else
                        cbartikeldaten.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    ' lix of ID 40 goes to Numrgdaten and groesse to artikeldatengroesse, both
                    ' through Text. liy goes through Value to the margin control below.
                    Numrgdaten.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    ' liy sets numrgdatenrand through CInt, so a stored 7.5 becomes 8.
                    numrgdatenrand.Value = CInt(reader.Item("liy"))
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    artikeldatengroesse.Text = reader.Item("groesse")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1516:: Rechnungsblock aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1521:: FEHLER: beim Rechnungsblock aus DB einstellungen laden " & ex.Message)
        End Try
        '_______________________________________________________________________________________________

        '_____________________________ Rabatt Reihe 38______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='31' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    ' Despite the Not, this If/Else sets Checked to CBool(cb) itself: a stored
                    ' false clears cbrabatt and a stored true checks it. The inverted rows start
                    ' with ID 32 below.
                    If Not CBool(reader.Item("cb")) Then
                        cbrabatt.Checked = False
                    Else
                        cbrabatt.Checked = True
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    ' Only lix and groesse are read for the discount column, not liy.
                    numrabattx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    rabattgroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1561:: Rabatt aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1565:: FEHLER: beim Rabatt aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ gesamt netto Reihe 39______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='32' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' For IDs 32 to 36 the flag is read inverted: a stored false checks the box
                ' and a stored true clears it. Whatever writes these rows has to use the same
                ' inversion, or the boxes flip on every save and load.
                If IsDBNull(reader.Item("cb")) = False Then
                    If Not CBool(reader.Item("cb")) Then
                        cbgesamtnetto.Checked = True
                    Else
                        cbgesamtnetto.Checked = False
                    End If
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1596:: gesamtnetto aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1601:: FEHLER: beim gesamtnetto aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ gesamt Steuern Remale 40______________________________________
        Try
            Application.DoEvents()
            ' ID 33 is read inverted like ID 32: a stored 0 checks cbgesamtsteuer and a stored 1
            ' clears it.
            cmd.CommandText = "select * from formular where ID='33' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If Not CBool(reader.Item("cb")) Then
                        cbgesamtsteuer.Checked = True
                    Else
                        cbgesamtsteuer.Checked = False
                    End If
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1630:: gesamtsteuer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1636:: FEHLER: beim gesamtsteuer aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ gesamt betrag Reihe 41______________________________________
        Try
            Application.DoEvents()
            ' ID 34 drives cbgesamtbetrag with the same inversion.
            cmd.CommandText = "select * from formular where ID='34' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If Not CBool(reader.Item("cb")) Then
                        cbgesamtbetrag.Checked = True
                    Else
                        cbgesamtbetrag.Checked = False
                    End If
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1665:: gesamtbetrag aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1671:: FEHLER: beim gesamtbetrag aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ gesamtpreis pro zeile Reihe 42______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='35' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    ' ID 35 sets cbpreis inverted here. The einzelpreis block further down
                    ' sets cbpreis again, not inverted. Because it runs later, it decides the
                    ' final state whenever its row has a non-null cb.
                    If Not CBool(reader.Item("cb")) Then
                        cbpreis.Checked = True
                    Else
                        cbpreis.Checked = False
                    End If
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1700:: gesamtpreis pro zeile aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1706:: FEHLER: beim gesamtpreis pro zeile aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ steuer pro zeile Reihe 43______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where ID='36' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    ' The same applies to cbeinzelsteuer: the einzelpreissteuer block below
                    ' overrides this value whenever its row has a non-null cb.
                    If Not CBool(reader.Item("cb")) Then
                        cbeinzelsteuer.Checked = True
                    Else
                        cbeinzelsteuer.Checked = False
                    End If
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1736:: steuer pro zeile aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1742:: FEHLER: beim steuer pro zeile aus DB einstellungen laden " & ex.Message)
        End Try


        '_______________________________________________________________________________________________


        '________________________________VAT Reihe 10_______________________________________
        '_____________________________ vat Reihe 44______________________________________
        Try
            Application.DoEvents()
            ' IDs 43 and 44 wrap CBool in If/Else, which gives the same Checked value as a
            ' direct assignment.
            cmd.CommandText = "select * from formular where ID='43' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' ID 43 fills numvatx, numvaty and numvatgroesse through Text and sets
                    ' CheckBox29 through CBool.
                    numvatx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numvaty.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numvatgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        CheckBox29.Checked = True
                    Else
                        CheckBox29.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1782:: VAT aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1787:: FEHLER: beim VAT aus DB einstellungen laden " & ex.Message)
        End Try
        '_______________________________________________________________________________________________
        '_______________________________________________________________________________________________

        '_______________________________ Projekt/Auftragsnummer Reihe 11_______________________________________
        '_____________________________ Projekt/Auftragsnummer Reihe 45______________________________________
        Try
            Application.DoEvents()
            ' ID 44 feeds the project number controls and CheckBox30.
            cmd.CommandText = "select * from formular where ID='44' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    numprojektx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numprojekty.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numprojektgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        CheckBox30.Checked = True
                    Else
                        CheckBox30.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1825:: Projekt/Auftragsnummer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1830:: FEHLER: beim Projekt/Auftragsnummer aus DB einstellungen laden " & ex.Message)
        End Try
        '_______________________________________________________________________________________________


        '__________________________leeresername Reihe 12 _______________________________________________
        '_____________________________ leeresextratextfeld Reihe 46______________________________________
        Try
            Application.DoEvents()
            ' From here on, rows are found by name instead of ID. A row renamed in the table
            ' makes its block find nothing, and the controls keep their defaults.
            cmd.CommandText = "select * from formular where name='leeresextratextfeld' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The extra text field row gives x, y and size through Text and sends its flag
                    ' to CheckBox31.
                    extratextfeldx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    extratextfeldy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    extratextfeldgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        CheckBox31.Checked = True
                    Else
                        CheckBox31.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1870:: leeresextratextfeld aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1875:: FEHLER: beim leeresextratextfeld aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ Falzmarken1 Reihe 47_______________________________________

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='falz1' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("liy")) = False Then
                    ' In the falz1 row the columns cross: liy goes to Numfalzx and lix goes to
                    ' Numfalz1y. Code that writes this row has to keep the same crossing for the
                    ' marks to come back where they were.
                    Numfalzx.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    Numfalz1y.Text = reader.Item("lix")
                End If

                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' CheckBox32 takes the falz1 flag.
                        CheckBox32.Checked = True
                    Else
                        CheckBox32.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1910:: Falzmarken1 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1915:: FEHLER: beim Falzmarken1 aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ Falzmarken2 Reihe 48_______________________________________
        Try
            Application.DoEvents()
            ' Only lix is read for falz2, into Numfalz2y. This block loads no x value and no flag.
            cmd.CommandText = "select * from formular where name='falz2' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    Numfalz2y.Text = reader.Item("lix")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1938:: Falzmarken2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1944:: FEHLER: beim Falzmarken2 aus DB einstellungen laden " & ex.Message)
        End Try


        ' Depends on cblogo from the ID 1 block. It runs after all loads, so the visibility
        ' follows the stored flag, or the designer default if that block failed.
        If cblogo.Checked = True Then
            PictureBox1.Visible = True
        Else
            PictureBox1.Visible = False
        End If


        'POS
        Try
            Application.DoEvents()
            ' The column rows pos, menge, kategorie, artnr, einzelpreissteuer and einzelpreis
            ' read only cb, lix and groesse, not liy.
            cmd.CommandText = "select * from formular where name='pos' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' The column rows from here on wrap CBool in If/Else, which checks the box
                        ' for a stored true and clears it for a stored false.
                        cbpos.Checked = True
                    Else
                        cbpos.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    numposx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    posgroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1990:: POS aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim POS aus DB einstellungen laden " & ex.Message)
        End Try
        'MENGE
        Try
            Application.DoEvents()
            ' menge follows the same layout as pos: the flag goes to cbmenge, lix to nummengex and
            ' groesse to mengegroesse.
            cmd.CommandText = "select * from formular where name='menge' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbmenge.Checked = True
                    Else
                        cbmenge.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    nummengex.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    mengegroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2034:: Menge aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2039:: FEHLER: beim Menge aus DB einstellungen laden " & ex.Message)
        End Try

        'KATEGORIE
        Try
            Application.DoEvents()
            ' The kategorie flag goes to CheckBox27, together with kategoriex and
            ' kategoriegroesse.
            cmd.CommandText = "select * from formular where name='kategorie' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        CheckBox27.Checked = True
                    Else
                        CheckBox27.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    kategoriex.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    kategoriegroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2034:: Kategorie aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2039:: FEHLER: beim Kategorie aus DB einstellungen laden " & ex.Message)
        End Try

        'ARTNR
        Try
            Application.DoEvents()
            ' artnr sets CheckBox33 together with artnrx and artnrgroesse.
            cmd.CommandText = "select * from formular where name='artnr' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        CheckBox33.Checked = True
                    Else
                        CheckBox33.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    artnrx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    artnrgroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2034:: artnr aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2039:: FEHLER: beim artnr aus DB einstellungen laden " & ex.Message)
        End Try

        'EINZELSTEUER
        Try
            Application.DoEvents()
            ' With ID 36 cb = 1 and this row cb = 1, the ID 36 block clears cbeinzelsteuer and
            ' this block checks it again, so the box ends checked.
            cmd.CommandText = "select * from formular where name='einzelpreissteuer' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbeinzelsteuer.Checked = True
                    Else
                        cbeinzelsteuer.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    numeinzelsteuerx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    einzelsteuergroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2075:: Einzelsteuer aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2080:: FEHLER: beim Einzelsteuer aus DB einstellungen laden " & ex.Message)
        End Try

        'EINZELPREIS
        Try
            Application.DoEvents()
            ' With ID 35 cb = 0 and this row cb = 0, the first ID 35 block checks cbpreis and this
            ' block clears it, so the box ends unchecked.
            cmd.CommandText = "select * from formular where name='einzelpreis' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbpreis.Checked = True
                    Else
                        cbpreis.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    numpreisx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    preisgroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2119:: Einzelpreis aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2124:: FEHLER: beim Einzelpreis aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ gesamtpreis pro zeile ______________________________________
        Try
            Application.DoEvents()
            ' ID 35 is read a second time here, this time not inverted, into
            ' cbgesamtpreisprozeile together with lix and groesse.
            cmd.CommandText = "select * from formular where ID='35' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbgesamtpreisprozeile.Checked = True
                    Else
                        cbgesamtpreisprozeile.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    ' lix and groesse of ID 35 are loaded only in this block. The earlier ID 35
                    ' block took cb alone.
                    numgesamtpreisprozeilex.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    gesamtpreisprozeilegroesse.Text = reader.Item("groesse")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2164:: Gesamtpreis pro zeile aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2169:: FEHLER: beim Gesamtpreis pro zeile aus DB einstellungen laden " & ex.Message)
        End Try

        'Artikeldatenbeschreibung
        Try
            Application.DoEvents()
            ' groesse and liy both go through CInt into Value, so either one can throw when
            ' out of range. groesse comes first, so its failure also skips liy.
            cmd.CommandText = "select * from formular where name='artikeldatenbeschreibung' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbArtikeldatenbeschreibung.Checked = True
                    Else
                        cbArtikeldatenbeschreibung.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    artikelbeschreibunggroesse.Value = CInt(reader.Item("groesse"))
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    ' With CInt's half-to-even rounding, a stored margin of 4.5 becomes 4 and 5.5
                    ' becomes 6.
                    numartikelbeschreibungrandy.Value = CInt(reader.Item("liy"))
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2208:: Artikeldatenbeschreibung aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2213:: FEHLER: beim Artikeldatenbeschreibung aus DB einstellungen laden " & ex.Message)
        End Try

        'ZEILENABSTAND
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='zeilenabstand' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' These rows go through Value rather than Text. The reader's object is converted
                ' implicitly to Decimal, and a value that cannot be converted throws into the
                ' Catch just like an out-of-range one.
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The raw value is converted to Decimal for Value. A stored value outside
                    ' the control's range throws and leaves numzeilenabstandx unchanged.
                    numzeilenabstandx.Value = reader.Item("lix")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2241:: Zeilenabstand aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2246:: FEHLER: beim Zeilenabstand aus DB einstellungen laden " & ex.Message)
        End Try


        'ANZAHL ARTIKEL
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='artikelanzahl' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' Same rule as the line spacing above: an out-of-range artikelanzahl
                    ' throws and keeps the previous count.
                    numanzahlartikelx.Value = reader.Item("lix")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2273:: Anzahl Artikel aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2277:: FEHLER: beim Anzahl Artikel aus DB einstellungen laden " & ex.Message)
        End Try

        'KOMPLETTER RAHMEN
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='rahmen' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then

                    If CBool(reader.Item("cb")) Then
                        ' The full frame stores only a flag. This block reads cb and no position
                        ' or size.
                        cbkompletterrahmen.Checked = True
                    Else
                        cbkompletterrahmen.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2306:: kompletter Rahmen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2311:: FEHLER: beim kompletter Rahmen aus DB einstellungen laden " & ex.Message)
        End Try


        'UNTERE LINIE
        Try
            Application.DoEvents()
            ' The rahmenunten row is matched by name. The spaces around the equals sign do not
            ' change the match.
            cmd.CommandText = "select * from formular where name = 'rahmenunten' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then

                    If CBool(reader.Item("cb")) Then
                        cbunterelinie.Checked = True
                    Else
                        cbunterelinie.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    ' cb is read before lix, so an out-of-range lix still leaves the checkbox
                    ' loaded.
                    numuntereliniex.Value = reader.Item("lix")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2340:: untere Linie aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2345:: FEHLER: beim untere Linie aus DB einstellungen laden " & ex.Message)
        End Try

        'NUMMER Zusammenrechnungsgröße

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='schriftgroesseendbetrag' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("groesse")) = False Then
                    ' groesse is read before fett. An out-of-range size throws before fett is
                    ' reached, which leaves cbfett at its previous state.
                    Numgroessezusammenrechnung.Value = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("fett")) = False Then
                    ' fett is converted implicitly to Boolean for cbfett, the same way cb is
                    ' handled elsewhere. A value that does not convert throws into the Catch.
                    cbfett.Checked = reader.Item("fett")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2371:: Schriftgröße Zusammenrechnung aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2376:: FEHLER: beim Schriftgröße Zusammenrechnung aus DB einstellungen laden " & ex.Message)
        End Try

        'EINHEIT
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='einheit' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("groesse")) = False Then
                    ' The fields are read in the order groesse, lix, cb. A failure on an
                    ' earlier field skips the later ones in this row.
                    numeinheitgroesse.Value = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("lix")) = False Then
                    numeinheitx.Value = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    cbeinheit.Checked = reader.Item("cb")
                End If

            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2407:: Einheit aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2412:: FEHLER: beim Einheit aus DB einstellungen laden " & ex.Message)
        End Try
        'NUMMER Endbetrag unterstreichen
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='unterstreichen' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    ' cbunterstreichen takes the stored flag directly, and no visibility is set
                    ' from it here.
                    cbunterstreichen.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2437:: Endbetrag unterstreichen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2442:: FEHLER: beim Endbetrag unterstreichen aus DB einstellungen laden " & ex.Message)
        End Try
        'EINHEITTEXT

        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='einheittext' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("text")) = False Then
                    ' The text goes to tbeinheittext as stored. This block's two log lines use the
                    ' same text and numbers as the unterstreichen block above, so the log does not
                    ' tell the two blocks apart.
                    tbeinheittext.Text = reader.Item("text")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2437:: Endbetrag unterstreichen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2442:: FEHLER: beim Endbetrag unterstreichen aus DB einstellungen laden " & ex.Message)
        End Try


        'GESAMT BRUTTO Line
        Application.DoEvents()
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='gesamtbruttounterstreichen' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' A true flag also shows pbgesamtbrutto. A false flag only clears the
                        ' box and leaves the line's visibility as it was.
                        cbgesamtbruttounterstrichen.Checked = True
                        pbgesamtbrutto.Visible = True
                    Else
                        cbgesamtbruttounterstrichen.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    ' CInt rounds half to even, so a stored 2.5 gives thickness 2 and 3.5
                    ' gives 4.
                    numgesamtbruttounterstreichendicke.Value = CInt(reader.Item("groesse"))
                End If
            Loop
            reader.Close()
            con.Close()
            ' This block and the four extra-line blocks after it reuse the log numbers of the POS
            ' block. Only the words after the number name the block.
            If My.Forms.pw.debug = True Then log("F9#1990:: gesamtbruttounterstreichen aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim gesamtbruttounterstreichen aus DB einstellungen laden " & ex.Message)
        End Try '_____________________________ extralinie 1 Reihe 6-7_______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='extralinie1' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' The same one-way rule applies to all four extra lines: true shows
                        ' the line, false leaves the line's visibility unchanged.
                        cbextralinie1.Checked = True
                        pblinie1.Visible = True
                    Else
                        cbextralinie1.Checked = False
                    End If
                End If
                ' Position and thickness both pass through CInt. A fractional stored value is
                ' rounded before it reaches Value.
                If IsDBNull(reader.Item("liy")) = False Then
                    ' A stored distance of 12.5 from the top becomes 12, and 13.5 becomes 14.
                    numextralinievonoben1.Value = CInt(reader.Item("liy"))
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    ' The thickness is rounded the same way, so a stored 0.5 becomes 0 before it
                    ' reaches numextraliniedicke1.
                    numextraliniedicke1.Value = CInt(reader.Item("groesse"))
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1990:: extralinie1 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim extralinie1 aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ extralinie2 Reihe 9-10_______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='extralinie2' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbextralinie2.Checked = True
                        ' extralinie2 repeats the pattern with pblinie2 and the controls numbered
                        ' 2.
                        pblinie2.Visible = True
                    Else
                        cbextralinie2.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numextralinievonoben2.Value = CInt(reader.Item("liy"))
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numextraliniedicke2.Value = CInt(reader.Item("groesse"))
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1990:: extralinie2 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim extralinie2 aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ extralinie3 Reihe 19-20_______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='extralinie3' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbextralinie3.Checked = True
                        ' extralinie3 drives pblinie3 in the same way.
                        pblinie3.Visible = True
                    Else
                        cbextralinie3.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numextralinievonoben3.Value = CInt(reader.Item("liy"))
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numextraliniedicke3.Value = CInt(reader.Item("groesse"))
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1990:: extralinie3 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim extralinie3 aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ extralinie4 Reihe 21-22_______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='extralinie4' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbextralinie4.Checked = True
                        ' extralinie4 drives pblinie4. A true flag on any of the four rows shows
                        ' its line, and nothing in this method hides one.
                        pblinie4.Visible = True
                    Else
                        cbextralinie4.Checked = False
                    End If
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numextralinievonoben4.Value = CInt(reader.Item("liy"))
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numextraliniedicke4.Value = CInt(reader.Item("groesse"))
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1990:: extralinie4 aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim extralinie4 aus DB einstellungen laden " & ex.Message)
        End Try

        ' DYNAMISCHE LAYOUT
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='dynamic' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' cbdynamic receives only the stored flag. No layout change is made from
                        ' it in this method.
                        cbdynamic.Checked = True
                    Else
                        cbdynamic.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1990:: Dynamisches  Layout aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1995:: FEHLER: beim Dynamisches  Layout aus DB einstellungen laden " & ex.Message)
        End Try
        'MITARBEITER
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='mitarbeiter' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The mitarbeiter row gives x, y and size through Text, like the sender rows.
                    nummitarbeiterx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    nummitarbeitery.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    mitarbeitergroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    ' Direct assignment here, where neighbouring blocks use If/Else. Both give
                    ' the same Checked value for convertible input.
                    CheckBox34.Checked = reader.Item("cb")
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2899:: Mitarbeiter aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#2904:: FEHLER: beim Mitarbeiter aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ Empfaengertelefon Reihe 4_____________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='empfaengertelefon' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    numempfaengertelefonx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numempfaengertelefony.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numempfaengertelefongroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' The recipient phone row sets CheckBox35 and the three
                        ' numempfaengertelefon controls.
                        CheckBox35.Checked = True
                    Else
                        CheckBox35.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1782:: empfaengertelefon aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1787:: FEHLER: beim empfaengertelefon aus DB einstellungen laden " & ex.Message)
        End Try
        '_____________________________ Empfaengermobil Reihe 4_______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='empfaengermobil' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    numempfaengermobilx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numempfaengermobily.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numempfaengermobilgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        ' The recipient mobile row sets CheckBox36 and the numempfaengermobil
                        ' controls.
                        CheckBox36.Checked = True
                    Else
                        CheckBox36.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1782:: empfaengermobil aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1787:: FEHLER: beim empfaengermobil aus DB einstellungen laden " & ex.Message)
        End Try

        '_____________________________ nureinzelpreise Reihe 4_______________________________________
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='nureinzelpreis' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' nureinzelpreis fills numeinzelpreisx and einzelpreisgroesse. These are
                    ' different controls from numpreisx and preisgroesse, which the einzelpreis
                    ' row loads. liy is not read here.
                    numeinzelpreisx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    einzelpreisgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbeinzelpreis.Checked = True
                        ' Unlike the extra lines, Label193 follows the flag both ways.
                        Label193.Visible = True
                    Else
                        cbeinzelpreis.Checked = False
                        Label193.Visible = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1782:: einzelpreis aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1787:: FEHLER: beim einzelpreis aus DB einstellungen laden " & ex.Message)
        End Try 'lOCHMARKE
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from formular where name='lochmarke' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    ' The punch mark row loads x, y and its flag, but no size.
                    Numlochx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    Numlochy.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        cbloch.Checked = True
                    Else
                        cbloch.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1782:: Lochmarke aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1787:: FEHLER: beim Lochmarke aus DB einstellungen laden " & ex.Message)
        End Try


        Try
            Application.DoEvents()
            ' This block has no heading. The query name empfaengervat ties it to the recipient VAT
            ' controls and CheckBox_Empfaenger_VAT.
            cmd.CommandText = "select * from formular where name='empfaengervat' "

            con.Open()
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item("lix")) = False Then
                    numempfaengervatx.Text = reader.Item("lix")
                End If
                If IsDBNull(reader.Item("liy")) = False Then
                    numempfaengervaty.Text = reader.Item("liy")
                End If
                If IsDBNull(reader.Item("groesse")) = False Then
                    numempfaengervatgroesse.Text = reader.Item("groesse")
                End If
                If IsDBNull(reader.Item("cb")) = False Then
                    If CBool(reader.Item("cb")) Then
                        CheckBox_Empfaenger_VAT.Checked = True
                    Else
                        CheckBox_Empfaenger_VAT.Checked = False
                    End If
                End If
            Loop
            reader.Close()
            con.Close()
            ' Its log lines reuse the numbers of the VAT block, with the row name in the text.
            If My.Forms.pw.debug = True Then log("F9#1782:: empfaengervat aus DB einstellungen geladen")
        Catch ex As Exception
            con.Close()
            If My.Forms.pw.debug = True Then log("F9#1787:: FEHLER: beim empfaengervat aus DB einstellungen laden " & ex.Message)
        End Try


        ' The logo box sits at twice each stored offset plus a fixed shift: x = 2 * lix + 444
        ' and y = 2 * liy + 48, read back through the numeric controls. Stored values 20 and
        ' 10 give the point (484, 68). This runs after every block above, so the controls
        ' already hold the loaded values, or their designer defaults where a row was missing
        ' or its block failed.
        PictureBox1.Location = New System.Drawing.Point(numlogoliobx.Value + 500 - 56 + numlogoliobx.Value, numlogolioby.Value + 50 - 2 + numlogolioby.Value)
        ' Width and height are twice the distance between the two corner pairs. With lix 20
        ' and rex 80 the box is 2 * 80 - 2 * 20 = 120 wide. The size is only positive while
        ' rex is above lix and rey is above liy. CInt rounds half to even, so a stored 10.25
        ' gives 20.5, which becomes 20.
        PictureBox1.Size = New Size(CInt(numlogoreobx.Value * 2) - CInt(numlogoliobx.Value * 2), CInt(numlogoreoby.Value * 2) - CInt(numlogolioby.Value * 2))
        ' Started only after every value is loaded, so no tick sees a half-filled form. The
        ' DoEvents calls above all run before the timer is enabled.
        Timer1.Enabled = True
        ' Restores the cursor set at the start of loading.
        Cursor.Current = Cursors.Default

    End Sub

End Class
