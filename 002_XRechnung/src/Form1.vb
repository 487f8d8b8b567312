Public Class Form1
    Inherits Form

    Public fehler As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        XRechnungGenerator.Main(My.Application.CommandLineArgs(0))
        Environment.ExitCode = fehler
        Me.Close()
    End Sub
End Class
