Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient

Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    ' Form7.2.vb holds this control's edit and delete handlers, written against the grid name DGV.
    Private ReadOnly Property DGV As DataGridView
        Get
            Return auftragzweiDataGridView
        End Get
    End Property

    Private Sub ucuebersicht_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sAppPath = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        dbfile = sAppPath & "db.sdf"
        If pw.sqlauswahl = "mysql" Then
            Dim s As String = "Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";"
            con = New MySqlConnection(s)
            con2 = New MySqlConnection(s)
            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter
        Else
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
        End If
        cmd = con.CreateCommand
        cmd2 = con2.CreateCommand
        DateTimePicker10.Value = New Date(Now.Year, 1, 1)

        ' The type boxes and cbinfo come from the local row 4, where their CheckedChanged handlers store them; a box not stored yet is shown.
        Dim werte As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmdl = New SqlCeCommand("select * from einstellungen where ID = '4'", conl)
        Try
            conl.Open()
            reader = cmdl.ExecuteReader
            While reader.Read
                For i As Integer = 0 To reader.FieldCount - 1
                    werte(reader.GetName(i)) = reader(i).ToString
                Next
            End While
            reader.Close()
        Catch ex As Exception
        End Try
        conl.Close()
        Dim boxen() As CheckBox = {cbangebot, cbrechnung, cbgutschrift, cbbestellung, cblieferschein, cbkostenvoranschlag, cbauftragsbestätigung, cbmahnung}
        Dim spalten() As String = {"uc9an", "uc9rg", "uc9gu", "uc9be", "uc9li", "uc9ko", "uc9au", "uc9ma"}
        For i As Integer = 0 To 7
            boxen(i).Checked = Not werte.ContainsKey(spalten(i)) OrElse werte(spalten(i)) <> "False"
        Next
        cbinfo.Checked = werte.ContainsKey("y") AndAlso werte("y") = "True"
        reload()
        offenerg()

        ' Column widths as Form1 writes them to uc9.ini on closing, one per line.
        Try
            Using _fileReader As New IO.StreamReader(sAppPath & "uc9.ini", True)
                For i As Integer = 0 To auftragzweiDataGridView.ColumnCount - 1
                    auftragzweiDataGridView.Columns(i).Width = _fileReader.ReadLine()
                Next
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cbweitere_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbauftragsbestätigung.CheckedChanged, cbkostenvoranschlag.CheckedChanged, cblieferschein.CheckedChanged, cbmahnung.CheckedChanged
        reload()
        Dim spalte As String = If(sender Is cblieferschein, "uc9li", If(sender Is cbkostenvoranschlag, "uc9ko", If(sender Is cbauftragsbestätigung, "uc9au", "uc9ma")))
        conl = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
        cmdl = New SqlCeCommand("update einstellungen set " & spalte & " = @wert where ID = '4'", conl)
        cmdl.Parameters.AddWithValue("@wert", CStr(sender.Checked))
        Try
            conl.Open()
            cmdl.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conl.Close()
    End Sub

    ' A click on the "bezahlt" box of a row opens the payment panel for that document.
    Private Sub bezahlt_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles auftragzweiDataGridView.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex <> 0 Then Exit Sub
        DateTimePicker1.Value = Now
        ComboBox2.Text = "0"
        ComboBox2_SelectedIndexChanged(ComboBox2, EventArgs.Empty)
        Panel1.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Try
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@bezahlt", cbrgbezahlt.Checked)
            cmd.Parameters.AddWithValue("@bezahltmit", cbezahltper.Text)
            cmd.Parameters.AddWithValue("@datum", DateTimePicker1.Value)
            cmd.Parameters.AddWithValue("@rgnr", auftragzweiDataGridView.CurrentRow.Cells(1).Value.ToString)
            cmd.Parameters.AddWithValue("@art", auftragzweiDataGridView.CurrentRow.Cells(2).Value.ToString)
            con.Open()
            cmd.CommandText = "insert into auftragbezahlt (bezahlt, bezahltmit, datum, rgnr, art) values (@bezahlt, @bezahltmit, @datum, @rgnr, @art)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update auftragzwei set bezahlt = @bezahlt where rechnungsnummer = @rgnr AND art = @art"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        cmd.Parameters.Clear()
        con.Close()
        Panel1.Visible = False
        reload()
        offenerg()
    End Sub

    Private Sub LöschenToolStripMenuItem_Frage(ByVal sender As Object, ByVal e As EventArgs) Handles LöschenToolStripMenuItem.Click
        If MsgBox("Soll der ausgewählte Auftrag wirklich gelöscht werden?", MsgBoxStyle.YesNo, "Auftrag löschen?") = MsgBoxResult.Yes Then LöschenToolStripMenuItem_Click(sender, e)
    End Sub

    ' Printing goes through the order editor: load the document, then print it as it is stored, without saving.
    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DruckenToolStripMenuItem.Click
        ToolStripMenuItem1_Click(sender, e)
        If DGV.CurrentRow Is Nothing OrElse DGV.CurrentRow.Cells(2).Value Is Nothing Then Exit Sub
        Form1.Ucauftragzwei.ausdrucken()
    End Sub
End Class
