Imports System.IO
Imports System.Windows.Forms.Calendar
Imports RalteTor

<Collection("Datenbank")>
Public Class RemindersTests
    <Fact>
    Public Sub SmsUndErinnerungsadresseWerdenGespeichertUndGeladen()
        NeueDb("")
        ' Each entry is "control name=value"; the same array is later the expected result, so the
        ' reload check compares name and content pairs in this order.
        Dim werte = {"tbsmsbenutzer=smsuser", "tbsmspasswort=smsgeheim", "tbsmsnummer=01701234567", "tbemailbenutzer=erinnerung@example.org"}
        Dim liste As New List(Of String)
        Using t = Meldungen(liste), uc = Zeige(New uceinstellungen())
            For Each feld In werte
                Setze(uc, feld.Split("="c)(0), feld.Split("="c)(1))
            Next
            Klick(uc, "btnspeichern")
        End Using
        ' The four columns come back joined by "|" in select order, from the einstellungen row
        ' with ID 4.
        Assert.Equal("smsuser|smsgeheim|01701234567|erinnerung@example.org", Sql("select smsbenutzer, smspasswort, smsnummer, emailbenutzer from einstellungen where ID = '4'"))
        Using uc = Zeige(New uceinstellungen())
            Assert.Equal(werte, werte.Select(Function(f) f.Split("="c)(0) & "=" & Inhalt(uc, f.Split("="c)(0))))
        End Using
        FensterZu()
    End Sub

    <Fact>
    Public Sub TerminMitErinnerungZeigtSeineMarke()
        ' Seconds since the 1970 epoch for 10:00 today, taken from the local clock without time
        ' zone conversion; the end value adds 3600 for an 11:00 finish.
        Dim beginn = CLng((Date.Today.AddHours(10) - New Date(1970, 1, 1)).TotalSeconds)
        NeueDb("INSERT INTO kalender (kalender, terminstart, terminende, termintext, pc, sms, email, bild) VALUES ('calender1', '" & beginn & "', '" & beginn + 3600 & "', 'Zahnarzt', 'true', 'true', 'true', 'pes.gif');")
        Dim ordner = Directory.GetCurrentDirectory()
        ' The row's image name "pes.gif" is relative, so the calendar is built with the program
        ' folder as working directory. Finally restores the old directory even when the assert
        ' fails.
        Directory.SetCurrentDirectory(Programmordner)
        Try
            Dim cal = CType(Teil(Zeige(New uckalender()), "Calendar1"), Calendar)
            Assert.NotNull(cal.Items.Single(Function(i) i.Subject = "Zahnarzt").Image)
        Finally
            Directory.SetCurrentDirectory(ordner)
            FensterZu()
        End Try
    End Sub
End Class
