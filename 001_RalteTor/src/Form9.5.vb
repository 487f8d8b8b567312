Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Drawing.Printing
Imports System.Math


Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub ExecuteWithText(ByVal commandText As String, ByVal value As String)
        ' Clearing first makes sure exactly one parameter is attached, whatever an earlier
        ' statement left on cmd. A leftover parameter with the same name would otherwise sit next
        ' to the new one.
        cmd.Parameters.Clear()
        ' The parameter is created by cmd itself, so it has the type that cmd's provider expects
        ' and no provider class has to be named here.
        Dim parameter = cmd.CreateParameter()
        ' The name must match the placeholder in commandText exactly, and every call in this class
        ' writes "@text" in its SQL. No DbType is set, so the type is inferred from the String
        ' that is assigned.
        parameter.ParameterName = "@text"
        ' The value is bound rather than spliced into the SQL text, so free text containing
        ' apostrophes is stored as typed.
        parameter.Value = value
        ' The parameter and the text must both be in place before ExecuteNonQuery runs. The order
        ' between these two steps does not matter as long as both come before the call.
        cmd.Parameters.Add(parameter)
        ' The new text replaces whatever the previous block left on cmd, so no SQL from the last
        ' field is carried over into this statement.
        cmd.CommandText = commandText
        Try
            ' The count of affected rows is dropped. An UPDATE whose WHERE finds no row returns
            ' zero, and the helper reports nothing, exactly as the concatenated statements in the
            ' click handler do.
            cmd.ExecuteNonQuery()
        Finally
            ' Clearing in Finally runs on success and on failure alike. The statements after each
            ' call build their SQL by concatenation and add no parameters of their own. Without
            ' this step the @text parameter would stay attached to cmd while they run.
            cmd.Parameters.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the layout of every printable field into the table of the document type picked in
    ''' cbformularauswahl. Each field has its own Try with its own Open and Close, and there is no
    ''' transaction around them. A failing field is skipped, while the fields before and after it
    ''' are still saved. Failures are logged when pw.debug is set, and the last one is shown to
    ''' the user once all blocks have run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The wait cursor is set first, and DoEvents lets it paint before the long run of
        ' synchronous updates blocks the UI thread.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        System.Windows.Forms.Application.DoEvents()
        ' Maps the German display name to the layout table. Text that matches none of the eight
        ' names stays unchanged and is used directly as the table name. If it names no table,
        ' every statement below fails, and the message at the end reports it.
        Dim formulartabelle As String = cbformularauswahl.Text
        ' fehler keeps only the latest failure, because each Catch assigns to it rather than
        ' appending. An error from an early field is lost when a later field also fails. It stays
        ' empty when every statement ran, and that includes statements that matched no row at all.
        Dim fehler As String = ""
        ' The combo text is compared exactly against eight display names, each leading to one
        ' table. For example, "Lieferschein" becomes "formularlieferschein". The result is then
        ' concatenated, without quotes or brackets, into every statement of this handler, so a
        ' table name must be a plain identifier.
        If formulartabelle = "Rechnung" Then
            formulartabelle = "formular"
        ElseIf formulartabelle = "Angebot" Then
            formulartabelle = "formularangebot"
        ElseIf formulartabelle = "Auftragsbestätigung" Then
            formulartabelle = "formularauftragsbestaetigung"
        ElseIf formulartabelle = "Lieferschein" Then
            formulartabelle = "formularlieferschein"
        ElseIf formulartabelle = "Gutschrift" Then
            formulartabelle = "formulargutschrift"
        ElseIf formulartabelle = "Bestellung" Then
            formulartabelle = "formularbestellung"
        ElseIf formulartabelle = "Kostenvoranschlag" Then
            formulartabelle = "formularkostenvoranschlag"
        ElseIf formulartabelle = "Mahnung" Then
            formulartabelle = "formularmahnung"
        End If




        ' Runs only when pw.sqlauswahl is exactly "mysql". Randomize seeds the VB Rnd generator,
        ' while New Random() picks its own seed, so the two are independent. Next(1, 2099999999)
        ' excludes its upper bound and returns a value from 1 to 2099999998. RandomValuetop is
        ' declared inside this If, so its scope ends at End If.
        If pw.sqlauswahl = "mysql" Then
            Randomize()
            Dim rtop As New Random()
            Dim RandomValuetop As Integer
            RandomValuetop = rtop.Next(1, 2099999999)
        End If
        ' This second DoEvents lets pending paint and input messages run before the path is
        ' rebuilt and the first connection is opened.
        System.Windows.Forms.Application.DoEvents()


        ' Builds dbfile from the executable's folder. The backslash is appended only when missing,
        ' so "C:\App" and "C:\App\" both give "C:\App\db.sdf".
        sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        ' sAppPath and dbfile are assigned again on every click, before any statement runs. The
        ' blocks below work with con as it stands and do not read dbfile themselves.
        dbfile = sAppPath & "db.sdf"

        Try
            ' Every block opens con itself and closes it both on success and in its Catch, so each
            ' field starts with a closed connection. A failed Open therefore costs only that one
            ' field, and the next block tries to open again from scratch.
            con.Open()
            ' The separator is free text and goes through ExecuteWithText. All numeric and
            ' checkbox values below are concatenated into the SQL instead.
            ExecuteWithText("update " & formulartabelle & " set lix = @text   where name = 'abstrennzeichen' ", abstrennzeichen.Text)
            ' Closing right after the statement keeps the connection closed between fields. The
            ' next block's Open depends on this, since the handler never checks the state of con
            ' before it opens it.
            con.Close()
            ' The log entry is written only after Close and only when pw.debug is True. Several
            ' blocks reuse the same code prefix, so the field name in the text is what tells the
            ' entries apart.
            If pw.debug = True Then
                log("F9#2357:: abstrennzeichen in DB einstellungen aktualisiert")
            End If

        Catch ex As Exception
            ' This Close runs whether the exception came from Open or from a statement. Either way
            ' con is back in the closed state the next block expects.
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2362:: FEHLER: beim abstrennzeichen in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' The control value is divided by ten before it is stored, e.g. 125 becomes 12.5.
            ' Concatenating the Double uses the current culture, so on a German system the stored
            ' text is "12,5".
            Dim zweiy As Double = Convert.ToDouble(Decimal.Divide(numgesamtbetragvonlinks.Value, 10D))

            ' Because of the quotes, lix receives the number as text. Reading it back as a number
            ' needs the same culture that wrote it: "12,5" parses as 12.5 under German culture but
            ' not under the invariant culture. Decimal.Divide keeps the tenth exact, so 125 gives
            ' exactly 12.5 before the conversion to Double.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & zweiy & "'   where name = 'gesamtbetragvonlinks' "

            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2357:: gesamtbetragvonlinks in DB einstellungen aktualisiert")
            End If

        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2362:: FEHLER: beim gesamtbetragvonlinks in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try




        Try
            con.Open()
            ' The produktbild row is found by its name column, not by ID, and all three values go
            ' to that one row. .Text is taken exactly as the control displays it, so any display
            ' formatting ends up in the stored string.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numproduktbildx.Text & "'   where name = 'produktbild' "
            cmd.ExecuteNonQuery()
            ' For this row liy receives the size control produktbildgroesse, not a vertical
            ' coordinate. Code that reads the produktbild row finds the image size in liy.
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & produktbildgroesse.Text & "'   where name = 'produktbild' "
            cmd.ExecuteNonQuery()

            ' cb is the last column written for this row. If one of the two statements above
            ' throws, the stored checkbox state keeps its old value.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbproduktbild.Checked & "'   where name = 'produktbild' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: produktbild in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim produktbild in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' Fixed fields are addressed by ID 1 to 44, and later fields by name. An UPDATE that
            ' matches no row changes nothing and raises no error. A missing or renumbered row
            ' therefore loses that setting without any message. Only 'empfaengervat' is inserted
            ' when absent.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numlogoliobx.Text & "'   where ID = 1 "
            ' Row ID 1 takes four coordinates, lix/liy and rex/rey. It is the only UPDATE in this
            ' handler that writes rex and rey. All four values come from .Text of their controls.
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numlogolioby.Text & "'   where ID = 1 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set rex = '" & numlogoreobx.Text & "'   where ID = 1 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set rey = '" & numlogoreoby.Text & "'   where ID = 1 "
            cmd.ExecuteNonQuery()
            ' cb receives the Boolean as text, "True" or "False", as in most blocks below. Rows
            ' written through nboollsbn hold "0" or "1" instead, so cb mixes both forms within one
            ' table.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cblogo.Checked & "'   where ID = 1 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2391:: logo in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2396:: FEHLER: beim logo in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' If one UPDATE in a block throws, the columns already written for that row stay
            ' changed and the remaining ones are skipped. The Catch only closes the connection.
            ' The same holds for every multi-statement block here.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsleistex.Text & "'   where ID = 2 "
            ' The sender bar row ID 2 receives x, y, size and visibility in that order. Its size
            ' comes from Numabsgroesse, and its flag from cbabsenderleiste.
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsleistey.Text & "'   where ID = 2 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsgroesse.Text & "'   where ID = 2 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbabsenderleiste.Checked & "'   where ID = 2 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2422:: Absenderleiste in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2427:: FEHLER: beim Absenderleiste in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' Recipient rows ID 3 to 7 store position and size only. This dialog never writes
            ' their cb.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numfirmax.Text & "'   where ID = 3 "
            ' All three UPDATEs target ID 3. A wrong number here would write the company-name
            ' values onto another field's row, and no error would be raised.
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numfirmay.Text & "'   where ID = 3 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numfirmagroesse.Text & "'   where ID = 3 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2450:: Empfängerfirma in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2455:: FEHLER: beim Empfängerfirma in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' This is the same three-column pattern for ID 4, with the Numname controls. The size
            ' text goes to groesse.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numnamex.Text & "'   where ID = 4 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numnamey.Text & "'   where ID = 4 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numnamegroesse.Text & "'   where ID = 4 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2477:: Empfängername in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2482:: FEHLER: beim Empfängername in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 5 receives the Numstr controls as three separate statements on one open
            ' connection.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numstrx.Text & "'   where ID = 5 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numstry.Text & "'   where ID = 5 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numstrgroesse.Text & "'   where ID = 5 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2503:: Empfängerstrasse in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2509:: FEHLER: beim Empfängerstrasse in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 6 receives the Numstadt controls. If its liy statement throws, the x already
            ' written remains and the size is skipped.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numstadtx.Text & "'   where ID = 6 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numstadty.Text & "'   where ID = 6 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numstadtgroesse.Text & "'   where ID = 6 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2531:: Empfängerstadt in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2536:: FEHLER: beim Empfängerstadt in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 7 receives the Numland controls. It is the last recipient row, and like IDs 3 to
            ' 6 it gets no cb here.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numlandx.Text & "'   where ID = 7 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numlandy.Text & "'   where ID = 7 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numlandgroesse.Text & "'   where ID = 7 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2558:: Empfängerland in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2563:: FEHLER: beim Empfängerland in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' Sender rows ID 8 to 26 each write lix, liy, groesse and cb. The checkbox numbers do
            ' not follow the ID order: ID 8 uses CheckBox1, ID 13 CheckBox10, ID 18 CheckBox15 and
            ' ID 26 CheckBox18. Check the pairing before moving or renaming a checkbox.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsfirmax.Text & "'   where ID = 8 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsfirmay.Text & "'   where ID = 8 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsfirmagroesse.Text & "'   where ID = 8 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox1.Checked & "'   where ID = 8 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2587:: absfirma in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2592:: FEHLER: beim absfirma in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' ID 9 takes CheckBox2. The codes F9#2617 and F9#2622 in this block's messages also
            ' appear on the produktbild block and on several later blocks.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsnamex.Text & "'   where ID = 9 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsnamey.Text & "'   where ID = 9 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsnamegroesse.Text & "'   where ID = 9 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox2.Checked & "'   where ID = 9 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: absname in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim absname in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' ID 10 takes the Numabsstr controls and CheckBox3. It is the third of five rows whose
            ' checkbox numbers rise with the ID.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsstrx.Text & "'   where ID = 10 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsstry.Text & "'   where ID = 10 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsstrgroesse.Text & "'   where ID = 10 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox3.Checked & "'   where ID = 10 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2646:: absstrasse in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2653:: FEHLER: beim absstrasse in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' The x and y controls for ID 11 are spelled Numeabsstadtx and Numeabsstadty, and the
            ' size control is Numabsstadtgroesse. These references compile only while the control
            ' names stay exactly as written.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numeabsstadtx.Text & "'   where ID = 11 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numeabsstadty.Text & "'   where ID = 11 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsstadtgroesse.Text & "'   where ID = 11 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox4.Checked & "'   where ID = 11 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2677:: absort in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2682:: FEHLER: beim absort in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' ID 12 uses CheckBox5. From ID 13 on, the checkbox numbers run downward for five
            ' rows: 10, 9, 8, 7, 6.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabslandx.Text & "'   where ID = 12 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabslandy.Text & "'   where ID = 12 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabslandgroesse.Text & "'   where ID = 12 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox5.Checked & "'   where ID = 12 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2707:: absland in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2712:: FEHLER: beim absland in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 13 takes the Numabstel controls with CheckBox10, the first row of that downward
            ' run.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabstelx.Text & "'   where ID = 13 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabstely.Text & "'   where ID = 13 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabstelgroesse.Text & "'   where ID = 13 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox10.Checked & "'   where ID = 13 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2736:: abstelefon in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2742:: FEHLER: beim abstelefon in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 14 takes the Numabsfax controls with CheckBox9.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsfaxx.Text & "'   where ID = 14 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsfaxy.Text & "'   where ID = 14 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsfaxgroesse.Text & "'   where ID = 14 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox9.Checked & "'   where ID = 14 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2767:: absfax in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2771:: FEHLER: beim absfax in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' ID 15 takes the Numabsemail controls with CheckBox8.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsemailx.Text & "'   where ID = 15 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsemaily.Text & "'   where ID = 15 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsemailgroesse.Text & "'   where ID = 15 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox8.Checked & "'   where ID = 15 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2797:: absemail in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2802:: FEHLER: beim absemail in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 16 takes the Numabsinternet controls with CheckBox7.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsinternetx.Text & "'   where ID = 16 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsinternety.Text & "'   where ID = 16 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsinternetgroesse.Text & "'   where ID = 16 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox7.Checked & "'   where ID = 16 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2826:: absinternet in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2832:: FEHLER: beim absinternet in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' ID 17 takes the Numabsbank controls with CheckBox6, which ends the downward run. ID
            ' 18 then jumps to CheckBox15.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsbankx.Text & "'   where ID = 17 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsbanky.Text & "'   where ID = 17 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsbankgroesse.Text & "'   where ID = 17 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox6.Checked & "'   where ID = 17 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2857:: absbank in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2862:: FEHLER: beim absbank in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 18 through ID 22 use CheckBox15 down to CheckBox11, a second downward run of
            ' checkbox numbers.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsblzx.Text & "'   where ID = 18 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsblzy.Text & "'   where ID = 18 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsblzgroesse.Text & "'   where ID = 18 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox15.Checked & "'   where ID = 18 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2887:: absblz in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2892:: FEHLER: beim absblz in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabskontox.Text & "'   where ID = 19 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabskontoy.Text & "'   where ID = 19 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabskontogroesse.Text & "'   where ID = 19 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox14.Checked & "'   where ID = 19 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2917:: abskontonummer in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2921:: FEHLER: beim abskontonummer in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' The debug messages for ID 20 use the word Seitenzahl, while the values come from the
            ' Numabsiban controls. Search the log for that word to find entries for this row.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsibanx.Text & "'   where ID = 20 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsibany.Text & "'   where ID = 20 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsibangroesse.Text & "'   where ID = 20 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox13.Checked & "'   where ID = 20 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2947:: Seitenzahl in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2952:: FEHLER: beim Seitenzahl in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 21 takes the Numabsbic controls and CheckBox12. A later block sends exactly these
            ' four statements to ID 21 again.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsbicx.Text & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsbicy.Text & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsbicgroesse.Text & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox12.Checked & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2977:: absbic in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2982:: FEHLER: beim absbic in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 22 receives the Numabskundenr controls, and its messages say abskontoinhaber. ID
            ' 41 further down takes the separate Numabskundennummer controls.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabskundenrx.Text & "'   where ID = 22 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabskundenry.Text & "'   where ID = 22 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabskundenrgroesse.Text & "'   where ID = 22 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox11.Checked & "'   where ID = 22 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3007:: abskontoinhaber in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3012:: FEHLER: beim abskontoinhaber in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' ID 23 takes the Numabsdatum controls and CheckBox16. From here the checkbox numbers
            ' rise again for two rows.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsdatumx.Text & "'   where ID = 23 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsdatumy.Text & "'   where ID = 23 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsdatumgroesse.Text & "'   where ID = 23 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox16.Checked & "'   where ID = 23 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3037:: absdatum in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3042:: FEHLER: beim absdatum in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()
            ' ID 24 takes the Numabsrgnr controls and CheckBox17.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsrgnrx.Text & "'   where ID = 24 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsrgnry.Text & "'   where ID = 24 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsrgnrgroesse.Text & "'   where ID = 24 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox17.Checked & "'   where ID = 24 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3067:: absrgnr in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3072:: FEHLER: beim absrgnr in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' ID 25 uses CheckBox19 and ID 26 below uses CheckBox18, the reverse of their ID
            ' order.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsstnrx.Text & "'   where ID = 25 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsstnry.Text & "'   where ID = 25 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsstnrgroesse.Text & "'   where ID = 25 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox19.Checked & "'   where ID = 25 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3098:: abssteuernr in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3103:: FEHLER: beim abssteuernr in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsustidx.Text & "'   where ID = 26 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsustidy.Text & "'   where ID = 26 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsustidgroesse.Text & "'   where ID = 26 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox18.Checked & "'   where ID = 26 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3128:: absustid in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3133:: FEHLER: beim absustid in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            ' Text rows ID 27 to 30 each take x, y, size and checkbox first, and then the text box
            ' abstb1 to abstb4. If any of the four concatenated statements throws, the text of
            ' that row is not saved either.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabstext1x.Text & "'   where ID = 27 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabstext1y.Text & "'   where ID = 27 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabstext1groesse.Text & "'   where ID = 27 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox23.Checked & "'   where ID = 27 "
            cmd.ExecuteNonQuery()

            ' The free text is written last, through ExecuteWithText, on the same open connection.
            ' Its parameter is cleared again before the next block builds its own command text.
            ExecuteWithText("update " & formulartabelle & " set text = @text   where ID = 27 ", abstb1.Text)
            ' Close comes after ExecuteWithText returns. By then the helper has cleared its
            ' parameter, so the connection closes with no parameters left on cmd.
            con.Close()
            If pw.debug = True Then
                log("F9#3160:: abstext1 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3166:: FEHLER: beim abstext1 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabstext2x.Text & "'   where ID = 28 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabstext2y.Text & "'   where ID = 28 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabstext2groesse.Text & "'   where ID = 28 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox22.Checked & "'   where ID = 28 "
            cmd.ExecuteNonQuery()

            ' ID 28 follows the same order, with positions and cb first and the text from abstb2
            ' last through the bound parameter.
            ExecuteWithText("update " & formulartabelle & " set text = @text   where ID = 28 ", abstb2.Text)
            con.Close()
            If pw.debug = True Then
                log("F9#3194:: abstext2 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3199:: FEHLER: beim abstext2 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabstext3x.Text & "'   where ID = 29 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabstext3y.Text & "'   where ID = 29 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabstext3groesse.Text & "'   where ID = 29 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox21.Checked & "'   where ID = 29 "
            cmd.ExecuteNonQuery()

            ' ID 29 takes abstb3 and CheckBox21 in the same order.
            ExecuteWithText("update " & formulartabelle & " set text = @text   where ID = 29 ", abstb3.Text)
            con.Close()
            If pw.debug = True Then
                log("F9#3227:: abstext3 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3232:: FEHLER: beim abstext3 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabstext4x.Text & "'   where ID = 30 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabstext4y.Text & "'   where ID = 30 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabstext4groesse.Text & "'   where ID = 30 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox20.Checked & "'   where ID = 30 "
            cmd.ExecuteNonQuery()

            ' ID 30 takes abstb4 and CheckBox20. It is the last row in this handler that stores a
            ' text column by ID.
            ExecuteWithText("update " & formulartabelle & " set text = @text   where ID = 30 ", abstb4.Text)
            con.Close()
            If pw.debug = True Then
                log("F9#3260:: abstext4 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3265:: FEHLER: beim abstext4 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        ' IDs 37 and 38 store only cb, as "True"/"False", unlike the inverted "0"/"1" of IDs 32 to
        ' 36.
        Try
            con.Open()
            ' The netto row ID 37 stores only the state of CheckBox24. No position or size is
            ' written for it.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox24.Checked & "'   where ID = 37 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3281:: netto in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3286:: FEHLER: beim netto in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' The brutto row ID 38 likewise stores only CheckBox25.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox25.Checked & "'   where ID = 38 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3301:: brutto in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3306:: FEHLER: beim brutto in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()
            ' These are the same four statements, with the same controls, as the earlier ID 21
            ' block. Nothing between the two blocks changes those controls, so the row ends with
            ' the same values. This block's messages say Zahlungsbedingungen, so an ID 21 failure
            ' can appear in the log under either name.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabsbicx.Text & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabsbicy.Text & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabsbicgroesse.Text & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox12.Checked & "'   where ID = 21 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3331:: Zahlungsbedingungen in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3337:: FEHLER: beim Zahlungsbedingungen in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()
            ' ID 39 takes its size from numabslieferbedgroesse, spelled with a lowercase n unlike
            ' its x and y controls, and its flag from CheckBox26.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabslieferbedx.Text & "'   where ID = 39 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabslieferbedy.Text & "'   where ID = 39 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numabslieferbedgroesse.Text & "'   where ID = 39 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox26.Checked & "'   where ID = 39 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3361:: Lieferbedingungen in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3367:: FEHLER: beim Lieferbedingungen in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()
            ' Row ID 40 draws on several controls: lix from Numrgdaten.Text, groesse from
            ' artikeldatengroesse and cb from cbartikeldaten.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numrgdaten.Text & "'   where ID = 40 "
            cmd.ExecuteNonQuery()
            ' liy for ID 40 comes from numrgdatenrand.Value rather than .Text, so it is the
            ' control's Decimal formatted in the current culture.
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numrgdatenrand.Value & "'   where ID = 40 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & artikeldatengroesse.Text & "'   where ID = 40 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbartikeldaten.Checked & "'   where ID = 40 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3393:: Rechnungsdaten in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3398:: FEHLER: beim Rechnungsdaten in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()
            ' ID 41 uses CheckBox28. The blocks after it return to IDs 31 to 36 and then to 43 and
            ' 44 before switching to names, so the rows are not written in ascending ID order.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numabskundennummerx.Text & "'   where ID = 41 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numabskundennummery.Text & "'   where ID = 41 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numabskundennummergroesse.Text & "'   where ID = 41 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox28.Checked & "'   where ID = 41 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3423:: Kundennummer in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3428:: FEHLER: beim Kundennummer in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        ' nboollsbn is shared by the blocks that follow. Each of them sets it before its UPDATE,
        ' so no value carries over from the previous field.
        Dim nboollsbn As String = "0"


        Try
            con.Open()
            ' The rabatt row gets cb, lix and groesse but no liy.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbrabatt.Checked & "'   where ID = 31 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numrabattx.Text & "'   where ID = 31 "
            cmd.ExecuteNonQuery()

            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & rabattgroesse.Text & "'   where ID = 31 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3449:: rabatt in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3455:: FEHLER: beim rabatt in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()

            ' The stored flag is inverted for IDs 32 to 36: a checked box writes "0" and an
            ' unchecked box writes "1". For these rows "0" in cb means the box was ticked.
            If cbgesamtnetto.Checked = True Then
                nboollsbn = "0"
            Else
                nboollsbn = "1"
            End If
            ' nboollsbn is placed between quotes, so cb receives the text "0" or "1". For example,
            ' an unchecked cbgesamtnetto writes '1' to ID 32.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 32 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3478:: gesamtnetto in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#348:: FEHLER: beim gesamtnetto in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()

            ' ID 33 gets the same inversion: a checked cbgesamtsteuer gives "0".
            If cbgesamtsteuer.Checked = True Then
                nboollsbn = "0"
            Else
                nboollsbn = "1"
            End If
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 33 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3507:: gesamtsteuer in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3512:: FEHLER: beim gesamtsteuer in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()

            ' ID 34 is inverted the same way, from cbgesamtbetrag.
            If cbgesamtbetrag.Checked = True Then
                nboollsbn = "0"
            Else
                nboollsbn = "1"
            End If
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 34 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3536:: gesamtbetrag in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3541:: FEHLER: beim gesamtbetrag in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()

            If cbpreis.Checked = True Then
                nboollsbn = "0"
            Else
                nboollsbn = "1"
            End If
            ' The "0"/"1" written here to ID 35 lasts only until the gesamtpreisprozeile block
            ' further down reaches its cb statement. If that later block throws before its cb
            ' statement, this inverted value is what remains stored.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 35 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3565:: gesamtpreis pro zeile in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3570:: FEHLER: beim gesamtpreis pro zeile in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()

            If cbeinzelsteuer.Checked = True Then
                nboollsbn = "0"
            Else
                nboollsbn = "1"
            End If
            ' This is the last of the inverted rows. Every block after it that sets nboollsbn
            ' writes "1" for a checked box.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 36 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3594:: steuer pro zeile in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3599:: FEHLER: beim steuer pro zeile in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' From ID 43 on, the mapping is direct again: checked writes "1" and unchecked writes
            ' "0". This is the opposite of IDs 32 to 36.
            If CheckBox29.Checked = True Then
                nboollsbn = "1"
            Else
                nboollsbn = "0"
            End If
            ' For ID 43, cb is written before the three positions, so the checkbox state is kept
            ' even if a later statement of this block fails.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 43 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numvatx.Text & "'   where ID = 43 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numvaty.Text & "'   where ID = 43 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numvatgroesse.Text & "'   where ID = 43 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3632:: VAT in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3637:: FEHLER: beim VAT in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            If CheckBox30.Checked = True Then
                nboollsbn = "1"
            Else
                nboollsbn = "0"
            End If
            ' ID 44 follows the same direct mapping and the same order as ID 43, using CheckBox30
            ' and the numprojekt controls.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where ID = 44 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numprojektx.Text & "'   where ID = 44 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numprojekty.Text & "'   where ID = 44 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numprojektgroesse.Text & "'   where ID = 44 "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#3670:: Projektnummer in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3675:: FEHLER: beim Projektnummer in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' CheckBox31 decides both the stored flag and whether Label27 and leeresextratextfeld
            ' on Form1.Ucauftragzwei are visible.
            If CheckBox31.Checked = True Then
                nboollsbn = "1"
                ' The controls on Form1.Ucauftragzwei are shown or hidden before the database
                ' write. The screen therefore changes even when the UPDATE below fails.
                Form1.Ucauftragzwei.Label27.Visible = True
                Form1.Ucauftragzwei.leeresextratextfeld.Visible = True
            Else
                nboollsbn = "0"
                Form1.Ucauftragzwei.Label27.Visible = False
                Form1.Ucauftragzwei.leeresextratextfeld.Visible = False
            End If
            ' leeresextratextfeld, falz1 and falz2 store "1"/"0" in cb, not "True"/"False".
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where name = 'leeresextratextfeld' "
            cmd.ExecuteNonQuery()
            ' After cb, the row named 'leeresextratextfeld' receives x, y and size from the
            ' extratextfeld controls.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & extratextfeldx.Text & "'   where name = 'leeresextratextfeld' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & extratextfeldy.Text & "'   where name = 'leeresextratextfeld' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & extratextfeldgroesse.Text & "'   where name = 'leeresextratextfeld' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3713:: leeresextratextfeld in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3718:: FEHLER: beim leeresextratextfeld in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' CheckBox32 sets one flag that this block writes to both fold mark rows, so falz1 and
            ' falz2 always get the same cb value.
            If CheckBox32.Checked = True Then
                nboollsbn = "1"
            Else
                nboollsbn = "0"
            End If
            ' Both fold marks share one checkbox and one horizontal value. For these two rows lix
            ' receives Numfalz1y and Numfalz2y, and liy receives Numfalzx. This is the reverse of
            ' the lix/liy use in the other blocks.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where name = 'falz1' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & nboollsbn & "'   where name = 'falz2' "
            cmd.ExecuteNonQuery()

            ' The fold positions are taken from .Value, not .Text. The Decimal is therefore
            ' formatted with the current culture, as with the liy of ID 40.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numfalz1y.Value & "'   where name = 'falz1' "
            cmd.ExecuteNonQuery()

            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numfalz2y.Value & "'   where name = 'falz2' "
            cmd.ExecuteNonQuery()

            ' Numfalzx goes into the liy of both rows, so the two marks share that value and
            ' differ only in lix.
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numfalzx.Value & "'   where name = 'falz1' "
            cmd.ExecuteNonQuery()

            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numfalzx.Value & "'   where name = 'falz2' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3756:: Falzmarken in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3761:: FEHLER: beim Falzmarken in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try



        Try
            con.Open()


            ' The row fields pos, kategorie, artnr, menge, einzelpreissteuer and einzelpreis store
            ' lix, groesse and cb only; none of them gets a liy here.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numposx.Text & "'   where name = 'pos' "
            ' The pos row receives numposx, posgroesse and cbpos, in that order.
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & posgroesse.Text & "'   where name = 'pos' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbpos.Checked & "'   where name = 'pos' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3785:: POS in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3790:: FEHLER: beim POS in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' kategorie uses CheckBox27, a numbered checkbox among the mostly named ones used for
            ' the row fields.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & kategoriex.Text & "'   where name = 'kategorie' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & kategoriegroesse.Text & "'   where name = 'kategorie' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox27.Checked & "'   where name = 'kategorie' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3813:: kategorie in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3818:: FEHLER: beim kategorie in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' artnr uses CheckBox33, and its log messages share their codes with the kategorie and
            ' menge blocks.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & artnrx.Text & "'   where name = 'artnr' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & artnrgroesse.Text & "'   where name = 'artnr' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox33.Checked & "'   where name = 'artnr' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3813:: artnr in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3818:: FEHLER: beim artnr in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' menge takes nummengex, mengegroesse and cbmenge.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & nummengex.Text & "'   where name = 'menge' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & mengegroesse.Text & "'   where name = 'menge' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbmenge.Checked & "'   where name = 'menge' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3813:: Menge in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3818:: FEHLER: beim Menge in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' einzelpreissteuer takes its x from numeinzelsteuerx and its size from
            ' einzelsteuergroesse.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numeinzelsteuerx.Text & "'   where name = 'einzelpreissteuer' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & einzelsteuergroesse.Text & "'   where name = 'einzelpreissteuer' "
            cmd.ExecuteNonQuery()
            ' This row takes cbeinzelsteuer.Checked as "True"/"False". The ID 36 row stores the
            ' same checkbox inverted as "0"/"1", so the two rows hold opposite-looking values for
            ' one state.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbeinzelsteuer.Checked & "'   where name = 'einzelpreissteuer' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3841:: Einzelsteuer in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3846:: FEHLER: beim Einzelsteuer in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' The einzelpreis row uses numpreisx and preisgroesse. nureinzelpreis further down
            ' uses a different set: numeinzelpreisx, einzelpreisgroesse and cbeinzelpreis.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numpreisx.Text & "'   where name = 'einzelpreis' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & preisgroesse.Text & "'   where name = 'einzelpreis' "
            cmd.ExecuteNonQuery()
            ' The einzelpreis row gets cbpreis as "True"/"False", while ID 35 received the same
            ' checkbox inverted before being overwritten further down.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbpreis.Checked & "'   where name = 'einzelpreis' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3868:: Einzelpreis in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3873:: FEHLER: beim Einzelpreis in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' This block writes to the same ID 35 row as the cbpreis block above. It runs later,
            ' so its "True"/"False" from cbgesamtpreisprozeile replaces the inverted "0"/"1"
            ' written there. Swapping the two blocks would change which checkbox ends up stored
            ' for ID 35.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numgesamtpreisprozeilex.Text & "'   where ID = 35 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & gesamtpreisprozeilegroesse.Text & "'   where ID = 35 "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbgesamtpreisprozeile.Checked & "'   where ID = 35 "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3895:: Gesamtpreis pro Zeile in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3901:: FEHLER: beim Gesamtpreis pro Zeile in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' This row stores cb, groesse and liy but no lix.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbArtikeldatenbeschreibung.Checked & "'   where name = 'artikeldatenbeschreibung' "
            cmd.ExecuteNonQuery()
            ' groesse and liy are taken from .Value here, after cb. A failure on groesse leaves
            ' liy unchanged.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & artikelbeschreibunggroesse.Value & "'   where name = 'artikeldatenbeschreibung' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numartikelbeschreibungrandy.Value & "'   where name = 'artikeldatenbeschreibung' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3926:: Artikeldatenbeschreibung in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3931:: FEHLER: beim Artikeldatenbeschreibung in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' Both values are read from .Value and go into lix of their own rows, which are found
            ' by name.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numzeilenabstandx.Value & "'   where name = 'zeilenabstand' "
            cmd.ExecuteNonQuery()
            ' Two separate rows are written in one block. A failure on zeilenabstand also skips
            ' artikelanzahl.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numanzahlartikelx.Value & "'   where name = 'artikelanzahl' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#3951:: Zeilenabstand und artikelanzahl in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#3957:: FEHLER: beim Zeilenabstand und artikelanzahl in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' The frame row stores only its checkbox. No position or size is written.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbkompletterrahmen.Checked & "'   where name = 'rahmen' "
            cmd.ExecuteNonQuery()


            con.Close()
            If pw.debug = True Then
                log("F9#4044:: kompletter Rahmen in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4049:: FEHLER: beim kompletter Rahmen in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' The bottom line row puts numuntereliniex into lix and cbunterelinie into cb.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numuntereliniex.Value & "'   where name = 'rahmenunten' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbunterelinie.Checked & "'   where name = 'rahmenunten' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#4068:: untere Linie in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4073:: FEHLER: beim untere Linie in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' The end amount row receives its size from Numgroessezusammenrechnung.Value. Its bold
            ' flag goes into the fett column instead of cb.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & Numgroessezusammenrechnung.Value & "'   where name = 'schriftgroesseendbetrag' "
            cmd.ExecuteNonQuery()
            ' fett holds the Boolean as "True"/"False", like cb in most rows.
            cmd.CommandText = "update " & formulartabelle & " set fett = '" & cbfett.Checked & "'   where name = 'schriftgroesseendbetrag' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße Endbetrag in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim Schriftgröße Endbetrag in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' The einheit row receives groesse, lix and cb, in that order, all three from .Value
            ' or .Checked.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numeinheitgroesse.Value & "'   where name = 'einheit' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numeinheitx.Value & "'   where name = 'einheit' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbeinheit.Checked & "'   where name = 'einheit' "
            cmd.ExecuteNonQuery()
            con.Close()
            ' This block's messages repeat the text and codes of the Schriftgröße Endbetrag block
            ' above. In the log, an einheit entry cannot be told apart from that one.
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße Endbetrag in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim Schriftgröße Endbetrag in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' Only cb of the 'unterstreichen' row is written, from cbunterstreichen.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbunterstreichen.Checked & "'   where name = 'unterstreichen' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#4231:: Endbetrag unterstreichen in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4236:: FEHLER: beim Endbetrag unterstreichen in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' The unit text is free text, so it is bound as @text rather than concatenated.
            ExecuteWithText("update " & formulartabelle & " set text = @text   where name = 'einheittext' ", tbeinheittext.Text)

            ' The connection is closed only after the helper has returned and cleared its
            ' parameter.
            con.Close()
            If pw.debug = True Then
                log("F9#4231:: einheittext in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4236:: FEHLER: beim einheittext in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' groesse holds the thickness from numgesamtbruttounterstreichendicke here. cb comes
            ' from cbgesamtbruttounterstrichen, whose name is spelled differently from the row
            ' name.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numgesamtbruttounterstreichendicke.Value & "'   where name = 'gesamtbruttounterstreichen' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbgesamtbruttounterstrichen.Checked & "'   where name = 'gesamtbruttounterstreichen' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße gesamtbruttounterstreichen in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim gesamtbruttounterstreichen in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' Each extra line stores groesse and liy with its own checkbox; no lix is written for
            ' them.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numextraliniedicke1.Value & "'   where name = 'extralinie1' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numextralinievonoben1.Value & "'   where name = 'extralinie1' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbextralinie1.Checked & "'   where name = 'extralinie1' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße extralinie1 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim extralinie1 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' extralinie2 receives the same three columns: thickness, distance from the top and
            ' checkbox.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numextraliniedicke2.Value & "'   where name = 'extralinie2' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numextralinievonoben2.Value & "'   where name = 'extralinie2' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbextralinie2.Checked & "'   where name = 'extralinie2' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße extralinie2 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim extralinie2 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' extralinie3 follows the same pattern with its own numbered controls.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numextraliniedicke3.Value & "'   where name = 'extralinie3' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numextralinievonoben3.Value & "'   where name = 'extralinie3' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbextralinie3.Checked & "'   where name = 'extralinie3' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße extralinie3 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim extralinie3 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' extralinie4 is the last of the four line rows. Each row has its own controls,
            ' numbered 1 to 4.
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numextraliniedicke4.Value & "'   where name = 'extralinie4' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numextralinievonoben4.Value & "'   where name = 'extralinie4' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbextralinie4.Checked & "'   where name = 'extralinie4' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#4117:: Schriftgröße extralinie4 in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim extralinie4 in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' The dynamic row stores only cbdynamic.
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbdynamic.Checked & "'   where name = 'dynamic' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#4117::  Dynamisches Layout in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#4122:: FEHLER: beim Dynamisches Layout in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' mitarbeiter uses CheckBox34. Its messages say absname and reuse the codes of the ID
            ' 9 block.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & nummitarbeiterx.Text & "'   where name = 'mitarbeiter' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & nummitarbeitery.Text & "'   where name = 'mitarbeiter' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & mitarbeitergroesse.Text & "'   where name = 'mitarbeiter' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox34.Checked & "'   where name = 'mitarbeiter' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: absname in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim absname in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' empfaengertelefon takes its values from the numempfaengertelefon controls, with
            ' CheckBox35.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numempfaengertelefonx.Text & "'   where name = 'empfaengertelefon' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numempfaengertelefony.Text & "'   where name = 'empfaengertelefon' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numempfaengertelefongroesse.Text & "'   where name = 'empfaengertelefon' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox35.Checked & "'   where name = 'empfaengertelefon' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: empfaengertelefon in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim empfaengertelefon in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()


            ' empfaengermobil uses CheckBox36 and the numempfaengermobil controls.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numempfaengermobilx.Text & "'   where name = 'empfaengermobil' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & numempfaengermobily.Text & "'   where name = 'empfaengermobil' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numempfaengermobilgroesse.Text & "'   where name = 'empfaengermobil' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox36.Checked & "'   where name = 'empfaengermobil' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: empfaengermobil in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim empfaengermobil in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try

        Try
            con.Open()


            ' lochmarke receives lix, liy and cb but no groesse.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & Numlochx.Text & "'   where name = 'lochmarke' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set liy = '" & Numlochy.Text & "'   where name = 'lochmarke' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbloch.Checked & "'   where name = 'lochmarke' "
            cmd.ExecuteNonQuery()
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: Lochmarke in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim Lochmarke in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try


        Try
            con.Open()


            ' nureinzelpreis uses its own controls, separate from those of the einzelpreis row.
            cmd.CommandText = "update " & formulartabelle & " set lix = '" & numeinzelpreisx.Text & "'   where name = 'nureinzelpreis' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set groesse = '" & einzelpreisgroesse.Text & "'   where name = 'nureinzelpreis' "
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update " & formulartabelle & " set cb = '" & cbeinzelpreis.Checked & "'   where name = 'nureinzelpreis' "
            cmd.ExecuteNonQuery()

            con.Close()
            If pw.debug = True Then
                log("F9#2617:: nureinzelpreis in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim nureinzelpreis in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        Try
            con.Open()

            ' ExecuteScalar returns Nothing when the table has no 'empfaengervat' row. The INSERT
            ' then creates the row, with rex, rey and fett set to '0', so the first save on an
            ' older table adds the field.
            cmd.CommandText = "SELECT name" & " FROM " & formulartabelle & " WHERE name = 'empfaengervat'"
            ' ExecuteScalar returns the first column of the first matching row, here the name
            ' itself, or Nothing when no row matches. Checking first means the four UPDATEs below
            ' run only when a row exists. If the table held two empfaengervat rows, each UPDATE
            ' would change both.
            If cmd.ExecuteScalar() IsNot Nothing Then
                cmd.CommandText = "update " & formulartabelle & " set lix = '" & numempfaengervatx.Text & "'   where name = 'empfaengervat' "
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update " & formulartabelle & " set liy = '" & numempfaengervaty.Text & "'   where name = 'empfaengervat' "
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update " & formulartabelle & " set groesse = '" & numempfaengervatgroesse.Text & "'   where name = 'empfaengervat' "
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update " & formulartabelle & " set cb = '" & CheckBox_Empfaenger_VAT.Checked & "'   where name = 'empfaengervat' "
                cmd.ExecuteNonQuery()

            Else
                ' The insert path takes .Value from the numeric controls, while the update path
                ' takes .Text. Both end up as quoted text in the statement; the Decimal values are
                ' formatted with the current culture.
                cmd.CommandText = "insert into " & formulartabelle & " (name, lix, liy, rex, rey, fett, groesse, cb) values('empfaengervat','" & numempfaengervatx.Value & "', '" & numempfaengervaty.Value & "','0','0','0', '" & numempfaengervatgroesse.Value & "', '" & CheckBox_Empfaenger_VAT.Checked & "')"
                ' The INSERT sets all eight columns in one statement, so a new row gets its values
                ' together. The update branch writes them one statement at a time.
                cmd.ExecuteNonQuery()
            End If

            ' This Close is reached after either branch, so con is closed before the handler ends.
            con.Close()
            If pw.debug = True Then
                log("F9#2617:: empfaengervat in DB einstellungen aktualisiert")
            End If
        Catch ex As Exception
            con.Close()
            fehler = ex.Message
            If pw.debug = True Then
                log("F9#2622:: FEHLER: beim empfaengervat in DB einstellungen aktualisieren " & ex.Message)
            End If
        End Try
        ' This mysql branch has an empty body, so the path from here to the end is the same for
        ' every value of pw.sqlauswahl.
        If pw.sqlauswahl = "mysql" Then

        End If
        ' This DoEvents lets the UI process queued messages before the cursor is reset.
        System.Windows.Forms.Application.DoEvents()

        ' Restores the normal cursor after all blocks have run, whether or not any of them failed,
        ' since every failure is caught inside its own block.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' The message appears only when at least one block threw, and nothing is shown on success.
        ' It carries a single error: if both the ID 5 block and the einheittext block fail, only
        ' the einheittext message is shown, because fehler was overwritten.
        If fehler <> "" Then MsgBox("Das Layout wurde nicht vollständig gespeichert: " & fehler)
    End Sub

End Class
