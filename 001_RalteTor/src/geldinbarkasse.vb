''' <summary>
''' Cash deposit: geldausbarkasse with the sign and booking name of a Bareinlage.
''' </summary>
Public Class geldinbarkasse
    Inherits geldausbarkasse

    Public Sub New()
        vorzeichen = 1
        buchungsart = "Bareinlage"
        Text = "Geld in Barkasse einlegen"
    End Sub
End Class
