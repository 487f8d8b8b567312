' Stand-in for SpreadsheetLight (SLDocument, SLConvert): writes the .xlsx workbook through ClosedXML.
Imports ClosedXML.Excel

Namespace SpreadsheetLight
    Public Class SLDocument
        Implements IDisposable
        Public Const DefaultFirstSheetName As String = "Sheet1"
        Private ReadOnly wb As New XLWorkbook()
        Private ws As IXLWorksheet

        Public Sub New()
            ws = wb.Worksheets.Add(DefaultFirstSheetName)
        End Sub

        Public Function SelectWorksheet(name As String) As Boolean
            Dim s As IXLWorksheet = Nothing
            If Not wb.Worksheets.TryGetWorksheet(name, s) Then Return False
            ws = s
            Return True
        End Function

        Public Function RenameWorksheet(alt As String, neu As String) As Boolean
            Dim s As IXLWorksheet = Nothing
            If Not wb.Worksheets.TryGetWorksheet(alt, s) OrElse wb.Worksheets.Contains(neu) Then Return False
            s.Name = neu
            Return True
        End Function

        Public Function ImportDataTable(zeile As Integer, spalte As Integer, dt As DataTable, mitKopf As Boolean) As Boolean
            Dim r = zeile
            If mitKopf Then
                For c As Integer = 0 To dt.Columns.Count - 1
                    ws.Cell(r, spalte + c).Value = dt.Columns(c).ColumnName
                Next
                r += 1
            End If
            For Each row As DataRow In dt.Rows
                For c As Integer = 0 To dt.Columns.Count - 1
                    If Not IsDBNull(row(c)) Then ws.Cell(r, spalte + c).SetValue(row(c))
                Next
                r += 1
            Next
            Return True
        End Function

        Public Sub SaveAs(pfad As String)
            wb.SaveAs(pfad)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            wb.Dispose()
        End Sub
    End Class

    Public Class SLConvert
        Public Shared Function ToColumnIndex(spalte As String) As Integer
            Dim n = 0
            For Each ch In spalte.ToUpperInvariant()
                If ch >= "A"c AndAlso ch <= "Z"c Then n = n * 26 + (AscW(ch) - 64)
            Next
            Return n
        End Function
    End Class
End Namespace
