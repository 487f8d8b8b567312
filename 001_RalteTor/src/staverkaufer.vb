' Shows a seller statistics grid and lets the user print it, export it as an Excel XML
' spreadsheet, or mail it as CSV plus spreadsheet. Load reads settings row ID 4 from db.sdf next
' to the executable, then fills the shared command, connection, adapter and parameter fields with
' either SQL Server Compact or MySQL objects. The export handlers read DataGridView1 directly and
' write their files beside the executable. The mail handler reuses the cmd and con built by Load
' to look up the recipient, so it depends on Load having run.
Imports System.Xml
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Text
Imports System.Diagnostics

Public Class staverkaufer
  ''' <summary>
  ''' Typed as the provider-neutral System.Data.Common classes so Load can store either SqlCe or
  ''' MySql instances in the same fields.
  ''' </summary>
  Public parameters As System.Data.Common.DbParameter
  Public para2 As System.Data.Common.DbParameter
  Public cmd As System.Data.Common.DbCommand
  Public cmd3 As System.Data.Common.DbCommand
  Public reader As System.Data.Common.DbDataReader
  ''' <summary>
  ''' Reset by Load and by both export handlers; the export handlers finish by appending "db.sdf",
  ''' so afterwards it holds a file path rather than a directory.
  ''' </summary>
  Public sAppPath As String = "x"
  Public dbfile As String = "x"

  Public con As System.Data.Common.DbConnection
  Public myOleDbSelectCommand2 As System.Data.Common.DbCommand
  Public myOleDbDataAdapter2 As System.Data.Common.DbDataAdapter
  Public myOleDbSelectCommand As System.Data.Common.DbCommand
  Public myOleDbDataAdapter As System.Data.Common.DbDataAdapter
  Public myOleDbSelectCommand3 As System.Data.Common.DbCommand
  Public myOleDbDataAdapter3 As System.Data.Common.DbDataAdapter
  Public con2 As System.Data.Common.DbConnection
  Private tastatur As String = ""
  Public reader2 As System.Data.Common.DbDataReader
  Public cmd2 As System.Data.Common.DbCommand
  Public touch As Boolean = False
  ''' <summary>
  ''' Filled only from the settings row read in Load; it stays empty if that column is null or the
  ''' read fails.
  ''' </summary>
  Public lokaleid As String = ""
  ''' <summary>
  ''' The form caption plus a CR LF pair is stored in pw.ueberschrift before the grid itself is
  ''' passed to PrintDGV.Print_DataGridView.
  ''' </summary>
  Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
    pw.ueberschrift = Me.Text + Chr(13) + Chr(10)
    Call PrintDGV.Print_DataGridView(DataGridView1)
  End Sub
  ''' <summary>
  ''' Works in two phases: it first opens the local file to read the backend choice, then rebuilds
  ''' the shared database objects for that backend.
  ''' </summary>
  Private Sub staverkaufer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    ' Guarantees a trailing separator so plain concatenation forms file paths, e.g. "C:\App"
    ' becomes "C:\App\" and dbfile becomes "C:\App\db.sdf".
    If Not sAppPath.EndsWith("\") Then
      sAppPath = sAppPath & "\"
    End If

    dbfile = sAppPath & "db.sdf"


    ' The empty command only supplies its blank CommandText to the constructor that binds it to
    ' con; the real query text is set inside the Try.
    cmd = New SqlCeCommand

    con = New SqlCeConnection("Data Source=" & dbfile + " ; Database Password='<DB_PASSWORD>'")

    cmd = New SqlCeCommand(cmd.CommandText, con)
    Try
      Application.DoEvents()
      cmd.CommandText = "select * from einstellungen where ID = '4'"
      con.Open()
      reader = cmd.ExecuteReader()
      ' If several rows match, each non-null value overwrites the previous one, so the last row
      ' wins.
      While reader.Read()

        If Not IsDBNull(reader("sqlauswahl")) Then
          pw.sqlauswahl = reader("sqlauswahl")
        End If


        If Not IsDBNull(reader("lokaleid")) Then
          lokaleid = reader("lokaleid")
        End If
      End While
      reader.Close()
      con.Close()

    Catch ex As Exception
      con.Close()
      If reader IsNot Nothing Then
        reader.Close()
      End If
    End Try

    ' Exact, case-sensitive comparison; a value such as "MySQL" matches neither branch.
    If pw.sqlauswahl = "sqlce" Then
      cmd = New SqlCeCommand


      con = New SqlCeConnection("Data Source=" & dbfile + " ; Database Password='<DB_PASSWORD>'")


      cmd = New SqlCeCommand(cmd.CommandText, con)
      cmd2 = New SqlCeCommand


      ' A second connection to the same file, so cmd2 does not share con.
      con2 = New SqlCeConnection("Data Source=" & dbfile + " ; Database Password='<DB_PASSWORD>'")


      cmd2 = New SqlCeCommand(cmd2.CommandText, con2)


      myOleDbSelectCommand2 = New SqlCeCommand
      myOleDbDataAdapter2 = New SqlCeDataAdapter

      myOleDbSelectCommand = New SqlCeCommand
      myOleDbDataAdapter = New SqlCeDataAdapter
      myOleDbSelectCommand3 = New SqlCeCommand
      myOleDbDataAdapter3 = New SqlCeDataAdapter


      cmd.Connection = con
      parameters = New SqlCeParameter
      para2 = New SqlCeParameter
    ElseIf pw.sqlauswahl = "mysql" Then
      cmd = New MySql.Data.MySqlClient.MySqlCommand

      ' Every part of the connection string comes from pw fields, concatenated as-is into
      ' key=value pairs separated by semicolons.
      con = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")


      cmd = New MySql.Data.MySqlClient.MySqlCommand(cmd.CommandText, con)
      cmd2 = New MySql.Data.MySqlClient.MySqlCommand


      con2 = New MySql.Data.MySqlClient.MySqlConnection("Data Source=" + pw.sqlserver + ";UID=" + pw.sqluid + ";Pwd=" + pw.sqlpasswort + ";Port=" + pw.sqlport + ";Protocol=" + pw.sqlprotocol + ";SslMode=" + pw.sqlsslmode + ";Connection Timeout=" + pw.sqltimeout + ";Database=" + pw.sqldb + ";")

      cmd2 = New MySql.Data.MySqlClient.MySqlCommand(cmd2.CommandText, con2)


      myOleDbSelectCommand2 = New MySql.Data.MySqlClient.MySqlCommand
      myOleDbDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter

      myOleDbSelectCommand = New MySql.Data.MySqlClient.MySqlCommand
      myOleDbDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
      myOleDbSelectCommand3 = New MySql.Data.MySqlClient.MySqlCommand
      myOleDbDataAdapter3 = New MySql.Data.MySqlClient.MySqlDataAdapter


      cmd.Connection = con
      parameters = New MySql.Data.MySqlClient.MySqlParameter
      para2 = New MySql.Data.MySqlClient.MySqlParameter
    End If
  End Sub

  ''' <summary>
  ''' Writes the grid as a SpreadsheetML workbook beside the executable and then asks the shell to
  ''' open it.
  ''' </summary>
  Private Sub AnExcelSendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnExcelSendenToolStripMenuItem.Click

    Dim strdatei As String = ""

    sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    If Not sAppPath.EndsWith("\") Then
      sAppPath = sAppPath & "\"
    End If

    ' The CSV left by an earlier mail run is removed here too, even though this handler writes
    ' only the .xls file.
    strdatei = sAppPath & "statistikverkaufer.txt"

    Dim xmldatei As String = sAppPath + "statistikverkaufer.xls"

    sAppPath = sAppPath & "db.sdf"

    ' Delete errors are ignored. If the workbook is still open elsewhere, deletion fails and the
    ' StreamWriter below throws instead.
    Try
      If File.Exists(strdatei) Then
        System.IO.File.Delete(strdatei)
      End If
    Catch ex As Exception

    End Try

    Try
      If File.Exists(xmldatei) Then
        System.IO.File.Delete(xmldatei)
      End If
    Catch ex As Exception

    End Try


    Dim zellinhalt As String = ""

    ' False overwrites any existing file. The default UTF-8 encoding matches the XML declaration,
    ' which names no encoding.
    Dim xmldat As New StreamWriter(xmldatei, False)
    xmldat.WriteLine("<?xml version=""1.0""?>")
    xmldat.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
    xmldat.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
    xmldat.WriteLine("    <ss:Styles>")
    xmldat.WriteLine("        <ss:Style ss:ID=""1"">")
    xmldat.WriteLine("           <ss:Font ss:Bold=""1""/>")
    xmldat.WriteLine("        </ss:Style>")
    xmldat.WriteLine("    </ss:Styles>")
    xmldat.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
    xmldat.WriteLine("        <ss:Table>")
    ' One Column element per grid column in index order, hidden columns included, each carrying
    ' the grid width value.
    For i As Integer = 0 To DataGridView1.Columns.Count - 1
      xmldat.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(i).Width)
    Next

    xmldat.WriteLine("            <ss:Row ss:StyleID=""1"">")

    For i As Integer = 0 To DataGridView1.Columns.Count - 1
      xmldat.WriteLine("                <ss:Cell>")
      ' Headers are escaped, so a header such as "A&B" is written as "A&amp;B".
      xmldat.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(DataGridView1.Columns(i).HeaderText)))
      xmldat.WriteLine("                </ss:Cell>")
    Next
    xmldat.WriteLine("            </ss:Row>")
    ' RowCount includes the new-row placeholder when the grid offers one; its cells are Nothing
    ' and come out as empty strings through the catch below.
    For i As Integer = 0 To DataGridView1.RowCount - 1
      xmldat.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(i).Height))
      For j As Integer = 0 To DataGridView1.Columns.Count - 1

        xmldat.WriteLine("                <ss:Cell>")

        Try
          ' A Nothing value makes ToString throw, which is how empty cells become "".
          zellinhalt = DataGridView1(j, i).Value.ToString
        Catch ex As Exception
          zellinhalt = ""
        End Try


        ' Every cell is typed String, so numbers arrive in the spreadsheet as text.
        xmldat.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(zellinhalt)))
        xmldat.WriteLine("                </ss:Cell>")

      Next
      xmldat.WriteLine("            </ss:Row>")
    Next
    xmldat.WriteLine("        </ss:Table>")
    xmldat.WriteLine("    </ss:Worksheet>")
    xmldat.WriteLine("</ss:Workbook>")

    xmldat.Close()

    ' The .xls file is opened through its file association; if nothing can open it, the error is
    ' silently dropped.
    Try
      Dim info As New ProcessStartInfo
      info.FileName = xmldatei
      Dim process As New Process()
      process.StartInfo = info
      process.Start()
    Catch ex As Exception

    End Try


  End Sub

  ''' <summary>
  ''' Builds both a semicolon CSV and the same workbook as the Excel handler, reads the recipient
  ''' from settings, and hands both files to SendFileTo.MAPI.
  ''' </summary>
  Private Sub PerEmailVersendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerEmailVersendenToolStripMenuItem.Click
    Dim strdatei As String = ""

    sAppPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    If Not sAppPath.EndsWith("\") Then
      sAppPath = sAppPath & "\"
    End If

    strdatei = sAppPath & "statistikverkaufer.txt"

    Dim xmldatei As String = sAppPath + "statistikverkaufer.xls"

    sAppPath = sAppPath & "db.sdf"

    Try
      If File.Exists(strdatei) Then
        System.IO.File.Delete(strdatei)
      End If
    Catch ex As Exception

    End Try

    Try
      If File.Exists(xmldatei) Then
        System.IO.File.Delete(xmldatei)
      End If
    Catch ex As Exception

    End Try

    Application.DoEvents()


    ' Opened in append mode, but the file was deleted just above, so it normally starts empty; if
    ' the deletion failed, the new rows follow the old content.
    Dim strVKV As New System.IO.StreamWriter(strdatei, True, System.Text.Encoding.UTF8)
    Try


    ' Each field is quoted and separated by semicolons, and the header names fix the seven-column
    ' order.
    strVKV.WriteLine("""Artikel"";""Artikelnummer"";""Netto"";""Brutto"";""EK"";""Anzahl"";""Gewinn""")


    Dim artikel As String = ""
    Dim artnummer As String = ""
    Dim netto As String = ""
    Dim brutto As String = ""
    Dim ek As String = ""
    Dim anzahl As String = ""
    Dim gewinn As String = ""

    For i As Integer = 0 To DataGridView1.RowCount - 1

      ' Cells are read by column index, not display order, so the CSV keeps the designer order
      ' even after the user drags columns. An empty cell is written as an empty string.
      artikel = Convert.ToString(DataGridView1.Rows(i).Cells(0).Value)
      artnummer = Convert.ToString(DataGridView1.Rows(i).Cells(1).Value)
      netto = Convert.ToString(DataGridView1.Rows(i).Cells(2).Value)
      brutto = Convert.ToString(DataGridView1.Rows(i).Cells(3).Value)
      ek = Convert.ToString(DataGridView1.Rows(i).Cells(4).Value)
      anzahl = Convert.ToString(DataGridView1.Rows(i).Cells(5).Value)
      gewinn = Convert.ToString(DataGridView1.Rows(i).Cells(6).Value)
      ' Only artikel and artnummer have embedded quotes doubled, e.g. Brett 2" becomes "Brett
      ' 2"""; the numeric columns are written unchanged. The grid must have at least seven columns
      ' or the Cells lookup throws.
      strVKV.WriteLine("""" + artikel.Replace("""", """""") + """;""" + artnummer.Replace("""", """""") + """;""" + netto + """;""" + brutto + """;""" + ek + """;""" + anzahl + """;""" + gewinn + """")

    Next

    Finally
      ' Closes the CSV even if a row fails, while the exception still leaves the handler.
      strVKV.Close()
    End Try


    Dim zellinhalt As String = ""

    Dim xmldat As New StreamWriter(xmldatei, False)
    xmldat.WriteLine("<?xml version=""1.0""?>")
    xmldat.WriteLine("<?mso-application progid=""Excel.Sheet""?>")
    xmldat.WriteLine("<ss:Workbook xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
    xmldat.WriteLine("    <ss:Styles>")
    xmldat.WriteLine("        <ss:Style ss:ID=""1"">")
    xmldat.WriteLine("           <ss:Font ss:Bold=""1""/>")
    xmldat.WriteLine("        </ss:Style>")
    xmldat.WriteLine("    </ss:Styles>")
    xmldat.WriteLine("    <ss:Worksheet ss:Name=""Sheet1"">")
    xmldat.WriteLine("        <ss:Table>")
    For i As Integer = 0 To DataGridView1.Columns.Count - 1
      xmldat.WriteLine("            <ss:Column ss:Width=""{0}""/>", DataGridView1.Columns(i).Width)
    Next
    xmldat.WriteLine("            <ss:Row ss:StyleID=""1"">")
    For i As Integer = 0 To DataGridView1.Columns.Count - 1
      xmldat.WriteLine("                <ss:Cell>")
      xmldat.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", DataGridView1.Columns(i).HeaderText))
      xmldat.WriteLine("                </ss:Cell>")
    Next
    xmldat.WriteLine("            </ss:Row>")
    For i As Integer = 0 To DataGridView1.RowCount - 1
      xmldat.WriteLine(String.Format("            <ss:Row ss:Height =""{0}"">", DataGridView1.Rows(i).Height))
      For j As Integer = 0 To DataGridView1.Columns.Count - 1
        xmldat.WriteLine("                <ss:Cell>")

        Try
          zellinhalt = DataGridView1(j, i).Value.ToString
        Catch ex As Exception
          zellinhalt = ""
        End Try

        xmldat.WriteLine(String.Format("                   <ss:Data ss:Type=""String"">{0}</ss:Data>", System.Security.SecurityElement.Escape(zellinhalt)))
        xmldat.WriteLine("                </ss:Cell>")
      Next
      xmldat.WriteLine("            </ss:Row>")
    Next
    xmldat.WriteLine("        </ss:Table>")
    xmldat.WriteLine("    </ss:Worksheet>")
    xmldat.WriteLine("</ss:Workbook>")

    xmldat.Close()

    Dim Empfaenger As String = ""

    ' Depends on the cmd and con created in Load. If the column is null or the query fails,
    ' Empfaenger stays empty and the mail still opens with no recipient.
    Try
      con.Open()
      cmd.CommandText = "select * from einstellungen where ID = '4'"

      reader = cmd.ExecuteReader()
      While reader.Read()

        If Not IsDBNull(reader("kboemailsteuerberater")) Then
          Empfaenger = reader("kboemailsteuerberater")
        End If

      End While
      reader.Close()
      con.Close()

    Catch ex As Exception
      con.Close()
      If reader IsNot Nothing Then
        reader.Close()
      End If
    End Try

    ' Both files are attached, together with the subject "Auswertung" and a fixed German body
    ' whose CR LF pairs form the blank lines.
    Dim CSend As SendFileTo.MAPI = New SendFileTo.MAPI()
    CSend.AddAttachment(strdatei)
    CSend.AddAttachment(xmldatei)
    CSend.AddRecipientTo(Empfaenger)
    CSend.SendMailPopup("Auswertung", "Sehr geehrte Damen und Herren, " + Chr(13) + Chr(10) + Chr(13) + Chr(10) + " anbei die Auswertung der Verkäuferstatistik." + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "mit freundlichen Grüßen")
  End Sub
End Class
