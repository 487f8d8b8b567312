Imports System.Drawing.Printing
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions.Regex
Imports System.Data.SqlClient
Imports Ionic.Zip
Imports System.Data.SqlServerCe
Imports System.Data.Common
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SetUserParameter()
        ' Clearing first leaves exactly one parameter. A parameter left on cmd by another query
        ' cannot be sent with this one or clash with a second @user.
        cmd.Parameters.Clear()
        ' CreateParameter lets the command build the parameter class of its own provider, so this
        ' method works through the DbParameter base type without naming a client library.
        Dim userParam As DbParameter = cmd.CreateParameter()
        userParam.ParameterName = "@user"
        ' The label is read when the method runs. If it shows "admin", the query matches rows
        ' whose users column equals "admin".
        userParam.Value = Start2.lbluser.Text
        cmd.Parameters.Add(userParam)
    End Sub

    ''' <summary>
    ''' Each section button makes its own panel visible and hides all 23 others. A new panel must be
    ''' added as a hidden line to every one of these handlers, or it stays on screen next to the
    ''' chosen section.
    ''' </summary>
    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The Catch is empty. An exception stops the remaining assignments without a message, and
        ' the ones already made stay in effect.
        Try
            ' The target panel is set True before the 23 hides, as in the settings handler. A Me.
            ' prefix is optional in VB, so leaving it off here changes nothing.
            Uckundenverwaltung1.Visible = True
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Uceinstellungen2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        ' pw.debug gates the log. The log line runs even if the Try above swallowed an exception,
        ' so a logged selection does not prove the panel switch finished.
        If pw.debug = True Then log("F1#150:: PB1 ausgewählt - Uckundenverwaltung1")
    End Sub

    ''' <summary>
    ''' Article management opens at once, with no rights query. Only the panel set to True differs
    ''' from the other switches.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Try

            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = True
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Uceinstellungen2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#172:: PB2 ausgewählt - Ucartikelverwaltung2")
    End Sub

    ''' <summary>
    ''' The import panel opens only with a right in the importexport column. The customer import and
    ''' export buttons check the same column, the settings button checks stammdaten and PictureBox10
    ''' checks allgemeines. Buttons 1, 2, 6, 8 and 9 open without any check.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Starts as denied. No matching row, a NULL column or a failed query all leave "0", and
        ' the section stays closed.
        Dim berechtigung As String = "0"

        ' con, cmd and reader are shared by the whole form, so each rights check opens and closes
        ' con itself. con.Open on a connection that is already open throws, which lands in the
        ' Catch and leaves the right at "0".
        Try
            ' select * fetches every column, but only importexport is read. If that column were
            ' missing, reader("importexport") would throw, and the Catch would show the error and
            ' then deny access.
            cmd.CommandText = "select * from users where users= @user "
            SetUserParameter()

            con.Open()
            ' ExecuteReader is called without CommandBehavior.CloseConnection, so closing the
            ' reader does not close con. The explicit con.Close below releases it.
            reader = cmd.ExecuteReader

            ' If several rows match the user, the last non-NULL value read decides.
            While reader.Read
                If IsDBNull(reader("importexport")) = False Then

                    ' The column value is converted to String. Any value other than "0", for
                    ' example "1", grants access.
                    berechtigung = reader("importexport")
                End If
            End While
            reader.Close()
            ' The parameter is removed once the query is done, so cmd carries no user value into
            ' the next command that uses it.
            cmd.Parameters.Clear()

            ' On the success path con is closed before the rights check, so no connection stays
            ' open while a message box waits for the user.
            con.Close()
        Catch ex As Exception
            ' After an error the message is shown, and the check below still runs on whatever was
            ' read before the error.
            reader.Close()

            con.Close()
            cmd.Parameters.Clear()
            ' The error box is followed by the check below. berechtigung usually still holds "0"
            ' after a failed Open or query, so the user then also sees the no-permission message.
            ' For example, a refused connection gives a "Fehler: ..." box, then the denial, and
            ' the panel does not change.
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        ' This is a string comparison, so only the exact text "0" denies.
        If berechtigung = "0" Then
            ' Denial exits before any Visible change, so the panel shown before the click stays on
            ' screen.
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If
        Try
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = True
            Me.Uckundenimport2.Visible = False
            Me.Uceinstellungen2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        ' This line is reached only when access was granted. A denied click returns earlier and
        ' writes no log entry.
        If pw.debug = True Then log("F1#196:: PB3 ausgewählt - Ucartikelimport2")
    End Sub

    ''' <summary>
    ''' Customer import is guarded by the same importexport right as article import and export, so
    ''' one column opens or closes all three together.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim berechtigung As String = "0"

        Try
            ' Pending window messages, including further clicks, are handled here before the query
            ' starts.
            Application.DoEvents()

            cmd.CommandText = "select * from users where users= @user "
            SetUserParameter()

            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader("importexport")) = False Then

                    ' As in the article import check, a non-NULL value read later overwrites an
                    ' earlier one, and a NULL row keeps the value from the row before it.
                    berechtigung = reader("importexport")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()

            con.Close()
        Catch ex As Exception
            reader.Close()

            con.Close()
            cmd.Parameters.Clear()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        ' Only the exact text "0" denies. "1", "2" or any other text opens the panel.
        If berechtigung = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If
        Try

            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = True
            Me.Uceinstellungen2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#218:: PB4 ausgewählt - Uckundenimport2")
    End Sub

    ''' <summary>
    ''' The settings panel uses the stammdaten right. A user can hold it without importexport and
    ''' still be refused the import and export panels.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dim berechtigung As String = "0"

        Try
            ' As in the customer import check, queued window messages are processed before the
            ' query.
            Application.DoEvents()

            ' Only the stammdaten column decides access to this panel.
            cmd.CommandText = "select * from users where users= @user "
            SetUserParameter()

            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader("stammdaten")) = False Then

                    berechtigung = reader("stammdaten")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()

            con.Close()
        Catch ex As Exception
            reader.Close()

            con.Close()
            cmd.Parameters.Clear()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        If berechtigung = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If
        Try
            ' Here the target panel is set visible first. If a later line throws, the panels not
            ' yet hidden stay visible beside it.
            Me.Uceinstellungen2.Visible = True
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Uclieferanten1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#241:: PB5 ausgewählt - Uceinstellungen2")
    End Sub

    ''' <summary>
    ''' The order entry panel opens without any rights query. It is the one switch that also moves
    ''' keyboard focus, to its FirmaTextBox, so typing can start at once.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Try
            Me.Uceinstellungen2.Visible = False
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Ucauftragzwei.Visible = True
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            ' Focus takes effect only on a visible control, so this call has to come after
            ' Ucauftragzwei is made visible.
            Me.Ucauftragzwei.FirmaTextBox.Focus()
            ' If any line above throws, the Catch shows the message and the hides from here on are
            ' skipped. Those panels then keep whatever visibility they had before the click.
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Uclieferanten1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
        Catch ex As Exception
            ' Unlike the other panel switches, an error here is shown to the user.
            MsgBox(ex.Message)
        End Try
        If pw.debug = True Then log("F1#263:: PB6 ausgewählt - Ucauftragzwei")
    End Sub

    ''' <summary>
    ''' As in the article import check, the query runs here without a DoEvents call first, unlike
    ''' the customer import and settings checks.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Dim berechtigung As String = "0"
        Try
            ' Export uses the same importexport right as both import panels.
            cmd.CommandText = "select * from users where users= @user "
            SetUserParameter()

            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader("importexport")) = False Then

                    berechtigung = reader("importexport")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()

            con.Close()
        Catch ex As Exception
            reader.Close()

            con.Close()
            cmd.Parameters.Clear()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        If berechtigung = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If

        Try
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Uceinstellungen2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = True
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#288:: PB7 ausgewählt - UCexport2")
    End Sub

    ''' <summary>
    ''' Inventory opens without a rights query. Its hide list matches the article management switch
    ''' except for which panel is set True.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Try
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Uceinstellungen2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = True
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#312:: PB8 ausgewählt - UserInventur2")
    End Sub

    ''' <summary>
    ''' The overview panel opens without a rights query. Uceinstellungen2 is listed first here, but
    ''' that order matters only if a line throws, since exactly one panel is set True.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Try

            Me.Uceinstellungen2.Visible = False
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = True
            Me.Ucallg2.Visible = False
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#312:: PB9 ausgewählt - Ucuebersicht2")
    End Sub

    ''' <summary>
    ''' The general panel is guarded by the allgemeines column, a third right separate from
    ''' importexport and stammdaten. A user with only this right can open Ucallg2 but none of the
    ''' import, export or settings panels.
    ''' </summary>
    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        ' Starts as denied, as in the other checks. No row, a NULL value or a failed query leave
        ' it at "0".
        Dim berechtigung As String = "0"
        Try
            cmd.CommandText = "select * from users where users= @user "
            SetUserParameter()

            con.Open()
            reader = cmd.ExecuteReader

            While reader.Read
                ' Only the allgemeines column decides access to this panel.
                If IsDBNull(reader("allgemeines")) = False Then

                    berechtigung = reader("allgemeines")
                End If
            End While
            reader.Close()
            cmd.Parameters.Clear()

            con.Close()
        Catch ex As Exception
            reader.Close()

            con.Close()
            cmd.Parameters.Clear()
            MsgBox("Fehler: " & ex.Message & ex.StackTrace)
        End Try

        If berechtigung = "0" Then
            MsgBox("Sie haben für diesen Programmpunkt keine Berechtigung.")
            Exit Sub
        End If
        Try
            Me.Uceinstellungen2.Visible = False
            Me.Uckundenverwaltung1.Visible = False
            Me.Ucartikelverwaltung2.Visible = False
            Me.Ucartikelimport2.Visible = False
            Me.Uckundenimport2.Visible = False
            Me.Ucauftragzwei.Visible = False
            Me.UCexport2.Visible = False
            Me.UserInventur2.Visible = False
            Me.Ucuebersicht2.Visible = False
            Me.Ucallg2.Visible = True
            Me.Start2.Visible = False
            Me.Ucbackup1.Visible = False
            Me.Uckalender2.Visible = False
            Me.Ucreparatur1.Visible = False
            Me.Ucreparaturauftraege1.Visible = False
            Me.Ucauswertung1.Visible = False
            Me.UcPOS1.Visible = False
            Me.UcPOSEinstellungen1.Visible = False
            Me.Boneinstellungen1.Visible = False
            Me.Benutzerverwaltung1.Visible = False
            Me.Sperrbildschirm1.Visible = False
            Me.Uconline1.Visible = False
            Me.Ucartikelstatistik1.Visible = False
            Me.Uclieferanten1.Visible = False
        Catch ex As Exception
        End Try
        If pw.debug = True Then log("F1#359:: PB10 ausgewählt - Ucallg2")
    End Sub

    ''' <summary>
    ''' Opens the web page named below in an external program. The form does not wait for that
    ''' program and keeps running.
    ''' </summary>
    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click
        Dim s As New System.Diagnostics.Process()
        ' Process.Start on .NET Framework uses the shell by default, so a URL opens in the user's
        ' default browser.
        s.StartInfo.FileName = "http://www.vendor.example/auftrag.html"
        ' Start returns a Boolean that is ignored here. If no program can open the address, the
        ' exception is not caught in this handler, and the debug log line below is skipped.
        s.Start()
        ' The log is written only after Start returned without throwing.
        If pw.debug = True Then log("F1#367:: Toolstrip - vendor.example/auftrag.html ausgewählt")
    End Sub

    Private Sub ToolStripProgressBar1_Click(sender As Object, e As EventArgs)

    End Sub
End Class
