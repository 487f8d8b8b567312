' Lets the user set the background-image alignment of calendar items, moves the visible date range
' from the month picker, sets up the view and database objects when the control loads, and saves
' each new appointment as a row of table kalender. The alignment handlers and ItemCreated all use
' the shared fields con, cmd and reader. uckalender_Load must build these first, because the
' handlers open con and set cmd.CommandText without creating them. A row is found again by
' matching terminstart, terminende and termintext. Both timestamps come from GetTimestamp on
' insert and on lookup, so the stored strings can compare equal. After an alignment change,
' pcerinnern and emailerinnern are called with the row's zeitspanne when its flags are set, and
' ansichterneuern redraws the view.
Option Strict Off
Imports System.IO
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Threading
Imports System.Threading.Thread
Imports System.Globalization.CultureInfo
Imports System.Data.Odbc
Imports System.Data.SqlServerCe
Imports System.Data.Common
Imports MysqlBackup
Imports MySql.Data.MySqlClient
Imports SpreadsheetLight
Imports System.Windows.Forms.Calendar


Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Binds one named text value to a command through the provider-neutral DbCommand API, so the
    ''' same helper serves the SqlCe and MySQL commands chosen in uckalender_Load.
    ''' </summary>
    Private Sub AddTextParameter(command As DbCommand, name As String, value As String)
        ' Clearing first means the command holds exactly this one parameter. A parameter left over
        ' from an earlier query on the shared cmd cannot be bound twice or linger.
        command.Parameters.Clear()
        Dim p As DbParameter = command.CreateParameter()
        p.ParameterName = name
        ' A Nothing value is stored as an empty string, so a subject-less item is matched against
        ' '' rather than NULL.
        p.Value = If(value, "")
        command.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' Sets alignment code 0 on the view items and in the database, then re-runs the reminders for
    ''' the selected appointment. The Unten, Links and Rechts handlers repeat these steps and differ
    ''' only in the code they write.
    ''' </summary>
    Private Sub ObenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObenToolStripMenuItem.Click
        ' Every item in the calendar gets the new alignment, not just the selected one. Invalidate
        ' repaints each item at once.
        For Each item In Calendar1.Items
            item.ImageAlign = 0
            Calendar1.Invalidate(item)
        Next
        If pw.debug = True Then
            log("uckale#228:: Kalender:Hintergrundbild Ausrichtung oben")
        End If
        Dim tid As Integer = 0
        Dim zeitspanne As Integer = 0
        Dim pc As Boolean = False
        Dim sms As Boolean = False
        Dim email As Boolean = False
        ' itemstart, itemende and itemtext are shared fields describing the selected appointment.
        ' They must be set before this menu opens, or the lookup finds no row.
        Dim starttime As String = GetTimestamp(itemstart)
        Dim endtime As String = GetTimestamp(itemende)
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        con.Open()
        ' The timestamps go into the SQL text as literals while the subject is bound as
        ' @termintext. A subject containing quotes therefore cannot break the statement.
        cmd.CommandText = "select * from kalender where terminstart='" & starttime & "' AND terminende='" & endtime & "' AND  termintext=@termintext"
        AddTextParameter(cmd, "@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            ' If several rows match, each pass overwrites the locals, so the values of the last
            ' row read are used.
            While reader.Read()
                If Not IsDBNull(reader("id")) Then tid = reader("id")
                If Not IsDBNull(reader("zeitspanne")) Then zeitspanne = reader("zeitspanne")
                If Not IsDBNull(reader("pc")) Then pc = reader("pc")
                If Not IsDBNull(reader("sms")) Then sms = reader("sms")
                If Not IsDBNull(reader("email")) Then email = reader("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The parameter is removed before the UPDATE reuses cmd, since the UPDATE text has no
        ' @termintext placeholder.
        cmd.Parameters.Clear()
        Try
            con.Open()
            ' When no row matched, tid is still 0, so the UPDATE targets ID 0. The flags stay
            ' False, so no reminder call follows.
            cmd.CommandText = "UPDATE kalender SET bildausrichtung = '" & 0 & "'   where ID = '" & tid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        ' Reminders are re-issued with the stored lead time zeitspanne. For example, a row with pc
        ' True and zeitspanne 15 calls pcerinnern(15).
        If pc = True Then
            pcerinnern(zeitspanne)
        End If
        If email = True Then
            emailerinnern(zeitspanne)
        End If
        ansichterneuern()
    End Sub

    ''' <summary>
    ''' Same sequence as the Oben handler, writing alignment code 1 to the items and to
    ''' bildausrichtung.
    ''' </summary>
    Private Sub UntenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UntenToolStripMenuItem.Click
        For Each item In Calendar1.Items
            item.ImageAlign = 1
            Calendar1.Invalidate(item)
        Next
        If pw.debug = True Then
            log("uckale#239:: Kalender:Hintergrundbild Ausrichtung unten")
        End If
        Dim tid As Integer = 0
        Dim zeitspanne As Integer = 0
        Dim pc As Boolean = False
        Dim sms As Boolean = False
        Dim email As Boolean = False
        Dim starttime As String = GetTimestamp(itemstart)
        Dim endtime As String = GetTimestamp(itemende)
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart='" & starttime & "' AND terminende='" & endtime & "' AND  termintext=@termintext"
        AddTextParameter(cmd, "@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("id")) Then tid = reader("id")
                If Not IsDBNull(reader("zeitspanne")) Then zeitspanne = reader("zeitspanne")
                If Not IsDBNull(reader("pc")) Then pc = reader("pc")
                If Not IsDBNull(reader("sms")) Then sms = reader("sms")
                If Not IsDBNull(reader("email")) Then email = reader("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        cmd.Parameters.Clear()
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET bildausrichtung = '" & 1 & "'   where ID = '" & tid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If pc = True Then
            pcerinnern(zeitspanne)
        End If
        If email = True Then
            emailerinnern(zeitspanne)
        End If
        ansichterneuern()
    End Sub

    ''' <summary>
    ''' Same sequence as the Oben handler, writing alignment code 3 to the items and to
    ''' bildausrichtung.
    ''' </summary>
    Private Sub LinksToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LinksToolStripMenuItem.Click
        For Each item In Calendar1.Items
            item.ImageAlign = 3
            Calendar1.Invalidate(item)
        Next
        If pw.debug = True Then
            log("uckale#249:: Kalender:Hintergrundbild Ausrichtung rechts")
        End If
        Dim tid As Integer = 0
        Dim zeitspanne As Integer = 0
        Dim pc As Boolean = False
        Dim sms As Boolean = False
        Dim email As Boolean = False
        Dim starttime As String = GetTimestamp(itemstart)
        Dim endtime As String = GetTimestamp(itemende)
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart='" & starttime & "' AND terminende='" & endtime & "' AND  termintext=@termintext"
        AddTextParameter(cmd, "@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("id")) Then tid = reader("id")
                If Not IsDBNull(reader("zeitspanne")) Then zeitspanne = reader("zeitspanne")
                If Not IsDBNull(reader("pc")) Then pc = reader("pc")
                If Not IsDBNull(reader("sms")) Then sms = reader("sms")
                If Not IsDBNull(reader("email")) Then email = reader("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        cmd.Parameters.Clear()
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET bildausrichtung = '" & 3 & "'   where ID = '" & tid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If pc = True Then
            pcerinnern(zeitspanne)
        End If
        If email = True Then
            emailerinnern(zeitspanne)
        End If
        ansichterneuern()
    End Sub

    ''' <summary>
    ''' Same sequence as the Oben handler, writing alignment code 2, which is also the value
    ''' ItemCreated stores for a new appointment.
    ''' </summary>
    Private Sub RechtsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RechtsToolStripMenuItem.Click
        For Each item In Calendar1.Items
            item.ImageAlign = 2
            Calendar1.Invalidate(item)
        Next
        If pw.debug = True Then log("uckale#259:: Kalender:Hintergrundbild Ausrichtung links")
        Dim tid As Integer = 0
        Dim zeitspanne As Integer = 0
        Dim pc As Boolean = False
        Dim sms As Boolean = False
        Dim email As Boolean = False
        Dim starttime As String = GetTimestamp(itemstart)
        Dim endtime As String = GetTimestamp(itemende)
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart='" & starttime & "' AND terminende='" & endtime & "' AND  termintext=@termintext"
        AddTextParameter(cmd, "@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("id")) Then tid = reader("id")
                If Not IsDBNull(reader("zeitspanne")) Then zeitspanne = reader("zeitspanne")
                If Not IsDBNull(reader("pc")) Then pc = reader("pc")
                If Not IsDBNull(reader("sms")) Then sms = reader("sms")
                If Not IsDBNull(reader("email")) Then email = reader("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        cmd.Parameters.Clear()
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET bildausrichtung = '" & 2 & "'   where ID = '" & tid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If pc = True Then
            pcerinnern(zeitspanne)
        End If
        If email = True Then
            emailerinnern(zeitspanne)
        End If
        ansichterneuern()
    End Sub

    ''' <summary>
    ''' A click shows the picker's selected range in Calendar1. DoEvents lets the view update before
    ''' ansichterneuern rebuilds its contents.
    ''' </summary>
    Private Sub MonthView1_MouseClick1(sender As Object, e As MouseEventArgs) Handles MonthView1.MouseClick
        Calendar1.SetViewRange(MonthView1.SelectionStart, MonthView1.SelectionEnd)
        Application.DoEvents()
        ansichterneuern()
    End Sub


    ''' <summary>
    ''' Unlike the click handler, this one catches a failure of SetViewRange. The error is only
    ''' logged in debug mode, and the view is still refreshed with the previous range.
    ''' </summary>
    Private Sub MonthView1_SelectionChanged(sender As Object, e As EventArgs) Handles MonthView1.SelectionChanged
        Try
            Calendar1.SetViewRange(MonthView1.SelectionStart, MonthView1.SelectionEnd)
            If pw.debug = True Then
                log("uckale#267:: Kalender:Datumsview geändert auf:" & MonthView1.SelectionStart & MonthView1.SelectionEnd)
            End If
        Catch ex As Exception
            ' The log text names ranges above 49 days as the cause, but any exception from
            ' SetViewRange lands here.
            If pw.debug = True Then
                log("uckale#267:: FEHLER:Kalender:Datumsansicht geändert auf mehr als 49 Tage")
            End If
        End Try
        ansichterneuern()
    End Sub

    ''' <summary>
    ''' Sets up the calendar view, then picks the database provider from the stored settings and
    ''' creates the shared command, connection, adapter and parameter objects the other handlers
    ''' rely on.
    ''' </summary>
    Private Sub uckalender_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If pw.debug = True Then
            log("uckale#291:: lade UCkale")
        End If

        ' The font is set to size 9 before the time scale changes and to size 8 after it, so the
        ' final font is size 8.
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 9)
        Calendar1.TimeScale = Windows.Forms.Calendar.TimeScales.ThirtyMinutes
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 8)
        If pw.debug = True Then
            log("uckale#50:: Kalender:Zeitspanne auf 30 Minuten geändert")
        End If

        ' toffset is set to 30, the same number of minutes as the chosen time scale.
        toffset = 30
        Dim top As Integer = 0
        ' With 30-minute units, each hour is two units. The starting row is derived from the
        ' current hour minus one.
        top = Now.Hour - 1
        top = top * 2
        ' The value is kept between 14 and 20 units and then negated. For example, at 9 o'clock
        ' (9-1)*2=16 gives -16, at 3 o'clock 4 is raised to 14 giving -14, and at 15 o'clock 28
        ' gives -28, which is capped to -20.
        If top < 14 Then top = 14
        top = -top
        If top < -20 Then top = -20
        Calendar1.TimeUnitsOffset = top
        cbwoche.Checked = True
        ' This notice appears on every load while the e-mail reminder menu entry is disabled.
        If PerEMailToolStripMenuItem.Enabled = False Then
            MsgBox("Um per eMail an Termine erinnert zu werden, muss ich einen Server betreiben der rund um die Uhr für Sie bereit steht um die eMails zum richtigen Zeitpunkt zu versenden." & vbCrLf & "Dies kostet leider Geld, so das diese Funktion nur funktioniert, wenn Sie einen (einmaligen) kleinen Beitrag gespendet haben." & vbCrLf & "Vielen Dank für Ihr Verständnis.")
        End If

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        ' The first SqlCe command only supplies an empty CommandText to the second constructor,
        ' which ties the command to con.
        cmd = New SqlCeCommand
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        Try
            Application.DoEvents()
            ' The provider name sqlauswahl is read from settings row ID 4 in the local file. This
            ' lookup always goes through SqlCe, whatever provider is configured.
            cmd.CommandText = "select * from einstellungen where ID = '" & 4 & "'"
            con.Open()
            reader = cmd.ExecuteReader()
            ' Only a non-null value overwrites pw.sqlauswahl. An empty result or a NULL keeps
            ' whatever value it already held.
            While reader.Read()
                If Not IsDBNull(reader("sqlauswahl")) Then
                    pw.sqlauswahl = reader("sqlauswahl")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' A read failure is ignored, so pw.sqlauswahl keeps its prior value and the branch
            ' below decides with it.
            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        ' Both cmd/con and cmd2/con2 pairs, plus three adapter/command pairs, are created for the
        ' chosen provider. For a value other than sqlce or mysql, none of this runs, so cmd and
        ' con stay the SqlCe pair built above and cmd2, con2 and the adapters are not set here.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter
            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            ' As with SqlCe, the command is recreated around con so that later handlers can open
            ' con and run cmd directly.
            cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySql.Data.MySqlClient.MySqlCommand
            con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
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
    ''' Runs when the user creates an item in Calendar1. It colours the item and inserts a matching
    ''' kalender row whose timestamps and subject the alignment handlers later use to find it again.
    ''' </summary>
    Private Sub Calendar1_ItemCreated1(sender As Object, e As CalendarItemCancelEventArgs) Handles Calendar1.ItemCreated
        e.Item.BackColor = Color.AliceBlue
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"

        Dim starttime1 As Date = e.Item.StartDate
        'Zeit zu Datum adden , falls 00:00
        Dim sdd As String = e.Item.StartDate.ToString
        ' The check relies on the date's string form ending in the time with seconds. A start of
        ' exactly 00:00:00 is moved to 00:00:01, and a failed adjustment is ignored.
        If sdd.Substring(sdd.Length - 8) = "00:00:00" Then
            Try
                e.Item.StartDate = e.Item.StartDate.AddSeconds(1)
            Catch ex As Exception
            End Try
        End If

        Dim starttime As String = ""
        starttime = GetTimestamp(e.Item.StartDate)
        Dim endtime As String = ""
        endtime = GetTimestamp(e.Item.EndDate)
        ' con is opened outside the Try, so the insert depends on con having been created in
        ' uckalender_Load.
        con.Open()
        Try
            ' starttime is taken after the one-second adjustment, so the stored terminstart is the
            ' adjusted value, and a later lookup must use it to match. The new row gets calendar
            ' name calender1, the colour's ARGB integer, the item's pattern as schraffur, and
            ' alignment 2.
            cmd.CommandText = "insert into kalender (kalender" & _
            ", terminstart" & _
            ", terminende" & _
            ", termintext" & _
            ", farbe" & _
            ", schraffur" & _
            ",  bildausrichtung" & _
            ") values (" & _
                                "'calender1'" & _
            " ,'" & starttime & "'" & _
            " , '" & endtime & "'" & _
                        "," & "@termintext" & _
                        "," & "'" & Color.AliceBlue.ToArgb & "'" & _
                        " ,'" & e.Item.Pattern & "'" & _
                        "," & "'" & 2 & "'" & _
                    " ) "
            AddTextParameter(cmd, "@termintext", e.Item.Subject)
            ' An insert failure is shown in a message box, and the item stays in the view with
            ' no matching row.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The parameter is cleared and the connection closed whether or not the insert succeeded,
        ' leaving cmd ready for the next query.
        cmd.Parameters.Clear()
        con.Close()
    End Sub

    ''' <summary>
    ''' Asks pcerinnern for a reminder with a fixed lead value of 5.
    ''' </summary>
    Private Sub MinutenVorherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MinutenVorherToolStripMenuItem.Click
        pcerinnern(5)
    End Sub

End Class
