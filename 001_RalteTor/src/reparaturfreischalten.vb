''' <summary>
''' Empty form type: it adds nothing to its Form base.
''' </summary>
Public Class reparaturfreischalten
    Inherits System.Windows.Forms.Form
End Class
