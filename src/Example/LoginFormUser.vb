''' <summary>
''' Declares the public class LoginFormUser, whose body defines no members.
''' </summary>
Public Class LoginFormUser
End Class
