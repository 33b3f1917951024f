''' <summary>
''' Its only constructor calls InitializeComponent, and being Friend, it can be constructed only
''' from within this assembly.
''' </summary>
Public Class FormGauge

    Friend Sub New()
        InitializeComponent()
    End Sub

End Class
