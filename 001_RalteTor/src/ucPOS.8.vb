' Runs the payment step of the point-of-sale control. Focusing the tendered or change box stores a
' field key in tastatur and, in touch mode, shows the keypad panel. Key filters limit both boxes
' to digits, comma, minus and backspace. Each edit of the tendered amount recalculates the change
' against the gross total. Button8 closes the payment panel, and Button6 also empties the receipt
' grid and resets the tax and total labels.
Partial Public Class ucPOS
    Inherits System.Windows.Forms.UserControl

    Private Sub tbkundengeld_GotFocus(sender As Object, e As EventArgs) Handles tbkundengeld.GotFocus
        tastatur = "kundengeld"
        If touch = True Then
            pntastatur.Visible = True
        End If
    End Sub
    Private Sub tbkundengeld_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbkundengeld.KeyPress
        Dim keyCode As Integer = Asc(e.KeyChar)

        ' Only codes 44 (comma), 45 (minus), 48 to 57 (digits) and 8 (backspace) get through, so a
        ' period (46) or a letter is swallowed. Pasted text does not pass through KeyPress.
        If keyCode <> 44 AndAlso keyCode <> 45 AndAlso (keyCode < 48 OrElse keyCode > 57) AndAlso keyCode <> 8 Then
            e.Handled = True

        End If

    End Sub
    Private Sub tbkundengeld_TextChanged(sender As Object, e As EventArgs) Handles tbkundengeld.TextChanged
        ' This runs on every edit, so partial input such as a lone "-" ends in the catch of
        ' restgeld and blanks the change box.
        restgeld()
    End Sub
    Private Sub tbrückgeld_GotFocus(sender As Object, e As EventArgs) Handles tbrückgeld.GotFocus
        tastatur = "rueckgeld"
        If touch = True Then
            pntastatur.Visible = True
        End If
    End Sub
    Private Sub tbrückgeld_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbrückgeld.KeyPress
        Dim keyCode As Integer = Asc(e.KeyChar)

        ' Uses the same filter as the tendered box.
        If keyCode <> 44 AndAlso keyCode <> 45 AndAlso (keyCode < 48 OrElse keyCode > 57) AndAlso keyCode <> 8 Then
            e.Handled = True
        End If

    End Sub
    Private Sub tbrückgeld_TextChanged(sender As Object, e As EventArgs) Handles tbrückgeld.TextChanged

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Panel2.Visible = False
        ' If clearing fails, a message box shows the error, and the reset of the panel, buttons
        ' and fields after the Try still runs.
        Try
            Me.DataGridView1.Rows.Clear()
            lblsteuer3.Text = "0"
            lblsteuer2.Text = "0"
            lblsteuer1.Text = "0"
            lblsteuer1.Visible = False
            lblsteuer2.Visible = False
            lblsteuer3.Visible = False
            Label10.Visible = False
            Label9.Visible = False
            Label13.Visible = False
            lblnetto.Text = "0"
            lblbrutto.Text = "0"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        pntastatur.Visible = False
        Button2.Enabled = False
        Button12.Enabled = False
        ' Clearing this fires TextChanged, which reaches restgeld, where the empty text throws and
        ' the catch also resets the change colour.
        tbkundengeld.Text = ""
        tbrückgeld.Text = ""
        Button7.Visible = True
        tbartnr.Focus()
    End Sub

    Private Sub restgeld()
        Try
            ' CDbl follows the current culture. Empty text, a lone "-" or a doubled comma throws,
            ' and the catch clears the change field and resets its colour.
            Dim kgeld As Double = CDbl(tbkundengeld.Text)
            Dim bgeld As Double = CDbl(lblbrutto.Text)
            ' Tendering 50 against a gross of 42,30 shows 7,70 in green, while tendering 40 shows
            ' -2,30 in coral.
            tbrückgeld.Text = (kgeld - bgeld).ToString("N2")
            If kgeld - bgeld < 0 Then
                tbrückgeld.BackColor = Color.Coral
            Else
                tbrückgeld.BackColor = Color.LimeGreen
            End If
        Catch ex As Exception
            tbrückgeld.Text = ""
            tbrückgeld.BackColor = Color.Empty
        End Try
    End Sub

    Private Sub btnkassenstart_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Panel2.Visible = False
        pntastatur.Visible = False
        tbkundengeld.Text = ""
        tbrückgeld.Text = ""
        Button7.Visible = True
        tbartnr.Focus()
    End Sub
End Class
