''' <summary>
''' Clicking the link label starts a new process whose file name is a fixed web address, once per
''' click.
''' </summary>
Public Class smsgateway

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim browser As New System.Diagnostics.Process
        browser.StartInfo.FileName = "http://www.sms-standard.de"
        browser.Start()

    End Sub
End Class
