' Category picker dialog: on load it builds a SQL CE or MySQL command and connection according to
' pw.sqlauswahl and fills ComboBox1 from the kategorie table. Load must run before the OK button,
' because Button1 uses the cmd and con that Load creates. Confirming writes the choice to
' pw.warengruppeauswahl, falling back to "ohne Kategorie" when the box is empty. A typed name not
' yet in the table is inserted, and the category lists of four other forms are refilled. Both
' confirming and closing clear pw.pause.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient


''' <summary>
''' The form's data access is exposed as public fields typed on the common Db base classes, so one
''' code path serves both providers.
''' </summary>
Public Class warengruppeauswahl
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
    ''' <summary>
    ''' dbfile is only initialised to "x" here; Load uses whatever it holds at that time as the SQL
    ''' CE data source.
    ''' </summary>
    Public sAppPath As String = "x"
    Public dbfile As String = "x"
    Public con As DbConnection
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter

    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter

    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter


    Public con2 As DbConnection
    Public reader2 As DbDataReader
    Public cmd2 As DbCommand

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The choice is recorded before the database check, so it stays set even if the later
        ' steps exit early.
        If ComboBox1.Text = "" Then
            pw.warengruppeauswahl = "ohne Kategorie"
        Else
            pw.warengruppeauswahl = ComboBox1.Text
        End If
        Dim anzahl As Integer = 0
        Try
            Dim sWarengruppe As String = ""
            cmd.CommandText = "select kategorie from kategorie "
            con.Open()
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("kategorie")) Then
                    sWarengruppe = reader("kategorie")
                End If

                ' sWarengruppe keeps its last value across a NULL row, so such a row right after a
                ' match counts again; only zero versus non-zero matters below.
                If sWarengruppe = ComboBox1.Text Then
                    anzahl = anzahl + 1
                End If
            Loop
            reader.Close()
            con.Close()
        Catch ex As Exception
            Try
                reader.Close()
            Catch ex2 As Exception

            End Try
            Try
                con.Close()
            Catch ex2 As Exception

            End Try
            ' On a read failure the form stays open, and pw.pause is not reset by this path.
            Exit Sub
        End Try
        ' This local shadows the sAppPath field; it is used only to build the image path for a new
        ' category.
        Dim sAppPath As String = ""
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        If (Not sAppPath.EndsWith("\")) Then
            sAppPath = sAppPath & "\"
        End If

        ' Inserts only when the typed text is non-empty and no existing row matched it exactly.
        If anzahl = 0 AndAlso ComboBox1.Text <> "" Then

            Try
                con.Open()
                cmd.Parameters.Clear()
                cmd.CommandText = "insert into kategorie (kategorie, kategoriebild) values (@kategorie , @kategoriebild ) "
                Dim pKategorie As DbParameter = cmd.CreateParameter()
                pKategorie.ParameterName = "@kategorie"
                pKategorie.Value = ComboBox1.Text
                cmd.Parameters.Add(pKategorie)
                Dim pBild As DbParameter = cmd.CreateParameter()
                pBild.ParameterName = "@kategoriebild"
                ' The stored image is the absolute path of kat.png in the executable's folder.
                pBild.Value = sAppPath & "kat.png"
                cmd.Parameters.Add(pBild)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                con.Close()
            Catch ex As Exception
                cmd.Parameters.Clear()
                con.Close()
                MessageBox.Show(ex.Message)
                ' If the insert fails, the message is shown and the dialog stays open, with the
                ' lists in other forms untouched.
                Exit Sub
            End Try

            ' The four category lists in other forms are refilled from the table so they show the
            ' new entry.
            Kategorien.cbkat.Items.Clear()
            Form1.Ucartikelverwaltung2.cbkat.Items.Clear()
            Kategorien.cbkatumb.Items.Clear()
            Form1.Ucauftragzwei.cbwarengruppe.Items.Clear()

            Try
                cmd.CommandText = "select kategorie from kategorie "
                con.Open()
                reader = cmd.ExecuteReader()
                ' Each non-null name is added to all four lists in the order the table returns
                ' them, so they end up identical.
                Do While reader.Read()
                    If Not IsDBNull(reader("kategorie")) Then
                        Kategorien.cbkat.Items.Add(reader("kategorie"))
                        Kategorien.cbkatumb.Items.Add(reader("kategorie"))
                        Form1.Ucartikelverwaltung2.cbkat.Items.Add(reader("kategorie"))
                        Form1.Ucauftragzwei.cbwarengruppe.Items.Add(reader("kategorie"))
                    End If
                Loop
                reader.Close()
                con.Close()
            Catch ex As Exception
                reader.Close()
                con.Close()
            End Try

        End If
        ' FormClosing clears pw.pause as well, so the flag ends up false however the dialog is
        ' closed.
        pw.pause = False

        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' A list selection updates the choice at once; typed text reaches pw.warengruppeauswahl
        ' only through Button1.
        pw.warengruppeauswahl = ComboBox1.Text
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        ' Clearing the box reverts the choice to the "ohne Kategorie" placeholder.
        If ComboBox1.Text = "" Then
            pw.warengruppeauswahl = "ohne Kategorie"
        End If

    End Sub

    Private Sub warengruppeauswahl_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pw.pause = False
    End Sub

    Private Sub warengruppeauswahl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than "sqlce" or "mysql" leaves cmd and con unset; opening then throws
        ' inside the Try below, and the list stays empty.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            ' The command is recreated around con, taking its text from the blank command created
            ' just before.
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='DB_PASSWORD'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter

            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter

            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter

            cmd.Connection = con
            parameters = New SqlCeParameter()
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            ' The MySQL connection string is assembled from the server, credential, port,
            ' protocol, SSL, timeout and database settings held in pw.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)

            cmd2 = New MySqlCommand
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd2 = New MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySqlCommand
            myOleDbDataAdapter2 = New MySqlDataAdapter

            myOleDbSelectCommand = New MySqlCommand
            myOleDbDataAdapter = New MySqlDataAdapter

            myOleDbSelectCommand3 = New MySqlCommand
            myOleDbDataAdapter3 = New MySqlDataAdapter

            cmd.Connection = con
            parameters = New MySqlParameter()
        End If

        ' The list is cleared before loading, so reopening the form does not duplicate entries.
        ComboBox1.Items.Clear()
        Try
            con.Open()
            cmd.CommandText = "select kategorie from kategorie "
            reader = cmd.ExecuteReader()
            Do While reader.Read()
                If Not IsDBNull(reader("kategorie")) Then
                    ComboBox1.Items.Add(reader("kategorie"))

                End If
            Loop
            reader.Close()
            con.Close()

        Catch ex As Exception
            Try
                reader.Close()
            Catch ex2 As Exception

            End Try
            Try
                con.Close()
            Catch ex2 As Exception

            End Try

            ' A failed load leaves ComboBox1 empty but the dialog usable, since Button1 accepts
            ' free text.
            Exit Sub
        End Try

    End Sub
End Class
