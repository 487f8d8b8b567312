' Loads and maintains the appointments of this calendar control from either a SQL Server Compact
' file beside the executable or a MySQL server, chosen by the sqlauswahl value. ansichterneuern
' builds the shared connections and commands, reads every kalender row lying fully inside the
' current view into _items and lays them out with PlaceItems. The timer tick rebuilds the same
' fields, shows a reminder dialog for each due row and then marks that row done. The
' colour-removal handler repaints the selected items, stores the new colour and sets up reminders
' again. The fields cmd, con, cmd2, con2 and reader are shared, and the colour handler opens con
' without creating it, so it relies on one of the other two methods having built it first.
Imports System.Reflection
Imports System.IO
Imports System.Data.Common
Imports System.Collections.Generic

Imports System.Net.Mail
Imports System.Windows.Forms.Calendar

Imports System.Data.OleDb


Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Rebuilds the visible appointments and always returns 0, even when loading fails and the
    ''' error is only shown in a message box.
    ''' </summary>
    Public Function ansichterneuern() As Integer
        Dim s As Date = New Date
        Dim e As Date = New Date

        ' Moves the selection 10000 days back, e.g. 1–7 March becomes a range about 27 years
        ' earlier, and applies it to both controls.
        s = MonthView1.SelectionStart.Subtract(New TimeSpan(10000, 0, 0, 0, 0))
        e = MonthView1.SelectionEnd.Subtract(New TimeSpan(10000, 0, 0, 0, 0))
        MonthView1.SetSelectionRange(s, e)
        Calendar1.SetViewRange(s, e)

        ' Adding the 10000 days back restores the exact starting range, so the view ends where it
        ' began but has been set anew.
        MonthView1.SetSelectionRange(s.AddDays(10000), e.AddDays(10000))
        Calendar1.SetViewRange(s.AddDays(10000), e.AddDays(10000))


        ' Lets pending window messages from the two range changes run before the item lists are
        ' emptied.
        Application.DoEvents()

        ' Both the control's items and the private _items list are emptied, because the loop below
        ' refills only _items.
        Calendar1.Items.Clear()
        _items.Clear()

        ' dbfile is only used by the SQL Server Compact connection string and always points to
        ' db.sdf next to the running assembly.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        'Wenn der letzte Charakter kein "\" ist, dann wird es hinzugefuegt
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"

        'Verbindung herstellen
        If My.Forms.pw.sqlauswahl = "sqlce" Then
            ' A value other than "sqlce" or "mysql" builds nothing here, so cmd, con, cmd2 and
            ' con2 keep whatever objects they held before.
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & (dbfile) & " ; Database Password='<DB_PASSWORD>'")
            ' The command is replaced by one created with the empty text of the previous one and
            ' bound to con; the real text is set before each use.
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & (dbfile) & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlServerCe.SqlCeParameter
        ElseIf My.Forms.pw.sqlauswahl = "mysql" Then
            ' Both MySQL connections use the same string built from the stored server, user, port,
            ' protocol, SSL, timeout and database values.
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & (My.Forms.pw.sqlserver) & ";UID=" & (My.Forms.pw.sqluid) & ";Pwd=" & (My.Forms.pw.sqlpasswort) & ";Port=" & (My.Forms.pw.sqlport) & ";Protocol=" & (My.Forms.pw.sqlprotocol) & ";SslMode=" & (My.Forms.pw.sqlsslmode) & ";Connection Timeout=" & (My.Forms.pw.sqltimeout) & ";Database=" & (My.Forms.pw.sqldb) & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & (My.Forms.pw.sqlserver) & ";UID=" & (My.Forms.pw.sqluid) & ";Pwd=" & (My.Forms.pw.sqlpasswort) & ";Port=" & (My.Forms.pw.sqlport) & ";Protocol=" & (My.Forms.pw.sqlprotocol) & ";SslMode=" & (My.Forms.pw.sqlsslmode) & ";Connection Timeout=" & (My.Forms.pw.sqltimeout) & ";Database=" & (My.Forms.pw.sqldb) & ";")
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

        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        'Wenn der letzte Charakter kein "\" ist, dann wird es hinzugefuegt
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"


        Dim s_itemtext As String = ""
        Dim s_icons As New List(Of CalendarItem)

        'db auslesen
        Dim db_start As String = GetTimestamp(Calendar1.ViewStart)
        ' Start and end of the view are turned into the same timestamp form that the terminstart
        ' and terminende columns hold.
        Dim db_end As String = GetTimestamp(Calendar1.ViewEnd)

        Dim datei_termin As String = ""

        ' Only appointments lying completely inside the view are loaded; one starting before the
        ' view start or ending after the view end is left out.
        cmd2.CommandText = "select * from kalender where terminstart >= @start AND terminende <= @ende"
        cmd2.Parameters.Clear()
        SqlWertSetzen(cmd2, "@start", db_start)
        SqlWertSetzen(cmd2, "@ende", db_end)
        Try
            con2.Open()
            reader2 = cmd2.ExecuteReader()
            While reader2.Read()
                ' Each row gets a new item with no pattern colour and a white background, so
                ' values from an earlier row cannot carry over.
                Dim item As CalendarItem = New CalendarItem(Calendar1)

                item.PatternColor = Color.Empty
                item.BackColor = Color.White
                ' Reset for every row so that a row without a picture never reuses the previous
                ' row's file path.
                datei_termin = ""


                If IsDBNull(reader2("terminstart")) = False Then
                    ' Stored timestamps are turned back into dates by GetDateFromTimestamp; a null
                    ' column leaves the item's default date.
                    item.StartDate = Convert.ToDateTime(GetDateFromTimestamp(reader2("terminstart")))
                End If
                If IsDBNull(reader2("terminende")) = False Then
                    item.EndDate = Convert.ToDateTime(GetDateFromTimestamp(reader2("terminende")))
                End If
                If IsDBNull(reader2("termintext")) = False Then
                    item.Subject = reader2("termintext")
                End If
                If IsDBNull(reader2("farbe")) = False Then
                    ' The colour is stored as a signed ARGB integer; a stored 0 means no colour
                    ' and is replaced by the default light blue &HFFC4DEFF.
                    item.BackColor = Color.FromArgb(reader2("farbe"))
                    If item.BackColor = Color.FromArgb(&H0) Then item.BackColor = Color.FromArgb(&HFFC4DEFF)
                End If
                If IsDBNull(reader2("schraffur")) = False Then
                    item.Pattern = [Enum].Parse(GetType(Drawing2D.HatchStyle), CStr(reader2("schraffur")))
                    ' 0 is drawn without a pattern colour: new items and the remove command store
                    ' it. Any other stored style, also the horizontal hatch stored by its name, is
                    ' drawn in red.
                    If CStr(reader2("schraffur")) = "0" Then
                        item.PatternColor = Color.Empty
                    Else
                        item.PatternColor = Color.Red
                    End If
                End If

                If IsDBNull(reader2("bild")) = False Then
                    datei_termin = reader2("bild")
                End If
                ' With no picture path the file name is empty, Image.FromFile throws, and the
                ' empty Catch leaves the item without an image; a missing or unreadable file ends
                ' the same way.
                Try
                    Dim terminbild As Image
                    terminbild = Image.FromFile(datei_termin)
                    item.Image = terminbild
                Catch ex As Exception
                End Try

                If IsDBNull(reader2("bildausrichtung")) = False Then item.ImageAlign = CStr(reader2("bildausrichtung"))

                ' Items are only collected here; PlaceItems runs once after the whole result has
                ' been read.
                _items.Add(item)

            End While
            reader2.Close()
            con2.Close()


            PlaceItems()
        Catch ex As Exception
            ' The message is prefixed with "ae-> "; the reader is only closed if it was created
            ' before the failure.
            MsgBox("ae-> " & ex.Message)
            If reader2 IsNot Nothing Then reader2.Close()
            con2.Close()
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Creates the parameter through the command itself, so the same helper fills SQL Server
    ''' Compact and MySQL commands; every value is passed as a string.
    ''' </summary>
    Private Sub SqlWertSetzen(ByVal befehl As DbCommand, ByVal name As String, ByVal wert As String)
        Dim p As DbParameter = befehl.CreateParameter()
        p.ParameterName = name
        p.Value = wert
        befehl.Parameters.Add(p)
    End Sub


    'Timer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The connections are rebuilt on every tick, so a changed database choice takes effect
        ' without reloading the view.
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        'Wenn der letzte Charakter kein "\" ist, dann wird es hinzugefuegt
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"

        'Verbindung herstellen
        If My.Forms.pw.sqlauswahl = "sqlce" Then
            cmd = New SqlServerCe.SqlCeCommand
            con = New SqlServerCe.SqlCeConnection("Data Source=" & (dbfile) & " ; Database Password='<DB_PASSWORD>'")
            cmd = New SqlServerCe.SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlServerCe.SqlCeCommand
            con2 = New SqlServerCe.SqlCeConnection("Data Source=" & (dbfile) & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlServerCe.SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter2 = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter = New SqlServerCe.SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlServerCe.SqlCeCommand
            myOleDbDataAdapter3 = New SqlServerCe.SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlServerCe.SqlCeParameter
        ElseIf My.Forms.pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & (My.Forms.pw.sqlserver) & ";UID=" & (My.Forms.pw.sqluid) & ";Pwd=" & (My.Forms.pw.sqlpasswort) & ";Port=" & (My.Forms.pw.sqlport) & ";Protocol=" & (My.Forms.pw.sqlprotocol) & ";SslMode=" & (My.Forms.pw.sqlsslmode) & ";Connection Timeout=" & (My.Forms.pw.sqltimeout) & ";Database=" & (My.Forms.pw.sqldb) & ";")
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & (My.Forms.pw.sqlserver) & ";UID=" & (My.Forms.pw.sqluid) & ";Pwd=" & (My.Forms.pw.sqlpasswort) & ";Port=" & (My.Forms.pw.sqlport) & ";Protocol=" & (My.Forms.pw.sqlprotocol) & ";SslMode=" & (My.Forms.pw.sqlsslmode) & ";Connection Timeout=" & (My.Forms.pw.sqltimeout) & ";Database=" & (My.Forms.pw.sqldb) & ";")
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

        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
        'Wenn der letzte Charakter kein "\" ist, dann wird es hinzugefuegt
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"

        Dim itemstart As String = ""
        Dim itemtext As String = ""
        Dim itemende As String = ""
        Dim id As Integer = 0

        ' Looks for reminders whose minuten value lies in a window ending now and still flagged
        ' for the PC.
        cmd.CommandText = "select * from kalender where minuten > @von AND minuten < @bis AND pc = @pc "
        cmd.Parameters.Clear()
        ' The window starts 24 hours, 1 minute and 15 seconds back: at 10:00:00 it runs from
        ' 09:58:45 on the previous day up to 10:00:00, both ends excluded.
        SqlWertSetzen(cmd, "@von", CStr(DateAndTime.Now.Subtract(New TimeSpan(24, 1, 15))))
        SqlWertSetzen(cmd, "@bis", CStr(DateAndTime.Now))
        ' CStr(True) gives "True", the same flag form that the update below overwrites with
        ' 'false'.
        SqlWertSetzen(cmd, "@pc", CStr(True))
        Try
            con.Open()
            reader = cmd.ExecuteReader()
            ' A null column keeps the value from the previous row, because these locals are
            ' declared once outside the loop.
            While reader.Read()
                If IsDBNull(reader("terminstart")) = False Then
                    itemstart = reader("terminstart")
                End If
                If IsDBNull(reader("terminende")) = False Then
                    itemende = reader("terminende")
                End If
                If IsDBNull(reader("termintext")) = False Then
                    itemtext = reader("termintext")
                End If
                If IsDBNull(reader("id")) = False Then
                    id = reader("id")
                End If

                ' Each due row opens its own reminder window without blocking, so several
                ' reminders in one tick appear side by side.
                Dim dialog As New Erinnerung()

                dialog.Label4.Text = GetDateFromTimestamp(CInt(itemstart))
                dialog.Label5.Text = GetDateFromTimestamp(CInt(itemende))
                dialog.TextBox1.Text = itemtext

                dialog.Show()

                Try

                    ' The updates run on the second connection because the first one is still busy
                    ' with the open reader.
                    con2.Open()
                    ' Setting pc to 'false' takes the row out of the pc = @pc condition, so the
                    ' same reminder is not shown again on later ticks.
                    cmd2.CommandText = "UPDATE kalender SET pc = 'false'   where ID = @id "
                    cmd2.Parameters.Clear()
                    SqlWertSetzen(cmd2, "@id", CStr(id))
                    cmd2.ExecuteNonQuery()

                    ' The second update reuses the @id parameter, since the parameter list is not
                    ' cleared between the two statements.
                    cmd2.CommandText = "UPDATE kalender SET bild = ''   where ID = @id "
                    cmd2.ExecuteNonQuery()

                    con2.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                    con2.Close()
                End Try

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            If reader IsNot Nothing Then reader.Close()
            con.Close()
        End Try

    End Sub


    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Records the item under the mouse when the menu opens; the screen position of the cursor
        ' is converted to calendar coordinates first.
        contextItem = Calendar1.ItemAt(Calendar1.PointToClient(Cursor.Position))
    End Sub

    Private Sub FarbeEntfernenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FarbeEntfernenToolStripMenuItem.Click
        ' Only the items selected at click time are recoloured, and each one is invalidated so the
        ' control repaints it.
        For Each item As CalendarItem In Calendar1.SelectedItems
            item.BackColor = Color.AliceBlue

            Calendar1.Invalidate(item)  'erforderliches update
        Next
        ' A log line is written only when debug mode is switched on.
        If My.Forms.pw.debug = True Then
            log("uckale#67:: Kalender:Terminfarbe gelöscht")
        End If

        Dim itemid As Integer = 0
        Dim itemzeitspanne As Integer = 0
        Dim itempc As Boolean = False
        Dim itemsms As Boolean = False
        Dim itememail As Boolean = False


        ' Every selected item is saved below. The reminders are set up again for the row found
        ' from the public fields itemstart, itemende and itemtext.
        Dim itempstart As String = GetTimestamp(CDate(itemstart))
        ' Both timestamps must be produced the same way as at load time, or the exact equality
        ' test below finds no row.
        Dim itemest As String = GetTimestamp(CDate(itemende))

        '-----------------------------------------------------'
        'Pfad zur Datenbank festlegen'
        '-----------------------------------------------------'
        sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)

        'Wenn der letzte Charakter kein "\" ist, dann wird es hinzugefuegt
        If Not sAppPath.EndsWith("\") Then sAppPath += "\"
        dbfile = sAppPath & "db.sdf"

        '--------------------'
        'eintrag laden'
        '--------------------'

        con.Open()
        ' Start, end and text must all match exactly; if several rows match, the values of the
        ' last row read are kept.
        cmd.CommandText = "select * from kalender where terminstart=@start AND terminende=@ende AND  termintext=@text"
        cmd.Parameters.Clear()
        SqlWertSetzen(cmd, "@start", itempstart)
        SqlWertSetzen(cmd, "@ende", itemest)
        SqlWertSetzen(cmd, "@text", itemtext)
        Try
            reader = cmd.ExecuteReader()


            ' Fields stay at their defaults (0 and False) when no row matches or a column is null,
            ' which later skips both reminder calls.
            While reader.Read()

                If IsDBNull(reader("id")) = False Then
                    itemid = reader("id")
                End If


                If IsDBNull(reader("zeitspanne")) = False Then
                    itemzeitspanne = reader("zeitspanne")
                End If
                If IsDBNull(reader("pc")) = False Then
                    itempc = reader("pc")
                End If

                If IsDBNull(reader("sms")) = False Then
                    itemsms = reader("sms")
                End If
                If IsDBNull(reader("email")) = False Then
                    itememail = reader("email")
                End If

            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)

        End Try

        Try
            con.Open()
            ' Stores the AliceBlue ARGB value for the selected items, the same colour just painted
            ' on screen.
            MarkierteSpeichern("farbe", CStr(Color.AliceBlue.ToArgb))


            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try


        ' Lets the repaint and other pending messages run before the reminders are set up again.
        Application.DoEvents()

        ' Reminders are renewed with the row's stored time span, only for the channels flagged in
        ' that row.
        If itempc = True Then
            pcerinnern(itemzeitspanne)
        End If
        If itememail = True Then
            emailerinnern(itemzeitspanne)
        End If
    End Sub


End Class
