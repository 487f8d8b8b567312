' Handles the calendar's hatch-pattern menu commands and the command that gives its items a
' background image. Each hatch command runs the same sequence. It restyles and repaints the
' selected CalendarItems, then looks up the database row whose start, end and text equal the
' shared fields itemstart, itemende and itemtext. It then saves the new hatch through
' MarkierteSpeichern and finally triggers the PC and email reminders that row asks for. Every step
' reuses the shared con and cmd, so each step opens and closes con itself and clears
' cmd.Parameters before adding new ones through SetzeParameter.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Imports System.IO


Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Adds one named parameter to the shared cmd, creating it through cmd.CreateParameter so its
    ''' type fits the command's provider; parameters accumulate in the collection until a caller
    ''' clears it.
    ''' </summary>
    Private Sub SetzeParameter(ByVal name As String, ByVal wert As Object)
        ' A Nothing value is sent as an empty string, so a missing itemtext matches rows whose
        ' termintext is empty and never rows where it is NULL.
        If wert Is Nothing Then wert = ""
        Dim p As Common.DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = wert
        cmd.Parameters.Add(p)
    End Sub

    ''' <summary>
    ''' Sets a vertical red hatch on the selected items, stores it on their rows and then sends
    ''' the reminders set for the row matching itemstart, itemende and itemtext.
    ''' </summary>
    Private Sub VerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticalToolStripMenuItem.Click
        ' Markierte Objekte x einfärben

        For Each DAY As System.Windows.Forms.Calendar.CalendarItem In Calendar1.SelectedItems

            ' Only selected items get the new style, and unselected ones keep theirs; with no
            ' selection the loop does nothing, yet the lookup, update and reminders below still
            ' run.
            DAY.Pattern = System.Drawing.Drawing2D.HatchStyle.Vertical
            DAY.PatternColor = System.Drawing.Color.Red


            ' invalidate the control so that
            ' changes reflect immediately...
            Me.Calendar1.Invalidate(DAY)
        Next

        If pw.debug = True Then log("uckale#142:: Kalender:Terminschraffur: Vertikal")
        ' Schraffur in DB ändern

        Dim id As Integer = 0
        ' warten takes the zeitspanne column and is passed unchanged to pcerinnern and
        ' emailerinnern; it stays 0 when the column is NULL or no row matches.
        Dim warten As Integer = 0
        Dim warte_PC As Boolean = False
        Dim warte_SMS As Boolean = False
        Dim warte_Email As Boolean = False

        ' Get DBID
        Dim startdatum As String = GetTimestamp(itemstart)
        ' The lookup key comes from the fields itemstart, itemende and itemtext rather than from
        ' the loop above, so the reminders concern that one appointment even when several items
        ' are selected.
        Dim endedatum As String = GetTimestamp(itemende)

        ' GetDirectoryName drops the trailing separator except at a drive root, so the backslash
        ' is added only when missing: C:\Kalender\app.exe gives C:\Kalender, which becomes
        ' C:\Kalender\db.sdf, while C:\app.exe gives C:\ and is kept as it is.
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Daten aus Datenbank laden
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        SetzeParameter("@terminstart", startdatum)
        SetzeParameter("@terminende", endedatum)
        SetzeParameter("@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            ' Each matching row overwrites the values, so with several matches the last row read
            ' decides; a NULL column keeps the value from an earlier row or the default instead of
            ' resetting it.
            While reader.Read
                ' reader.Item returns Object and the assignments rely on implicit conversion to
                ' Integer and Boolean, so a value that cannot convert throws and lands in the
                ' Catch.
                If Not IsDBNull(reader.Item("id")) Then id = reader.Item("id")
                If Not IsDBNull(reader.Item("zeitspanne")) Then warten = reader.Item("zeitspanne")
                If Not IsDBNull(reader.Item("pc")) Then warte_PC = reader.Item("pc")
                If Not IsDBNull(reader.Item("sms")) Then warte_SMS = reader.Item("sms")
                If Not IsDBNull(reader.Item("email")) Then warte_Email = reader.Item("email")
            End While
            ' The reader is closed before con so the connection is free again; the update step
            ' reopens it for another command.
            reader.Close()
            con.Close()
        Catch ex As Exception
            ' After a failure the handler shows the message and carries on with whatever values
            ' were read before the error, so the update and reminders still run.
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' In DB ändern
        Try
            con.Open()

            ' Clears the parameters left from the SELECT.
            cmd.Parameters.Clear()
            ' 1 equals the integer value of HatchStyle.Vertical set on the items above.
            MarkierteSpeichern("schraffur", 1)
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' Lets the form handle pending messages, including the repaints queued by Invalidate,
        ' before the reminder calls run.
        Application.DoEvents()
        ' Erinnerung an PC senden
        If warte_PC = True Then pcerinnern(warten)
        If warte_Email = True Then emailerinnern(warten)

    End Sub

    ''' <summary>
    ''' Same sequence as the vertical command, using a red HatchStyle.Horizontal pattern; the saved
    ''' value is the name, not the number.
    ''' </summary>
    Private Sub HorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorizontalToolStripMenuItem.Click
        ' Markierte Objekte x einfärben

        For Each DAY As System.Windows.Forms.Calendar.CalendarItem In Calendar1.SelectedItems

            DAY.Pattern = System.Drawing.Drawing2D.HatchStyle.Horizontal
            DAY.PatternColor = System.Drawing.Color.Red


            ' invalidate the control so that
            ' changes reflect immediately...
            Me.Calendar1.Invalidate(DAY)
        Next

        If pw.debug = True Then log("uckale#153:: Kalender:Terminschraffur: Horizontal")
        ' Schraffur in DB ändern

        Dim id As Integer = 0
        Dim warten As Integer = 0
        Dim warte_PC As Boolean = False
        Dim warte_SMS As Boolean = False
        Dim warte_Email As Boolean = False

        ' Get DBID
        Dim startdatum As String = GetTimestamp(itemstart)
        Dim endedatum As String = GetTimestamp(itemende)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Daten aus Datenbank laden
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        ' Clearing comes first because cmd is shared; parameters left over from an earlier command
        ' would otherwise sit in the collection beside the three new ones.
        cmd.Parameters.Clear()
        SetzeParameter("@terminstart", startdatum)
        SetzeParameter("@terminende", endedatum)
        SetzeParameter("@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read
                If Not IsDBNull(reader.Item("id")) Then id = reader.Item("id")
                If Not IsDBNull(reader.Item("zeitspanne")) Then warten = reader.Item("zeitspanne")
                If Not IsDBNull(reader.Item("pc")) Then warte_PC = reader.Item("pc")
                If Not IsDBNull(reader.Item("sms")) Then warte_SMS = reader.Item("sms")
                If Not IsDBNull(reader.Item("email")) Then warte_Email = reader.Item("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' In DB ändern
        Try
            con.Open()

            cmd.Parameters.Clear()
            ' 0 stands for no hatch (new items and the remove command), so the horizontal hatch,
            ' whose integer value is 0 as well, is stored by its name.
            MarkierteSpeichern("schraffur", "Horizontal")
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()

        ' Erinnerung an PC senden
        If warte_PC = True Then pcerinnern(warten)
        ' Reached even when the save above failed, since both Catch blocks only show the message
        ' and fall through.
        If warte_Email = True Then emailerinnern(warten)

    End Sub

    ''' <summary>
    ''' Applies a red DiagonalCross hatch and saves 5, the integer value of
    ''' HatchStyle.DiagonalCross.
    ''' </summary>
    Private Sub KreuzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KreuzToolStripMenuItem.Click
        ' Markierte Objekte x einfärben

        For Each DAY As System.Windows.Forms.Calendar.CalendarItem In Calendar1.SelectedItems

            DAY.Pattern = System.Drawing.Drawing2D.HatchStyle.DiagonalCross
            DAY.PatternColor = System.Drawing.Color.Red


            ' invalidate the control so that
            ' changes reflect immediately...
            Me.Calendar1.Invalidate(DAY)
        Next

        If pw.debug = True Then log("uckale#164:: Kalender:Terminschraffur: Kreuz")
        ' Schraffur in DB ändern

        Dim id As Integer = 0
        Dim warten As Integer = 0
        Dim warte_PC As Boolean = False
        Dim warte_SMS As Boolean = False
        Dim warte_Email As Boolean = False

        ' Get DBID
        Dim startdatum As String = GetTimestamp(itemstart)
        Dim endedatum As String = GetTimestamp(itemende)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Daten aus Datenbank laden
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        SetzeParameter("@terminstart", startdatum)
        SetzeParameter("@terminende", endedatum)
        SetzeParameter("@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read
                If Not IsDBNull(reader.Item("id")) Then id = reader.Item("id")
                If Not IsDBNull(reader.Item("zeitspanne")) Then warten = reader.Item("zeitspanne")
                If Not IsDBNull(reader.Item("pc")) Then warte_PC = reader.Item("pc")
                If Not IsDBNull(reader.Item("sms")) Then warte_SMS = reader.Item("sms")
                If Not IsDBNull(reader.Item("email")) Then warte_Email = reader.Item("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' In DB ändern
        Try
            con.Open()

            cmd.Parameters.Clear()
            MarkierteSpeichern("schraffur", 5)
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()

        ' Erinnerung an PC senden
        If warte_PC = True Then pcerinnern(warten)
        If warte_Email = True Then emailerinnern(warten)

    End Sub

    ''' <summary>
    ''' Removes the hatch from the selected items and saves the value for no hatch, then runs the
    ''' same lookup and reminders as the other commands.
    ''' </summary>
    Private Sub NichtsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NichtsToolStripMenuItem.Click
        ' Markierte Objekte x einfärben

        For Each DAY As System.Windows.Forms.Calendar.CalendarItem In Calendar1.SelectedItems

            ' Only the color is cleared: Pattern is still set to a hatch value, and Color.Empty
            ' has an alpha of 0, so what shows depends on how the control draws an empty
            ' PatternColor.
            DAY.Pattern = System.Drawing.Drawing2D.HatchStyle.DiagonalCross
            DAY.PatternColor = System.Drawing.Color.Empty

            ' invalidate the control so that
            ' changes reflect immediately...
            Me.Calendar1.Invalidate(DAY)
        Next

        If pw.debug = True Then log("uckale#174:: Kalender:Terminschraffur entfernt")
        ' Schraffur in DB ändern

        Dim id As Integer = 0
        Dim warten As Integer = 0
        Dim warte_PC As Boolean = False
        Dim warte_SMS As Boolean = False
        Dim warte_Email As Boolean = False

        ' Get DBID
        Dim startdatum As String = GetTimestamp(itemstart)
        Dim endedatum As String = GetTimestamp(itemende)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Daten aus Datenbank laden
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        SetzeParameter("@terminstart", startdatum)
        SetzeParameter("@terminende", endedatum)
        SetzeParameter("@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read
                If Not IsDBNull(reader.Item("id")) Then id = reader.Item("id")
                If Not IsDBNull(reader.Item("zeitspanne")) Then warten = reader.Item("zeitspanne")
                If Not IsDBNull(reader.Item("pc")) Then warte_PC = reader.Item("pc")
                If Not IsDBNull(reader.Item("sms")) Then warte_SMS = reader.Item("sms")
                If Not IsDBNull(reader.Item("email")) Then warte_Email = reader.Item("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' In DB ändern
        Try
            con.Open()

            cmd.Parameters.Clear()
            ' Passed as the string "0", while the vertical, cross, wave and percent commands pass
            ' integers.
            MarkierteSpeichern("schraffur", "0")
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()

        ' Erinnerung an PC senden
        If warte_PC = True Then pcerinnern(warten)
        If warte_Email = True Then emailerinnern(warten)

    End Sub

    ''' <summary>
    ''' Applies a red Wave hatch and saves 37, the integer value of HatchStyle.Wave.
    ''' </summary>
    Private Sub WelleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WelleToolStripMenuItem.Click
        ' Markierte Objekte x einfärben

        For Each DAY As System.Windows.Forms.Calendar.CalendarItem In Calendar1.SelectedItems

            DAY.Pattern = System.Drawing.Drawing2D.HatchStyle.Wave
            DAY.PatternColor = System.Drawing.Color.Red


            ' invalidate the control so that
            ' changes reflect immediately...
            Me.Calendar1.Invalidate(DAY)
        Next

        If pw.debug = True Then log("uckale#186:: Kalender:Terminschraffur: Welle")
        ' Schraffur in DB ändern

        Dim id As Integer = 0
        Dim warten As Integer = 0
        Dim warte_PC As Boolean = False
        Dim warte_SMS As Boolean = False
        Dim warte_Email As Boolean = False

        ' Get DBID
        Dim startdatum As String = GetTimestamp(itemstart)
        Dim endedatum As String = GetTimestamp(itemende)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        ' dbfile is recomputed on every command from the folder of the executing assembly.
        dbfile = sAppPath & "db.sdf"
        ' Daten aus Datenbank laden
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        SetzeParameter("@terminstart", startdatum)
        SetzeParameter("@terminende", endedatum)
        SetzeParameter("@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read
                If Not IsDBNull(reader.Item("id")) Then id = reader.Item("id")
                If Not IsDBNull(reader.Item("zeitspanne")) Then warten = reader.Item("zeitspanne")
                If Not IsDBNull(reader.Item("pc")) Then warte_PC = reader.Item("pc")
                If Not IsDBNull(reader.Item("sms")) Then warte_SMS = reader.Item("sms")
                If Not IsDBNull(reader.Item("email")) Then warte_Email = reader.Item("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' In DB ändern
        Try
            con.Open()

            cmd.Parameters.Clear()
            MarkierteSpeichern("schraffur", 37)
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()

        ' Erinnerung an PC senden
        If warte_PC = True Then pcerinnern(warten)
        If warte_Email = True Then emailerinnern(warten)

    End Sub

    ''' <summary>
    ''' Applies a red Percent50 hatch and saves 12, the integer value of HatchStyle.Percent50.
    ''' </summary>
    Private Sub ProzentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProzentToolStripMenuItem.Click
        ' Markierte Objekte x einfärben

        For Each DAY As System.Windows.Forms.Calendar.CalendarItem In Calendar1.SelectedItems

            DAY.Pattern = System.Drawing.Drawing2D.HatchStyle.Percent50
            DAY.PatternColor = System.Drawing.Color.Red


            ' invalidate the control so that
            ' changes reflect immediately...
            Me.Calendar1.Invalidate(DAY)
        Next
        If pw.debug = True Then log("uckale#197:: Kalender:Terminschraffur: Prozent")
        ' Schraffur in DB ändern

        Dim id As Integer = 0
        Dim warten As Integer = 0
        Dim warte_PC As Boolean = False
        Dim warte_SMS As Boolean = False
        Dim warte_Email As Boolean = False

        ' Get DBID
        Dim startdatum As String = GetTimestamp(itemstart)
        Dim endedatum As String = GetTimestamp(itemende)

        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath &= "\"
        End If
        dbfile = sAppPath & "db.sdf"
        ' Daten aus Datenbank laden
        con.Open()
        cmd.CommandText = "select * from kalender where terminstart=@terminstart AND terminende=@terminende AND  termintext=@termintext"
        cmd.Parameters.Clear()
        SetzeParameter("@terminstart", startdatum)
        SetzeParameter("@terminende", endedatum)
        SetzeParameter("@termintext", itemtext)
        Try
            reader = cmd.ExecuteReader()
            While reader.Read
                If Not IsDBNull(reader.Item("id")) Then id = reader.Item("id")
                If Not IsDBNull(reader.Item("zeitspanne")) Then warten = reader.Item("zeitspanne")
                If Not IsDBNull(reader.Item("pc")) Then warte_PC = reader.Item("pc")
                If Not IsDBNull(reader.Item("sms")) Then warte_SMS = reader.Item("sms")
                If Not IsDBNull(reader.Item("email")) Then warte_Email = reader.Item("email")
            End While
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' In DB ändern
        Try
            con.Open()

            cmd.Parameters.Clear()
            MarkierteSpeichern("schraffur", 12)
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Application.DoEvents()

        ' Erinnerung an PC senden
        If warte_PC = True Then pcerinnern(warten)
        ' Each reminder depends only on its own flag from the matched row: with pc true and email
        ' false, only pcerinnern runs; with neither, nothing is sent.
        If warte_Email = True Then emailerinnern(warten)

    End Sub

    ''' <summary>
    ''' Lets the user pick a GIF, PNG or JPEG file and sets it as the image of every calendar item,
    ''' not only the selected ones.
    ''' </summary>
    Private Sub HintergrundbildToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HintergrundbildToolStripMenuItem.Click
        ' ####################
        '       Bild
        ' ####################
        Using ofd As New OpenFileDialog()
            ' Filter entries come in description and pattern pairs, giving three separate choices
            ' rather than one combined entry; the first is active when the dialog opens.
            ofd.Filter = "*.gif|*.gif|*.png|*.png|*.jpg|*.jpg"
            If ofd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ' One Image instance is shared by all items, and Image.FromFile keeps the file
                ' open while the image exists; an unreadable file throws here, and nothing in this
                ' handler catches it.
                Dim bild As Image = Image.FromFile(ofd.FileName)
                For Each item As System.Windows.Forms.Calendar.CalendarItem In Calendar1.Items
                    item.Image = bild
                    Me.Calendar1.Invalidate(item)
                Next
                If pw.debug = True Then log("uckale#213:: Kalender:Hintergrundbild: " & ofd.FileName.ToString)
            End If
        End Using

        ' Runs whether or not the dialog was confirmed, so the view is refreshed after Cancel as
        ' well.
        ansichterneuern()
    End Sub

    Private Sub BildausrichtungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BildausrichtungToolStripMenuItem.Click

    End Sub


End Class
