''' <summary>
''' An empty window: a plain Form with no members of its own.
''' </summary>
Public Class Form12
    Inherits System.Windows.Forms.Form
End Class
