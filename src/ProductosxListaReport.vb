''' <summary>
''' Constructing an instance runs InitializeComponent, which sets up the class's components.
''' </summary>
Public Class ProductosxListaReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
