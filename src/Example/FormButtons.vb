''' <summary>
''' Defines a public class with no members, state or behavior.
''' </summary>
Public Class FormButtons

End Class
