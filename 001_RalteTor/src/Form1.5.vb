' Switches the form's main area between embedded panels and runs the encrypted SFTP online backup.
' Each navigation click hides every panel control and shows exactly one. Some panels are guarded:
' a column of the users row for the name in Start2.lbluser is checked, or the user must be Admin.
' Those checks share the form-level cmd, con and reader, so each clears parameters, opens con and
' closes it again before the next handler may use them. onlinebackup encrypts the local zip and
' the network SQL dump and uploads them. FtpProgressEvent drives ToolStripProgressBar2 on the UI
' thread during transfers.
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System
Imports System.IO
Imports Ionic.Zip
Imports KellermanSoftware.NetSFtpLibrary
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    '#################################################################################################################
    '###   Die ersten beiden variablen nur aus Kompatibilitätsgründen belassen wir sie noch
    '#################################################################################################################


    Private Sub PictureBox12_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox12.Click
        ' Shows the calendar panel. Like every navigation handler here, it writes Visible on the
        ' whole panel list so exactly one panel ends up shown. If one assignment throws, the empty
        ' Catch swallows it and the assignments after it are skipped.
        Try
            Uceinstellungen2.Visible = False
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            ' The single True in this list selects the calendar. Every other panel is set False.
            Uckalender2.Visible = True
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False


        Catch ex As Exception


        End Try
        ' The log call runs only with pw.debug on, so normal runs write nothing here.
        If pw.debug = True Then
            log("F1#641:: PB12 ausgewählt - Uckalender2")
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the first tab of Ucauftragzwei and focuses its company field. It does not change
    ''' which panel is visible.
    ''' </summary>
    Private Sub PictureBox6_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PictureBox6.DoubleClick
        Ucauftragzwei.TabControl1.SelectTab(0)
        Ucauftragzwei.FirmaTextBox.Focus()
    End Sub

    Private Sub PictureBox13_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox13.Click
        ' Shows the repair panel using the same hide-all, show-one pattern as the other navigation
        ' handlers.
        Try
            Uceinstellungen2.Visible = False
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            ' Ucreparatur1 is the one panel switched on here.
            Ucreparatur1.Visible = True
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Uclieferanten1.Visible = False
            Ucartikelstatistik1.Visible = False

        Catch ex As Exception

        End Try
        If pw.debug = True Then
            log("F1#488:: PB11 ausgewählt - Ucreparatur1")
        End If

    End Sub


    Private Sub PictureBox14_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox14.Click
        ' Shows the repair orders list, with Ucreparaturauftraege1 as the only visible panel.
        Try
            Uceinstellungen2.Visible = False
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = True
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#488:: PB11 ausgewählt - Ucreparaturaufträge")
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so this declaration does not attach it to any event, and its body is
    ''' empty.
    ''' </summary>
    Private Sub Ucreparatur1_Load(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere. It opens reparaturfreischalten
    ''' with Show, which returns at once without waiting for that form to close.
    ''' </summary>
    Private Sub ReparaturmodulFreischaltenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        reparaturfreischalten.Show()
        If pw.debug = True Then
            log("F1#760:: Toolstrip - ->Reparaturmodul freischalten<- angeklickt")
        End If
    End Sub

    ''' <summary>
    ''' Opens the firmawechseln form non-modally. This form's panel state is left as it is.
    ''' </summary>
    Private Sub FirmaWechselnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FirmaWechselnToolStripMenuItem.Click
        firmawechseln.Show()
    End Sub

    Private Sub PictureBox16_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox16.Click
        ' Shows the POS panel. It has no permission check, unlike the receipt settings and
        ' evaluation entries.
        Try

            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            ' UcPOS1 is the only panel set visible.
            UcPOS1.Visible = True
            UcPOSEinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Boneinstellungen1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#844:: PB1 ausgewählt - Uckundenverwaltung1")
        End If
    End Sub

    Private Sub PictureBox17_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox17.Click
        ' Shows the POS settings panel without a permission lookup.
        Try

            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            ' UcPOSEinstellungen1 is the only panel made visible here.
            UcPOSEinstellungen1.Visible = True
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#150:: PB1 ausgewählt - Uckundenverwaltung1")
        End If
    End Sub


    ''' <summary>
    ''' Empty click handler; clicking Label20 does nothing.
    ''' </summary>
    Private Sub Label20_Click(sender As System.Object, e As System.EventArgs) Handles Label20.Click

    End Sub

    ''' <summary>
    ''' Opens the kassa form non-modally, with no permission check and no change to the panel area.
    ''' </summary>
    Private Sub PictureBox18_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox18.Click
        kassa.Show()


    End Sub

    Private Sub PictureBox19_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox19.Click
        ' Starts as "0" so the user is denied when no users row matches, when the column is NULL,
        ' or when the query throws. For example, a row with boneinstellungen = "1" sets bonrecht
        ' to "1" and the panel opens.
        Dim bonrecht As String = "0"
        Try
            ' cmd is shared by several handlers, so parameters left over from an earlier query are
            ' cleared before @user is added again.
            cmd.Parameters.Clear()
            Dim userParam As DbParameter = cmd.CreateParameter()
            userParam.ParameterName = "@user"
            ' The user name comes from the label on Start2, so the check follows whoever that
            ' label currently names.
            userParam.Value = Start2.lbluser.Text
            cmd.Parameters.Add(userParam)
            cmd.CommandText = "select * from users where users= @user "
            ' con must be closed on entry because opening an already open connection throws. Both
            ' the normal path and the Catch close it again.
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("boneinstellungen")) Then
                    ' If several rows match, the last non-NULL value read wins. The value is
                    ' converted to String implicitly.
                    bonrecht = reader("boneinstellungen")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()
            con.Close()

        Catch ex As Exception
            ' On failure, reader and con are closed and the error with stack trace is shown.
            ' bonrecht keeps "0", so the check below then denies access.
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        ' Only the exact string "0" denies. Any other stored value, such as "1", lets the panel
        ' open.
        If bonrecht = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If

        ' Reached only after the permission check passed; shows the receipt settings panel.
        Try

            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            ' Boneinstellungen1 is the only panel set True.
            Boneinstellungen1.Visible = True
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#150:: PB1 ausgewählt - Uckundenverwaltung1")
        End If
    End Sub

    Private Sub PictureBox20_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox20.Click

        ' Gated on the label text alone, with no database lookup. Only a user shown exactly as
        ' Admin gets the user administration panel.
        If Start2.lbluser.Text <> "Admin" Then
            MsgBox("Die Benutzerverwaltung ist nur für "" Admin "" zugänglich. ")
            Exit Sub
        End If

        ' Shows the user administration panel; all other panels are hidden.
        Try
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = True
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#150:: PB1 ausgewählt - Uckundenverwaltung1")
        End If
    End Sub


    ''' <summary>
    ''' Opens the anmeldung form non-modally so another user can sign in. The current panel stays as
    ''' it is.
    ''' </summary>
    Private Sub BenutzerWechselnToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BenutzerWechselnToolStripMenuItem.Click
        anmeldung.Show()

    End Sub
    ''' <summary>
    ''' Does nothing unless ob is True. It configures and connects sftp, then encrypts and uploads
    ''' the local zip and/or the network SQL dump according to autobackup and autobackupnetz.
    ''' Afterwards it removes the progress handler and deletes local files.
    ''' </summary>
    Private Sub onlinebackup()
        If ob = True Then
            Dim path As String


            Try
                ' Host, port and credentials are set first. A setter that throws shows a message,
                ' restores the default cursor and ends the backup before anything connects.
                sftp.HostAddress = "securestore.example"
                sftp.UserName = obbenutzer
                sftp.Port = 2222
                sftp.Password = obpasswort
            Catch ex As Exception
                MsgBox("Bei den Servereinstellungen stimmen nicht." & vbNewLine & vbNewLine & ex.Message)
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try

            ' Transfer options are set before Connect. RetryTimeout is in milliseconds, so 30 *
            ' 1000 gives 30000, thirty seconds.
            sftp.IgnoreDirectoriesWithNoPermission = True
            sftp.CalcHourDifference()
            sftp.RestartSupported = True
            sftp.RetryTimeout = 30 * 1000 ' 30 seconds
            ' The transfer log lives in the application's base directory. ClearLog empties it
            ' before logging is enabled, so it holds only this run.
            path = AppDomain.CurrentDomain.BaseDirectory & "log.txt"
            sftp.ClearLog(path)
            sftp.EnableLogging(path)
            sftp.EnableLogging()
            ' The handler is added before Connect. Every later exit removes it: the Connect
            ' failure path and the normal end both do. Without that, the next backup would add a
            ' second handler and each progress update would run twice.
            AddHandler sftp.FileProgressEvent, New SFTP.TransferProgressChangedEventHandler(AddressOf FtpProgressEvent)
            Try
                ' A failed connection shows the error and leaves, so none of the encryption or
                ' upload steps run.
                sftp.Connect()
            Catch ex As Exception
                RemoveHandler sftp.FileProgressEvent, New SFTP.TransferProgressChangedEventHandler(AddressOf FtpProgressEvent)
                MsgBox(ex.Message)
                Exit Sub
            End Try

            ' These flags record which uploads finished without throwing. The cleanup at the end
            ' uses them to decide whether the plain backup files may be deleted.
            Dim lokalHochgeladen As Boolean = False
            Dim netzHochgeladen As Boolean = False
            Dim dt As String
            dt = Now
            dt = dt.Replace(":", "-")

            ' autobackup is compared as the string "1"; any other value skips the local zip
            ' backup.
            If autobackup = "1" Then
                Try

                    ' Only an existing local zip is encrypted and uploaded. If it is missing,
                    ' lokalHochgeladen stays False.
                    If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip") Then
                        Try
                            ' Removes an earlier encrypted copy first. Errors are ignored here,
                            ' and a missing file does not throw.
                            File.Delete(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip.sylerix")
                        Catch ex As Exception

                        End Try


                        ' The zip is encrypted into a separate .sylerix file with passwortschl as
                        ' the key. Only that encrypted file is uploaded, never the plain zip.
                        Dim crypt As New clsCryptography
                        ' encrypt a file
                        crypt.Encode(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip", _
                                     AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip.sylerix", _
                                     passwortschl, clsCryptography.ALGO.RIJNDAEL, 4096)


                        ' The remote name leaves off the .sylerix suffix, so the server's
                        ' raltetorlokal.zip holds the encrypted bytes, not a readable zip.
                        sftp.UploadFile((AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip.sylerix"), "raltetorlokal.zip")
                        ' Set only after UploadFile returns normally. An exception in Encode or
                        ' UploadFile jumps to the Catch with the flag still False, so the plain
                        ' zip is kept.
                        lokalHochgeladen = True
                    End If

                Catch ex As Exception
                    ' Shows the error, and the method carries on to the network backup, so one
                    ' failed upload does not stop the other.
                    MsgBox(ex.Message)
                End Try


            End If


            ' The network SQL dump follows the same steps as the local zip, under the
            ' autobackupnetz flag: delete the old encrypted copy, encrypt with passwortschl,
            ' upload, set the flag.
            If autobackupnetz = "1" Then
                Try
                    If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql") Then

                        Try
                            File.Delete(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql.sylerix")
                        Catch ex As Exception

                        End Try
                        Dim crypt As New clsCryptography
                        ' encrypt a file
                        crypt.Encode(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql", _
                                     AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql.sylerix", _
                                     passwortschl, clsCryptography.ALGO.RIJNDAEL, 4096)


                        ' As with the local backup, the remote raltetornetzwerk.sql holds the
                        ' encrypted content under the plain name.
                        sftp.UploadFile((AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql.sylerix"), "raltetornetzwerk.sql")
                        ' Marks the SQL dump as uploaded. Only then may the plain .sql file in
                        ' sicherung be deleted below.
                        netzHochgeladen = True
                    End If
                Catch ex As Exception
                    ' A failure here leaves netzHochgeladen False, so the plain dump stays on
                    ' disk.
                    MsgBox(ex.Message)
                End Try
            End If
            ' Reached whether or not the uploads succeeded, because their exceptions are caught
            ' above. The handler is detached before the file cleanup.
            RemoveHandler sftp.FileProgressEvent, New SFTP.TransferProgressChangedEventHandler(AddressOf FtpProgressEvent)

            ' Runs after both upload blocks. A plain file in sicherung is removed only when its
            ' upload succeeded; the encrypted copies are always removed. File.Delete does not throw for a missing file. A
            ' locked file throws and skips the deletes after it.
            Try
                If lokalHochgeladen Then IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip")
                If netzHochgeladen Then IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql")
                IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetornetzwerk.sql.sylerix")
                IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "sicherung\raltetorlokal.zip.sylerix")

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Progress callback attached to sftp.FileProgressEvent during onlinebackup. It updates the
    ''' status-bar progress bar and nothing else.
    ''' </summary>
    Public Sub FtpProgressEvent(ByVal sender As Object, ByVal e As TransferProgressChangedEventArgs)
        ' No UI work is done while the form is being disposed.
        If Not Me.Disposing Then
            ' When raised off the UI thread, it calls itself again through Invoke. Invoke blocks
            ' until the UI thread has run the Else branch with the same event data.
            If Me.InvokeRequired Then
                'We cannot update the GUI on this thread, all GUI controls are to be updated by the main (GUI) thread.
                'Do the update using the main thread.
                Me.Invoke(New ProgressEvent(AddressOf FtpProgressEvent), CType(sender, SFTP), e)
            Else
                ' Records the file name sftp reports as being in transfer, so _curFile holds the
                ' latest file seen.
                _curFile = sftp.CurrentFileBeingTransferred

                ' The bar is set only when the total size is known. Zero-byte transfers leave it
                ' unchanged. DoEvents lets the bar repaint while the transfer keeps running.
                If e.TotalBytesToTransfer > 0 Then
                    ToolStripProgressBar2.Value = e.ProgressPercentage
                    System.Windows.Forms.Application.DoEvents()
                End If

                'If the value is 100%, reset to 0%
                If e.ProgressPercentage = 100 Then
                    ' At 100 the bar goes back to 0, so the next file starts from empty. This
                    ' check runs even when the total byte count is zero.
                    ToolStripProgressBar2.Value = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty load handler for Start2; loading that control runs nothing here.
    ''' </summary>
    Private Sub Start2_Load(sender As System.Object, e As System.EventArgs) Handles Start2.Load

    End Sub

    ''' <summary>
    ''' Shows the online panel, Uconline1, with no permission lookup.
    ''' </summary>
    Private Sub PictureBox21_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox21.Click
        Try
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Boneinstellungen1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = True
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#844:: PB1 ausgewählt - UConline")
        End If

    End Sub

    ''' <summary>
    ''' Opens the evaluation panel only for users whose users row has a non-"0" value in the
    ''' auswertung column. The lookup is the same query pattern as the receipt settings check.
    ''' </summary>
    Private Sub PictureBox15_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox15.Click


        ' Defaults to "0", so a missing row, a NULL column or a failed query all deny access.
        Dim ausw As String = "0"
        Try
            cmd.Parameters.Clear()
            Dim userParam As DbParameter = cmd.CreateParameter()
            userParam.ParameterName = "@user"
            userParam.Value = Start2.lbluser.Text
            cmd.Parameters.Add(userParam)
            cmd.CommandText = "select * from users where users= @user "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("auswertung")) Then
                    ausw = reader("auswertung")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()
            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        ' Any stored auswertung value other than the exact "0" passes.
        If ausw = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If


        Try
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            ' Ucauswertung1 is the only panel made visible.
            Ucauswertung1.Visible = True
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Boneinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Ucartikelstatistik1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#150:: PB1 ausgewählt - Uckundenverwaltung1")
        End If
    End Sub

    Private Sub PictureBox22_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox22.Click
        ' The article statistics panel is guarded by the same auswertung right as the evaluation
        ' panel, so one flag covers both.
        Dim ausw As String = "0"
        Try
            cmd.Parameters.Clear()
            Dim userParam As DbParameter = cmd.CreateParameter()
            userParam.ParameterName = "@user"
            userParam.Value = Start2.lbluser.Text
            cmd.Parameters.Add(userParam)
            cmd.CommandText = "select * from users where users= @user "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("auswertung")) Then
                    ausw = reader("auswertung")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()
            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        If ausw = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If

        Try
            ' Here the visible panel is set first. The other panels are still hidden in the same
            ' handler, so the final state matches the other switches.
            Ucartikelstatistik1.Visible = True
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Boneinstellungen1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            Uclieferanten1.Visible = False

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#844:: PB1 ausgewählt - UConline")
        End If
    End Sub


    ''' <summary>
    ''' Also checks the auswertung right, but opens the eingangsrechnungen form instead of switching
    ''' panels.
    ''' </summary>
    Private Sub PictureBox24_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox24.Click

        Dim ausw As String = "0"
        Try
            cmd.Parameters.Clear()
            Dim userParam As DbParameter = cmd.CreateParameter()
            userParam.ParameterName = "@user"
            userParam.Value = Start2.lbluser.Text
            cmd.Parameters.Add(userParam)
            cmd.CommandText = "select * from users where users= @user "
            con.Open()
            reader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("auswertung")) Then
                    ausw = reader("auswertung")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()
            con.Close()

        Catch ex As Exception
            reader.Close()
            con.Close()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        If ausw = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If

        ' Reached only when ausw is not "0". The form opens non-modally and the current panel
        ' stays visible.
        eingangsrechnungen.Show()

    End Sub

    ''' <summary>
    ''' Empty click handler; Label25 has no effect.
    ''' </summary>
    Private Sub Label25_Click(sender As System.Object, e As System.EventArgs) Handles Label25.Click

    End Sub

    ''' <summary>
    ''' Shows the suppliers panel, with no permission check.
    ''' </summary>
    Private Sub PictureBox23_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox23.Click
        Try
            Ucartikelstatistik1.Visible = False
            Uckundenverwaltung1.Visible = False
            Ucartikelverwaltung2.Visible = False
            Ucartikelimport2.Visible = False
            Uckundenimport2.Visible = False
            Uceinstellungen2.Visible = False
            Ucauftragzwei.Visible = False
            UCexport2.Visible = False
            UserInventur2.Visible = False
            Ucuebersicht2.Visible = False
            Ucallg2.Visible = False
            Start2.Visible = False
            Ucbackup1.Visible = False
            Uckalender2.Visible = False
            Ucreparatur1.Visible = False
            Ucreparaturauftraege1.Visible = False
            Ucauswertung1.Visible = False
            UcPOS1.Visible = False
            UcPOSEinstellungen1.Visible = False
            Benutzerverwaltung1.Visible = False
            Boneinstellungen1.Visible = False
            Sperrbildschirm1.Visible = False
            Uconline1.Visible = False
            ' Uclieferanten1 is the only panel set True here.
            Uclieferanten1.Visible = True

        Catch ex As Exception


        End Try
        If pw.debug = True Then
            log("F1#844:: PB1 ausgewählt - UConline")
        End If
    End Sub

    ''' <summary>
    ''' Disposes the designer's components container when called with disposing True. MyBase.Dispose
    ''' sits in Finally, so the base form is released even if components.Dispose throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
