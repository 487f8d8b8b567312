' Handles events for a settings control: it blocks typed input in a date combo box, shows or hides
' a grid on Form1's UcPOS1 from a checkbox, and tints DataGridView1 rows whose third and fifth
' cells hold equal text. The tinting runs on the first mouse hover only, gated by the dgvgreen
' label's text acting as a flag.
Imports Zen.Barcode
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports RalteTor.Module1
Imports System.Math
Partial Public Class ucPOSEinstellungen
    Inherits System.Windows.Forms.UserControl

    Private Sub cbdatumsauswahl_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cbdatumsauswahl.KeyPress
        Dim x As Integer
        ' Asc gives the key's character code, and any nonzero code is marked handled, so the combo
        ' box can only be changed by picking from its list.
        x = Asc(e.KeyChar)
        If x <> 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub cbdatumsauswahl_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbdatumsauswahl.SelectedIndexChanged

    End Sub

    Private Sub cbtabelle_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbtabelle.CheckedChanged
        ' The grid is reached through the default Form1 instance, so this acts on whichever Form1
        ' the application is showing.
        If cbtabelle.Checked = True Then
            Form1.UcPOS1.dgv2.Visible = True

        Else
            Form1.UcPOS1.dgv2.Visible = False
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub farbe()
        Dim finish As String = "2"
        ' Cells are compared as text, so "4" and "4" match but "4" and "4.0" do not, and null or
        ' DBNull cells both convert to an empty string and therefore count as a match.
        For row = 0 To DataGridView1.RowCount - 1
            Dim a As String = Convert.ToString(DataGridView1.Rows(row).Cells(3).Value)
            finish = Convert.ToString(DataGridView1.Rows(row).Cells(5).Value)
            If a = finish Then
                DataGridView1.Rows(row).Cells(3).Style.BackColor = Color.PaleGreen
                DataGridView1.Rows(row).Cells(5).Style.BackColor = Color.PaleGreen
                DataGridView1.Rows(row).Cells(9).Style.BackColor = Color.PaleGreen
                DataGridView1.Rows(row).Cells(1).Style.BackColor = Color.PaleGreen
            End If
        Next

    End Sub

    Private Sub lblsteuer3_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblsteuer3.TextChanged

    End Sub

    Private Sub ucPOSEinstellungen_MouseHover(sender As System.Object, e As System.EventArgs) Handles Me.MouseHover
        ' The flag is set to "1" before colouring, so later hovers skip farbe.
        If dgvgreen.Text = "0" Then
            dgvgreen.Text = "1"
            farbe()
        End If
        ' Lets pending window messages such as the cell repaint be processed before the handler
        ' returns.
        Application.DoEvents()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnkassenstart_DoubleClick(sender As System.Object, e As System.EventArgs) Handles btnkassenstart.DoubleClick

    End Sub

End Class
