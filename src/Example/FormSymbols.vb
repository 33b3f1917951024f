''' <summary>
''' Declares the public class FormSymbols, adding no members, state or behavior here.
''' </summary>
Public Class FormSymbols
End Class
