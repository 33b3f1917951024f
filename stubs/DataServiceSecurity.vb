' Part of the stand-in data service (see DataService.vb), which can't be had here: its security groups
' and users, the log-in that every stand-in library checks against them, and its alarm list.
Imports System.IO

Namespace StandIn

    ''' <summary>An alarm of the service's alarm list.</summary>
    Public Class Alarm
        Public ID As String
        Public Text As String
        Public Active As Boolean
        Public DateTime As Date
    End Class

    Partial Public NotInheritable Class DataService
        ''' <summary>The alarms by their IDs.</summary>
        Public Shared ReadOnly Alarms As New SortedDictionary(Of String, Alarm)(StringComparer.OrdinalIgnoreCase)
        Public Shared ReadOnly SecurityGroups As New SecurityList("Security group", {"GroupName", "Description", "AllowWrite"}, {"String", "String", "Boolean"})
        Public Shared ReadOnly SecurityUsers As New SecurityList("Security user", {"UserName", "Password", "SecurityGroup"}, {"String", "String", "String"})

        ''' <summary>Writes all groups and users to the file, one a line: "Group" or "User", then its values, tab separated.</summary>
        Public Shared Function SaveSecurity(ByVal FilePath As String) As String
            Dim lines = SecurityGroups.Lines("Group").Concat(SecurityUsers.Lines("User"))
            Try
                File.WriteAllLines(FilePath, lines)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException
                Return ex.Message
            End Try
            Return Nothing
        End Function

        ''' <summary>Replaces all groups and users with those of a file that SaveSecurity wrote.</summary>
        Public Shared Function LoadSecurity(ByVal FilePath As String) As String
            Dim lines() As String
            Try
                lines = File.ReadAllLines(FilePath)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException
                Return ex.Message
            End Try
            Dim groups As New SecurityList(SecurityGroups)
            Dim users As New SecurityList(SecurityUsers)
            For Each line As String In lines
                Dim fields() As String = line.Split(ControlChars.Tab)
                Dim list As SecurityList = If(fields(0) = "Group", groups, If(fields(0) = "User", users, Nothing))
                If list Is Nothing OrElse Not list.Restore(fields.Skip(1).Select(Function(f) Uri.UnescapeDataString(f)).ToArray()) Then
                    Return FilePath & " is not a security configuration file"
                End If
            Next
            SecurityGroups.CopyFrom(groups)
            SecurityUsers.CopyFrom(users)
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' Security groups or users: each name with the values of its parameters, of which the first is the
    ''' name itself. The calls return Nothing on success, or the reason.
    ''' </summary>
    Public Class SecurityList
        Public ReadOnly Kind As String
        Public ReadOnly Parameters() As String
        Private ReadOnly m_Types() As String
        Public ReadOnly Items As New SortedDictionary(Of String, Object())(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal Kind As String, ByVal Parameters() As String, ByVal Types() As String)
            Me.Kind = Kind
            Me.Parameters = Parameters
            m_Types = Types
        End Sub

        ''' <summary>An empty list of the same kind.</summary>
        Public Sub New(ByVal Other As SecurityList)
            Me.New(Other.Kind, Other.Parameters, Other.m_Types)
        End Sub

        Public Function Add(ByVal Name As String) As String
            If String.IsNullOrEmpty(Name) Then Return Kind & " name is empty"
            If Items.ContainsKey(Name) Then Return Kind & " " & Name & " already exists"
            Items(Name) = m_Types.Select(Function(t) DataService.Convert(Nothing, t)).ToArray()
            Items(Name)(0) = Name
            Return Nothing
        End Function

        Public Function Remove(ByVal Name As String) As String
            If Not Items.Remove(If(Name, "")) Then Return Kind & " " & Name & " does not exist"
            Return Nothing
        End Function

        ''' <summary>The values of a name in the order of the parameters, or Nothing with the reason.</summary>
        Public Function Values(ByVal Name As String, ByRef Reason As String) As Object()
            Dim found() As Object = Nothing
            If Not Items.TryGetValue(If(Name, ""), found) Then Reason = Kind & " " & Name & " does not exist"
            Return found
        End Function

        Private Function IndexOf(ByVal Parameter As String, ByRef Reason As String) As Integer
            Dim index As Integer = Array.FindIndex(Parameters, Function(p) p.Equals(Parameter, StringComparison.OrdinalIgnoreCase))
            If index < 0 AndAlso Reason Is Nothing Then Reason = "Parameter " & Parameter & " does not exist"
            Return index
        End Function

        Public Function Value(ByVal Parameter As String, ByVal Name As String, ByRef Reason As String) As Object
            Dim found() As Object = Values(Name, Reason)
            Dim index As Integer = IndexOf(Parameter, Reason)
            If Reason IsNot Nothing Then Return Nothing
            Return found(index)
        End Function

        ''' <summary>Sets a parameter to the value turned into its type; setting the name renames.</summary>
        Public Function SetValue(ByVal Parameter As String, ByVal Value As Object, ByVal Name As String) As String
            Dim reason As String = Nothing
            Dim found() As Object = Values(Name, reason)
            Dim index As Integer = IndexOf(Parameter, reason)
            If reason IsNot Nothing Then Return reason
            Dim converted As Object
            Try
                converted = DataService.Convert(Value, m_Types(index))
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return "Value " & CStr(Value) & " is not a " & m_Types(index) & " for parameter " & Parameters(index)
            End Try
            If index = 0 Then
                If Not CStr(converted).Equals(Name, StringComparison.OrdinalIgnoreCase) Then reason = Add(CStr(converted))
                If reason IsNot Nothing Then Return reason
                Items.Remove(Name)
                Items(CStr(converted)) = found
            End If
            found(index) = converted
            Return Nothing
        End Function

        Public Function Lines(ByVal Prefix As String) As IEnumerable(Of String)
            Return Items.Values.Select(Function(v) Prefix & ControlChars.Tab & String.Join(ControlChars.Tab, v.Select(Function(o) Uri.EscapeDataString(CStr(o)))))
        End Function

        ''' <summary>Adds a name with the values read from a file; False when they don't fit.</summary>
        Public Function Restore(ByVal Texts() As String) As Boolean
            If Texts.Length <> Parameters.Length OrElse Add(Texts(0)) IsNot Nothing Then Return False
            For i As Integer = 1 To Texts.Length - 1
                If SetValue(Parameters(i), Texts(i), Texts(0)) IsNot Nothing Then Return False
            Next
            Return True
        End Function

        Public Sub CopyFrom(ByVal Other As SecurityList)
            Items.Clear()
            For Each pair In Other.Items
                Items.Add(pair.Key, pair.Value)
            Next
        End Sub
    End Class

    ''' <summary>The log-in of one stand-in library or control, checked against the service's security users.</summary>
    Public Class Login
        Inherits System.ComponentModel.Component

        Private m_UserName As String = ""

        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Dim values() As Object = Nothing
            If String.IsNullOrEmpty(UserName) OrElse Not DataService.SecurityUsers.Items.TryGetValue(UserName, values) Then Return "Invalid User Name"
            If CStr(values(1)) <> If(Password, "") Then Return "Invalid Password"
            m_UserName = CStr(values(0))
            Return "Success"
        End Function

        Public Sub LogOff()
            m_UserName = ""
        End Sub

        Public ReadOnly Property CurrentUser As String
            Get
                Return m_UserName
            End Get
        End Property
    End Class

End Namespace
