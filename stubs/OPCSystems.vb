' Stand-in for the OPCSystems library (configuration component of the data service), which can't be had here.
' Only the members that the program's files use.
Namespace OPCSystems

    Public Class OPCSystemsComponent
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub


        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Throw New NotImplementedException()
        End Function
        Public Sub LogOff()
            Throw New NotImplementedException()
        End Sub
        Public Sub AddAlarms(ByVal AlarmIDName() As String, ByVal AlarmObjectType() As String, ByVal AlarmSource() As String, ByVal AlarmGroup() As Integer, ByVal AlarmText() As String, ByVal AlarmActive() As Boolean, ByVal AlarmValue() As Double, ByVal AlarmDateTime() As Date, ByVal AlarmPriority() As Integer, ByVal AlarmDigitalEvent() As Boolean, ByVal AlarmValueBasedEventDisabled() As Boolean, ByVal NetworkNode As String, ByRef ErrorString As String)
            Throw New NotImplementedException()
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
        Public Function GetSecurityGroupNames(ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurityUserNames(ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function AddSecurityGroup(ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function RemoveSecurityGroup(ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function AddSecurityUser(ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function RemoveSecurityUser(ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurityParameterStrings(ByVal NetworkNode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurityUserParameterStrings(ByVal NetworkNode As String) As String()
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurity_Parameter_Value(ByVal Parameter As String, ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurity_Parameter_Values(ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object()
            Throw New NotImplementedException()
        End Function
        Public Function SetSecurity_Parameter_Value(ByVal Parameter As String, ByVal Value As Object, ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurityUser_Parameter_Value(ByVal Parameter As String, ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object
            Throw New NotImplementedException()
        End Function
        Public Function GetSecurityUser_Parameter_Values(ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object()
            Throw New NotImplementedException()
        End Function
        Public Function SetSecurityUser_Parameter_Value(ByVal Parameter As String, ByVal Value As Object, ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function SaveSecurityConfiguration(ByVal FilePath As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
        Public Function LoadSecurityConfiguration(ByVal FilePath As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Throw New NotImplementedException()
        End Function
    End Class

End Namespace
