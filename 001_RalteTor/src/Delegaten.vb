Imports KellermanSoftware.NetSFtpLibrary

''' <summary>
''' Handler signature for file-transfer progress reports.
''' </summary>
Public Delegate Sub ProgressEvent(ByVal sender As Object, ByVal e As TransferProgressChangedEventArgs)
Public Delegate Sub my_subhandler(ByVal id As Integer)
Public Delegate Sub SetTextB(ByVal text As String)
