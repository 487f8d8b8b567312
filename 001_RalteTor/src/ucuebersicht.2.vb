' Appends timestamped lines to debug.txt beside the running assembly, and shows a clicked grid
' row's value in a label.
Imports System.Data.SqlClient
imports System.IO


Partial Public Class ucuebersicht
    Inherits System.Windows.Forms.UserControl

    Public Function log(text As String) As String

        Dim strPath2 As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        ' Ensures a separator before the file name.
        If Not strPath2.EndsWith("\") = True Then

            strPath2 = strPath2 & "\"

        End If

        Dim datei = strPath2 & "debug.txt"

        ' True opens for appending, so earlier lines are kept.
        Dim writer = New StreamWriter(datei, True)


        Try

            writer.WriteLine(Now & ":: " & text)

        Catch ex As Exception

        End Try

        writer.Close()

        ' Always returns an empty string.
        Return ""


    End Function


#Region "auftragzweiDataGridView"

    Private Sub auftragzweiDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles auftragzweiDataGridView.CellClick

        Dim auftragnr As String = ""
        Try
            ' Column 12 of the current row; a missing row or empty cell throws, and the label
            ' keeps its old text.
            auftragnr = auftragzweiDataGridView.CurrentRow.Cells(12).Value.ToString
            Me.Label3.Text = auftragnr

        Catch ex As Exception

        End Try

    End Sub


#End Region


End Class
