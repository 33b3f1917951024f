''' <summary>
''' Creating an instance runs the base constructor first, then InitializeComponent.
''' </summary>
Public Class FormPanels

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
