' Part of a calendar user control that saves edits of an appointment to the local SQL Server
' Compact table kalender, offers SMS reminder menu entries with fixed lead times, and switches the
' MonthView between month, week, work week, day and free selection. The edit handler finds the
' stored row by the item's previous start, end and text, rewrites it, then updates those
' remembered values and schedules the stored reminders again. The view checkboxes form a mutually
' exclusive group: checking one clears the others, which fires their handlers as well. Every view
' handler derives Calendar1.TimeUnitsOffset from the current hour and toffset before calling
' ansichterneuern. All database work shares the class-wide con and cmd, so each command starts by
' clearing cmd.Parameters.
Imports System.Globalization
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Calendar
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.IO
Imports Ionic.Zip

Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl

#If False Then ' doppelt, gilt uckalender.vb
    Private Const MINUTES_BY_DAY As Integer = 24 * 60
#End If

    ''' <summary>
    ''' Adds one named parameter to the shared command cmd. A Nothing value is bound as an empty
    ''' string, so every value goes in as text, including the id. Parameters pile up on cmd, so
    ''' callers clear the list before building each new command.
    ''' </summary>
    Private Sub kalenderparameter(ByVal name As String, ByVal wert As String)
        Dim para As System.Data.Common.DbParameter = cmd.CreateParameter()
        para.ParameterName = name
        para.Value = If(wert, "")
        cmd.Parameters.Add(para)
    End Sub

    ''' <summary>
    ''' Runs after an item's text is edited in Calendar1. e.Item already carries the new values, so
    ''' the row is looked up by the old ones held in itemstart, itemende and itemtext. The row is
    ''' then rewritten, and its stored reminders are scheduled again with their stored lead time.
    ''' </summary>
    Private Sub Calendar1_ItemTextEdited(ByVal sender As Object, ByVal e As System.Windows.Forms.Calendar.CalendarItemCancelEventArgs) Handles Calendar1.ItemTextEdited 'Termintext geändert
        Dim zeitspannes As Integer = 0
        Dim pc As Boolean = False
        Dim sms As Boolean = False
        Dim email As Boolean = False
        ' GetTimestamp has to yield the same text form that was stored for the row, otherwise the
        ' WHERE comparison below matches nothing.
        Dim itemstartgefunden As String = GetTimestamp(itemstart)
        Dim itemendegefunden As String = GetTimestamp(itemende)
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' The backslash is appended only when missing, so that for example C:\App becomes
        ' C:\App\db.sdf and not C:\Appdb.sdf.
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Stays 0 when no row matches the old values, and the updates below then use id 0.
        Dim ID As Integer
        ' con and cmd are shared by the whole class. The connection is opened here and closed on
        ' both the success path and the error path.
        con.Open()
        cmd.Parameters.Clear()
        cmd.CommandText = "select * from kalender where terminstart=@start AND terminende=@ende AND  termintext=@text"
        kalenderparameter("@start", itemstartgefunden)
        kalenderparameter("@ende", itemendegefunden)
        kalenderparameter("@text", itemtext)
        Try
            reader = cmd.ExecuteReader
            ' If several rows share the same start, end and text, the values of the last row read
            ' win.
            While reader.Read
                If Not IsDBNull(reader.Item("id")) Then
                    ID = reader.Item("id")
                End If
                ' zeitspanne is the lead time later handed to the reminder calls. The flags start
                ' as False, so a NULL column means no reminder of that kind.
                If Not IsDBNull(reader.Item("zeitspanne")) Then
                    zeitspannes = reader.Item("zeitspanne")
                End If
                If Not IsDBNull(reader.Item("pc")) Then
                    pc = reader.Item("pc")
                End If
                If Not IsDBNull(reader.Item("sms")) Then
                    sms = reader.Item("sms")
                End If
                If Not IsDBNull(reader.Item("email")) Then
                    email = reader.Item("email")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' After a failed lookup, ID and the flags keep their defaults, and the update step
            ' below still runs.
            con.Close()
            MsgBox(ex.Message)
        End Try

        itemstartgefunden = GetTimestamp(e.Item.StartDate)
        itemendegefunden = GetTimestamp(e.Item.EndDate)
        ' Three separate UPDATEs run on one open connection. Each one rebuilds the parameter list
        ' because the names @wert and @id are reused.
        Try
            con.Open()
            cmd.Parameters.Clear()
            cmd.CommandText = "UPDATE kalender SET terminstart = @wert   where ID = @id "
            kalenderparameter("@wert", itemstartgefunden)
            kalenderparameter("@id", (ID).ToString)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            cmd.CommandText = "UPDATE kalender SET terminende = @wert   where ID = @id "
            kalenderparameter("@wert", itemendegefunden)
            kalenderparameter("@id", (ID).ToString)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
            cmd.CommandText = "UPDATE kalender SET termintext = @wert   where ID = @id "
            kalenderparameter("@wert", e.Item.Subject)
            kalenderparameter("@id", (ID).ToString)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Clearing here also leaves cmd empty when an update threw partway through.
        cmd.Parameters.Clear()

        ' Lets queued window messages be handled before the fields change and the reminders are
        ' scheduled.
        System.Windows.Forms.Application.DoEvents()

        ' The fields take the new values only after the database write. A later edit of the same
        ' item therefore looks the row up under what was just stored.
        itemtext = e.Item.Subject
        itemstart = e.Item.StartDate
        itemende = e.Item.EndDate

        ' A reminder kind is scheduled again only if its flag was set on the stored row, and it
        ' reuses the stored lead time.
        If pc Then
            pcerinnern(zeitspannes)
        End If
        If sms Then
            smserinnern(zeitspannes)
        End If
        If email Then
            emailerinnern(zeitspannes)
        End If
        ' Set on every edit, whether or not the database calls succeeded.
        ansichtneu = 1
    End Sub

    ''' <summary>
    ''' SMS reminder menu entries. Each one passes its lead time in minutes to smserinnern.
    ''' </summary>
    Private Sub MinutenVorherToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem6.Click
        smserinnern(5)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem7.Click
        smserinnern(10)
    End Sub


    Private Sub MinutenVorherToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem8.Click
        smserinnern(15)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem9.Click
        smserinnern(30)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem10.Click
        smserinnern(45)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem11.Click
        smserinnern(60)
    End Sub

    ''' <summary>
    ''' Hour entries are converted to minutes, e.g. 2 * 60 = 120 and 12 * 60 = 720.
    ''' </summary>
    Private Sub StundenVorherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem.Click
        smserinnern(2 * 60)
    End Sub

    Private Sub StundenVorherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem1.Click
        smserinnern(4 * 60)
    End Sub

    Private Sub StundenVorherToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem2.Click
        smserinnern(6 * 60)
    End Sub

    Private Sub StundenVorherToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem3.Click
        smserinnern(12 * 60)
    End Sub

    Private Sub StundenVorherToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem4.Click
        smserinnern(MINUTES_BY_DAY)
    End Sub

    ''' <summary>
    ''' Day entries multiply MINUTES_BY_DAY by the number of days.
    ''' </summary>
    Private Sub TageVorherToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem6.Click
        smserinnern(2 * MINUTES_BY_DAY)
    End Sub

    Private Sub TageVorherToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem7.Click
        smserinnern(4 * MINUTES_BY_DAY)
    End Sub

    Private Sub TageVorherToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem8.Click
        smserinnern(6 * MINUTES_BY_DAY)
    End Sub

    Private Sub TageVorherToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem9.Click
        smserinnern(7 * MINUTES_BY_DAY)
    End Sub

    Private Sub TageVorherToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem10.Click
        smserinnern(14 * MINUTES_BY_DAY)
    End Sub

    ''' <summary>
    ''' The 28-day entry, the largest lead time in this menu, despite its generic item name.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        smserinnern(28 * MINUTES_BY_DAY)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Month mode: selects the first through the last day of the current month.
    ''' </summary>
    Private Sub cbmonat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbmonat.CheckedChanged
        If cbmonat.Checked Then
            Me.MonthView1.SelectionMode = MonthView.MonthViewSelection.Month
            System.Windows.Forms.Application.DoEvents()
            ' Clearing the other boxes fires their CheckedChanged handlers, which set their own
            ' range and offset and call ansichterneuern. This handler sets the month range after
            ' them, so its range is the one that remains.
            cbwoche.Checked = False
            cbarbeitswoche.Checked = False
            cbtag.Checked = False
            cbfrei.Checked = False
        End If
        ' The range and offset below are applied whether the box was checked or cleared, so
        ' clearing cbmonat also selects the current month.
        Dim start As DateTime = New DateTime()
        Dim ende As DateTime = New DateTime()

        ' Goes back Now.Day - 1 days and keeps the current time of day, e.g. on 10 March
        ' AddDays(-9) gives 1 March.
        start = Now.AddDays(-(Now.Day) + 1)

        MonthView1.ViewStart = start 'Set view to the start date of the month.
        ' ende becomes the day before the first day of the next month. On 10 March, 1 April minus
        ' 1 day gives 31 March.
        ende = start.AddMonths(1)
        ende = ende.AddDays(-(ende.Day)) 'Set the selection to the last day of the month.
        MonthView1.SetSelectionRange(start, ende)

        ' Scrolls the day view relative to the current hour using a scale picked by toffset.
        ' Values other than 5, 6, 10, 15, 30 and 60 leave the offset at 0.
        Dim zeitoff As Double = 0
        ' For toffset 5 the result lies between -266 and -96. At 10 o'clock, 9 * 12.5 = 112.5
        ' gives -112.5, which CInt rounds to the even -112.
        If toffset = 5 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 12.5
            ' The first check is a minimum magnitude applied before the sign flip. The second
            ' check, after the flip, is the farthest scroll allowed. At hour 0, Now.Hour - 1 is
            ' -1, so the minimum applies.
            If zeitoff < 4 * 12 * 2 Then
                zeitoff = 4 * 12 * 2
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -266 Then
                zeitoff = -266
            End If
        ElseIf toffset = 6 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 4.5 * 2
            If zeitoff < 2 * 40 Then
                zeitoff = 2 * 40
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -218 Then
                zeitoff = -218
            End If
        ElseIf toffset = 10 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 3 * 2
            If zeitoff < 2 * 24 Then
                zeitoff = 2 * 24
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -120 Then
                zeitoff = -120
            End If
        ElseIf toffset = 15 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2 * 2
            If zeitoff < 4 * 7 Then
                zeitoff = 4 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -60 Then
                zeitoff = -60
            End If
        ElseIf toffset = 30 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2
            If zeitoff < 2 * 7 Then
                zeitoff = 2 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -20 Then
                zeitoff = -20
            End If
        ElseIf toffset = 60 Then
            ' For toffset 60 the offset is a fixed -2, independent of the hour.
            zeitoff = -2
        End If
        Me.Calendar1.TimeUnitsOffset = CInt(zeitoff)


        System.Windows.Forms.Application.DoEvents()
        ' Runs after the range and offset are final. Any handlers fired by clearing the other
        ' boxes have already called it with their own state.
        ansichterneuern()
    End Sub

    ''' <summary>
    ''' Week mode: selects Monday through Sunday of the current week, or of the following week on a
    ''' Sunday.
    ''' </summary>
    Private Sub cbwoche_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbwoche.CheckedChanged
        Dim start As DateTime = New DateTime()
        Dim ende As DateTime = New DateTime()
        If cbwoche.Checked Then
            ' An error from setting the selection mode is swallowed, so the range and offset are
            ' still applied.
            Try

                Me.MonthView1.SelectionMode = MonthView.MonthViewSelection.Week
            Catch ex As Exception

            End Try
            cbmonat.Checked = False
            cbarbeitswoche.Checked = False
            cbtag.Checked = False
            cbfrei.Checked = False
        End If
        System.Windows.Forms.Application.DoEvents()
        start = New DateTime()
        ende = New DateTime()


        ' The offsets are chosen per weekday. On a Wednesday, start is today minus 2 days (Monday)
        ' and end is today plus 4 days (Sunday), both at the current time of day.
        Select Case Date.Now.DayOfWeek
            ' Sunday is treated as the end of the week, so the range jumps forward to the next
            ' Monday through Sunday.
            Case DayOfWeek.Sunday
                start = Now.AddDays(+1)
                ende = Now.AddDays(+7)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Monday
                start = Now.Subtract(New TimeSpan(0, 0, 0, 0))
                ende = Now.AddDays(+6)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Tuesday
                start = Now.Subtract(New TimeSpan(1, 0, 0, 0))
                ende = Now.AddDays(+5)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Wednesday
                start = Now.Subtract(New TimeSpan(2, 0, 0, 0))
                ende = Now.AddDays(+4)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Thursday
                start = Now.Subtract(New TimeSpan(3, 0, 0, 0))
                ende = Now.AddDays(+3)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Friday
                start = Now.Subtract(New TimeSpan(4, 0, 0, 0))
                ende = Now.AddDays(+2)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Saturday
                start = Now.Subtract(New TimeSpan(5, 0, 0, 0))
                ende = Now.AddDays(+1)
                MonthView1.SetSelectionRange(start, ende)
        End Select

        ' This is the same hour-based offset rule as in the month handler. Each view handler
        ' repeats it, so a change to one scale belongs in all five copies.
        Dim zeitoff As Double = 0
        If toffset = 5 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 12.5
            If zeitoff < 4 * 12 * 2 Then
                zeitoff = 4 * 12 * 2
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -266 Then
                zeitoff = -266
            End If
        ElseIf toffset = 6 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 4.5 * 2
            If zeitoff < 2 * 40 Then
                zeitoff = 2 * 40
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -218 Then
                zeitoff = -218
            End If
        ElseIf toffset = 10 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 3 * 2
            If zeitoff < 2 * 24 Then
                zeitoff = 2 * 24
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -120 Then
                zeitoff = -120
            End If
        ElseIf toffset = 15 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2 * 2
            If zeitoff < 4 * 7 Then
                zeitoff = 4 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -60 Then
                zeitoff = -60
            End If
        ElseIf toffset = 30 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2
            If zeitoff < 2 * 7 Then
                zeitoff = 2 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -20 Then
                zeitoff = -20
            End If
        ElseIf toffset = 60 Then
            zeitoff = -2
        End If
        Me.Calendar1.TimeUnitsOffset = CInt(zeitoff)


        System.Windows.Forms.Application.DoEvents()
        ansichterneuern()

    End Sub


    ''' <summary>
    ''' Work week mode: the range runs from Monday to Saturday. For example, on a Thursday it is
    ''' minus 3 days through plus 2 days, and on a Sunday it is the following Monday through
    ''' Saturday.
    ''' </summary>
    Private Sub cbarbeitswoche_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbarbeitswoche.CheckedChanged
        Dim start As DateTime = New DateTime()
        Dim ende As DateTime = New DateTime()
        ' Unlike the month and week handlers, this one does not call DoEvents after switching the
        ' mode.
        If cbarbeitswoche.Checked Then
            Me.MonthView1.SelectionMode = MonthView.MonthViewSelection.WorkWeek
            cbwoche.Checked = False
            cbmonat.Checked = False
            cbtag.Checked = False
            cbfrei.Checked = False
        End If
        start = New DateTime()
        ende = New DateTime()


        Select Case Date.Now.DayOfWeek
            Case DayOfWeek.Sunday
                start = Now.AddDays(+1)
                ende = Now.AddDays(+6)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Monday
                start = Now.Subtract(New TimeSpan(0, 0, 0, 0))
                ende = Now.AddDays(+5)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Tuesday
                start = Now.Subtract(New TimeSpan(1, 0, 0, 0))
                ende = Now.AddDays(+4)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Wednesday
                start = Now.Subtract(New TimeSpan(2, 0, 0, 0))
                ende = Now.AddDays(+3)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Thursday
                start = Now.Subtract(New TimeSpan(3, 0, 0, 0))
                ende = Now.AddDays(+2)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Friday
                start = Now.Subtract(New TimeSpan(4, 0, 0, 0))
                ende = Now.AddDays(+1)
                MonthView1.SetSelectionRange(start, ende)
            Case DayOfWeek.Saturday
                start = Now.Subtract(New TimeSpan(5, 0, 0, 0))
                ' On Saturday the end is today itself, and the start goes back 5 days to Monday.
                ende = Now.AddDays(+0)
                MonthView1.SetSelectionRange(start, ende)
        End Select
        ' The offset rule is the same; for toffset 10 at 12 o'clock, 11 * 6 = 66 gives -66.
        Dim zeitoff As Double = 0
        If toffset = 5 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 12.5
            If zeitoff < 4 * 12 * 2 Then
                zeitoff = 4 * 12 * 2
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -266 Then
                zeitoff = -266
            End If
        ElseIf toffset = 6 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 4.5 * 2
            If zeitoff < 2 * 40 Then
                zeitoff = 2 * 40
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -218 Then
                zeitoff = -218
            End If
        ElseIf toffset = 10 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 3 * 2
            If zeitoff < 2 * 24 Then
                zeitoff = 2 * 24
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -120 Then
                zeitoff = -120
            End If
        ElseIf toffset = 15 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2 * 2
            If zeitoff < 4 * 7 Then
                zeitoff = 4 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -60 Then
                zeitoff = -60
            End If
        ElseIf toffset = 30 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2
            If zeitoff < 2 * 7 Then
                zeitoff = 2 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -20 Then
                zeitoff = -20
            End If
        ElseIf toffset = 60 Then
            zeitoff = -2
        End If
        Me.Calendar1.TimeUnitsOffset = CInt(zeitoff)


        System.Windows.Forms.Application.DoEvents()

        ansichterneuern()
    End Sub

    ''' <summary>
    ''' Day mode: selects only today.
    ''' </summary>
    Private Sub cbtag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbtag.CheckedChanged
        Dim start As DateTime = New DateTime()
        Dim ende As DateTime = New DateTime()
        If cbtag.Checked Then
            Me.MonthView1.SelectionMode = MonthView.MonthViewSelection.Day
            cbmonat.Checked = False
            cbarbeitswoche.Checked = False
            cbfrei.Checked = False
            cbwoche.Checked = False
        End If

        Dim heute As DayOfWeek = Date.Now.DayOfWeek
        start = New DateTime()
        ende = New DateTime()


        ' Start and end are both the current moment, so the range covers a single day.
        start = Now
        ende = Now.AddDays(+0)
        MonthView1.SetSelectionRange(start, ende)


        ' The offset rule is the same; for toffset 30 at 14 o'clock, 13 * 2 = 26 gives -26, which
        ' is clamped to -20.
        Dim zeitoff As Double = 0
        If toffset = 5 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 12.5
            If zeitoff < 4 * 12 * 2 Then
                zeitoff = 4 * 12 * 2
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -266 Then
                zeitoff = -266
            End If
        ElseIf toffset = 6 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 4.5 * 2
            If zeitoff < 2 * 40 Then
                zeitoff = 2 * 40
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -218 Then
                zeitoff = -218
            End If
        ElseIf toffset = 10 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 3 * 2
            If zeitoff < 2 * 24 Then
                zeitoff = 2 * 24
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -120 Then
                zeitoff = -120
            End If
        ElseIf toffset = 15 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2 * 2
            If zeitoff < 4 * 7 Then
                zeitoff = 4 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -60 Then
                zeitoff = -60
            End If
        ElseIf toffset = 30 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2
            If zeitoff < 2 * 7 Then
                zeitoff = 2 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -20 Then
                zeitoff = -20
            End If
        ElseIf toffset = 60 Then
            zeitoff = -2
        End If
        Me.Calendar1.TimeUnitsOffset = CInt(zeitoff)


        ansichterneuern()

    End Sub

    ''' <summary>
    ''' Free mode sets no range. The selection left by the handler of a box cleared here, or by the
    ''' user, stays in place, and only the offset is recomputed.
    ''' </summary>
    Private Sub cbfrei_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbfrei.CheckedChanged
        If cbfrei.Checked Then
            Me.MonthView1.SelectionMode = MonthView.MonthViewSelection.Manual
            cbmonat.Checked = False
            cbarbeitswoche.Checked = False
            cbtag.Checked = False
            cbwoche.Checked = False
        End If
        ' The offset rule is the same; for toffset 6 at 5 o'clock, 4 * 9 = 36 is raised to 80,
        ' giving -80.
        Dim zeitoff As Double = 0
        If toffset = 5 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 12.5
            If zeitoff < 4 * 12 * 2 Then
                zeitoff = 4 * 12 * 2
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -266 Then
                zeitoff = -266
            End If
        ElseIf toffset = 6 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 4.5 * 2
            If zeitoff < 2 * 40 Then
                zeitoff = 2 * 40
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -218 Then
                zeitoff = -218
            End If
        ElseIf toffset = 10 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 3 * 2
            If zeitoff < 2 * 24 Then
                zeitoff = 2 * 24
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -120 Then
                zeitoff = -120
            End If
        ElseIf toffset = 15 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2 * 2
            If zeitoff < 4 * 7 Then
                zeitoff = 4 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -60 Then
                zeitoff = -60
            End If
        ElseIf toffset = 30 Then
            zeitoff = Now.Hour - 1
            zeitoff = zeitoff * 2
            If zeitoff < 2 * 7 Then
                zeitoff = 2 * 7
            End If
            zeitoff = zeitoff * -1
            If zeitoff < -20 Then
                zeitoff = -20
            End If
        ElseIf toffset = 60 Then
            zeitoff = -2
        End If
        Me.Calendar1.TimeUnitsOffset = CInt(zeitoff)
        ' Called directly, without the DoEvents step the week and work week handlers take first.
        ansichterneuern()

    End Sub


End Class
