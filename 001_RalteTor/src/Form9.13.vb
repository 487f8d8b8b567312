Partial Public Class Form9

    ''' <summary>
    ''' Moves the logo preview on each tick from the numeric fields. Left is 2 * x + 444, so x = 10
    ''' gives 464, and width is twice (right minus left). Exceptions are ignored and the next tick
    ''' tries again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            PictureBox1.Location = New System.Drawing.Point(numlogoliobx.Value + 500 - 56 + numlogoliobx.Value, numlogolioby.Value + 50 - 2 + numlogolioby.Value)
            PictureBox1.Size = New Size(CInt(numlogoreobx.Value * 2) - CInt(numlogoliobx.Value * 2), CInt(numlogoreoby.Value * 2) - CInt(numlogolioby.Value * 2))
            PictureBox1.Visible = cblogo.Checked
        Catch ex As Exception
        End Try
    End Sub

End Class
