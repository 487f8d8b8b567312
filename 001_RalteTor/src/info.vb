''' <summary>
''' Form that on load titles itself "Info" and fills itself with one centred label showing Form1's
''' title above Start2.Label2's text.
''' </summary>
Public Class info
    Inherits System.Windows.Forms.Form

    Private Sub info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = "Info"
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = Form1.Text & vbNewLine & Form1.Start2.Label2.Text})
    End Sub
End Class
