''' <summary>
''' Class whose constructor does nothing beyond calling InitializeComponent.
''' </summary>
Public Class Form_Graphics_5

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
