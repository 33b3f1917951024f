''' <summary>
''' Declares a public class whose body defines no members.
''' </summary>
Public Class FormPictureBoxes

End Class
