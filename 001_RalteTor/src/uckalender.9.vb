' Keeps the reminder side of calendar entries in the local kalender table in step with two remote
' HTTP services: one sends timed SMS and the other sends timed e-mails. Every method first
' rebuilds sAppPath and dbfile from the assembly folder. Each then runs its queries through the
' shared con, cmd and reader fields, opening and closing con around each block so that no
' connection stays open between steps. Settings row 4 of einstellungen supplies the SMS login, the
' target number and the e-mail recipient. Results reach the view either by setting ansichtneu to 1
' or by marshalling onto the UI thread with Me.Invoke.
Imports HttpPostRequestLib.Net
Partial Public Class uckalender
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Schedules an SMS for calendar row id. It loads the text, send time and current remote job
    ''' id, then loads the SMS credentials. It posts the send time, split into parts, to the SMS
    ''' service and stores the service's reply as the row's new smsid. Finally it posts a cancel
    ''' request for the job id that was read at the start.
    ''' </summary>
    Public Sub smstermin(ByVal id As Integer) ' sendet einen Termin über SMS-Standard.de
        Dim termintext As String = ""
        Dim minutensms As Date
        Dim userid As String = ""
        Dim passwort As String = ""
        Dim tel As String = ""
        Dim smsid As Integer = 0
        Dim resu As String = ""
        ' The database path is recomputed on each call; the trailing backslash makes "db.sdf" join
        ' as a file inside the folder rather than being glued onto the folder name.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Dim j, m, t, h, s, min As Integer
        con.Open()
        cmd.CommandText = "select * from kalender where id='" & id & "' "
        Try
            reader = cmd.ExecuteReader
            ' If several rows share the id, the last one wins; if none match, termintext stays
            ' empty, minutensms keeps the default Date and smsid stays 0.
            Do While reader.Read
                If Not IsDBNull(reader("termintext")) Then
                    termintext = reader("termintext")
                End If
                If Not IsDBNull(reader("minutensms")) Then
                    minutensms = CDate(reader("minutensms"))
                End If
                If Not IsDBNull(reader("smsid")) Then
                    smsid = CInt(reader("smsid"))
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' cmd is shared, so its CommandText must be replaced before con is reopened for the
        ' settings read.
        cmd.CommandText = "select * from einstellungen where id='4' "
        con.Open()
        Try
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader("smsbenutzer")) Then
                    userid = reader("smsbenutzer")
                End If
                If Not IsDBNull(reader("smspasswort")) Then
                    passwort = reader("smspasswort")
                End If
                If Not IsDBNull(reader("smsnummer")) Then
                    tel = reader("smsnummer")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Missing credentials are handed to smsgate on the UI thread through Me.Invoke, which is
        ' required when this runs on a worker thread; nothing is sent or stored.
        If userid = "" Or passwort = "" Then
            Me.Invoke(New SetTextB(AddressOf smsgate), New Object() {"0"})

            Exit Sub
        End If
        ' Without a target number the method only shows the message and leaves the row unchanged.
        If tel = "" Then
            MsgBox("Bitte hinterlegen Sie erst eine Telefonnummer an die eine SMS mit Ihrem Termin gesendet werden soll" & vbCrLf & "(Einstellungen)")

            Exit Sub
        End If
        ' Remove(159) keeps the first 159 characters, so a 200-character text becomes 159; for 159
        ' characters or fewer it throws ArgumentOutOfRangeException, which is swallowed so the
        ' text goes out unchanged.
        Try
            termintext = termintext.Remove(159)
        Catch ex As Exception

        End Try

        ' The send time travels as separate year, month, day, hour, minute and second fields; if
        ' minutensms was null in the database, they come from the default Date, January 1 of year
        ' 1 at 00:00:00.
        j = minutensms.Year

        m = minutensms.Month
        t = minutensms.Day
        h = minutensms.Hour
        s = minutensms.Second
        min = minutensms.Minute
        Try
            Dim smsterminsubmit As New HTTPPostRequest("https://www.sms-standard.de/auftragsmstimeeintragen.php")
            smsterminsubmit.Post.Add("zeitj", j)
            smsterminsubmit.Post.Add("zeitm", m)
            smsterminsubmit.Post.Add("zeitt", t)
            smsterminsubmit.Post.Add("zeith", h)
            smsterminsubmit.Post.Add("zeitmin", min)

            smsterminsubmit.Post.Add("zeits", s)
            smsterminsubmit.Post.Add("version", "3") ' (optional)
            smsterminsubmit.Post.Add("Benutzer", userid) ' Ihr Benutzername
            smsterminsubmit.Post.Add("Kennwort", passwort) ' Ihr Passwort
            smsterminsubmit.Post.Add("debug", "0") ' Optional 

            smsterminsubmit.Post.Add("flash", "N") ' (optional)
            smsterminsubmit.Post.Add("dest", tel) ' Die Empfängernummern, genau 1 (wenn leer, bleibt die SMS in der Outbox)
            smsterminsubmit.Post.Add("orig", "SYLERIX-Auftrag") ' eigene Absendernummer (10-stellig); alternativ Begriff von bis zu 16 Zeichen

            smsterminsubmit.Post.Add("body", termintext) ' Nachrichtentext (max. 160 Zeichen); enthält % am Ende und kein Zeilenumbruch
            ' Submit returns the response body as a string, which is kept in resu and becomes the
            ' stored smsid below.
            resu = smsterminsubmit.Submit()
        Catch ex As Exception
            ' A failed post ends the method before anything is written, so the row keeps its old
            ' smsid and the old job is not cancelled.
            MsgBox("Es können keine SMS über SMS-Standard gesendet werden, da keine Verbindung zum Server möglich ist! Bitte überprüfen Sie Ihre Internetverbindung!" & vbCrLf & ex.Message)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
        ' Single quotes in the reply are doubled so the value fits inside the quoted SQL literal.
        Try
            ''smsid abspeichern
            cmd.CommandText = "UPDATE kalender SET smsid = '" & Replace(resu, "'", "''") & "' where id='" & id & "' "
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Try
            ' smsid still holds the value read at the start, so this cancels the previously
            ' scheduled job (id 0 when the row had none) after the new one was registered; resu is
            ' overwritten with the cancel reply and not used further.
            Dim smsterminsubmit As New HTTPPostRequestLib.Net.HTTPPostRequest("http://www.sms-standard.de/auftragsmstimeaustragen.php")


            smsterminsubmit.Post.Add("smsid", smsid) ' (optional)


            resu = smsterminsubmit.Submit()
        Catch ex As Exception
            MsgBox("Keine Verbindung zum Server möglich! Bitte überprüfen Sie Ihre Internetverbindung!" & vbCrLf & ex.Message)

            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Cancels any remote SMS and e-mail jobs recorded for the entry, then deletes the kalender row
    ''' itself and requests a view refresh through ansichtneu.
    ''' </summary>
    Public Sub smsterminloeschen(ByVal ID As Integer) ' löscht nur den Termin bei sms-standard.de
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"
        Dim minutenemail As Date
        Dim minutensms As Date
        Dim emailid, smsid As Integer
        Dim termintext As String = ""
        con.Open()
        cmd.CommandText = "select * from kalender where id='" & ID & "' "
        Try
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader("termintext")) Then
                    termintext = reader("termintext")
                End If
                If Not IsDBNull(reader("minutensms")) Then
                    minutensms = CDate(reader("minutensms"))
                End If
                If Not IsDBNull(reader("smsid")) Then
                    smsid = CInt(reader("smsid"))
                End If
                If Not IsDBNull(reader("minutenemail")) Then
                    minutenemail = CDate(reader("minutenemail"))
                End If
                If Not IsDBNull(reader("emailid")) Then
                    emailid = reader("emailid")
                End If

            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try
        ' A Date left unassigned equals Nothing, so this branch runs when a send time was read for
        ' the row; a failed cancel is only reported and does not stop the local delete.
        If minutensms <> Nothing Then
            ' In Datenbank von sms-standard.de löschen
            Try
                Dim smsterminloeschen As New HTTPPostRequestLib.Net.HTTPPostRequest("http://www.sms-standard.de/auftragsmstimeaustragen.php")

                smsterminloeschen.Post.Add("smsid", smsid) ' (optional)

                smsterminloeschen.Submit()
            Catch ex As Exception
                MsgBox("Kann Termin bei sms-standard.de nicht löschen, da keine Verbindung zum Server möglich! Bitte überprüfen Sie Ihre Internetverbindung! Sie können den Termin manuell bei sms-standard.de löschen indem Sie in Ihrem Kundenmenü auf ->Zeitversetzte SMS<- klicken und den Termin entfernen." & vbCrLf & ex.Message)
            End Try

        End If
        ' Same test for the e-mail job, with emailid as the remote key.
        If minutenemail <> Nothing Then
            Try
                Dim emailterminloeschen As New HTTPPostRequestLib.Net.HTTPPostRequest("http://www.termin-service.example/auftragemailtimeaustragen.php")
                emailterminloeschen.Post.Add("emailid", emailid) ' (optional)

                emailterminloeschen.Submit()
            Catch ex As Exception
                MsgBox("Kann Termin bei termin-service.example nicht löschen, da keine Verbindung zum Server möglich! Bitte überprüfen Sie Ihre Internetverbindung! " & vbCrLf & ex.Message)
            End Try

        End If
        con.Open()
        Try
            ' The delete runs whether or not the remote cancellations succeeded.
            cmd.CommandText = "delete from kalender where id='" & ID & "'"
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' DoEvents lets pending UI messages run before ansichtneu flags the view for rebuilding.
        Application.DoEvents()
        ansichtneu = 1

    End Sub
    ''' <summary>
    ''' Cancels the remote SMS and e-mail jobs in the same way as smsterminloeschen, but keeps the
    ''' row and only switches its reminders off: pc, email and sms become 'false' and the icon name
    ''' bild is cleared.
    ''' </summary>
    Public Sub terminloeschen(ByVal ID As Integer) ' löscht einen Termin komplett
        Dim minutenemail As Date
        Dim minutensms As Date
        Dim smsid, emailid As Integer
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        con.Open()
        cmd.CommandText = "select * from kalender where id='" & ID & "' "
        Try
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader("minutensms")) Then
                    minutensms = CDate(reader("minutensms"))
                End If
                If Not IsDBNull(reader("smsid")) Then
                    smsid = CInt(reader("smsid"))
                End If
                If Not IsDBNull(reader("minutenemail")) Then
                    minutenemail = CDate(reader("minutenemail"))
                End If
                If Not IsDBNull(reader("emailid")) Then
                    emailid = reader("emailid")
                End If

            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            con.Close()
            reader.Close()
            MsgBox(ex.Message)
        End Try
        If minutensms <> Nothing Then
            ' In Datenbank von sms-standard.de löschen
            Try
                Dim smsterminloeschen As New HTTPPostRequestLib.Net.HTTPPostRequest("http://www.sms-standard.de/auftragsmstimeaustragen.php")

                smsterminloeschen.Post.Add("smsid", smsid) ' (optional)

                smsterminloeschen.Submit()
            Catch ex As Exception
                MsgBox("Kann SMS-Termin bei sms-standard.de nicht löschen, da keine Verbindung zum Server möglich! Bitte überprüfen Sie Ihre Internetverbindung! Sie können den Termin manuell bei sms-standard.de löschen indem Sie in Ihrem Kundenmenü auf ->Zeitversetzte SMS<- klicken und den Termin entfernen." & vbCrLf & ex.Message)
            End Try

        End If
        If minutenemail <> Nothing Then
            Try
                Dim emailterminloeschen As New HTTPPostRequestLib.Net.HTTPPostRequest("http://www.termin-service.example/auftragemailtimeaustragen.php")
                emailterminloeschen.Post.Add("emailid", emailid) ' (optional)

                emailterminloeschen.Submit()
            Catch ex As Exception
                MsgBox("Kann eMail-Termin bei termin-service.example nicht löschen, da keine Verbindung zum Server möglich! Bitte überprüfen Sie Ihre Internetverbindung! " & vbCrLf & ex.Message)
            End Try

        End If
        ' The four updates share one open connection without a transaction; if one fails, the
        ' later ones are skipped and the earlier ones stay applied.
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET pc = 'false'   where ID = '" & ID & "' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE kalender SET email = 'false'   where ID = '" & ID & "' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE kalender SET sms = 'false'   where ID = '" & ID & "' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE kalender SET bild = ''   where ID = '" & ID & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The view refresh goes through Me.Invoke so that viewerneuern runs on the UI thread.
        Me.Invoke(New SetTextB(AddressOf viewerneuern), New Object() {"0"})

    End Sub
    ''' <summary>
    ''' Turns on the e-mail reminder for the entry returned by getid, minuten minutes before its
    ''' start. It picks the status icon from the entry's pc, email and sms flags and starts
    ''' emailtermin asynchronously. Returns 1 when done or when no entry is selected, and 0 when no
    ''' recipient address is configured.
    ''' </summary>
    Public Function emailerinnern(ByVal minuten As Integer) As Integer
        Dim bild As String = ""

        Dim auftragid As Integer
        Dim terminanpc As Boolean = False
        Dim terminaneinemailgesendet As Boolean = False
        Dim terminansmsgesendet As Boolean = False
        Dim terminstart As Date
        Dim bildtest As String = ""

        Dim empf As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If
        dbfile = sAppPath & "db.sdf"

        auftragid = getid()
        ' A result of -1 from getid means there is no entry, so the function returns 1 without
        ' touching the database.
        If auftragid = -1 Then
            Return 1
        End If
        Application.DoEvents()
        Try
            ' This is the same settings row that smstermin reads; here only emailbenutzer is used,
            ' as the recipient.
            cmd.CommandText = "select * from einstellungen where id= '" & 4 & "' "
            con.Open()
            reader = cmd.ExecuteReader

            Do While reader.Read
                If Not IsDBNull(reader("emailbenutzer")) Then
                    empf = reader("emailbenutzer")
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox("1##" & ex.Message)
            con.Close()
        End Try
        ' With no recipient the entry is left unchanged.
        If empf = "" Then
            MsgBox("Bitte legen Sie erst eine eMailadresse fest, an die die Erinnerungen gesendet werden." & vbCrLf & "(unter Einstellungen)")
            Return 0
        End If
        ' The flag and lead time are written before the row is read back below, so that read sees
        ' email = true.
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET email = 'true'   where ID = '" & auftragid & "' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE kalender SET zeitspanne = '" & minuten & "'   where ID = '" & auftragid & "' "
            cmd.ExecuteNonQuery()

            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        cmd.CommandText = "select * from kalender where id= '" & auftragid & "' "
        Try
            con.Open()
            reader = cmd.ExecuteReader

            Do While reader.Read
                If Not IsDBNull(reader("pc")) Then
                    terminanpc = reader("pc")
                End If
                If Not IsDBNull(reader("sms")) Then
                    terminansmsgesendet = reader("sms")
                End If
                If Not IsDBNull(reader("email")) Then
                    terminaneinemailgesendet = reader("email")
                End If

                If Not IsDBNull(reader("bild")) Then
                    bildtest = reader("bild")
                End If
                If Not IsDBNull(reader("terminstart")) Then
                    ' terminstart is stored as a timestamp and converted by GetDateFromTimestamp;
                    ' if the column is null, it keeps the default Date.
                    terminstart = GetDateFromTimestamp(reader("terminstart"))


                End If

            Loop

            reader.Close()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        Dim tt As Date
        Try

            ' tt is the reminder time: a start of 10:00 with minuten 30 gives 09:30. If
            ' terminstart is still the default Date, subtracting a positive span falls below
            ' Date.MinValue and throws; the exception is swallowed and tt stays the default Date.
            tt = terminstart.Subtract(New TimeSpan(0, minuten, 0))
        Catch ex As Exception

        End Try


        ' Each of the seven flag combinations maps to one icon name (p = pc, e = email, s = sms);
        ' with all three false, bild stays empty. Because email was just set to true, a successful
        ' read leads to email.gif, pe.gif, es.gif or pes.gif.
        If terminanpc = True And terminaneinemailgesendet = False And terminansmsgesendet = False Then
            bild = "pc.gif"

        End If
        If terminanpc = False And terminaneinemailgesendet = True And terminansmsgesendet = False Then
            bild = "email.gif"

        End If
        If terminanpc = False And terminaneinemailgesendet = False And terminansmsgesendet = True Then
            bild = "sms.gif"

        End If
        If terminanpc = True And terminaneinemailgesendet = True And terminansmsgesendet = False Then
            bild = "pe.gif"

        End If
        If terminanpc = True And terminaneinemailgesendet = False And terminansmsgesendet = True Then
            bild = "ps.gif"

        End If
        If terminanpc = False And terminaneinemailgesendet = True And terminansmsgesendet = True Then
            bild = "es.gif"

        End If
        If terminanpc = True And terminaneinemailgesendet = True And terminansmsgesendet = True Then
            bild = "pes.gif"

        End If
        Try
            con.Open()
            cmd.CommandText = "UPDATE kalender SET bild = '" & bild & "' where ID = '" & auftragid & "' "
            cmd.ExecuteNonQuery()
            ' tt is inserted through its string conversion, which follows the current culture's
            ' date format.
            cmd.CommandText = "UPDATE kalender SET minutenemail = '" & tt & "' where ID = '" & auftragid & "' "
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' The view is flagged for rebuilding only when the icon was empty before or has changed,
        ' for example pc.gif becoming pe.gif.
        If bildtest = "" Or bildtest <> bild Then
            ansichtneu = 1

        End If
        ' threadid receives the entry id. emailtermin then starts through the delegate's
        ' BeginInvoke on a thread-pool thread with no callback, so this function returns 1 without
        ' waiting for it.
        threadid = auftragid
        Dim td As New My_SubHandler(AddressOf emailtermin)
        td.BeginInvoke(auftragid, Nothing, Nothing)
        Return 1
    End Function
End Class
