''' <summary>
''' Declares a public class; this declaration adds no fields, methods or events.
''' </summary>
Public Class FormCheckBoxes
End Class
