''' <summary>
''' Declares the public class FormConfigureCSV, whose body defines no members.
''' </summary>
Public Class FormConfigureCSV
End Class
