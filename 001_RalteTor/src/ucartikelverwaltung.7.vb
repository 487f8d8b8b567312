' Manages article stock and lookup in a user control: it adds an entered quantity to the current
' stock, searches the artikel table as the user types, and filters keystrokes in the numeric
' fields. Button11 checks both inputs, has TextBox2_TextChanged put the sum of current stock and
' entered quantity into Label24, copies that sum into WarenbestandTextBox, and then triggers
' Button1. TextBox3 rebuilds and rebinds the grid's data on every change. ok and okakt briefly
' flash the control green with a label to confirm an action.
Partial Public Class ucartikelverwaltung
    Inherits System.Windows.Forms.UserControl

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
            TextBox1.Focus()
            Exit Sub

        End If
        If TextBox2.Text = "" OrElse Not IsNumeric(TextBox2.Text) Then
            TextBox2.BackColor = Color.Red
            TextBox2.Focus()
            Exit Sub

        End If


        ' Called directly so Label24 holds a fresh sum even if TextBox2 has not changed, e.g.
        ' stock "10" plus entry "5" gives "15".
        TextBox2_TextChanged(TextBox2, EventArgs.Empty)
        WarenbestandTextBox.Text = Label24.Text


        ' Runs Button1's handler only after WarenbestandTextBox already holds the new total.
        Button1.PerformClick()

        TextBox1.Text = ""
        ' Clearing TextBox2 fires TextChanged again, so Label24 afterwards shows the new stock
        ' plus 0.
        TextBox2.Text = ""

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim Asci = Asc(e.KeyChar)
        ' Allows digits, comma, period, backspace and Enter, and swallows every other key, so both
        ' decimal separators can be typed.
        If Asci < 48 OrElse Asci > 57 Then
            Select Case Asci
                Case 44, 46
                Case 8, 13
                Case Else : e.Handled = True
            End Select
        End If


        ' Enter only moves focus to Button11; it does not click it.
        If Asc(e.KeyChar) = 13 Then
            Button11.Focus()

        End If


    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim i As Double = 0.0
        ' Each failed string-to-Double conversion is ignored and leaves 0, so an empty or invalid
        ' field counts as zero.
        Try : i = WarenbestandTextBox.Text : Catch ex As Exception : End Try
        Dim i2 As Double = 0.0
        Try : i2 = TextBox2.Text : Catch ex As Exception : End Try
        Dim i3 As Double = i + i2
        Label24.Text = i3.ToString
        TextBox2.BackColor = Color.White


    End Sub


    Private Sub ArtikelTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArtikelTextBox.TextChanged


    End Sub

    Private Sub ArtikelnummerTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArtikelnummerTextBox.TextChanged


    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim s As String = ""

        ' Doubles single quotes so the typed text cannot end the SQL string literal.
        s = Replace(Me.TextBox3.Text, "'", "''")

        Try
            Windows.Forms.Application.DoEvents()

            con.Open()

            myOleDbSelectCommand.Connection = con
            ' Wraps the text in % wildcards so a row matches when any of the eight columns
            ' contains it.
            myOleDbSelectCommand.CommandText = "select * from artikel where Artikel like '%" & s & "%' " _
                 & "or Artikelnummer like '%" & s & "%' " _
                 & "or Beschreibung like '%" & s & "%' " _
                 & "or Preisgruppe like '%" & s & "%' " _
                 & "or ean like '%" & s & "%' " _
                 & "or einheit like '%" & s & "%' " _
                 & "or Lieferantennummer like '%" & s & "%' " _
                 & "or Warenbestand like '%" & s & "%'"

            myOleDbDataAdapter.SelectCommand() = myOleDbSelectCommand

            ' A new DataSet on every keystroke replaces the grid's previous binding instead of
            ' adding to it.
            Dim myOleDbDataSet1 As New DataSet()
            myOleDbDataAdapter.Fill(myOleDbDataSet1, "artikel")
            Me.DataGridView1.DataSource = myOleDbDataSet1
            Me.DataGridView1.DataMember = "artikel"
            ' Close the database connection. 
            con.Close()

        Catch ex As Exception
            con.Close()
            ' Clearing the box fires this handler again, so the search reruns with empty text.
            TextBox3.Text = ""
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub WarenbestandTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarenbestandTextBox.TextChanged

    End Sub

    Private Sub tbmeldebestand_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbmeldebestand.KeyPress
        Dim c As Char = e.KeyChar
        ' Only digits and backspace pass, so the reorder level can be typed only as a whole
        ' number.
        If Not ((Asc(c) >= 48 AndAlso Asc(c) <= 57) OrElse (Asc(c) = 8)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Meldebestand.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub EinkaufspreisTextBox_TextChanged(sender As Object, e As EventArgs) Handles EinkaufspreisTextBox.TextChanged

    End Sub

    Private Sub ok()
        Dim c As Color
        c = Me.BackColor
        lblok.Visible = True
        Me.BackColor = Color.LightGreen
        ' Paints the green colour and label before Sleep blocks the UI thread; without it the
        ' flash would not be seen.
        Windows.Forms.Application.DoEvents()
        System.Threading.Thread.Sleep(250)
        Me.BackColor = c
        System.Threading.Thread.Sleep(25)
        lblok.Visible = False

    End Sub

    Private Sub okakt()
        Dim c As Color
        c = Me.BackColor
        lblokakt.Visible = True
        Me.BackColor = Color.LightGreen
        Windows.Forms.Application.DoEvents()
        System.Threading.Thread.Sleep(250)
        Me.BackColor = c
        System.Threading.Thread.Sleep(25)
        lblokakt.Visible = False


    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        IDTextBox.Text = ""
        ArtikelnummerTextBox.Text = ""
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
