' Event handlers and helpers for the calendar control and its context menus, linking the selected
' appointment to a row of the kalender table in db.sdf beside the executable. Selecting an item
' stores its start, end and subject in shared fields. getid turns those three values into a row
' id, and the delete, move and reminder operations all use that id. The reminder menu entries pass
' a lead time in minutes to pcerinnern, smserinnern or emailerinnern, which store the channel
' flag, lead time, icon name and computed reminder time. Each database step opens and closes the
' shared con and reuses the shared cmd and reader, so the steps run one after another.
Imports System.Windows.Forms.Calendar

Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl

#If False Then ' doppelt, gilt uckalender.vb
    ''' <summary>
    ''' With the condition False this constant is not compiled here; its value would be 24 * 60 =
    ''' 1440 minutes per day.
    ''' </summary>
    Private Const MINUTES_BY_DAY As Integer = 24 * 60
#End If

    ''' <summary>
    ''' Finds the kalender row matching the current selection. It returns -1 when the stored start
    ''' or end cannot be converted to a date, 0 when no row matches or the query fails, and
    ''' otherwise the id.
    ''' </summary>
    Public Function getid() As Integer
        Dim checkid As Integer
        checkid = 0
        ' sAppPath and dbfile are shared fields, rebuilt from the assembly's folder with a
        ' trailing backslash ensured, so the database path is always next to the executable.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Dim itemstart1 As String
        itemstart1 = ""
        Dim itemende1 As String
        itemende1 = ""
        Try
            ' CDate throws when itemstart or itemende does not hold a date; the message then asks
            ' the user to pick an appointment first, and callers treat -1 as "do nothing".
            itemstart1 = GetTimestamp(CDate(itemstart))
            itemende1 = GetTimestamp(CDate(itemende))
        Catch ex As Exception
            MsgBox("Bitte wählen Sie erst einen Termin aus.")
            getid = -1
            Return getid
        End Try

        con.Open()
        ' cmd is shared, so old parameters are removed before @termintext is added.
        cmd.Parameters.Clear()
        Dim textParam As System.Data.Common.DbParameter = cmd.CreateParameter()
        textParam.ParameterName = "@termintext"
        ' A Nothing subject is bound as an empty string, so the parameter never holds Nothing.
        textParam.Value = If(itemtext, "")
        cmd.Parameters.Add(textParam)
        ' Start and end are inserted as quoted timestamp strings, while the subject goes through
        ' the parameter. A row is found only if all three match exactly.
        cmd.CommandText = "select id from kalender where terminstart='" & itemstart1 & "' AND terminende='" & itemende1 & "' AND  termintext=@termintext"
        Try
            reader = cmd.ExecuteReader()

            ' Call Read before accessing data.

            While reader.Read()
                If Not IsDBNull(reader("id")) Then
                    checkid = reader("id")
                End If
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Clearing again keeps @termintext from staying attached to cmd for the plain-text
        ' statements that callers run next.
        cmd.Parameters.Clear()
        getid = checkid
    End Function

    ''' <summary>
    ''' Deletes the selected appointment's row, then empties Calendar1.Items before calling
    ''' ansichterneuern, so whatever that call adds starts from an empty list.
    ''' </summary>
    Private Sub TerminLöschenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TerminLöschenToolStripMenuItem.Click
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"


        Dim mityid As Integer
        ' getid has already shown its message when it returns -1, so here -1 just skips the
        ' delete. A result of 0 still reaches the delete, which then targets id 0.
        mityid = getid()

        If Not mityid = -1 Then


            ' DoEvents lets pending window messages run before the database is opened again.
            System.Windows.Forms.Application.DoEvents()

            If Not mityid = -1 Then
                con.Open()

                Try
                    cmd.CommandText = "delete from kalender where id='" & mityid & "'"
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)

                End Try

                Calendar1.Items.Clear()
                Calendar1.Update()
                ansichterneuern()
            End If
        End If
    End Sub

    Private Sub Calendar1_ItemCreating(sender As Object, e As CalendarItemCancelEventArgs) Handles Calendar1.ItemCreating

        lbltstart.Text = e.Item.StartDate
        lbltend.Text = e.Item.EndDate

        RichTextBox1.Text = e.Item.Subject

    End Sub


    ''' <summary>
    ''' Persists a moved or resized item. The row is looked up by the start, end and subject
    ''' recorded when the item was selected, not by e.Item. Its reminder settings are read, its
    ''' dates are rewritten from e.Item, and then every enabled reminder channel is recalculated for
    ''' the new start.
    ''' </summary>
    Private Sub Calendar1_ItemDatesChanged(sender As Object, e As CalendarItemEventArgs) Handles Calendar1.ItemDatesChanged

        Dim theid As Integer
        Dim thezeitspanne As Integer
        theid = 0
        thezeitspanne = 0
        Dim thepc As Boolean
        Dim themail As Boolean
        Dim thesms As Boolean
        thepc = False
        themail = False
        thesms = False

        Dim itemstart1 As String
        itemstart1 = ""
        ' These conversions are not inside a Try, so a non-date itemstart or itemende raises an
        ' exception out of this handler.
        itemstart1 = GetTimestamp(CDate(itemstart))
        Dim itemende1 As String
        itemende1 = ""
        itemende1 = GetTimestamp(CDate(itemende))
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"
        con.Open()
        cmd.Parameters.Clear()
        Dim textParam As System.Data.Common.DbParameter = cmd.CreateParameter()
        textParam.ParameterName = "@termintext"
        textParam.Value = If(itemtext, "")
        cmd.Parameters.Add(textParam)
        ' select * is used so that zeitspanne and the three channel flags come back together with
        ' the id.
        cmd.CommandText = "select * from kalender where terminstart='" & itemstart1 & "' AND terminende='" & itemende1 & "' AND  termintext=@termintext"

        Try
            reader = cmd.ExecuteReader()

            ' Call Read before accessing data.

            While reader.Read()
                If Not IsDBNull(reader("id")) Then
                    theid = reader("id")
                End If
                If Not IsDBNull(reader("zeitspanne")) Then
                    thezeitspanne = reader("zeitspanne")
                End If
                If Not IsDBNull(reader("pc")) Then
                    thepc = reader("pc")
                End If
                If Not IsDBNull(reader("sms")) Then
                    thesms = reader("sms")
                End If
                If Not IsDBNull(reader("email")) Then
                    themail = reader("email")
                End If
            End While
            reader.Close()

            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)

        End Try
        ' The parameter is cleared before the UPDATE statements, which use only string values.
        cmd.Parameters.Clear()
        ' The new timestamps come from e.Item, while the lookup above used the older stored
        ' values.
        itemstart1 = GetTimestamp(e.Item.StartDate)
        itemende1 = GetTimestamp(e.Item.EndDate)
        Try
            con.Open()
            ' Start and end are written in two statements keyed by theid. If the lookup found no
            ' row, theid is still 0.
            cmd.CommandText = "UPDATE kalender SET terminstart = '" & itemstart1 & "'   where ID = '" & theid & "' "
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE kalender SET terminende = '" & itemende1 & "'   where ID = '" & theid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        System.Windows.Forms.Application.DoEvents()


        ' nur die datenbank updaten, dann war die Aktion erfolgreich!

        itemtext = e.Item.Subject
        ' The shared fields must hold the new dates before the reminder calls. pcerinnern and
        ' smserinnern call getid, which matches on these fields, and the row now carries the new
        ' dates.
        itemstart = e.Item.StartDate
        itemende = e.Item.EndDate


        ' Each enabled channel is reapplied with the stored lead time. For example, with
        ' zeitspanne 15 and a new start of 10:00, pcerinnern stores 09:45.
        If thepc = True Then
            pcerinnern(thezeitspanne)

        End If


        If thesms = True Then
            smserinnern(thezeitspanne)


        End If
        If themail = True Then
            emailerinnern(thezeitspanne)

        End If

        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Removes the reminder of the selected appointment without blocking the UI thread.
    ''' </summary>
    Private Sub ErinnerungEntfernenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ErinnerungEntfernenToolStripMenuItem.Click
        Dim checkid As Integer
        checkid = 0

        checkid = getid()
        If Not checkid = -1 Then


            ' BeginInvoke on the delegate runs terminloeschen with the row id on a thread-pool
            ' thread, so the click handler returns immediately.
            Dim loeschHandler As New my_subhandler(AddressOf terminloeschen)
            loeschHandler.BeginInvoke(checkid, Nothing, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Turns on the PC reminder for the selected row. It stores pc and the lead time, reads back
    ''' all flags and the start, and derives an icon name from the flag combination. It then writes
    ''' the icon name and the reminder time (start minus lead time) into minuten. It returns 1 both
    ''' on the early exit and at the end.
    ''' </summary>
    Public Function pcerinnern(ByVal minuten As Integer) As Integer


        Dim sounddateiname As String
        sounddateiname = ""
        Dim mityid As Integer
        mityid = 0
        Dim thepc As Boolean
        Dim themail As Boolean
        Dim thesms As Boolean
        thepc = False
        themail = False
        thesms = False
        Dim terminstart As DateTime
        Dim bild As String
        bild = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"
        mityid = getid()
        If mityid = -1 Then
            pcerinnern = 1
            Exit Function
        End If
        System.Windows.Forms.Application.DoEvents()

        Try
            con.Open()
            ' The flag is written before the row is read back, so the combination below always
            ' includes the PC channel.
            cmd.CommandText = "UPDATE kalender SET pc = 'true'   where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE kalender SET zeitspanne = '" & minuten & "'   where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()

            MsgBox(ex.Message)
        End Try

        ' The read-back is keyed by id only, so the earlier cmd.Parameters.Clear in getid leaves
        ' no parameter on this statement.
        cmd.CommandText = "select * from kalender where id= '" & mityid & "' "
        Try
            con.Open()
            reader = cmd.ExecuteReader()

            ' Call Read before accessing data.

            While reader.Read()
                If Not IsDBNull(reader("pc")) Then
                    thepc = reader("pc")
                End If
                If Not IsDBNull(reader("sms")) Then
                    thesms = reader("sms")
                End If
                If Not IsDBNull(reader("email")) Then
                    themail = reader("email")
                End If
                If Not IsDBNull(reader("bild")) Then
                    bild = reader("bild")
                End If
                If Not IsDBNull(reader("terminstart")) Then
                    ' If terminstart is NULL, the local variable keeps the default DateTime value.
                    terminstart = GetDateFromTimestamp(reader("terminstart"))
                End If
            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try


        Dim realminutes As Date

        Try
            ' With terminstart 10:00 and minuten 30, realminutes is 09:30. Subtracting from the
            ' default DateTime throws, and the empty Catch then leaves realminutes at its default
            ' too.
            realminutes = terminstart.Subtract(New TimeSpan(0, minuten, 0))
        Catch ex As Exception

        End Try
        ' Each of the seven non-empty flag combinations maps to one file name. For example, pc and
        ' sms set with email clear gives "ps.gif". If all are false, the name stays "".
        If thepc = True And themail = False And thesms = False Then
            sounddateiname = "pc.gif"

        End If

        If thepc = False And themail = True And thesms = False Then
            sounddateiname = "email.gif"


        End If
        If thepc = False And themail = False And thesms = True Then
            sounddateiname = "sms.gif"


        End If
        If thepc = True And themail = True And thesms = False Then
            sounddateiname = "pe.gif"


        End If
        If thepc = True And themail = False And thesms = True Then
            sounddateiname = "ps.gif"


        End If
        If thepc = False And themail = True And thesms = True Then
            sounddateiname = "es.gif"


        End If
        If thepc = True And themail = True And thesms = True Then
            sounddateiname = "pes.gif"
        End If
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET bild = '" & sounddateiname & "' where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            ' realminutes is concatenated as its string form into the minuten column.
            cmd.CommandText = "UPDATE kalender SET minuten = '" & realminutes & "' where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' bild holds the name stored before this call, so ansichtneu is raised only when the icon
        ' name was empty or has changed.
        If bild = "" Or bild <> sounddateiname Then
            ansichtneu = 1
        End If
        pcerinnern = 1
    End Function

    Private Sub MinutenVorherToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem1.Click
        ' The lead time is always passed in minutes, so these handlers only choose the number.
        pcerinnern(10)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem2.Click
        pcerinnern(15)


    End Sub

    Private Sub MinutenVorherToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem3.Click
        pcerinnern(30)

    End Sub

    Private Sub MinutenVorherToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem4.Click
        pcerinnern(45)

    End Sub

    Private Sub MinutenVorherToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem5.Click
        pcerinnern(60)


    End Sub

    Private Sub StundeVorherToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundeVorherToolStripMenuItem.Click
        ' 60 * 2 = 120 minutes, two hours before the start.
        pcerinnern(60 * 2)


    End Sub

    Private Sub StundeVorherToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundeVorherToolStripMenuItem1.Click
        pcerinnern(60 * 4)


    End Sub

    Private Sub StundeVorherToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundeVorherToolStripMenuItem2.Click
        pcerinnern(60 * 6)


    End Sub

    Private Sub StundeVorherToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundeVorherToolStripMenuItem3.Click
        ' 60 * 12 = 720 minutes, half a day.
        pcerinnern(60 * 12)


    End Sub

    Private Sub StundeVorherToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundeVorherToolStripMenuItem4.Click
        ' 60 * 24 = 1440 minutes, one day.
        pcerinnern(60 * 24)

    End Sub

    Private Sub TageVorherToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem.Click
        ' 60 * 24 * 2 = 2880 minutes, two days.
        pcerinnern(60 * 24 * 2)

    End Sub

    Private Sub TageVorherToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem1.Click
        pcerinnern(60 * 24 * 4)

    End Sub

    Private Sub TageVorherToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem2.Click
        pcerinnern(60 * 24 * 6)


    End Sub

    Private Sub TageVorherToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem3.Click
        ' 60 * 24 * 7 = 10080 minutes, one week.
        pcerinnern(60 * 24 * 7)


    End Sub

    Private Sub TageVorherToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem4.Click
        pcerinnern(60 * 24 * 14)

    End Sub

    Private Sub TageVorherToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem5.Click
        ' 60 * 24 * 28 = 40320 minutes, four weeks.
        pcerinnern(60 * 24 * 28)

    End Sub

    ''' <summary>
    ''' Converts minutes to an "hh:mm:ss" string by first scaling to seconds. For 1.5: 90 seconds,
    ''' s1 = "30", min = 1, s2 = "1", min = 0, s3 = "0". After padding the result is "00:01:30".
    ''' </summary>
    Function MinutesToTime(ByVal min As Single) As String
        Dim s1, s2, s3 As String
        min = min * 60  'hinzugefügt
        s1 = CStr(min Mod 60)
        ' s1 is a String and is converted back to a number here, so the remainder is taken off
        ' before dividing.
        min = (min - s1) / 60
        s2 = CStr(min Mod 60)
        min = (min - s2) / 60
        s3 = CStr(min Mod 60)

        If Len(s1) < 2 Then
            s1 = "0" + s1
        End If
        If Len(s2) < 2 Then
            s2 = "0" + s2
        End If
        If Len(s3) < 2 Then
            s3 = "0" + s3
        End If
        Return (s3 + ":" + s2 + ":" + s1)
    End Function
    ''' <summary>
    ''' Splits a second count into hours, minutes and seconds with integer division, returning them
    ''' through the ByRef parameters and as text. For 3725: rHour = 1, rMinute = 125 \ 60 = 2,
    ''' rSecond = 5, giving "01:02:05".
    ''' </summary>
    Public Function SecToTime(ByVal Seconds As Long, _
                   Optional ByRef rHour As Long = 0, _
                   Optional ByRef rMinute As Long = 0, _
                   Optional ByRef rSecond As Long = 0) As String

        rHour = Seconds \ 3600
        rMinute = (Seconds - (rHour * 3600)) \ 60
        rSecond = Seconds - (rHour * 3600) - (rMinute * 60)

        Dim tmpTime As String

        tmpTime = Format(rHour, "00") & ":" & _
                Format(rMinute, "00") & ":" & _
                Format(rSecond, "00")


        Return tmpTime

    End Function

    ''' <summary>
    ''' Same steps as pcerinnern, but it sets the sms flag and writes the reminder time to
    ''' minutensms. Afterwards it starts smstermin for the row on a thread-pool thread.
    ''' </summary>
    Public Function smserinnern(ByVal minuten As Integer) As Integer


        Dim sounddateiname As String
        sounddateiname = ""
        Dim mityid As Integer
        mityid = 0
        Dim thepc As Boolean
        Dim themail As Boolean
        Dim thesms As Boolean
        thepc = False
        themail = False
        thesms = False
        Dim terminstart As DateTime
        Dim bild As String
        bild = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"
        mityid = getid()
        If mityid = -1 Then
            smserinnern = 1
            Exit Function
        End If
        System.Windows.Forms.Application.DoEvents()

        Try
            con.Open()
            ' Setting sms before the read-back ensures the chosen icon includes the SMS channel.
            cmd.CommandText = "UPDATE kalender SET sms = 'true'   where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE kalender SET zeitspanne = '" & minuten & "'   where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try


        cmd.CommandText = "select * from kalender where id= '" & mityid & "' "
        Try
            con.Open()
            reader = cmd.ExecuteReader()

            ' Call Read before accessing data.

            While reader.Read()
                If Not IsDBNull(reader("pc")) Then
                    thepc = reader("pc")
                End If
                If Not IsDBNull(reader("sms")) Then
                    thesms = reader("sms")
                End If
                If Not IsDBNull(reader("email")) Then
                    themail = reader("email")
                End If
                If Not IsDBNull(reader("bild")) Then
                    bild = reader("bild")
                End If
                If Not IsDBNull(reader("terminstart")) Then
                    terminstart = GetDateFromTimestamp(reader("terminstart"))
                End If
            End While
            reader.Close()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
            ' Unlike pcerinnern, the Catch here also closes the shared reader.
            reader.Close()
        End Try




        Dim realminutes As Date

        Try
            ' The lead time is subtracted from the stored start. For example, 10:00 minus 60 gives
            ' 09:00. If the subtraction throws, realminutes keeps its default value.
            realminutes = terminstart.Subtract(New TimeSpan(0, minuten, 0))
        Catch ex As Exception

        End Try

        If thepc = True And themail = False And thesms = False Then
            sounddateiname = "pc.gif"

        End If

        If thepc = False And themail = True And thesms = False Then
            sounddateiname = "email.gif"


        End If
        If thepc = False And themail = False And thesms = True Then
            sounddateiname = "sms.gif"


        End If
        If thepc = True And themail = True And thesms = False Then
            sounddateiname = "pe.gif"


        End If
        If thepc = True And themail = False And thesms = True Then
            sounddateiname = "ps.gif"


        End If
        If thepc = False And themail = True And thesms = True Then
            sounddateiname = "es.gif"


        End If
        If thepc = True And themail = True And thesms = True Then
            sounddateiname = "pes.gif"
        End If
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET bild = '" & sounddateiname & "' where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            ' The SMS reminder time goes to minutensms, separate from the minuten column that
            ' pcerinnern writes.
            cmd.CommandText = "UPDATE kalender SET minutensms = '" & realminutes & "' where ID = '" & mityid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)


        End Try

        If bild = "" Or bild <> sounddateiname Then
            ansichtneu = 1
        End If
        ' threadid is set before the background call starts, and the id is also passed directly to
        ' smstermin.
        threadid = mityid
        Dim smsHandler As New my_subhandler(AddressOf smstermin)
        smsHandler.BeginInvoke(mityid, Nothing, Nothing)

        smserinnern = 1

    End Function

    Private Sub MinutenVorherToolStripMenuItem12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem12.Click
        ' The email menu offers a 5-minute lead time. The remaining entries follow the same minute
        ' values as the PC menu, up to 60 * 24 * 28.
        emailerinnern(5)

    End Sub

    Private Sub MinutenVorherToolStripMenuItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem13.Click
        emailerinnern(10)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem14.Click
        emailerinnern(15)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem15.Click
        emailerinnern(30)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem16.Click
        emailerinnern(45)
    End Sub

    Private Sub MinutenVorherToolStripMenuItem17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinutenVorherToolStripMenuItem17.Click
        emailerinnern(60)
    End Sub

    Private Sub StundenVorherToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem5.Click
        emailerinnern(60 * 2)
    End Sub

    Private Sub StundenVorherToolStripMenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem6.Click
        ' 60 * 4 = 240 minutes, four hours.
        emailerinnern(60 * 4)
    End Sub

    Private Sub StundenVorherToolStripMenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem7.Click
        emailerinnern(60 * 6)
    End Sub

    Private Sub StundenVorherToolStripMenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem8.Click
        emailerinnern(60 * 12)
    End Sub

    Private Sub StundenVorherToolStripMenuItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StundenVorherToolStripMenuItem9.Click
        emailerinnern(60 * 24)
    End Sub

    Private Sub TageVorherToolStripMenuItem11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem11.Click
        emailerinnern(60 * 24 * 2)
    End Sub

    Private Sub TageVorherToolStripMenuItem12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem12.Click
        emailerinnern(60 * 24 * 4)
    End Sub

    Private Sub TageVorherToolStripMenuItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem13.Click
        emailerinnern(60 * 24 * 6)
    End Sub

    Private Sub TageVorherToolStripMenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem14.Click
        ' 60 * 24 * 7 = 10080 minutes, one week.
        emailerinnern(60 * 24 * 7)
    End Sub

    Private Sub TageVorherToolStripMenuItem15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem15.Click
        emailerinnern(60 * 24 * 14)
    End Sub

    Private Sub TageVorherToolStripMenuItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TageVorherToolStripMenuItem16.Click
        emailerinnern(60 * 24 * 28)
    End Sub

    ''' <summary>
    ''' Removes the database row when the calendar deletes an item. The row is located through
    ''' getid, which uses the last selected start, end and subject, not e.Item. Calendar1 is left as
    ''' it is.
    ''' </summary>
    Private Sub Calendar1_ItemDeleted(sender As Object, e As CalendarItemEventArgs) Handles Calendar1.ItemDeleted

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath += "\"
        End If
        dbfile = sAppPath & "db.sdf"


        Dim mityid As Integer
        mityid = getid()

        If Not mityid = -1 Then


            System.Windows.Forms.Application.DoEvents()

            If Not mityid = -1 Then
                con.Open()

                Try
                    ' The id is quoted like the other id comparisons in this class.
                    cmd.CommandText = "delete from kalender where id='" & mityid & "'"
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)

                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' The double-click event is subscribed but does nothing.
    ''' </summary>
    Private Sub Calendar1_ItemDoubleClick(sender As Object, e As CalendarItemEventArgs) Handles Calendar1.ItemDoubleClick

    End Sub

    ''' <summary>
    ''' Hovering overwrites the labels and text box with the hovered item's data. This does not
    ''' change the stored selection that getid uses.
    ''' </summary>
    Private Sub Calendar1_ItemMouseHover(sender As Object, e As CalendarItemEventArgs) Handles Calendar1.ItemMouseHover
        lbltstart.Text = e.Item.StartDate
        lbltend.Text = e.Item.EndDate

        RichTextBox1.Text = e.Item.Subject

    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only when attached or called explicitly. It
    ''' records the same three fields as Calendar1_ItemSelected.
    ''' </summary>
    Private Sub Calendar1_ItemSelected1(sender As Object, e As CalendarItemEventArgs)
        itemtext = e.Item.Subject
        itemstart = e.Item.StartDate
        itemende = e.Item.EndDate


    End Sub

    ''' <summary>
    ''' Records the selection that getid matches on. Every delete, move and reminder action depends
    ''' on these three fields being set here first.
    ''' </summary>
    Private Sub Calendar1_ItemSelected(sender As Object, e As CalendarItemEventArgs) Handles Calendar1.ItemSelected
        itemstart = e.Item.StartDate
        itemende = e.Item.EndDate
        itemtext = e.Item.Subject

        ' DoEvents lets the control finish processing the selection before the handler returns.
        System.Windows.Forms.Application.DoEvents()


    End Sub

End Class
