' Stand-in for KellermanSoftware.NetSFtpLibrary (SFTP, TransferProgressChangedEventArgs): SFTP client over SSH.NET.
Imports System.IO
Imports Renci.SshNet

Namespace KellermanSoftware.NetSFtpLibrary
    Public Class TransferProgressChangedEventArgs
        Inherits EventArgs
        Public Property TotalBytesToTransfer As Long
        Public Property BytesTransferred As Long
        Public ReadOnly Property ProgressPercentage As Integer
            Get
                Return If(TotalBytesToTransfer > 0, CInt(BytesTransferred * 100 \ TotalBytesToTransfer), 0)
            End Get
        End Property
    End Class

    Public Class SFTP
        Public Delegate Sub TransferProgressChangedEventHandler(sender As Object, e As TransferProgressChangedEventArgs)
        Public Event FileProgressEvent As TransferProgressChangedEventHandler

        Public Property HostAddress As String
        Public Property UserName As String
        Public Property Password As String
        Public Property Port As Integer = 22
        Public Property IgnoreDirectoriesWithNoPermission As Boolean
        Public Property RestartSupported As Boolean
        Public Property RetryTimeout As Integer = 30000
        Public Property CurrentFileBeingTransferred As String = ""
        Private _busy As Boolean
        Private logDatei As String
        Private client As SftpClient

        ''' <summary>
        ''' The licence holder and key passed here are ignored in this stub, whereas the library's
        ''' constructor takes them to register its licence.
        ''' </summary>
        Public Sub New(lizenzInhaber As String, lizenzSchluessel As String)
        End Sub

        Public ReadOnly Property IsBusy As Boolean
            Get
                Return _busy
            End Get
        End Property

        Public Sub CalcHourDifference()
        End Sub

        Public Sub ClearLog(pfad As String)
            If File.Exists(pfad) Then File.WriteAllText(pfad, "")
        End Sub

        Public Sub EnableLogging(pfad As String)
            logDatei = pfad
        End Sub

        Public Sub EnableLogging()
            If logDatei Is Nothing Then logDatei = AppDomain.CurrentDomain.BaseDirectory & "log.txt"
        End Sub

        Private Sub Log(text As String)
            If logDatei IsNot Nothing Then
                SyncLock Me
                    File.AppendAllText(logDatei, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text & Environment.NewLine)
                End SyncLock
            End If
        End Sub

        Public Sub Connect()
            Dim ki As New KeyboardInteractiveAuthenticationMethod(UserName)
            AddHandler ki.AuthenticationPrompt, Sub(s, e)
                                                    For Each p In e.Prompts
                                                        p.Response = Password
                                                    Next
                                                End Sub
            Dim info As New ConnectionInfo(HostAddress, Port, UserName, New PasswordAuthenticationMethod(UserName, Password), ki)
            If RetryTimeout > 0 Then info.Timeout = TimeSpan.FromMilliseconds(RetryTimeout)
            Log("Verbinde mit " & HostAddress & ":" & Port & " als " & UserName)
            client = New SftpClient(info)
            Try
                client.Connect()
            Catch ex As Exception
                Log("Fehler: " & ex.Message)
                Throw
            End Try
            Log("Verbunden")
        End Sub

        Public Sub Disconnect()
            If client IsNot Nothing Then client.Disconnect() : client.Dispose() : client = Nothing
            Log("Getrennt")
        End Sub

        Public Function FileExists(remote As String) As Boolean
            Return client.Exists(remote)
        End Function

        Public Sub UploadFile(lokal As String, remote As String)
            CurrentFileBeingTransferred = lokal
            Log("Hochladen " & lokal & " -> " & remote)
            Using quelle = File.OpenRead(lokal), ziel = client.Create(remote)
                Dim e As New TransferProgressChangedEventArgs With {.TotalBytesToTransfer = quelle.Length}
                Dim puffer(32767) As Byte
                Dim n = quelle.Read(puffer, 0, puffer.Length)
                While n > 0
                    ziel.Write(puffer, 0, n)
                    e.BytesTransferred += n
                    RaiseEvent FileProgressEvent(Me, e)
                    n = quelle.Read(puffer, 0, puffer.Length)
                End While
                If e.TotalBytesToTransfer = 0 Then RaiseEvent FileProgressEvent(Me, e)
            End Using
            Log("Fertig " & remote)
        End Sub

        Public Sub DownloadFileAsync(lokal As String, remote As String)
            _busy = True
            CurrentFileBeingTransferred = remote
            Log("Herunterladen " & remote & " -> " & lokal)
            Dim t As New Threading.Thread(Sub()
                                              Try
                                                  Using ziel = File.Create(lokal)
                                                      client.DownloadFile(remote, ziel)
                                                  End Using
                                                  Log("Fertig " & remote)
                                              Catch ex As Exception
                                                  Log("Fehler: " & ex.Message)
                                              Finally
                                                  _busy = False
                                              End Try
                                          End Sub)
            t.IsBackground = True
            t.Start()
        End Sub
    End Class
End Namespace
