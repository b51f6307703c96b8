''' <summary>
''' Class whose constructor only calls InitializeComponent and adds no other setup.
''' </summary>
Public Class Form_Graphics_1

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
