' Stand-in for the data service behind the six outside libraries, which commands plant devices and
' can't be had here: one in-process store of tags that every stand-in library reads and writes, so
' what one writes the others read. It makes no network traffic.
Imports System.IO

Namespace StandIn

    ''' <summary>A value with its quality (True is good) and time stamp.</summary>
    Public Class TagValue
        Public Value As Object
        Public Quality As Boolean
        Public TimeStamp As Date
    End Class

    ''' <summary>A tag: its data type, its simulation (Ramp, Sine, Random or none) with the range it spans, and its parameters.</summary>
    Public Class Tag
        Public DataType As String
        Public Simulation As String = ""
        Public Minimum As Double
        Public Maximum As Double
        Public ReadOnly Parameters As New Dictionary(Of String, TagValue)(StringComparer.OrdinalIgnoreCase)
    End Class

    ''' <summary>A failed or succeeded call, kept for the system errors.</summary>
    Public Class SystemError
        Public SystemType As String
        Public Group As String
        Public Category As String
        Public Failed As Boolean
        Public Message As String
    End Class

    Public NotInheritable Class DataService
        ''' <summary>The one OPC server that the service offers; its address space is the tags under "Local".</summary>
        Public Const OPCServer As String = "OPCSystems.NET"
        Public Shared ReadOnly Tags As New SortedDictionary(Of String, Tag)(StringComparer.OrdinalIgnoreCase)
        Public Shared ReadOnly SystemErrors As New List(Of SystemError)
        Private Shared ReadOnly Limits() As String = {"HighHighAlarmLimit", "HighAlarmLimit", "LowAlarmLimit", "LowLowAlarmLimit"}

        ''' <summary>Raised after each write, with the tag's full name (group, tag and parameter).</summary>
        Public Shared Event TagWritten(ByVal TagName As String, ByVal Value As TagValue)

        Shared Sub New()
            Using reader As New StreamReader(GetType(DataService).Assembly.GetManifestResourceStream("Tags.csv"))
                Dim header() As String = reader.ReadLine().Split(","c)
                Do While reader.Peek() >= 0
                    Dim fields() As String = reader.ReadLine().Split(","c)
                    Dim tag As Tag = AddTag(fields(0), fields(1))
                    tag.Simulation = fields(2)
                    tag.Minimum = Val(fields(3))
                    tag.Maximum = Val(fields(4))
                    For i As Integer = 5 To fields.Length - 1
                        If fields(i) <> "" Then tag.Parameters(header(i)) = Good(Double.Parse(fields(i), Globalization.CultureInfo.InvariantCulture), Date.Now)
                    Next
                Loop
            End Using
        End Sub

        Private Shared Function Good(ByVal Value As Object, ByVal TimeStamp As Date) As TagValue
            Return New TagValue With {.Value = Value, .Quality = True, .TimeStamp = TimeStamp}
        End Function

        ''' <summary>Adds a tag of the data type (Boolean, Integer, Float or String) or changes the type of one that exists.</summary>
        Public Shared Function AddTag(ByVal TagPath As String, ByVal DataType As String) As Tag
            Dim tag As Tag = Nothing
            If Not Tags.TryGetValue(TagPath, tag) Then
                tag = New Tag
                Tags(TagPath) = tag
            End If
            tag.DataType = DataType
            tag.Parameters("Value") = Good(Convert(Nothing, DataType), Date.Now)
            Return tag
        End Function

        Public Shared Function Convert(ByVal Value As Object, ByVal DataType As String) As Object
            Select Case DataType
                Case "Boolean" : Return CBool(Value)
                Case "Integer" : Return CInt(Value)
                Case "String" : Return If(Value Is Nothing, "", CStr(Value))
                Case Else : Return CDbl(Value)
            End Select
        End Function

        ''' <summary>The nodes that reach this stand-in: "", localhost, 127.0.0.1 and this machine's name.</summary>
        Public Shared Function Reached(ByVal NetworkNode As String) As Boolean
            Return String.IsNullOrEmpty(NetworkNode) OrElse
                {"localhost", "127.0.0.1", Environment.MachineName}.Contains(NetworkNode, StringComparer.OrdinalIgnoreCase)
        End Function

        ''' <summary>Splits "\\node\Group.Tag.Parameter" into its node ("" when there is none) and the rest.</summary>
        Public Shared Function SplitNode(ByVal Name As String, ByRef TagName As String) As String
            TagName = Name
            If Name Is Nothing OrElse Not Name.StartsWith("\\") Then Return ""
            Dim slash As Integer = Name.IndexOf("\"c, 2)
            If slash < 0 Then Return ""
            TagName = Name.Substring(slash + 1)
            Return Name.Substring(2, slash - 2)
        End Function

        ''' <summary>Finds the tag and parameter of "Group.Tag.Parameter".</summary>
        Public Shared Function Find(ByVal TagName As String, ByRef Tag As Tag, ByRef Parameter As String) As Boolean
            If TagName Is Nothing Then Return False
            Dim dot As Integer = TagName.LastIndexOf("."c)
            If dot < 0 OrElse Not Tags.TryGetValue(TagName.Substring(0, dot), Tag) Then Return False
            Parameter = TagName.Substring(dot + 1)
            Return Parameter.StartsWith("AlarmStatus", StringComparison.OrdinalIgnoreCase) OrElse Tag.Parameters.ContainsKey(Parameter)
        End Function

        ''' <summary>Reads a tag parameter on a node; a node not reached or an unknown tag gives bad quality.</summary>
        Public Shared Function Read(ByVal NetworkNode As String, ByVal TagName As String) As TagValue
            Dim tag As Tag = Nothing
            Dim parameter As String = Nothing
            If Not Reached(NetworkNode) OrElse Not Find(TagName, tag, parameter) Then
                Return New TagValue With {.Quality = False, .TimeStamp = Date.Now}
            End If
            If parameter.StartsWith("AlarmStatus", StringComparison.OrdinalIgnoreCase) Then
                Return Good(AlarmStatus(tag, parameter.Substring("AlarmStatus".Length)), Date.Now)
            End If
            If parameter.Equals("Value", StringComparison.OrdinalIgnoreCase) AndAlso tag.Simulation <> "" Then
                Return Simulate(tag)
            End If
            Return tag.Parameters(parameter)
        End Function

        ''' <summary>Within the tag's range: a ramp over 100 seconds, a sine over a minute, a random number each second.</summary>
        Private Shared Function Simulate(ByVal Tag As Tag) As TagValue
            Dim now As Date = Date.Now
            Dim seconds As Double = now.TimeOfDay.TotalSeconds
            Dim span As Double = Tag.Maximum - Tag.Minimum
            Select Case Tag.Simulation
                Case "Ramp" : Return Good(Tag.Minimum + span * (seconds Mod 100) / 100, now)
                Case "Sine" : Return Good(Tag.Minimum + span * (1 + Math.Sin(2 * Math.PI * seconds / 60)) / 2, now)
                Case Else : Return Good(Tag.Minimum + span * New Random(CInt(Math.Floor(seconds))).NextDouble(), now.Date.AddSeconds(Math.Floor(seconds)))
            End Select
        End Function

        ''' <summary>High and HighHigh: the value at or above the limit; Low and LowLow: at or below it. False where the tag has no such limit.</summary>
        Private Shared Function AlarmStatus(ByVal Tag As Tag, ByVal Level As String) As Boolean
            Dim limit As TagValue = Nothing
            If Not Tag.Parameters.TryGetValue(Level & "AlarmLimit", limit) Then Return False
            Dim value As Double = CDbl(If(Tag.Simulation <> "", Simulate(Tag).Value, Tag.Parameters("Value").Value))
            If Level.StartsWith("High", StringComparison.OrdinalIgnoreCase) Then Return value >= CDbl(limit.Value)
            Return value <= CDbl(limit.Value)
        End Function

        ''' <summary>
        ''' Writes a tag parameter on a node, turned into the tag's type. False for a node not reached, an
        ''' unknown or computed parameter, or a value that doesn't fit the type.
        ''' </summary>
        Public Shared Function Write(ByVal NetworkNode As String, ByVal TagName As String, ByVal Value As Object, Optional ByVal TimeStamp As Date = Nothing) As Boolean
            Dim tag As Tag = Nothing
            Dim parameter As String = Nothing
            If Not Reached(NetworkNode) OrElse Not Find(TagName, tag, parameter) Then Return False
            If parameter.StartsWith("AlarmStatus", StringComparison.OrdinalIgnoreCase) Then Return False
            Dim converted As Object
            Try
                converted = If(parameter.Equals("Value", StringComparison.OrdinalIgnoreCase), Convert(Value, tag.DataType), CDbl(Value))
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
            Dim written As TagValue = Good(converted, If(TimeStamp = Nothing, Date.Now, TimeStamp))
            tag.Parameters(parameter) = written
            RaiseEvent TagWritten(TagName, written)
            Return True
        End Function

        ''' <summary>Records a call for the system errors: its library, what it acts on, the call, and whether it failed.</summary>
        Public Shared Sub Record(ByVal SystemType As String, ByVal Group As String, ByVal Category As String, ByVal Failed As Boolean, ByVal Message As String)
            SystemErrors.Add(New SystemError With {.SystemType = SystemType, .Group = Group, .Category = Category, .Failed = Failed,
                                                   .Message = Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Message})
        End Sub
    End Class

    ''' <summary>The node aliases of one library: what it addresses to an alias goes to the alias's node.</summary>
    Public Class NodeAliases
        Private ReadOnly m_Aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub Add(ByVal AliasName As String, ByVal NetworkNode As String)
            m_Aliases(AliasName) = NetworkNode
        End Sub

        ''' <summary>The node that a node name reaches; "" is localhost.</summary>
        Public Function Resolve(ByVal NetworkNode As String) As String
            If String.IsNullOrEmpty(NetworkNode) Then NetworkNode = "localhost"
            Dim target As String = Nothing
            If m_Aliases.TryGetValue(NetworkNode, target) Then Return target
            Return NetworkNode
        End Function

        ''' <summary>Reads a name such as "\\node\Group.Tag.Parameter", without the prefix on localhost.</summary>
        Public Function Read(ByVal Name As String) As TagValue
            Dim tagName As String = Nothing
            Dim node As String = DataService.SplitNode(Name, tagName)
            Return DataService.Read(Resolve(node), tagName)
        End Function

        Public Function Write(ByVal Name As String, ByVal Value As Object, Optional ByVal TimeStamp As Date = Nothing) As Boolean
            Dim tagName As String = Nothing
            Dim node As String = DataService.SplitNode(Name, tagName)
            Return DataService.Write(Resolve(node), tagName, Value, TimeStamp)
        End Function
    End Class

End Namespace
