Imports System.IO
Imports System.Security.Cryptography

' Ver- und Entschlüsselt Dateien (AES/Rijndael, Schlüssel aus dem Passwort über PBKDF2 mit zufälligem Salz am Dateianfang).
Public Class clsCryptography

    Public Enum ALGO
        RIJNDAEL
    End Enum

    Public Sub Encode(ByVal quelldatei As String, ByVal zieldatei As String, ByVal passwort As String, ByVal verfahren As ALGO, ByVal puffergroesse As Integer)
        Verarbeiten(quelldatei, zieldatei, passwort, puffergroesse, True)
    End Sub

    Public Sub Decode(ByVal quelldatei As String, ByVal zieldatei As String, ByVal passwort As String, ByVal verfahren As ALGO, ByVal puffergroesse As Integer)
        Verarbeiten(quelldatei, zieldatei, passwort, puffergroesse, False)
    End Sub

    Private Sub Verarbeiten(ByVal quelldatei As String, ByVal zieldatei As String, ByVal passwort As String, ByVal puffergroesse As Integer, ByVal verschluesseln As Boolean)
        Dim salz(15) As Byte
        Using quelle As New FileStream(quelldatei, FileMode.Open, FileAccess.Read)
            If verschluesseln Then
                Using zufall As New RNGCryptoServiceProvider()
                    zufall.GetBytes(salz)
                End Using
            ElseIf quelle.Read(salz, 0, 16) <> 16 Then
                Throw New CryptographicException("Datei zu kurz: " & quelldatei)
            End If
            Using ziel As New FileStream(zieldatei, FileMode.Create), aes As New RijndaelManaged(), ableitung As New Rfc2898DeriveBytes(passwort, salz, 10000)
                If verschluesseln Then ziel.Write(salz, 0, 16)
                aes.Key = ableitung.GetBytes(32)
                aes.IV = ableitung.GetBytes(16)
                Using krypto As New CryptoStream(ziel, If(verschluesseln, aes.CreateEncryptor(), aes.CreateDecryptor()), CryptoStreamMode.Write)
                    quelle.CopyTo(krypto, puffergroesse)
                End Using
            End Using
        End Using
    End Sub

End Class
