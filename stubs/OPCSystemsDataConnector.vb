' Stand-in for the OPCSystemsDataConnector library (tag data connector), which can't be had here.
' Only the members that the program's files use.
Namespace OPCSystemsDataConnector

    Public Class OPCSystemsData
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub


        Public Event ValuesChangedAll(ByVal Tags() As String, ByVal Values() As Object, ByVal Qualities() As Boolean, ByVal TimeStamps() As Date)

        Public Sub AddTag(ByVal TagName As String)
            Throw New NotImplementedException()
        End Sub
        Public Sub AddTags(ByVal TagNames() As String)
            Throw New NotImplementedException()
        End Sub
        Public Sub RemoveTag(ByVal TagName As String)
            Throw New NotImplementedException()
        End Sub
        Public Sub RemoveTags(ByVal TagNames() As String)
            Throw New NotImplementedException()
        End Sub
        Public Function SyncReadTags(ByVal TagNames() As String, ByRef Qualities() As Integer, ByVal TimeOut As Integer) As Object()
            Throw New NotImplementedException()
        End Function
        Public Function ReadOPCItems(ByVal NetworkNode As String, ByVal OPCItems() As String, ByRef Qualities() As Integer, ByVal TimeOut As Integer) As Object()
            Throw New NotImplementedException()
        End Function
        Public Sub WriteTag(ByVal TagName As String, ByVal Value As Object)
            Throw New NotImplementedException()
        End Sub
        Public Function SyncWriteTags(ByVal TagNames() As String, ByVal Values() As Object) As Integer()
            Throw New NotImplementedException()
        End Function
        Public Function SyncWriteTagsWithConfirmation(ByVal TagNames() As String, ByVal Values() As Object, ByVal TimeOut As Integer, ByVal DeadBand As Double) As Integer()
            Throw New NotImplementedException()
        End Function
        Public Function WriteOPCItems(ByVal NetworkNode As String, ByVal OPCItems() As String, ByVal Values() As Object, ByVal TimeOut As Integer) As Integer()
            Throw New NotImplementedException()
        End Function
        Public Sub WriteOPCItemsWithoutResults(ByVal NetworkNode As String, ByVal OPCItems() As String, ByVal Values() As Object)
            Throw New NotImplementedException()
        End Sub
    End Class

    Public Class OPCSystemsDataLogin
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub


        Private ReadOnly m_Login As New StandIn.Login

        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Return m_Login.LogIn(UserName, Password)
        End Function
        Public Sub LogOff()
            m_Login.LogOff()
        End Sub
    End Class

    Public Class OPCSystemsDataNetworkNodes
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The node aliases of this library, which all its controls and components read through.</summary>
        Friend Shared ReadOnly Aliases As New StandIn.NodeAliases

        Public Sub AddNetworkNodeAlias(ByVal AliasName As String, ByVal NetworkNode As String)
            Aliases.Add(AliasName, NetworkNode)
        End Sub
    End Class

End Namespace
