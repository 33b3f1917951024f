''' <summary>
''' Declares the public class FormConfigureGeneral, whose body defines no members.
''' </summary>
Public Class FormConfigureGeneral
End Class
