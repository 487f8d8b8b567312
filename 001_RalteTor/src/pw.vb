Imports System.IO
Imports System.Data.Common
Imports System.Data.SqlServerCe

' Startformular: liest beim Erzeugen die Programmeinstellungen (einstellungen, ID 4) und öffnet Form1.
Public Class pw
    Inherits System.Windows.Forms.Form

    Public debug As Boolean
    Public sqlauswahl As String
    Public sqlserver As String
    Public sqluid As String
    Public sqlpasswort As String
    Public sqlport As String
    Public sqlprotocol As String
    Public sqlsslmode As String
    Public sqltimeout As String
    Public sqldb As String
    Public ueberschrift As String
    Public warengruppeauswahl As String
    Public pause As Boolean

    Public Sub New()
        Dim sAppPath As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        If Not sAppPath.EndsWith("\") Then sAppPath &= "\"
        Dim con As DbConnection = New SqlCeConnection("Data Source=" & sAppPath & "db.sdf ; Database Password='YOUR_DB_PASSWORD'")
        Dim cmd As DbCommand = New SqlCeCommand("select * from einstellungen where ID = 4", con)
        Try
            con.Open()
            Dim reader As DbDataReader = cmd.ExecuteReader()
            While reader.Read()
                If Not IsDBNull(reader("sqlauswahl")) Then sqlauswahl = reader("sqlauswahl")
                If Not IsDBNull(reader("sqlserver")) Then sqlserver = reader("sqlserver")
                If Not IsDBNull(reader("sqluid")) Then sqluid = reader("sqluid")
                If Not IsDBNull(reader("sqlpasswort")) Then sqlpasswort = reader("sqlpasswort")
                If Not IsDBNull(reader("sqlport")) Then sqlport = reader("sqlport")
                If Not IsDBNull(reader("sqlprotocol")) Then sqlprotocol = reader("sqlprotocol")
                If Not IsDBNull(reader("sqlsslmode")) Then sqlsslmode = reader("sqlsslmode")
                If Not IsDBNull(reader("sqltimeout")) Then sqltimeout = reader("sqltimeout")
                If Not IsDBNull(reader("sqldb")) Then sqldb = reader("sqldb")
                If Not IsDBNull(reader("debug")) Then debug = reader("debug")
            End While
            reader.Close()
        Catch ex As Exception
        End Try
        con.Close()
    End Sub

    Private Sub pw_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Form1.Show()
    End Sub

    ' Mono's Application.Exit (Application.Restart after a company switch or a restore) closes this start form first, which ends
    ' the message loop before Form1 has asked and backed up; so Form1 closes first, as on .NET, and closes this form then.
    Private Sub pw_FormClosing(ByVal sender As System.Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim f1 As Form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
        If e.CloseReason = CloseReason.ApplicationExitCall AndAlso f1 IsNot Nothing Then
            e.Cancel = True
            f1.BeginInvoke(New MethodInvoker(AddressOf f1.Close))
        End If
    End Sub

    ' Closing the start form (Form1's closing closes it) ends the program; under Mono the message loop would go on.
    Private Sub pw_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Reflection.Assembly.GetEntryAssembly() Is GetType(pw).Assembly Then Environment.Exit(0)
    End Sub

End Class
