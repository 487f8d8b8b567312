' Lets the user split a source line of delimited text into numbered fields and pick which field
' feeds each target, after Load has set up database access for the chosen back end. Load hides
' everything past the file name and source lines, reads the back-end choice from row 4 of the
' einstellungen table in the local db.sdf file, and builds SQL Server Compact or MySQL commands,
' connections and adapters behind provider-neutral fields. Choosing a separator in ComboBox2 shows
' the separator count and reveals ComboBox4. Choosing a character in ComboBox4 rewrites the line
' into tbline3 with "|" between fields and fills every mapping list with the numbered fields. The
' same rebuild runs from both handlers and works on tbline1 or tbline2, as chosen by ComboBox1.
Imports Zen.Barcode
Imports System.Data.SqlServerCe

Imports System
Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing
Imports System.Reflection
Imports Ionic.Zip
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Common

Imports MySql.Data.MySqlClient

Partial Public Class uckundenimport
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set in Load to an empty parameter of the chosen provider, typed as DbParameter so code using
    ''' it does not depend on the provider.
    ''' </summary>
    Public parameters As DbParameter
    ''' <summary>
    ''' Main command, bound to con. Load first points it at db.sdf to read the settings, then
    ''' replaces it with a command for the chosen back end.
    ''' </summary>
    Public cmd As DbCommand
    ''' <summary>
    ''' Shared reader; the error path in Load closes it only if it has been assigned.
    ''' </summary>
    Public reader As DbDataReader

    ''' <summary>
    ''' Folder of the executing assembly; after Load it always ends in a backslash, so a file name
    ''' can be appended directly.
    ''' </summary>
    Public sAppPath As String
    ''' <summary>
    ''' Full path of db.sdf in sAppPath, used in every SQL Server Compact connection string that
    ''' Load builds.
    ''' </summary>
    Public dbfile As String
    Public con As DbConnection
    ''' <summary>
    ''' These three command/adapter pairs use the provider-neutral base types and get SQL Server
    ''' Compact or MySQL instances in Load; neither branch gives them a connection or command text.
    ''' </summary>
    Public myOleDbSelectCommand2 As DbCommand
    Public myOleDbDataAdapter2 As DbDataAdapter
    Public myOleDbSelectCommand As DbCommand
    Public myOleDbDataAdapter As DbDataAdapter
    Public myOleDbSelectCommand3 As DbCommand
    Public myOleDbDataAdapter3 As DbDataAdapter

    ''' <summary>
    ''' Second connection/command pair, built from the same connection string as con/cmd but opened
    ''' and closed on its own.
    ''' </summary>
    Public con2 As DbConnection
    Public cmd2 As DbCommand

    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbline3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbline2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbline1 As System.Windows.Forms.TextBox
    Friend WithEvents tbdateiname As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents cbmobil As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Runs when a separator is chosen. The first block runs only while ComboBox1 is visible: it
    ''' shows how many separators the source line holds and reveals ComboBox4. That block sets
    ''' ComboBox4.Visible before the second check, so the first choice also rebuilds tbline3 and the
    ''' field lists in the same call.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox1.Visible.ToString = True Then
            Dim text As String
            ' ComboBox1 picks the source line: "1" means tbline1, and any other value means
            ' tbline2.
            If ComboBox1.Text = "1" Then
                text = tbline1.Text
            Else
                text = tbline2.Text
            End If
            Label9.Visible = True
            Label10.Visible = True
            ' UBound is one less than the number of pieces, so it equals the number of separators:
            ' "a;b;c" split on ";" gives three pieces and shows 2.
            Label10.Text = UBound(Split(text, ComboBox2.Text))
            Label14.Visible = True
            ComboBox4.Visible = True

        End If

        If ComboBox4.Visible.ToString = True Then
            If ComboBox1.Text = "1" Then
                ' Every separator becomes "|", then every occurrence of ComboBox4's text is
                ' removed: with ";" and a double quote, "x";"y" becomes x|y. An empty ComboBox4 or
                ' ComboBox2 text leaves the line unchanged by that Replace, so an empty separator
                ' makes the whole line field #0.
                tbline3.Text = Replace(tbline1.Text, ComboBox2.Text, "|")
                tbline3.Text = Replace(tbline3.Text, ComboBox4.Text, "")
            Else
                tbline3.Text = Replace(tbline2.Text, ComboBox2.Text, "|")
                tbline3.Text = Replace(tbline3.Text, ComboBox4.Text, "")
            End If

            ' All lists are emptied and their texts cleared before they are refilled, so no entry
            ' or selection from the old layout survives.
            ComboBox3.Items.Clear()

            ComboBox5.Items.Clear()
            ComboBox6.Items.Clear()
            ComboBox7.Items.Clear()
            ComboBox8.Items.Clear()
            ComboBox9.Items.Clear()
            ComboBox10.Items.Clear()
            ComboBox3.Text = ""
            ComboBox5.Text = ""
            ComboBox6.Text = ""
            ComboBox7.Text = ""
            ComboBox8.Text = ""
            ComboBox9.Text = ""
            ComboBox10.Text = ""
            ' weitere lets one loop clear and fill the remaining lists. The ComboBox4 handler does
            ' the same work one control at a time, so a new mapping list must be added in both
            ' places.
            Dim weitere() As ComboBox = {ComboBox11, ComboBox12, ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox17, ComboBox18, ComboBox19, ComboBox20, ComboBox21, ComboBox22, ComboBox23, ComboBox24, ComboBox25, ComboBox26, ComboBox27, ComboBox28, ComboBox29, ComboBox30, ComboBox31, ComboBox32, ComboBox33, cbmobil}
            For Each cb As ComboBox In weitere
                cb.Items.Clear()
                cb.Text = ""
            Next
            ' The progress bar and Label31 return to zero whenever the field layout is rebuilt.
            ProgressBar1.Value = 0
            Label31.Text = 0
            ' Any exception while filling is swallowed, and the lists keep whatever was added
            ' before it.
            Try
                ' Splitting on "|" after the Replace calls gives one entry per field, empty ones
                ' included: x||y gives three entries, with #1 empty.
                Dim Arr() As String = tbline3.Text.Split("|"c)
                ' The loop runs to Length - 1, so every field is listed: "a;b;c" offers "a  #0",
                ' "b  #1" and "c  #2", as the ComboBox4 handler does.
                For e0 As Integer = 0 To Arr.Length - 1
                    ComboBox3.Items.Add(Arr(e0) & "  #" & e0)
                    ComboBox5.Items.Add(Arr(e0) & "  #" & e0)
                    ComboBox6.Items.Add(Arr(e0) & "  #" & e0)
                    ComboBox7.Items.Add(Arr(e0) & "  #" & e0)
                    ComboBox8.Items.Add(Arr(e0) & "  #" & e0)
                    ComboBox9.Items.Add(Arr(e0) & "  #" & e0)
                    ComboBox10.Items.Add(Arr(e0) & "  #" & e0)
                    For Each cb As ComboBox In weitere
                        cb.Items.Add(Arr(e0) & "  #" & e0)
                    Next
                Next

            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Runs when the strip character is chosen. It rebuilds tbline3 and the lists as the ComboBox2
    ''' handler does, without that handler's check on ComboBox1. It then shows the radio buttons
    ''' and, once filling succeeds, the labels, tbline3, the first seven mapping lists, TabControl1,
    ''' the progress bar and Button1.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox1.Text = "1" Then
            tbline3.Text = Replace(tbline1.Text, ComboBox2.Text, "|")
            tbline3.Text = Replace(tbline3.Text, ComboBox4.Text, "")
        Else
            tbline3.Text = Replace(tbline2.Text, ComboBox2.Text, "|")
            tbline3.Text = Replace(tbline3.Text, ComboBox4.Text, "")
        End If

        ComboBox3.Items.Clear()

        ComboBox5.Items.Clear()
        ComboBox6.Items.Clear()
        ComboBox7.Items.Clear()
        ComboBox8.Items.Clear()
        ComboBox9.Items.Clear()
        ComboBox10.Items.Clear()

        ComboBox11.Items.Clear()
        ComboBox12.Items.Clear()
        ComboBox13.Items.Clear()
        ComboBox14.Items.Clear()
        ComboBox15.Items.Clear()
        ComboBox16.Items.Clear()
        ComboBox17.Items.Clear()
        ComboBox18.Items.Clear()
        ComboBox19.Items.Clear()
        ComboBox20.Items.Clear()
        ComboBox21.Items.Clear()
        ComboBox22.Items.Clear()
        ComboBox23.Items.Clear()
        ComboBox24.Items.Clear()
        ComboBox25.Items.Clear()
        ComboBox26.Items.Clear()
        ComboBox27.Items.Clear()
        ComboBox28.Items.Clear()
        ComboBox29.Items.Clear()
        ComboBox30.Items.Clear()
        ComboBox31.Items.Clear()
        ComboBox32.Items.Clear()
        ComboBox33.Items.Clear()
        cbmobil.Items.Clear()


        ComboBox3.Text = ""
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        ComboBox8.Text = ""
        ComboBox9.Text = ""
        ComboBox10.Text = ""

        ComboBox11.Text = ""
        ComboBox12.Text = ""
        ComboBox13.Text = ""
        ComboBox14.Text = ""
        ComboBox15.Text = ""
        ComboBox16.Text = ""
        ComboBox17.Text = ""
        ComboBox18.Text = ""
        ComboBox19.Text = ""
        ComboBox20.Text = ""
        ComboBox21.Text = ""
        ComboBox22.Text = ""
        ComboBox23.Text = ""
        ComboBox24.Text = ""
        ComboBox25.Text = ""
        ComboBox26.Text = ""
        ComboBox27.Text = ""
        ComboBox28.Text = ""
        ComboBox29.Text = ""
        ComboBox30.Text = ""
        ComboBox31.Text = ""
        ComboBox32.Text = ""
        ComboBox33.Text = ""

        ' The radio buttons appear only here, so they show only after a ComboBox4 choice.
        RadioButton1.Visible = True
        RadioButton2.Visible = True


        ProgressBar1.Value = 0
        Label31.Text = 0
        Try
            Dim Arr() As String = tbline3.Text.Split("|"c)
            For e0 As Integer = 0 To Arr.Length - 1
                ComboBox3.Items.Add(Arr(e0) & "  #" & e0)

                ComboBox5.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox6.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox7.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox8.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox9.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox10.Items.Add(Arr(e0) & "  #" & e0)

                ComboBox11.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox12.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox13.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox14.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox15.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox16.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox17.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox18.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox19.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox20.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox21.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox22.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox23.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox24.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox25.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox26.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox27.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox28.Items.Add(Arr(e0) & "  #" & e0)

                ComboBox29.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox30.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox31.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox32.Items.Add(Arr(e0) & "  #" & e0)
                ComboBox33.Items.Add(Arr(e0) & "  #" & e0)
                cbmobil.Items.Add(Arr(e0) & "  #" & e0)

            Next

            ' These controls are revealed inside the Try after the loop, so they are not revealed
            ' when filling throws.
            Label15.Visible = True
            Label16.Visible = True
            tbline3.Visible = True
            Label11.Visible = True
            Label12.Visible = True

            Label18.Visible = True
            Label20.Visible = True
            Label22.Visible = True
            Label24.Visible = True
            Label28.Visible = True
            Label26.Visible = True


            Label13.Visible = True
            Label17.Visible = True

            Label19.Visible = True
            Label21.Visible = True
            Label23.Visible = True
            Label27.Visible = True
            Label25.Visible = True

            ComboBox3.Visible = True

            ComboBox5.Visible = True
            ComboBox6.Visible = True
            ComboBox7.Visible = True
            ComboBox8.Visible = True
            ComboBox9.Visible = True
            ComboBox10.Visible = True

            TabControl1.Visible = True
            Label29.Visible = True
            ProgressBar1.Visible = True
            Button1.Visible = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Resets the control to its starting state, then reads the back-end choice and builds the
    ''' database objects that the rest of the class uses through con, cmd, con2, cmd2, parameters
    ''' and the adapter fields.
    ''' </summary>
    Private Sub ucartikelimport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DoEvents lets pending window messages, such as painting, run before the database work.
        System.Windows.Forms.Application.DoEvents()
        tbdateiname.Text = ""
        tbline1.Text = ""

        tbline2.Text = ""


        tbline1.BackColor = Color.White
        tbline2.BackColor = Color.White


        ' ComboBox1 and ComboBox2 also start hidden. While ComboBox1 is hidden, the first block of
        ' the ComboBox2 handler does nothing.
        Label9.Visible = False
        Label10.Visible = False
        ComboBox4.Visible = False
        Label14.Visible = False
        Label15.Visible = False
        Label16.Visible = False
        tbline3.Visible = False
        ComboBox2.Visible = False
        Label6.Visible = False
        ComboBox3.Items.Clear()
        ComboBox2.Text = ""
        ComboBox4.Text = ""
        tbline3.Visible = False
        Label5.Visible = False
        ComboBox1.Visible = False
        RadioButton1.Visible = False
        RadioButton2.Visible = False

        ' GetDirectoryName can return a path without a trailing backslash, so one is added before
        ' db.sdf is appended.
        sAppPath = System.IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then
            sAppPath = sAppPath & "\"
        End If

        dbfile = sAppPath & "db.sdf"

        ' A SQL Server Compact connection to db.sdf is always built first, whatever the setting,
        ' because the setting is read from that file.
        cmd = New System.Data.SqlServerCe.SqlCeCommand
        con = New System.Data.SqlServerCe.SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
        ' The command is created again with the first command's empty CommandText and bound to
        ' con. Every command/connection pair below follows the same create-then-rebind steps.
        cmd = New System.Data.SqlServerCe.SqlCeCommand(cmd.CommandText, con)

        Try
            System.Windows.Forms.Application.DoEvents()

            ' The ID is compared as a quoted string. If several rows match, the last non-null
            ' sqlauswahl wins. A null value or no row leaves pw.sqlauswahl as it was.
            cmd.CommandText = "select * from einstellungen where ID = '4'"
            con.Open()
            reader = cmd.ExecuteReader()

            Do While reader.Read()
                If Not IsDBNull(reader("sqlauswahl")) Then
                    pw.sqlauswahl = reader("sqlauswahl")

                End If

            Loop
            reader.Close()
            con.Close()


        Catch ex As Exception
            ' Both are closed on failure. reader is checked first because the exception may come
            ' before ExecuteReader assigns it.
            con.Close()
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try

        ' Only "sqlce" and "mysql" are recognised. For any other value no branch runs: cmd and con
        ' stay the db.sdf pair from above, and cmd2, con2, parameters and the adapter fields are
        ' not assigned here.
        If pw.sqlauswahl = "sqlce" Then
            cmd = New SqlCeCommand
            con = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd = New SqlCeCommand(cmd.CommandText, con)

            cmd2 = New SqlCeCommand
            ' Same db.sdf connection string as con, so cmd/con and cmd2/con2 reach the same file
            ' through separate connections.
            con2 = New SqlCeConnection("Data Source=" & dbfile & " ; Database Password='<DB_PASSWORD>'")
            cmd2 = New SqlCeCommand(cmd2.CommandText, con2)


            myOleDbSelectCommand2 = New SqlCeCommand
            myOleDbDataAdapter2 = New SqlCeDataAdapter
            myOleDbSelectCommand = New SqlCeCommand
            myOleDbDataAdapter = New SqlCeDataAdapter
            myOleDbSelectCommand3 = New SqlCeCommand
            myOleDbDataAdapter3 = New SqlCeDataAdapter


            cmd.Connection = con
            parameters = New SqlCeParameter
        ElseIf pw.sqlauswahl = "mysql" Then
            cmd = New MySqlCommand
            ' Both MySQL connections get the same string, built from the pw server, user,
            ' password, port, protocol, SSL mode, timeout and database values as they stand when
            ' Load runs, so later changes to them do not affect these connections.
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
            ' The MySQL branch sets the same fields as the SQL Server Compact branch, so code
            ' using them does not need to know which back end was chosen.
            parameters = New MySqlParameter
        End If
        ' Load opens none of the connections it builds: con was closed after the settings read,
        ' and the new con and con2 start closed, so their users must open them.
        System.Windows.Forms.Application.DoEvents()



    End Sub

End Class
