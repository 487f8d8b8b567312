''' <summary>
''' Converts a gross amount typed into TextBox1 into a net price and writes it into the price field
''' of Form1's Ucauftragzwei control, using that control's tax-group combo text as a percentage
''' rate. Clicking Button1 and pressing Enter run the same steps. An empty box closes the dialog
''' with no change, a parse error keeps it open, and otherwise the net value is written before
''' closing.
''' </summary>
Public Class bruttoeingeben

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            Me.Close()
            Exit Sub
        End If

        Dim preiseingabe, steuersatz, auftragssummebrutto As Double
        preiseingabe = 0
        steuersatz = 0
        auftragssummebrutto = 0
        Try
            ' The combo text and the gross price must be numeric. If one isn't, the error is
            ' shown and the price field is left as it is.
            steuersatz = Form1.Ucauftragzwei.SteuergruppeComboBox.Text
            auftragssummebrutto = CDbl(TextBox1.Text)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Removes the tax from the gross amount, e.g. gross 119 at rate 19 gives 119 / 119 * 100 =
        ' 100.
        preiseingabe = auftragssummebrutto / (100 + steuersatz) * 100

        Form1.Ucauftragzwei.PreisgruppeTextBox.Text = preiseingabe.ToString
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Suppresses every key except digits, comma, period, backspace and Enter, though CDbl
        ' still decides by culture which separator counts as decimal.
        Select Case Asc(e.KeyChar)

            Case 48 To 57, 44, 46 ' nur Tasten 0 bis 9, Komma und Punkt erlauben
            Case 8, 13 ' nur Tasten Lösch und Enter erlauben
            Case Else
                e.Handled = True
        End Select

        ' Enter passes the filter above, so it reaches this conversion.
        If Asc(e.KeyChar) = 13 Then

            If TextBox1.Text = "" Then
                Me.Close()
                Exit Sub
            End If
            Dim preisNetto, preisBrutto, sevessteuter As Double
            preisNetto = 0
            sevessteuter = 0
            preisBrutto = 0

            Try
                sevessteuter = Form1.Ucauftragzwei.SteuergruppeComboBox.Text
                preisBrutto = CDbl(TextBox1.Text)

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            preisNetto = preisBrutto / (100 + sevessteuter) * 100

            Form1.Ucauftragzwei.PreisgruppeTextBox.Text = preisNetto.ToString

            Me.Close()

        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
