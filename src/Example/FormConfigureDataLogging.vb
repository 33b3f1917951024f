''' <summary>
''' Declares the public class FormConfigureDataLogging, whose body defines no members.
''' </summary>
Public Class FormConfigureDataLogging
End Class
