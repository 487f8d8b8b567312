Partial Public Class ucPOS

    ' lblkassierer traegt die Nummer (kassierer.id) des Kassierers aus lblkassierername.
    Private Sub lblkassierername_TextChanged(sender As Object, e As EventArgs) Handles lblkassierername.TextChanged
        lblkassierer.Text = ""
        If cmd2 Is Nothing Then Exit Sub
        Try
            cmd2.CommandText = "select id from kassierer where kassierername = @kassierer"
            cmd2.Parameters.Clear()
            ParameterSetzen(cmd2, "@kassierer", lblkassierername.Text)
            con2.Open()
            lblkassierer.Text = Convert.ToString(cmd2.ExecuteScalar())
        Catch ex As Exception
        End Try
        cmd2.Parameters.Clear()
        con2.Close()
    End Sub

End Class
