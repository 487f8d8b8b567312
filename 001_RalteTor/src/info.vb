Public Class info
    Inherits System.Windows.Forms.Form

    Private Sub info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = "Info"
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = My.Application.Info.AssemblyName & " " & My.Application.Info.Version.ToString()})
    End Sub
End Class
