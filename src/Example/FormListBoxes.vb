''' <summary>
''' Declares the public class FormListBoxes, whose body defines no members.
''' </summary>
Public Class FormListBoxes
End Class
