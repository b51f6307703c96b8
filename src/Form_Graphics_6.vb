Partial Public Class Form_Graphics_6

    ''' <summary>
    ''' InitializeComponent must run first; until then every pic_ field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

    End Sub

End Class
