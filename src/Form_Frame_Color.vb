''' <summary>
''' A form whose constructor adds nothing beyond calling InitializeComponent.
''' </summary>
Public Class Form_Frame_Color

    ''' <summary>
    ''' Any further constructor setup belongs after InitializeComponent, per Windows Forms designer
    ''' convention.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
