' TEMPORARY (lead): lets the build pass the declaration stage until issue 13's helper writes these two classes. Delete then.
Public Class ucauswertung
    Inherits System.Windows.Forms.UserControl
End Class
Public Class ucartikelstatistik
    Inherits System.Windows.Forms.UserControl
End Class
