''' <summary>
''' Empty form type: it adds nothing to its Form base.
''' </summary>
Public Class netzwerktest
    Inherits System.Windows.Forms.Form
End Class
