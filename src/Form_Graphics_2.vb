''' <summary>
''' Its constructor does nothing but call InitializeComponent to set up its components.
''' </summary>
Public Class Form_Graphics_2

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
