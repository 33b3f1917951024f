''' <summary>
''' Declares the public class FormComboBoxes, whose body defines no members.
''' </summary>
Public Class FormComboBoxes
End Class
