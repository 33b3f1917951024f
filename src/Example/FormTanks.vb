''' <summary>
''' Runs InitializeComponent on construction; the Friend constructor allows creation only within
''' this assembly.
''' </summary>
Public Class FormTanks

    Friend Sub New()
        InitializeComponent()
    End Sub

End Class
