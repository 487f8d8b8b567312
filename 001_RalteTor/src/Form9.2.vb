Partial Class Form9
    Inherits System.Windows.Forms.Form

End Class
