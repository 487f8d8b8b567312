' Keeps the main form's shared database commands, adapters, readers and connections, plus an SFTP
' client, as public fields alongside backup-related settings. The log function appends timestamped
' lines to a debug.txt file next to the running assembly.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Common
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Data.SqlServerCe
Imports Ionic.Zip
Imports System.Net.Mail
Imports System.Threading
Imports MySqlBackup
Imports SpreadsheetLight
Imports KellermanSoftware.NetSFtpLibrary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public parameters As DbParameter
    Public para2 As DbParameter
    Public cmd As DbCommand
    Public cmd3 As DbCommand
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
    ''' <summary>
    ''' In Visual Basic, assigning Nothing to a DateTime gives DateTime.MinValue, so this starts at
    ''' the earliest representable date rather than null.
    ''' </summary>
    Public autobackupzeit As DateTime = Nothing
    Public autobackup As String = "0"
    Public autobackupnetz As String = "0"
    Public ob As Boolean = False
    Public obbenutzer As String = ""
    Public obpasswort As String = ""

    Public sftp As SFTP = New KellermanSoftware.NetSFtpLibrary.SFTP("LICENSE_OWNER_PLACEHOLDER", "LICENSE_KEY_PLACEHOLDER")
    Private _curFile As String
    Private passwortschl As String = ""

    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Function log(ByVal text As String) As String
        ' This local shadows the sAppPath field, so the field's value is never read or changed
        ' here.
        Dim sAppPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        ' Ensures the folder ends with a separator, so C:\App becomes C:\App\ and the file path
        ' C:\App\debug.txt.
        If (sAppPath.EndsWith("\") = False) Then
            sAppPath &= "\"
        End If
        Dim pathStellenWorker As String = sAppPath & "debug.txt"
        ' Passing True opens the file in append mode and creates it if absent; this constructor
        ' sits outside the Try, so failures opening the file reach the caller.
        Dim sw As StreamWriter = New StreamWriter(pathStellenWorker, True)
        Try
            ' Writes the current date-time, then ":: ", then the text.
            sw.WriteLine(Now & ":: " + text)
        Catch ex As Exception

        End Try
        ' Runs whether or not the write succeeded, releasing the file handle.
        sw.Close()
        ' Always returns an empty string.
        Return ""
    End Function

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        pw.Close()
    End Sub
End Class
