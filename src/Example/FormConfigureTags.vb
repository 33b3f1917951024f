''' <summary>
''' Declares the public class FormConfigureTags, whose body defines no members.
''' </summary>
Public Class FormConfigureTags
End Class
