''' <summary>
''' Constructing this class runs InitializeComponent, which sets up its designer-defined layout.
''' </summary>
Public Class FormStatusBars

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
