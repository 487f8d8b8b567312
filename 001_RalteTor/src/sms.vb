Imports HttpPostRequestLib.Net

' Sendet die Benachrichtigung sofort über das SMS-Gateway, wie uckalender.smstermin eine Erinnerung bucht.
Public Class sms

    ''' <summary>
    ''' Reads the gateway login from einstellungen ID 4, checks the login and the phone number, then
    ''' posts one message stamped with the current time and closes the form when the post succeeds.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim userid As String = ""
        Dim passwort As String = ""
        Try
            ' A failed query only shows its message; userid and passwort stay empty, so the check
            ' below opens smsgateway instead of sending.
            Dim t As DataTable = abfrage(verbindung(), "select smsbenutzer, smspasswort from einstellungen where ID = '4'")
            If t.Rows.Count > 0 Then
                userid = feldwert(t.Rows(0)("smsbenutzer"))
                passwort = feldwert(t.Rows(0)("smspasswort"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Without a user or a password nothing is posted; smsgateway is opened so both can be
        ' entered.
        If userid = "" Or passwort = "" Then
            smsgateway.Show()
            Exit Sub
        End If
        If tbnummer.Text = "" Then
            MsgBox("Bitte geben Sie eine Handynummer ein.")
            Exit Sub
        End If
        ' Now is captured once, so all six date and time fields posted below come from the same
        ' instant.
        Dim jetzt As Date = Now
        Try
            Dim smssubmit As New HTTPPostRequest("https://www.sms-standard.de/auftragsmstimeeintragen.php")
            smssubmit.Post.Add("zeitj", jetzt.Year)
            smssubmit.Post.Add("zeitm", jetzt.Month)
            smssubmit.Post.Add("zeitt", jetzt.Day)
            smssubmit.Post.Add("zeith", jetzt.Hour)
            smssubmit.Post.Add("zeitmin", jetzt.Minute)
            smssubmit.Post.Add("zeits", jetzt.Second)
            smssubmit.Post.Add("version", "3")
            smssubmit.Post.Add("Benutzer", userid)
            smssubmit.Post.Add("Kennwort", passwort)
            smssubmit.Post.Add("debug", "0")
            smssubmit.Post.Add("flash", "N")
            smssubmit.Post.Add("dest", tbnummer.Text)
            smssubmit.Post.Add("orig", "SYLERIX-Auftrag")
            ' The body is cut to its first 159 characters; shorter text is sent whole.
            smssubmit.Post.Add("body", Microsoft.VisualBasic.Left(tbnachricht.Text, 159))
            ' Any exception from Submit, including an unreachable server, lands in the catch
            ' below, and the form stays open with its input.
            smssubmit.Submit()
            MsgBox("SMS wurde gesendet.")
            Me.Close()
        Catch ex As Exception
            MsgBox("Es können keine SMS über SMS-Standard gesendet werden, da keine Verbindung zum Server möglich ist! Bitte überprüfen Sie Ihre Internetverbindung!" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
