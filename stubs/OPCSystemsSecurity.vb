' Stand-in for the OPCSystems library (configuration component of the data service), which can't be
' had here: its log in, security and alarm calls, on the stand-in data service (DataServiceSecurity.vb).
Imports StandIn

Namespace OPCSystems

    Partial Public Class OPCSystemsComponent
        Private ReadOnly m_Login As New Login

        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Return m_Login.LogIn(UserName, Password)
        End Function
        Public Sub LogOff()
            m_Login.LogOff()
        End Sub

        ''' <summary>Adds or replaces alarms by their IDs; the arrays hold one entry an alarm.</summary>
        Public Sub AddAlarms(ByVal AlarmIDName() As String, ByVal AlarmObjectType() As String, ByVal AlarmSource() As String, ByVal AlarmGroup() As Integer, ByVal AlarmText() As String, ByVal AlarmActive() As Boolean, ByVal AlarmValue() As Double, ByVal AlarmDateTime() As Date, ByVal AlarmPriority() As Integer, ByVal AlarmDigitalEvent() As Boolean, ByVal AlarmValueBasedEventDisabled() As Boolean, ByVal NetworkNode As String, ByRef ErrorString As String)
            If Not DataService.Reached(NetworkNode) Then
                ErrorString = NotReached(NetworkNode)
                Exit Sub
            End If
            Dim arrays() As Array = {AlarmObjectType, AlarmSource, AlarmGroup, AlarmText, AlarmActive, AlarmValue, AlarmDateTime, AlarmPriority, AlarmDigitalEvent, AlarmValueBasedEventDisabled}
            If arrays.Any(Function(a) a Is Nothing OrElse a.Length <> AlarmIDName.Length) Then
                ErrorString = "The alarm arrays are not all of the same length"
                Exit Sub
            End If
            For i As Integer = 0 To AlarmIDName.Length - 1
                ' Only the ID, text, active flag and time are kept. Object type, source, group,
                ' value, priority and the two event flags are checked for length but then dropped,
                ' whereas the library passes them on to the data service's alarms.
                DataService.Alarms(AlarmIDName(i)) = New Alarm With {.ID = AlarmIDName(i), .Text = AlarmText(i), .Active = AlarmActive(i), .DateTime = AlarmDateTime(i)}
            Next
            ErrorString = "Success"
        End Sub

        ''' <summary>Runs a change that returns Nothing or its reason, on a node that is reached.</summary>
        Private Shared Function Change(ByVal CallName As String, ByVal Action As Func(Of String), ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Check(NetworkNode, "Security", CallName, If(DataService.Reached(NetworkNode), Action(), Nothing), ResultString)
        End Function

        Public Function GetSecurityGroupNames(ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Check(NetworkNode, "Security", "GetSecurityGroupNames", Nothing, ResultString)
            Return If(DataService.Reached(NetworkNode), DataService.SecurityGroups.Items.Keys.ToArray(), New String() {})
        End Function
        Public Function GetSecurityUserNames(ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Check(NetworkNode, "Security", "GetSecurityUserNames", Nothing, ResultString)
            Return If(DataService.Reached(NetworkNode), DataService.SecurityUsers.Items.Keys.ToArray(), New String() {})
        End Function
        Public Function AddSecurityGroup(ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("AddSecurityGroup", Function() DataService.SecurityGroups.Add(SecurityGroup), NetworkNode, ResultString)
        End Function
        Public Function RemoveSecurityGroup(ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("RemoveSecurityGroup", Function() DataService.SecurityGroups.Remove(SecurityGroup), NetworkNode, ResultString)
        End Function
        Public Function AddSecurityUser(ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("AddSecurityUser", Function() DataService.SecurityUsers.Add(UserName), NetworkNode, ResultString)
        End Function
        Public Function RemoveSecurityUser(ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("RemoveSecurityUser", Function() DataService.SecurityUsers.Remove(UserName), NetworkNode, ResultString)
        End Function
        Public Function GetSecurityParameterStrings(ByVal NetworkNode As String) As String()
            Return If(DataService.Reached(NetworkNode), DataService.SecurityGroups.Parameters.ToArray(), New String() {})
        End Function
        Public Function GetSecurityUserParameterStrings(ByVal NetworkNode As String) As String()
            Return If(DataService.Reached(NetworkNode), DataService.SecurityUsers.Parameters.ToArray(), New String() {})
        End Function
        Public Function GetSecurity_Parameter_Value(ByVal Parameter As String, ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object
            Dim reason As String = Nothing
            Dim value As Object = If(DataService.Reached(NetworkNode), DataService.SecurityGroups.Value(Parameter, SecurityGroup, reason), Nothing)
            Check(NetworkNode, "Security", "GetSecurity_Parameter_Value", reason, ResultString)
            Return value
        End Function
        Public Function GetSecurity_Parameter_Values(ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object()
            Dim reason As String = Nothing
            Dim values() As Object = If(DataService.Reached(NetworkNode), DataService.SecurityGroups.Values(SecurityGroup, reason)?.ToArray(), Nothing)
            Check(NetworkNode, "Security", "GetSecurity_Parameter_Values", reason, ResultString)
            Return values
        End Function
        Public Function SetSecurity_Parameter_Value(ByVal Parameter As String, ByVal Value As Object, ByVal SecurityGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("SetSecurity_Parameter_Value", Function() DataService.SecurityGroups.SetValue(Parameter, Value, SecurityGroup), NetworkNode, ResultString)
        End Function
        Public Function GetSecurityUser_Parameter_Value(ByVal Parameter As String, ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object
            Dim reason As String = Nothing
            Dim value As Object = If(DataService.Reached(NetworkNode), DataService.SecurityUsers.Value(Parameter, UserName, reason), Nothing)
            Check(NetworkNode, "Security", "GetSecurityUser_Parameter_Value", reason, ResultString)
            Return value
        End Function
        Public Function GetSecurityUser_Parameter_Values(ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Object()
            Dim reason As String = Nothing
            Dim values() As Object = If(DataService.Reached(NetworkNode), DataService.SecurityUsers.Values(UserName, reason)?.ToArray(), Nothing)
            Check(NetworkNode, "Security", "GetSecurityUser_Parameter_Values", reason, ResultString)
            Return values
        End Function
        Public Function SetSecurityUser_Parameter_Value(ByVal Parameter As String, ByVal Value As Object, ByVal UserName As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("SetSecurityUser_Parameter_Value", Function() DataService.SecurityUsers.SetValue(Parameter, Value, UserName), NetworkNode, ResultString)
        End Function
        Public Function SaveSecurityConfiguration(ByVal FilePath As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("SaveSecurityConfiguration", Function() DataService.SaveSecurity(FilePath), NetworkNode, ResultString)
        End Function
        Public Function LoadSecurityConfiguration(ByVal FilePath As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Return Change("LoadSecurityConfiguration", Function() DataService.LoadSecurity(FilePath), NetworkNode, ResultString)
        End Function
    End Class

End Namespace
