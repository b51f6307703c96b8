''' <summary>
''' Class whose constructor calls InitializeComponent and does no other setup.
''' </summary>
Public Class Form_Graphics_4

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
