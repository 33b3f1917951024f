' Stand-in for the OPCSystems library (configuration component of the data service), which can't be had here.
' Only the members that the program's files use.
Namespace OPCSystems

    Partial Public Class OPCSystemsComponent
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub


        Public Function GetNetworkNodes() As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetGroupNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function AddGroup(ByVal Group As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function RemoveGroup(ByVal Group As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function RenameGroup(ByVal Group As String, ByVal NewGroupName As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function GetAllAlarmGroups(ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetListOfOPCServers(ByVal NetworkNode As String, ByRef Status As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetOPCBranches(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetOPCBranchesWithDisplayNames(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetOPCItems(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetOPCItemsAll(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetOPCItemProperties(ByVal OPCItem As String, ByVal DataType As Boolean, ByVal ScanRate As Boolean, ByVal Description As Boolean, ByVal Units As Boolean, ByVal EnumeratedValue As Boolean, ByVal NetworkNode As String, ByRef Status As String) As Object()
            Throw New NotImplementedException()
        End Function
        Public Function GetTrendPointGroupNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetTrendPointTagNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetAllTrendPointTagNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetTrendPointParameterNames(ByVal Tag As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function TagCSVImport(ByVal Lines() As String, ByVal NetworkNode As String, ByRef ErrorString As String) As String
            Throw New NotImplementedException()
        End Function
        Public Function DataLoggingCSVImport(ByVal Lines() As String, ByVal NetworkNode As String, ByRef ErrorString As String) As String
            Throw New NotImplementedException()
        End Function
        Public Function SetDataLogging_Parameter_Value(ByVal Parameter As String, ByVal Value As Object, ByVal DataLoggingGroup As String, ByVal NetworkNode As String, ByRef ErrorString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function GetDataLoggingNames(ByVal NetworkNode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetHistoryTagNames(ByVal DataLoggingGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function SaveOptions(ByVal NetworkNode As String, ByRef ErrorString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function LoadOptions(ByVal NetworkNode As String, ByRef ErrorString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function GetSystemErrors(ByVal SystemType As String, ByVal Group As String, ByVal Category As String, ByRef IsActive() As Boolean, ByVal NetworkNode As String, ByRef ErrorString As String) As String()
            Throw New NotImplementedException()
        End Function
    End Class

End Namespace
