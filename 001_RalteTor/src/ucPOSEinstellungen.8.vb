Partial Public Class ucPOSEinstellungen
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The constructor only builds the controls through InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
