' Stand-in for the data service's own configuration (part of the stand-in data service, which can't
' be had here): groups, data logging groups with their logging to CSV files, and the options file.
' Logging to a database is the service's own work and is not rebuilt; its settings are only kept.
Imports System.Globalization
Imports System.IO

Namespace StandIn

    ''' <summary>A data logging group: its settings by column name, its fields, and its trigger's last state.</summary>
    Public Class LoggingGroup
        Public ReadOnly Settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Fields As New List(Of LoggingField)
        Friend Triggered As Boolean
    End Class

    Public Class LoggingField
        Public Name As String
        Public TagNames() As String
        Public DataType As String
        Public Size As Integer
    End Class

    Partial Public NotInheritable Class DataService
        ''' <summary>Groups added on their own; the other groups are the prefixes of the tag paths.</summary>
        Public Shared ReadOnly Groups As New SortedSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Public Shared ReadOnly LoggingGroups As New SortedDictionary(Of String, LoggingGroup)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>The folder of the options file.</summary>
        Public Shared Property OptionsFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "StandIn")
        Private Shared Logging As Boolean

        ''' <summary>The part of a dotted name before its last dot ("" at the top).</summary>
        Public Shared Function Parent(ByVal Name As String) As String
            Dim dot As Integer = Name.LastIndexOf("."c)
            Return If(dot < 0, "", Name.Substring(0, dot))
        End Function

        ''' <summary>Whether the name lies below the group ("" is the top, above every name).</summary>
        Public Shared Function Under(ByVal Name As String, ByVal Group As String) As Boolean
            Return Group = "" OrElse Name.StartsWith(Group & ".", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>Every group: the prefixes of the tag paths and, with Empty, the groups added on their own.</summary>
        Public Shared Function GroupNames(Optional ByVal Empty As Boolean = True) As SortedSet(Of String)
            Dim names As New SortedSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each name As String In If(Empty, Tags.Keys.Select(AddressOf Parent).Concat(Groups), Tags.Keys.Select(AddressOf Parent))
                Do While name <> "" AndAlso names.Add(name)
                    name = Parent(name)
                Loop
            Next
            Return names
        End Function

        ''' <summary>The alarm groups: the group of each tag that has an alarm limit (a tag at the top has none).</summary>
        Public Shared Function AlarmGroups() As String()
            Return Tags.Where(Function(t) Limits.Any(AddressOf t.Value.Parameters.ContainsKey)).Select(Function(t) Parent(t.Key)).
                Where(Function(g) g <> "").Distinct(StringComparer.OrdinalIgnoreCase).ToArray()
        End Function

        ''' <summary>Creates or replaces a logging group and starts watching the written tags for its trigger.</summary>
        Public Shared Sub AddLoggingGroup(ByVal Name As String, ByVal Group As LoggingGroup)
            Dim trigger As String = Nothing
            If Group.Settings.TryGetValue("Tag For Event Driven Logging", trigger) Then
                Dim value As TagValue = Read("", trigger)
                Group.Triggered = value.Quality AndAlso CBool(value.Value)
            End If
            LoggingGroups(Name) = Group
            If Not Logging Then AddHandler TagWritten, AddressOf LogOnRise
            Logging = True
        End Sub

        Private Shared Function Flag(ByVal Group As LoggingGroup, ByVal Setting As String) As Boolean
            Dim text As String = Nothing
            Return Group.Settings.TryGetValue(Setting, text) AndAlso (text = "1" OrElse text.Equals("True", StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Each active event-driven group that logs to CSV appends a row when its trigger tag rises from False to True.</summary>
        Private Shared Sub LogOnRise(ByVal TagName As String, ByVal Value As TagValue)
            For Each group As LoggingGroup In LoggingGroups.Values
                Dim trigger As String = Nothing
                If Not group.Settings.TryGetValue("Tag For Event Driven Logging", trigger) OrElse Not trigger.Equals(TagName, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim rise As Boolean = CBool(Value.Value) AndAlso Not group.Triggered
                group.Triggered = CBool(Value.Value)
                If rise AndAlso Flag(group, "Logging Active") AndAlso Flag(group, "Log To CSV") AndAlso
                   group.Settings("Logging Type").Equals("EventDriven", StringComparison.OrdinalIgnoreCase) Then LogRow(group, Value.TimeStamp)
            Next
        End Sub

        ''' <summary>Appends the time stamp (with the sub-second fields the group uses) and its field tags' values to its CSV file, a header first.</summary>
        Private Shared Sub LogRow(ByVal Group As LoggingGroup, ByVal TimeStamp As Date)
            Dim header As New List(Of String) From {"Time Stamp"}
            Dim row As New List(Of String) From {TimeStamp.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)}
            If Flag(Group, "Use MilliSecond Field") Then header.Add("MilliSecond") : row.Add(CStr(TimeStamp.Millisecond))
            If Flag(Group, "Use MicroSecond Field") Then header.Add("MicroSecond") : row.Add(CStr((TimeStamp.Ticks \ 10) Mod 1000))
            If Flag(Group, "Use NanoSecond Field") Then header.Add("NanoSecond") : row.Add(CStr((TimeStamp.Ticks Mod 10) * 100))
            For Each field As LoggingField In Group.Fields
                For Each tagName As String In field.TagNames
                    header.Add(field.Name)
                    row.Add(System.Convert.ToString(Read("", tagName).Value, CultureInfo.InvariantCulture))
                Next
            Next
            Dim file As String = Path.Combine(Group.Settings("Path For CSV File Name"), Group.Settings("CSV File Name"))
            If Path.GetExtension(file) = "" Then file &= ".csv"
            Dim failure As String = Nothing
            Try
                If Not IO.File.Exists(file) Then IO.File.AppendAllText(file, String.Join(",", header) & Environment.NewLine)
                IO.File.AppendAllText(file, String.Join(",", row) & Environment.NewLine)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException
                failure = file & ": " & ex.Message
            End Try
            Record("OPCSystems", "Data Logging", "Log To CSV", failure IsNot Nothing, If(failure, "Success"))
        End Sub

        Private Shared ReadOnly Property OptionsFile As String
            Get
                Return Path.Combine(OptionsFolder, "Options.txt")
            End Get
        End Property

        ''' <summary>Writes the tags, the groups added on their own and the logging groups to the options file; the reason on failure.</summary>
        Public Shared Function SaveOptions() As String
            Dim lines As New List(Of String)
            For Each pair In Tags
                lines.Add(String.Join(vbTab, {"Tag", pair.Key, pair.Value.DataType, pair.Value.Simulation}.Concat(
                    pair.Value.Parameters.Where(Function(p) p.Key <> "Value").Select(Function(p) p.Key & "=" & CDbl(p.Value.Value).ToString("R", CultureInfo.InvariantCulture)))))
            Next
            lines.AddRange(Groups.Select(Function(g) "Group" & vbTab & g))
            For Each pair In LoggingGroups
                lines.Add(String.Join(vbTab, {"Logging", pair.Key}.Concat(pair.Value.Settings.Select(Function(s) s.Key & "=" & s.Value))))
                For Each field As LoggingField In pair.Value.Fields
                    lines.Add(String.Join(vbTab, {"Field", pair.Key, field.Name, field.DataType, CStr(field.Size)}.Concat(field.TagNames)))
                Next
            Next
            Try
                Directory.CreateDirectory(OptionsFolder)
                File.WriteAllLines(OptionsFile, lines)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException
                Return OptionsFile & ": " & ex.Message
            End Try
            Return Nothing
        End Function

        ''' <summary>Replaces the configuration with the options file's; tags that keep their data type keep their values. The reason on failure.</summary>
        Public Shared Function LoadOptions() As String
            If Not File.Exists(OptionsFile) Then Return "No options saved yet: " & OptionsFile & " not found"
            Dim lines() As String
            Try
                lines = File.ReadAllLines(OptionsFile)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                Return OptionsFile & ": " & ex.Message
            End Try
            Dim saved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim loaded As New Dictionary(Of String, LoggingGroup)(StringComparer.OrdinalIgnoreCase)
            Groups.Clear()
            For Each line As String In lines
                Dim f() As String = line.Split(CChar(vbTab))
                Select Case f(0)
                    Case "Tag"
                        Dim tag As Tag = Nothing
                        If Not Tags.TryGetValue(f(1), tag) OrElse tag.DataType <> f(2) Then tag = AddTag(f(1), f(2))
                        tag.Simulation = f(3)
                        For Each key As String In tag.Parameters.Keys.Where(Function(k) k <> "Value").ToList()
                            tag.Parameters.Remove(key)
                        Next
                        For Each p As String In f.Skip(4)
                            Dim pair() As String = p.Split("="c)
                            tag.Parameters(pair(0)) = New TagValue With {.Value = Double.Parse(pair(1), CultureInfo.InvariantCulture), .Quality = True, .TimeStamp = Date.Now}
                        Next
                        saved.Add(f(1))
                    Case "Group"
                        Groups.Add(f(1))
                    Case "Logging"
                        loaded(f(1)) = New LoggingGroup
                        For Each s As String In f.Skip(2)
                            Dim eq As Integer = s.IndexOf("="c)
                            loaded(f(1)).Settings(s.Substring(0, eq)) = s.Substring(eq + 1)
                        Next
                    Case "Field"
                        loaded(f(1)).Fields.Add(New LoggingField With {.Name = f(2), .DataType = f(3), .Size = CInt(f(4)), .TagNames = f.Skip(5).ToArray()})
                End Select
            Next
            For Each key As String In Tags.Keys.Where(Function(k) Not saved.Contains(k)).ToList()
                Tags.Remove(key)
            Next
            LoggingGroups.Clear()
            For Each pair In loaded
                AddLoggingGroup(pair.Key, pair.Value)
            Next
            Return Nothing
        End Function
    End Class

End Namespace
