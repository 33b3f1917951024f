' Stand-in for the OPCSystems library (configuration component of the data service), which can't be
' had here: its log in, security and alarm calls.
Namespace OPCSystems

    Partial Public Class OPCSystemsComponent
        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Throw New NotImplementedException()
        End Function
        Public Sub LogOff()
            Throw New NotImplementedException()
        End Sub
        Public Sub AddAlarms(ByVal AlarmIDName() As String, ByVal AlarmObjectType() As String, ByVal AlarmSource() As String, ByVal AlarmGroup() As Integer, ByVal AlarmText() As String, ByVal AlarmActive() As Boolean, ByVal AlarmValue() As Double, ByVal AlarmDateTime() As Date, ByVal AlarmPriority() As Integer, ByVal AlarmDigitalEvent() As Boolean, ByVal AlarmValueBasedEventDisabled() As Boolean, ByVal NetworkNode As String, ByRef ErrorString As String)
            Throw New NotImplementedException()
        End Sub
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
