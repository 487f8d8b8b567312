' Loads and saves one settings row (ID 4 of table einstellungen), which holds a country format and
' three tax rates. On load, the code first reads sqlauswahl from the local SQL CE file db.sdf into
' pw.sqlauswahl. It then builds provider-specific commands and connections, either SQL CE or
' MySQL, into the shared Db-typed fields. Finally it reads the row into the text boxes. The save
' button reuses the cmd and con created during Load, so Load must run first. It issues four
' parameterized UPDATEs and then rebuilds the tax combo boxes on two Form1 controls.
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports MySql.Data.MySqlClient
Public Class weitereeinstellungen
    ''' <summary>
    ''' These fields are typed as the provider-neutral Db base classes, so Load and Button1_Click
    ''' run the same code whichever provider Load picks. Load assigns them and the save handler
    ''' reuses them.
    ''' </summary>
    Public parameters As DbParameter
    Public cmd As DbCommand
    Public reader As DbDataReader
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
    Private Sub weitereeinstellungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the folder of the running assembly and appends a backslash when one is missing, so
        ' the concatenation below yields a path such as C:\App plus \db.sdf.
        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\"c) Then
            sAppPath &= "\"c
        End If
        dbfile = sAppPath & "db.sdf"

        cmd = New SqlCeCommand()
        con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'")
        cmd = New SqlCeCommand(cmd.CommandText, con)
        ' This first read always goes to the local SQL CE file to learn which backend to use. Any
        ' error here is swallowed without a message, and pw.sqlauswahl keeps whatever value it
        ' held before.
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()

            reader = cmd.ExecuteReader()
            ' If several rows match, the last non-null sqlauswahl wins.
            While reader.Read
                If IsDBNull(reader("sqlauswahl")) = False Then
                    pw.sqlauswahl = CStr(reader("sqlauswahl"))
                End If

            End While

            reader.Close()
            con.Close()
        Catch ex As Exception

            con.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' Only the exact strings "sqlce" and "mysql" select a branch. For any other value, cmd and
        ' con from the first block stay in place, so the settings query below and later saves go
        ' to the local file.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand()
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'")
            cmd = New SqlCeCommand(cmd.CommandText, con)
            cmd2 = New SqlCeCommand()
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<db-password>'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)
            myOleDbSelectCommand2 = New SqlCeCommand()
            myOleDbDataAdapter2 = New SqlCeDataAdapter()
            myOleDbSelectCommand = New SqlCeCommand()
            myOleDbDataAdapter = New SqlCeDataAdapter()
            myOleDbSelectCommand3 = New SqlCeCommand()
            myOleDbDataAdapter3 = New SqlCeDataAdapter()
            cmd.Connection = con
            parameters = New SqlCeParameter()

        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand()
            ' The MySQL connection string is assembled entirely from pw fields. cmd2 and con2 get
            ' an identical second connection.
            con = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")
            cmd = New MySqlCommand(cmd.CommandText, con)
            cmd2 = New MySqlCommand()
            con2 = New MySqlConnection("Data Source=" & pw.sqlserver & ";UID=" & pw.sqluid & ";Pwd=" & pw.sqlpasswort & ";Port=" & pw.sqlport & ";Protocol=" & pw.sqlprotocol & ";SslMode=" & pw.sqlsslmode & ";Connection Timeout=" & pw.sqltimeout & ";Database=" & pw.sqldb & ";")

            cmd2 = New MySqlCommand(cmd2.CommandText, con2)

            myOleDbSelectCommand2 = New MySqlCommand()
            myOleDbDataAdapter2 = New MySqlDataAdapter()
            myOleDbSelectCommand = New MySqlCommand()
            myOleDbDataAdapter = New MySqlDataAdapter()
            myOleDbSelectCommand3 = New MySqlCommand()
            myOleDbDataAdapter3 = New MySqlDataAdapter()

            cmd.Connection = con
            parameters = New MySqlParameter()

        End If


        ' This second read fills the text boxes. A null column leaves that box's previous text
        ' unchanged, and errors are shown to the user instead of being swallowed.
        Try
            Application.DoEvents()
            cmd.CommandText = "select * from einstellungen where ID = 4"
            con.Open()

            reader = cmd.ExecuteReader()

            While reader.Read
                If IsDBNull(reader("landesformat")) = False Then
                    tbland.Text = CStr(reader("landesformat"))
                End If
                If IsDBNull(reader("steuersatz1")) = False Then
                    tbsteuer1.Text = CStr(reader("steuersatz1"))
                End If
                If IsDBNull(reader("steuersatz2")) = False Then
                    tbsteuer2.Text = CStr(reader("steuersatz2"))
                End If
                If IsDBNull(reader("steuersatz3")) = False Then
                    tbsteuer3.Text = CStr(reader("steuersatz3"))
                End If
            End While

            reader.Close()
            con.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
            If reader IsNot Nothing Then reader.Close()
            con.Close()
        End Try
    End Sub

    Private Sub SetzeWert(wert As String)
        cmd.Parameters.Clear()
        Dim p As DbParameter = cmd.CreateParameter()
        p.ParameterName = "@wert"
        p.Value = wert
        cmd.Parameters.Add(p)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'speichern

        sAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If Not sAppPath.EndsWith("\"c) Then
            sAppPath &= "\"c
        End If
        dbfile = sAppPath & "db.sdf"
        ' Empty tax boxes are written as "0", so both the stored value and the combo box entries
        ' below receive "0" rather than nothing.
        If tbsteuer1.Text = "" Then
            tbsteuer1.Text = "0"
        End If
        If tbsteuer2.Text = "" Then
            tbsteuer2.Text = "0"
        End If
        If tbsteuer3.Text = "" Then
            tbsteuer3.Text = "0"
        End If
        ' Depends on con and cmd created in Load. The four UPDATEs run one after another on the
        ' same open connection and command.
        Try
            con.Open()

            cmd.CommandText = "UPDATE einstellungen SET steuersatz1 = @wert   where ID = 4 "
            SetzeWert(tbsteuer1.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE einstellungen SET steuersatz2 = @wert   where ID = 4 "
            SetzeWert(tbsteuer2.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE einstellungen SET steuersatz3 = @wert   where ID = 4 "
            SetzeWert(tbsteuer3.Text)
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE einstellungen SET landesformat = @wert   where ID = 4 "
            SetzeWert(tbland.Text)
            ' Only the row count of the last UPDATE decides the confirmation. If row 4 does not
            ' exist, every UPDATE affects zero rows, and neither a message nor an error appears.
            If cmd.ExecuteNonQuery() > 0 Then
                MsgBox("Einstellungen wurden festgelegt.")
            End If
            cmd.Parameters.Clear()

            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        ' Runs after the Try block even if saving failed. Each combo box is rebuilt as the three
        ' text box rates followed by a fixed "0".
        Form1.Ucauftragzwei.SteuergruppeComboBox.Items.Clear()
        Form1.Ucauftragzwei.SteuergruppeComboBox.Items.Add(tbsteuer1.Text)
        Form1.Ucauftragzwei.SteuergruppeComboBox.Items.Add(tbsteuer2.Text)
        Form1.Ucauftragzwei.SteuergruppeComboBox.Items.Add(tbsteuer3.Text)
        Form1.Ucauftragzwei.SteuergruppeComboBox.Items.Add("0")
        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Items.Clear()
        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Items.Add(tbsteuer1.Text)
        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Items.Add(tbsteuer2.Text)
        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Items.Add(tbsteuer3.Text)
        Form1.Ucartikelverwaltung2.SteuergruppeComboBox.Items.Add("0")

    End Sub

    ''' <summary>
    ''' Key filter: ASCII 48–57 (digits), 8 (backspace), 44 (comma) and 46 (period) fall through
    ''' unchanged. Any other key is marked Handled and never reaches the box.
    ''' </summary>
    Private Sub tbsteuer1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbsteuer1.KeyPress

        Select Case Asc(e.KeyChar)

            Case 48 To 57
            Case 8, 44, 46
            Case Else
                e.Handled = True

        End Select
    End Sub

    ''' <summary>
    ''' Same digit, backspace, comma and period filter as for tbsteuer1.
    ''' </summary>
    Private Sub tbsteuer2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbsteuer2.KeyPress
        Select Case Asc(e.KeyChar)

            Case 48 To 57
            Case 8, 44, 46
            Case Else
                e.Handled = True

        End Select

    End Sub

    ''' <summary>
    ''' Same filter again, for the third tax rate.
    ''' </summary>
    Private Sub tbsteuer3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbsteuer3.KeyPress
        Select Case Asc(e.KeyChar)

            Case 48 To 57
            Case 8, 44, 46
            Case Else
                e.Handled = True

        End Select
    End Sub



    Private Sub tbsteuer2_TextChanged(sender As Object, e As EventArgs) Handles tbsteuer2.TextChanged

    End Sub

    Private Sub tbwaehrung_TextChanged(sender As Object, e As EventArgs)

    End Sub

End Class
