' Handles the calendar control's context menu: it switches between 30- and 60-minute slots and
' recolours or hatches the selected appointments. Each appearance handler first changes the
' selected items on screen. It then reads the reminder settings of the row that matches the shared
' itemstart, itemende and itemtext values, writes the new value for every selected item through
' MarkierteSpeichern, and re-arms the PC and e-mail reminders from the settings it read. All
' database work uses the shared con, cmd and reader fields. KalenderParameter only appends to
' cmd's parameter list, so the list must be cleared before each new statement, and con must be
' open around MarkierteSpeichern.
Imports System.Data.Common

Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Adds one named parameter to the shared cmd and never removes any. Callers clear
    ''' cmd.Parameters first, or parameters from the previous statement stay attached and the next
    ''' command carries duplicate names.
    ''' </summary>
    Private Sub KalenderParameter(name As String, wert As Object)
        Dim p As DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = wert
        cmd.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' Writes wert into spalte of the row of every selected item, found by the item's own start,
    ''' end and text. con must be open; the parameters are cleared afterwards.
    ''' </summary>
    Private Sub MarkierteSpeichern(ByVal spalte As String, ByVal wert As String)
        ' One UPDATE runs per selected item. If several selected items share start, end and text,
        ' the first statement already updates all their rows.
        For Each SelCalendarItem In Calendar1.SelectedItems
            ' spalte is pasted into the statement text instead of being bound as a parameter, so
            ' it must be a column name of kalender. The callers in this class pass farbe and
            ' schraffur.
            cmd.CommandText = "UPDATE kalender SET " & spalte & " = @wert where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
            ' Cleared on every pass because KalenderParameter appends; without it the second
            ' item's command would carry two sets of the four parameters.
            cmd.Parameters.Clear()
            KalenderParameter("@wert", wert)
            KalenderParameter("@terminstart", GetTimestamp(SelCalendarItem.StartDate))
            KalenderParameter("@terminende", GetTimestamp(SelCalendarItem.EndDate))
            ' A missing subject is matched as empty text, the same substitution the click handlers
            ' use for itemtext in their lookup.
            KalenderParameter("@termintext", If(SelCalendarItem.Subject, ""))
            cmd.ExecuteNonQuery()
        Next
        ' Leaves cmd without parameters for whatever statement runs next on the shared command.
        cmd.Parameters.Clear()
    End Sub

    Private Sub MinutenToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles MinutenToolStripMenuItem4.Click
        Calendar1.TimeScale = 30
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 9)
        If pw.debug = True Then log("uckale#50:: Kalender:Zeitspanne auf 30 Minuten geändert")
        ' toffset is kept equal to the TimeScale just chosen.
        toffset = 30
        ansichterneuern()
        Dim aktuelleStundeangepasst As Integer = 0
        ' Scrolls the view toward the current hour, two 30-minute units per hour. The offset is
        ' (hour - 1) * 2, raised to at least 14, negated, then held at no less than -20. At 09:xx,
        ' (9-1)*2 = 16 gives -16. At 03:xx, 4 is raised to 14 and gives -14. At 20:xx, 38 becomes
        ' -38 and is held at -20. The result therefore always lies between -20 and -14.
        aktuelleStundeangepasst = Now.Hour() - 1
        aktuelleStundeangepasst = aktuelleStundeangepasst * 2
        If aktuelleStundeangepasst < 14 Then
            aktuelleStundeangepasst = 14
        End If
        aktuelleStundeangepasst = aktuelleStundeangepasst * -1
        If aktuelleStundeangepasst < -20 Then
            aktuelleStundeangepasst = -20
        End If
        ' Applied after ansichterneuern has run on the new scale.
        Calendar1.TimeUnitsOffset = aktuelleStundeangepasst

    End Sub

    Private Sub MinutenToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles MinutenToolStripMenuItem5.Click
        ' The 60-minute scale uses a fixed offset of -2 instead of following the current hour as
        ' the 30-minute handler does.
        Calendar1.TimeScale = 60
        Calendar1.Font = New Font(Calendar1.Font.FontFamily, 9)
        ' Kept equal to the new TimeScale, as in the 30-minute handler.
        toffset = 60
        If pw.debug = True Then log("uckale#57:: Kalender:Zeitspanne auf 60 Minuten geändert")
        ansichterneuern()
        Calendar1.TimeUnitsOffset = -2
    End Sub

    Private Sub RotToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RotToolStripMenuItem.Click

        ' Every selected item changes on screen and is saved. The row matching itemstart, itemende
        ' and itemtext gives the reminders that are set up again.
        For Each SelCalendarItem In Calendar1.SelectedItems
            SelCalendarItem.BackColor = Color.Red
            ' Invalidate only marks this item's area for repainting. The paint itself can happen
            ' at the Application.DoEvents call further down.
            Calendar1.Invalidate(SelCalendarItem)
        Next
        If pw.debug = True Then log("uckale#67:: Kalender:Terminfarbe in Rot geändert")
        ' These defaults stand when no row matches: with bpc and bemail False, no reminder is set
        ' up again. ikz and bsms are filled from the row but not read afterwards in this handler.
        Dim ikz As Integer = 0
        Dim pczeitspanne As Integer = 0
        Dim bpc As Boolean = False
        Dim bsms As Boolean = False
        Dim bemail As Boolean = False

        ' itemstart and itemende are class fields converted with CDate. If they do not hold a
        ' date, CDate throws here, before the connection is opened.
        Dim starttag = GetTimestamp(CDate(itemstart))
        Dim rstarttag As String = CStr(starttag)
        Dim endtag = GetTimestamp(CDate(itemende))
        Dim rendtag As String = CStr(endtag)

        ' dbfile is rebuilt from the folder of the running assembly plus db.sdf. The backslash
        ' check keeps a root folder such as C:\, which already ends in a separator, from getting a
        ' second one.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' This Open is outside the Try below, so an exception from it leaves the handler before
        ' the screen change is saved.
        con.Open()

        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        KalenderParameter("@terminstart", rstarttag)
        KalenderParameter("@terminende", rendtag)
        KalenderParameter("@termintext", If(itemtext, ""))

        Try

            reader = cmd.ExecuteReader()
            ' If several rows match, each read overwrites the previous values and the last row
            ' returned decides. A DBNull column keeps the earlier value or the default.
            While reader.Read()

                If Not IsDBNull(reader("id")) Then
                    ikz = reader("id")
                End If

                If Not IsDBNull(reader("zeitspanne")) Then
                    pczeitspanne = reader("zeitspanne")
                End If
                If Not IsDBNull(reader("pc")) Then
                    bpc = reader("pc")
                End If

                If Not IsDBNull(reader("sms")) Then
                    bsms = reader("sms")
                End If

                If Not IsDBNull(reader("email")) Then
                    bemail = reader("email")
                End If

            End While

            reader.Close()
            con.Close()

        Catch ex As Exception
            ' On a failed lookup the connection is closed and the message shown. The flags keep
            ' whatever was read before the failure, and the save below still runs.
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Runs whether or not the lookup succeeded.
        Try
            con.Open()
            cmd.Parameters.Clear()
            ' ToArgb gives a signed Integer, -65536 for Color.Red. It reaches the String parameter
            ' as its decimal text and is written to farbe for every selected item.
            MarkierteSpeichern("farbe", Color.Red.ToArgb())
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Lets pending window messages, such as the repaints requested above, run before the
        ' reminder calls.
        Application.DoEvents()
        If bpc = True Then
            ' Both reminder calls get the same zeitspanne value from the matched row, and both can
            ' run for one appointment.
            pcerinnern(pczeitspanne)
        End If

        If bemail = True Then
            emailerinnern(pczeitspanne)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the red handler; only the colour shown and stored in farbe differs.
    ''' </summary>
    Private Sub BlauToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlauToolStripMenuItem.Click

        For Each SelCalendarItem In Calendar1.SelectedItems
            SelCalendarItem.BackColor = Color.DodgerBlue
            Calendar1.Invalidate(SelCalendarItem)
        Next
        If pw.debug = True Then log("uckale#76:: Kalender:Terminfarbe in Blau geändert")
        Dim ikz As Integer = 0
        Dim pczeitspanne As Integer = 0
        Dim bpc As Boolean = False
        Dim bsms As Boolean = False
        Dim bemail As Boolean = False

        Dim starttag = GetTimestamp(CDate(itemstart))
        Dim rstarttag As String = CStr(starttag)
        Dim endtag = GetTimestamp(CDate(itemende))
        Dim rendtag As String = CStr(endtag)

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        con.Open()

        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        KalenderParameter("@terminstart", rstarttag)
        KalenderParameter("@terminende", rendtag)
        KalenderParameter("@termintext", If(itemtext, ""))

        Try

            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then
                    ikz = reader("id")
                End If

                If Not IsDBNull(reader("zeitspanne")) Then
                    pczeitspanne = reader("zeitspanne")
                End If
                If Not IsDBNull(reader("pc")) Then
                    bpc = reader("pc")
                End If

                If Not IsDBNull(reader("sms")) Then
                    bsms = reader("sms")
                End If

                If Not IsDBNull(reader("email")) Then
                    bemail = reader("email")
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
            cmd.Parameters.Clear()
            ' The DodgerBlue ARGB value is stored as text in farbe for each selected item, found
            ' by its own start, end and subject.
            MarkierteSpeichern("farbe", Color.DodgerBlue.ToArgb())
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If bpc = True Then
            pcerinnern(pczeitspanne)
        End If

        If bemail = True Then
            emailerinnern(pczeitspanne)
        End If
    End Sub

    ''' <summary>
    ''' Same lookup, save and reminder sequence as the red handler, with Color.Green.
    ''' </summary>
    Private Sub GrünToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GrünToolStripMenuItem.Click

        For Each SelCalendarItem In Calendar1.SelectedItems
            SelCalendarItem.BackColor = Color.Green
            Calendar1.Invalidate(SelCalendarItem)
        Next

        If pw.debug = True Then log("uckale#87:: Kalender:Terminfarbe in Grün geändert")
        Dim ikz As Integer = 0
        Dim pczeitspanne As Integer = 0
        Dim bpc As Boolean = False
        Dim bsms As Boolean = False
        Dim bemail As Boolean = False

        Dim starttag = GetTimestamp(CDate(itemstart))
        Dim rstarttag As String = CStr(starttag)
        Dim endtag = GetTimestamp(CDate(itemende))
        Dim rendtag As String = CStr(endtag)

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        con.Open()

        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        KalenderParameter("@terminstart", rstarttag)
        KalenderParameter("@terminende", rendtag)
        KalenderParameter("@termintext", If(itemtext, ""))

        Try

            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then
                    ikz = reader("id")
                End If

                If Not IsDBNull(reader("zeitspanne")) Then
                    pczeitspanne = reader("zeitspanne")
                End If
                If Not IsDBNull(reader("pc")) Then
                    bpc = reader("pc")
                End If

                If Not IsDBNull(reader("sms")) Then
                    bsms = reader("sms")
                End If

                If Not IsDBNull(reader("email")) Then
                    bemail = reader("email")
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
            cmd.Parameters.Clear()
            ' Saved for every selected item, while the reminder settings above come only from the
            ' row of itemstart, itemende and itemtext.
            MarkierteSpeichern("farbe", Color.Green.ToArgb())
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If bpc = True Then
            pcerinnern(pczeitspanne)
        End If

        If bemail = True Then
            emailerinnern(pczeitspanne)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the red handler, with Color.Yellow.
    ''' </summary>
    Private Sub GelbToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GelbToolStripMenuItem.Click

        For Each SelCalendarItem In Calendar1.SelectedItems
            SelCalendarItem.BackColor = Color.Yellow
            Calendar1.Invalidate(SelCalendarItem)
        Next
        If pw.debug = True Then log("uckale#97:: Kalender:Terminfarbe in Gelb geändert")
        Dim ikz As Integer = 0
        Dim pczeitspanne As Integer = 0
        Dim bpc As Boolean = False
        Dim bsms As Boolean = False
        Dim bemail As Boolean = False

        Dim starttag = GetTimestamp(CDate(itemstart))
        Dim rstarttag As String = CStr(starttag)
        Dim endtag = GetTimestamp(CDate(itemende))
        Dim rendtag As String = CStr(endtag)

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        con.Open()

        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        KalenderParameter("@terminstart", rstarttag)
        KalenderParameter("@terminende", rendtag)
        KalenderParameter("@termintext", If(itemtext, ""))

        Try

            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then
                    ikz = reader("id")
                End If

                If Not IsDBNull(reader("zeitspanne")) Then
                    pczeitspanne = reader("zeitspanne")
                End If
                If Not IsDBNull(reader("pc")) Then
                    bpc = reader("pc")
                End If

                If Not IsDBNull(reader("sms")) Then
                    bsms = reader("sms")
                End If

                If Not IsDBNull(reader("email")) Then
                    bemail = reader("email")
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
            cmd.Parameters.Clear()
            ' The connection is opened just before this call because MarkierteSpeichern requires
            ' an open con.
            MarkierteSpeichern("farbe", Color.Yellow.ToArgb())
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If bpc = True Then
            pcerinnern(pczeitspanne)
        End If

        If bemail = True Then
            emailerinnern(pczeitspanne)
        End If
    End Sub


    Private Sub EigeneFarbeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EigeneFarbeToolStripMenuItem.Click
        ' The Using block disposes the dialog on every exit, including the early Exit Sub when the
        ' dialog is cancelled.
        Using ColorDialog1 As New ColorDialog

            'OK button pressed 
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                For Each SelCalendarItem In Calendar1.SelectedItems
                    SelCalendarItem.BackColor = ColorDialog1.Color
                    Calendar1.Invalidate(SelCalendarItem)
                Next
                If pw.debug = True Then log("uckale#109:: Kalender:Terminfarbe in " + ColorDialog1.Color.ToString + " geändert")
            Else
                ' Cancel leaves before any database access, so neither the items on screen nor the
                ' table change.
                Exit Sub
            End If
            Dim ikz As Integer = 0
            Dim pczeitspanne As Integer = 0
            Dim bpc As Boolean = False
            Dim bsms As Boolean = False
            Dim bemail As Boolean = False

            Dim starttag = GetTimestamp(CDate(itemstart))
            Dim rstarttag As String = CStr(starttag)
            Dim endtag = GetTimestamp(CDate(itemende))
            Dim rendtag As String = CStr(endtag)

            sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
            If Not sAppPath.EndsWith("\") Then
                sAppPath &= "\"
            End If
            dbfile = sAppPath & "db.sdf"
            con.Open()

            cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
            cmd.Parameters.Clear()
            KalenderParameter("@terminstart", rstarttag)
            KalenderParameter("@terminende", rendtag)
            KalenderParameter("@termintext", If(itemtext, ""))

            Try

                reader = cmd.ExecuteReader()
                While reader.Read()

                    If Not IsDBNull(reader("id")) Then
                        ikz = reader("id")
                    End If

                    If Not IsDBNull(reader("zeitspanne")) Then
                        pczeitspanne = reader("zeitspanne")
                    End If
                    If Not IsDBNull(reader("pc")) Then
                        bpc = reader("pc")
                    End If

                    If Not IsDBNull(reader("sms")) Then
                        bsms = reader("sms")
                    End If

                    If Not IsDBNull(reader("email")) Then
                        bemail = reader("email")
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
                cmd.Parameters.Clear()
                ' The chosen colour can still be read here because the dialog is only disposed at
                ' End Using. ToArgb includes the alpha channel the dialog returns.
                MarkierteSpeichern("farbe", ColorDialog1.Color.ToArgb())
                con.Close()
            Catch ex As Exception
                con.Close()
                MsgBox(ex.Message)
            End Try
            Application.DoEvents()
            If bpc = True Then
                pcerinnern(pczeitspanne)
            End If

            If bemail = True Then
                emailerinnern(pczeitspanne)
            End If
        End Using
    End Sub

    Private Sub TerminBearbeitenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminBearbeitenToolStripMenuItem.Click

        ' Only starts editing in the calendar control and logs. This handler writes nothing to the
        ' database.
        Calendar1.ActivateEditMode()
        If pw.debug = True Then log("uckale#120:: Kalender:Termin geändert")
    End Sub


    ''' <summary>
    ''' Follows the same lookup, save and reminder sequence as the colour handlers, but sets a hatch
    ''' pattern instead of a background colour.
    ''' </summary>
    Private Sub DiagonalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagonalToolStripMenuItem.Click

        For Each SelCalendarItem In Calendar1.SelectedItems
            SelCalendarItem.Pattern = Drawing2D.HatchStyle.ForwardDiagonal
            ' The hatch colour is always red, whatever the item's background is.
            SelCalendarItem.PatternColor = Color.Red
            Calendar1.Invalidate(SelCalendarItem)
        Next
        If pw.debug = True Then log("uckale#131:: Kalender:Terminschraffur: Diagonal")
        Dim ikz As Integer = 0
        Dim pczeitspanne As Integer = 0
        Dim bpc As Boolean = False
        Dim bsms As Boolean = False
        Dim bemail As Boolean = False

        Dim starttag = GetTimestamp(CDate(itemstart))
        Dim rstarttag As String = CStr(starttag)
        Dim endtag = GetTimestamp(CDate(itemende))
        Dim rendtag As String = CStr(endtag)

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        con.Open()

        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        KalenderParameter("@terminstart", rstarttag)
        KalenderParameter("@terminende", rendtag)
        KalenderParameter("@termintext", If(itemtext, ""))

        Try

            reader = cmd.ExecuteReader()
            While reader.Read()

                If Not IsDBNull(reader("id")) Then
                    ikz = reader("id")
                End If

                If Not IsDBNull(reader("zeitspanne")) Then
                    pczeitspanne = reader("zeitspanne")
                End If
                If Not IsDBNull(reader("pc")) Then
                    bpc = reader("pc")
                End If

                If Not IsDBNull(reader("sms")) Then
                    bsms = reader("sms")
                End If

                If Not IsDBNull(reader("email")) Then
                    bemail = reader("email")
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
            cmd.Parameters.Clear()

            ' The number 2 is written to schraffur for each selected item. The pattern colour set
            ' above is not stored by this call.
            MarkierteSpeichern("schraffur", 2)
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        Application.DoEvents()
        If bpc = True Then
            pcerinnern(pczeitspanne)
        End If

        If bemail = True Then
            ' As in the colour handlers, the e-mail reminder uses the same zeitspanne as the PC
            ' reminder.
            emailerinnern(pczeitspanne)
        End If
    End Sub


End Class
