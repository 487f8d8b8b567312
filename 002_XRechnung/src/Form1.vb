''' <summary>
''' Runs XRechnungGenerator.Main on the first command-line argument under the culture stored in the
''' local database, then hands fehler on as the process exit code and closes.
''' </summary>
Public Class Form1
    Inherits Form

    Public fehler As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The amounts in auftrag are written in RalteTor's culture (einstellungen.landesformat, as start.vb sets it).
        Try
            Using con As New SqlServerCe.SqlCeConnection("Data Source=db.sdf")
                con.Open()
                Dim landesformat As String = CStr(New SqlServerCe.SqlCeCommand("select landesformat from einstellungen where ID = 4", con).ExecuteScalar())
                ' An empty value, or any failure opening or querying db.sdf, leaves the thread's
                ' current culture unchanged.
                If landesformat <> "" Then Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(landesformat)
            End Using
        Catch ex As Exception
        End Try
        XRechnungGenerator.Main(My.Application.CommandLineArgs(0))
        ' Whatever value fehler holds once Main returns becomes the exit code.
        Environment.ExitCode = fehler
        Me.Close()
    End Sub
End Class
