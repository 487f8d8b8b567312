' Copies the field layout of one document form into another: the form chosen in cbformularauswahl
' is the source, and the form chosen in cbkopie is the target. The source name is first turned
' into its table name. Only the target's branch then runs: it clears the target table and refills
' it with an INSERT … SELECT from the source table. All database work goes through the form-level
' con and cmd. Each delete and insert opens and closes con itself, so con is closed between the
' steps.
Imports System.Data.Common
Imports System.IO
Imports System.Reflection
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing happens when source and target are the same form, so a table is never deleted and
    ''' then refilled from itself. Any pick outside the eight known names stops before the database
    ''' is touched.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Everything else depends on this guard. Because of it, the equality checks inside each
        ' target branch below can never be true when they are reached.
        If Not cbkopie.Text = cbformularauswahl.Text Then
            ' The wait cursor is restored at the end and on the unknown-source exit. DoEvents lets
            ' the cursor change show before the work starts.
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            ' The application folder gets a trailing backslash so that appending the file name
            ' gives a proper path, for example "C:\App" becomes "C:\App\db.sdf". dbfile is only
            ' assigned in this handler.
            sAppPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
            If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
            dbfile = sAppPath & "db.sdf"
            ' This is the source table name. It is joined straight into the INSERT text below, so
            ' it must only ever be one of the fixed names set here, never free user text.
            Dim ftabelle As String = ""
            If cbformularauswahl.Text = "Rechnung" Then
                ftabelle = "formular"
            End If
            If cbformularauswahl.Text = "Angebot" Then
                ftabelle = "formularangebot"
            End If
            If cbformularauswahl.Text = "Gutschrift" Then
                ftabelle = "formulargutschrift"
            End If
            If cbformularauswahl.Text = "Bestellung" Then
                ftabelle = "formularbestellung"
            End If
            If cbformularauswahl.Text = "Lieferschein" Then
                ftabelle = "formularlieferschein"
            End If
            If cbformularauswahl.Text = "Kostenvoranschlag" Then
                ftabelle = "formularkostenvoranschlag"
            End If
            If cbformularauswahl.Text = "Auftragsbestätigung" Then
                ftabelle = "formularauftragsbestaetigung"
            End If
            If cbformularauswahl.Text = "Mahnung" Then
                ftabelle = "formularmahnung"
            End If
            ' If the source text matched none of the eight names, ftabelle stays empty. The
            ' handler then resets the cursor and leaves, since the SELECT would have no table to
            ' read.
            If ftabelle = "" Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' The eight target branches have the same shape and differ only in the target table.
            ' cbkopie.Text can equal at most one literal, so at most one branch runs. If it
            ' matches none, nothing is copied and the cursor is just restored.
            If cbkopie.Text = "Rechnung" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                ' Button1's Click handler runs synchronously here, before the target table is
                ' changed. DoEvents then processes any pending UI messages.
                Button1.PerformClick()
                Application.DoEvents()
                ' The delete empties the whole target table with no WHERE clause. Its failure is
                ' only shown in a message box, and the insert below still runs afterwards.
                Try
                    cmd.CommandText = "delete from formular "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                ' The insert gives no column list, so the target table's columns must match this
                ' select list in count, order and compatible types. Otherwise the statement fails
                ' and only the message box reports it.
                Try
                    con.Open()
                    ' Example: source "Angebot" and target "Rechnung" give "insert into formular
                    ' select … FROM formularangebot". The Rechnung layout then becomes a
                    ' row-for-row copy of the Angebot layout, with the same id values.
                    Dim insert As String = "insert into formular select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            ' This branch makes the Gutschrift table formulargutschrift a copy of the source. It
            ' follows the same delete-then-insert steps as the Rechnung branch.
            If cbkopie.Text = "Gutschrift" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formulargutschrift "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formulargutschrift select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            ' The target here is formularangebot. If Angebot were also the source, the outer guard
            ' would already have skipped the whole handler.
            If cbkopie.Text = "Angebot" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formularangebot "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formularangebot select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            If cbkopie.Text = "Bestellung" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formularbestellung "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formularbestellung select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            ' The target here is formularlieferschein. The source table is still the ftabelle
            ' chosen from cbformularauswahl.
            If cbkopie.Text = "Lieferschein" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formularlieferschein "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formularlieferschein select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            If cbkopie.Text = "Kostenvoranschlag" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formularkostenvoranschlag "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formularkostenvoranschlag select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            ' The displayed name contains "ä", but the table name is spelled "ae". Both this
            ' literal and the source mapping above must keep that exact spelling.
            If cbkopie.Text = "Auftragsbestätigung" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formularauftragsbestaetigung "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formularauftragsbestaetigung select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            Application.DoEvents()
            ' Mahnung is the last target checked. A source of "Mahnung" reads from formularmahnung
            ' through the same ftabelle mapping.
            If cbkopie.Text = "Mahnung" Then
                If cbformularauswahl.Text = cbkopie.Text Then
                    Exit Sub
                End If
                Button1.PerformClick()
                Application.DoEvents()
                Try
                    cmd.CommandText = "delete from formularmahnung "
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
                Application.DoEvents()
                Try
                    con.Open()
                    Dim insert As String = "insert into formularmahnung select id,name,lix,liy,rex,rey,fett,groesse,cb,text FROM " & ftabelle & " "
                    cmd.CommandText = insert
                    cmd.ExecuteNonQuery()
                    con.Close()
                Catch ex As Exception
                    con.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            ' The cursor is restored only on this normal path and on the unknown-source exit. The
            ' inner Exit Sub lines cannot be reached because of the outer guard.
            Application.DoEvents()
            Me.Cursor = Cursors.Default
        End If
    End Sub
End Class
