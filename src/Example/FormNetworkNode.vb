''' <summary>
''' Declares the public class FormNetworkNode, whose body defines no members.
''' </summary>
Public Class FormNetworkNode
End Class
