''' <summary>
''' Declares the public class FormConfigureReports, whose body defines no members.
''' </summary>
Public Class FormConfigureReports
End Class
