''' <summary>
''' Declares the public class FormConfigureRecipes, whose body defines no members.
''' </summary>
Public Class FormConfigureRecipes
End Class
