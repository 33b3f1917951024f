Imports System.Windows.Forms

''' <summary>
''' Demostrate a trend and alarm control
''' </summary>
Public Class FormAll

End Class
