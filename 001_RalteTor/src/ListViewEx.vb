''' <summary>
''' A ListView that paints with double buffering, has non-clickable column headers and selects whole
''' rows.
''' </summary>
Public Class ListViewEx
    Inherits ListView

    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        DoubleBuffered = True
        HeaderStyle = ColumnHeaderStyle.Nonclickable
        FullRowSelect = True
    End Sub

End Class
