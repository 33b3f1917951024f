' Stand-in for the OPCSystems library (configuration component of the data service), which can't be had here.
' Only the members that the program's files use.
' Its configuration calls answer from the stand-in data service (stubs/DataService.vb, DataServiceConfiguration.vb).
Imports StandIn

Namespace OPCSystems

    Partial Public Class OPCSystemsComponent
        Inherits System.ComponentModel.Component

        Private Const Library As String = "OPCSystems"

        Private Shared Function NotReached(ByVal NetworkNode As String) As String
            Return If(DataService.Reached(NetworkNode), Nothing, "OPC Systems Service not reached on " & NetworkNode & ".")
        End Function

        ''' <summary>
        ''' Records the call for the system errors and gives its result: 1 and "Success" when the node is
        ''' reached and there is no reason, -1 when the node is not reached, 0 with the reason otherwise.
        ''' </summary>
        Private Shared Function Check(ByVal NetworkNode As String, ByVal Group As String, ByVal Category As String, ByVal Reason As String, ByRef Result As String) As Integer
            Dim unreached As String = NotReached(NetworkNode)
            Result = If(unreached, If(Reason, "Success"))
            DataService.Record(Library, Group, Category, Result <> "Success", Result)
            Return If(Result = "Success", 1, If(unreached Is Nothing, 0, -1))
        End Function

        Private Shared Function Missing(ByVal Names As SortedSet(Of String), ByVal Name As String, ByVal What As String) As String
            Return If(Name = "" OrElse Names.Contains(Name), Nothing, What & " " & Name & " not found.")
        End Function

        Private Shared Function Join(ByVal Reference As String, ByVal Name As String) As String
            Return If(Reference = "", Name, Reference & "." & Name)
        End Function

        Private Shared Function Relative(ByVal Name As String, ByVal Reference As String) As String
            Return If(Reference = "", Name, Name.Substring(Reference.Length + 1))
        End Function

        ''' <summary>The names directly under the reference, without the reference.</summary>
        Private Shared Function Children(ByVal Names As IEnumerable(Of String), ByVal Reference As String) As String()
            Return Names.Where(Function(n) DataService.Parent(n).Equals(Reference, StringComparison.OrdinalIgnoreCase)).Select(Function(n) Relative(n, Reference)).ToArray()
        End Function

        ''' <summary>This machine's name: the node that reaches the stand-in besides localhost.</summary>
        Public Function GetNetworkNodes() As String()
            Return {Environment.MachineName}
        End Function

        Public Function GetGroupNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As String()
            Dim names As SortedSet(Of String) = DataService.GroupNames()
            If Check(NetworkNode, "Groups", "GetGroupNames", Missing(names, ReferenceGroup, "Reference group"), ResultString) <> 1 Then Return New String() {}
            Return Children(names, ReferenceGroup)
        End Function

        Public Function AddGroup(ByVal Group As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Dim names As SortedSet(Of String) = DataService.GroupNames()
            Dim full As String = Join(ReferenceGroup, Group)
            Dim result As Integer = Check(NetworkNode, "Groups", "AddGroup", If(Group = "", "The group name is empty.", If(Missing(names, ReferenceGroup, "Reference group"),
                                          If(names.Contains(full), "Group " & full & " already exists.", Nothing))), ResultString)
            If result = 1 Then DataService.Groups.Add(full)
            Return result
        End Function

        ''' <summary>Removes the group with its groups and tags.</summary>
        Public Function RemoveGroup(ByVal Group As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Dim full As String = Join(ReferenceGroup, Group)
            Dim result As Integer = Check(NetworkNode, "Groups", "RemoveGroup", If(Group = "", "The group name is empty.",
                                          If(DataService.GroupNames().Contains(full), Nothing, "Group " & full & " not found.")), ResultString)
            If result = 1 Then
                DataService.Groups.RemoveWhere(Function(g) g.Equals(full, StringComparison.OrdinalIgnoreCase) OrElse DataService.Under(g, full))
                For Each key As String In DataService.Tags.Keys.Where(Function(k) DataService.Under(k, full)).ToList()
                    DataService.Tags.Remove(key)
                Next
            End If
            Return result
        End Function

        ''' <summary>Renames the group under the same reference group, with its groups and tags.</summary>
        Public Function RenameGroup(ByVal Group As String, ByVal NewGroupName As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ResultString As String) As Integer
            Dim names As SortedSet(Of String) = DataService.GroupNames()
            Dim full As String = Join(ReferenceGroup, Group)
            Dim renamed As String = Join(ReferenceGroup, NewGroupName)
            Dim result As Integer = Check(NetworkNode, "Groups", "RenameGroup", If(Group = "" OrElse NewGroupName = "", "The group name is empty.",
                                          If(Not names.Contains(full), "Group " & full & " not found.", If(names.Contains(renamed), "Group " & renamed & " already exists.", Nothing))), ResultString)
            If result = 1 Then
                For Each g As String In DataService.Groups.Where(Function(n) n.Equals(full, StringComparison.OrdinalIgnoreCase) OrElse DataService.Under(n, full)).ToList()
                    DataService.Groups.Remove(g)
                    DataService.Groups.Add(renamed & g.Substring(full.Length))
                Next
                For Each key As String In DataService.Tags.Keys.Where(Function(k) DataService.Under(k, full)).ToList()
                    Dim tag As StandIn.Tag = DataService.Tags(key)
                    DataService.Tags.Remove(key)
                    DataService.Tags(renamed & key.Substring(full.Length)) = tag
                Next
            End If
            Return result
        End Function

        Public Function GetAllAlarmGroups(ByVal NetworkNode As String, ByRef ResultString As String) As String()
            If Check(NetworkNode, "Groups", "GetAllAlarmGroups", Nothing, ResultString) <> 1 Then Return New String() {}
            Return DataService.AlarmGroups()
        End Function

        Public Function GetListOfOPCServers(ByVal NetworkNode As String, ByRef Status As String) As String()
            If Check(NetworkNode, "OPC", "GetListOfOPCServers", Nothing, Status) <> 1 Then Return New String() {}
            Return {DataService.OPCServer}
        End Function

        ''' <summary>Checks the server and the reference path, and gives the branches of the address space: "Local" and "Local." with each group and tag.</summary>
        Private Shared Function Browse(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByVal Category As String, ByRef Status As String, ByRef Branches As SortedSet(Of String)) As Boolean
            Branches = New SortedSet(Of String)(DataService.GroupNames().Concat(DataService.Tags.Keys).Select(Function(n) "Local." & n), StringComparer.OrdinalIgnoreCase) From {"Local"}
            Return Check(NetworkNode, "OPC", Category, If(OPCServer.Equals(DataService.OPCServer, StringComparison.OrdinalIgnoreCase),
                                                          Missing(Branches, ReferencePath, "Path"), "OPC server " & OPCServer & " not found."), Status) = 1
        End Function

        ''' <summary>The items (server\Local.Group.Tag.Parameter) of the tag at the path, or with Below of every tag at or below it.</summary>
        Private Shared Function Items(ByVal ReferencePath As String, ByVal Below As Boolean) As String()
            Return DataService.Tags.Where(Function(t) ("Local." & t.Key).Equals(ReferencePath, StringComparison.OrdinalIgnoreCase) OrElse (Below AndAlso DataService.Under("Local." & t.Key, ReferencePath))).
                SelectMany(Function(t) t.Value.Parameters.Keys.Select(Function(p) DataService.OPCServer & "\Local." & t.Key & "." & p)).ToArray()
        End Function

        Public Function GetOPCBranches(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            Dim branches As SortedSet(Of String) = Nothing
            If Not Browse(OPCServer, ReferencePath, NetworkNode, "GetOPCBranches", Status, branches) Then Return New String() {}
            Return branches.Where(Function(b) DataService.Parent(b).Equals(ReferencePath, StringComparison.OrdinalIgnoreCase)).ToArray()
        End Function

        Public Function GetOPCBranchesWithDisplayNames(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            Dim branches As SortedSet(Of String) = Nothing
            If Not Browse(OPCServer, ReferencePath, NetworkNode, "GetOPCBranchesWithDisplayNames", Status, branches) Then Return New String() {}
            Return Children(branches, ReferencePath)
        End Function

        Public Function GetOPCItems(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            If Not Browse(OPCServer, ReferencePath, NetworkNode, "GetOPCItems", Status, Nothing) Then Return New String() {}
            Return Items(ReferencePath, False)
        End Function

        Public Function GetOPCItemsAll(ByVal OPCServer As String, ByVal ReferencePath As String, ByVal NetworkNode As String, ByRef Status As String) As String()
            If Not Browse(OPCServer, ReferencePath, NetworkNode, "GetOPCItemsAll", Status, Nothing) Then Return New String() {}
            Return Items(ReferencePath, True)
        End Function

        ''' <summary>
        ''' Data type, scan rate, description, units, enumerated value and enumerated values, Nothing where
        ''' not asked for. The stand-in reads on demand and keeps no description, units or enumerations.
        ''' </summary>
        Public Function GetOPCItemProperties(ByVal OPCItem As String, ByVal DataType As Boolean, ByVal ScanRate As Boolean, ByVal Description As Boolean, ByVal Units As Boolean, ByVal EnumeratedValue As Boolean, ByVal NetworkNode As String, ByRef Status As String) As Object()
            Dim tag As StandIn.Tag = Nothing
            Dim parameter As String = Nothing
            Dim slash As Integer = OPCItem.IndexOf("\"c)
            Dim known As Boolean = slash > 0 AndAlso OPCItem.Substring(0, slash).Equals(DataService.OPCServer, StringComparison.OrdinalIgnoreCase) AndAlso
                OPCItem.Substring(slash + 1).StartsWith("Local.", StringComparison.OrdinalIgnoreCase) AndAlso DataService.Find(OPCItem.Substring(slash + 7), tag, parameter)
            If Check(NetworkNode, "OPC", "GetOPCItemProperties", If(known, Nothing, "OPC item " & OPCItem & " not found."), Status) <> 1 Then Return New Object() {}
            Dim type As String = If(parameter.Equals("Value", StringComparison.OrdinalIgnoreCase), tag.DataType,
                                    If(parameter.StartsWith("AlarmStatus", StringComparison.OrdinalIgnoreCase), "Boolean", "Float"))
            Return {If(DataType, CObj(type), Nothing), If(ScanRate, CObj(0), Nothing), If(Description, CObj(""), Nothing),
                    If(Units, CObj(""), Nothing), If(EnumeratedValue, CObj(""), Nothing), If(EnumeratedValue, CObj(""), Nothing)}
        End Function

        Public Function GetTrendPointGroupNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            If Check(NetworkNode, "Trend Points", "GetTrendPointGroupNames", Missing(DataService.GroupNames(), ReferenceGroup, "Reference group"), ReturnCode) <> 1 Then Return New String() {}
            Return Children(DataService.GroupNames(False), ReferenceGroup)
        End Function

        Public Function GetTrendPointTagNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            If Check(NetworkNode, "Trend Points", "GetTrendPointTagNames", Missing(DataService.GroupNames(), ReferenceGroup, "Reference group"), ReturnCode) <> 1 Then Return New String() {}
            Return Children(DataService.Tags.Keys, ReferenceGroup)
        End Function

        ''' <summary>Every tag below the reference group, named from it.</summary>
        Public Function GetAllTrendPointTagNames(ByVal ReferenceGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            If Check(NetworkNode, "Trend Points", "GetAllTrendPointTagNames", Missing(DataService.GroupNames(), ReferenceGroup, "Reference group"), ReturnCode) <> 1 Then Return New String() {}
            Return DataService.Tags.Keys.Where(Function(k) DataService.Under(k, ReferenceGroup)).Select(Function(k) Relative(k, ReferenceGroup)).ToArray()
        End Function

        ''' <summary>The tag's numeric parameters: its value when it is an Integer or Float, and its alarm limits.</summary>
        Public Function GetTrendPointParameterNames(ByVal Tag As String, ByVal ReferenceGroup As String, ByVal NetworkNode As String) As String()
            Dim found As StandIn.Tag = Nothing
            Dim result As String = Nothing
            If Check(NetworkNode, "Trend Points", "GetTrendPointParameterNames", If(DataService.Tags.TryGetValue(Join(ReferenceGroup, Tag), found), Nothing,
                                                                                  "Trend point " & Join(ReferenceGroup, Tag) & " not found."), result) <> 1 Then Return New String() {}
            Return found.Parameters.Keys.Where(Function(p) p <> "Value" OrElse found.DataType = "Integer" OrElse found.DataType = "Float").ToArray()
        End Function

        ''' <summary>Adds the tags of the lines after the header ("Group.Tag,Data Type"); a tag that exists may leave out its data type.</summary>
        Public Function TagCSVImport(ByVal Lines() As String, ByVal NetworkNode As String, ByRef ErrorString As String) As String
            Dim tags As New List(Of String())
            Dim reason As String = Nothing
            For i As Integer = 1 To Lines.Length - 1
                Dim f() As String = (Lines(i) & ",").Split(","c)
                Dim name As String = f(0).Trim()
                Dim dataType As String = {"Boolean", "Integer", "Float", "String"}.FirstOrDefault(Function(t) t.Equals(f(1).Trim(), StringComparison.OrdinalIgnoreCase))
                If name = "" Then
                    reason = "Line " & (i + 1) & ": the tag name is empty."
                ElseIf dataType Is Nothing AndAlso Not (f(1).Trim() = "" AndAlso DataService.Tags.ContainsKey(name)) Then
                    reason = "Line " & (i + 1) & ": unknown data type """ & f(1).Trim() & """ for " & name & "."
                End If
                If reason IsNot Nothing Then Exit For
                tags.Add({name, dataType})
            Next
            If Check(NetworkNode, "Tags", "TagCSVImport", reason, ErrorString) <> 1 Then Return ""
            For Each t() As String In tags
                Dim existing As StandIn.Tag = Nothing
                If t(1) IsNot Nothing AndAlso Not (DataService.Tags.TryGetValue(t(0), existing) AndAlso existing.DataType = t(1)) Then DataService.AddTag(t(0), t(1))
            Next
            Return tags.Count & " tags imported."
        End Function

        ''' <summary>Creates or replaces the logging groups of the lines after the header, each value under its header column's name; a quoted value may hold commas.</summary>
        Public Function DataLoggingCSVImport(ByVal Lines() As String, ByVal NetworkNode As String, ByRef ErrorString As String) As String
            Dim header() As String = If(Lines.Length > 0, Lines(0).Split(","c).Select(Function(c) c.Trim()).ToArray(), New String() {})
            Dim groups As New List(Of StandIn.LoggingGroup)
            Dim reason As String = If(header.Contains("Logging Group Name", StringComparer.OrdinalIgnoreCase), Nothing, "The header has no Logging Group Name column.")
            For i As Integer = 1 To Lines.Length - 1
                If reason IsNot Nothing Then Exit For
                Dim f() As String
                Using line As New Microsoft.VisualBasic.FileIO.TextFieldParser(New IO.StringReader(Lines(i))) With {.Delimiters = {","}}
                    f = If(line.ReadFields(), {""})
                End Using
                Dim group As New StandIn.LoggingGroup
                For c As Integer = 0 To Math.Min(header.Length, f.Length) - 1
                    group.Settings(header(c)) = f(c).Trim()
                Next
                Dim name As String = Nothing
                If Not group.Settings.TryGetValue("Logging Group Name", name) OrElse name = "" Then reason = "Line " & (i + 1) & ": the logging group name is empty."
                groups.Add(group)
            Next
            If Check(NetworkNode, "Data Logging", "DataLoggingCSVImport", reason, ErrorString) <> 1 Then Return ""
            For Each group As StandIn.LoggingGroup In groups
                DataService.AddLoggingGroup(group.Settings("Logging Group Name"), group)
            Next
            Return groups.Count & " data logging groups imported."
        End Function

        ''' <summary>
        ''' "DBFields": {kept, field count n, n field names, n tag name arrays, n data types, n sizes}, the
        ''' layout that FormDataLogging gives; it replaces the group's fields.
        ''' </summary>
        Public Function SetDataLogging_Parameter_Value(ByVal Parameter As String, ByVal Value As Object, ByVal DataLoggingGroup As String, ByVal NetworkNode As String, ByRef ErrorString As String) As Integer
            Dim group As StandIn.LoggingGroup = Nothing
            Dim values() As Object = TryCast(Value, Object())
            Dim count As Integer = If(values IsNot Nothing AndAlso values.Length > 1, CInt(values(1)), 0)
            Dim result As Integer = Check(NetworkNode, "Data Logging", "SetDataLogging_Parameter_Value",
                If(Not DataService.LoggingGroups.TryGetValue(DataLoggingGroup, group), "Data logging group " & DataLoggingGroup & " not found.",
                If(Not Parameter.Equals("DBFields", StringComparison.OrdinalIgnoreCase), "Unknown data logging parameter " & Parameter & ".",
                If(values Is Nothing OrElse values.Length < 2 + 4 * count, "The DBFields parameter array is too short for its " & count & " fields.", Nothing))), ErrorString)
            If result = 1 Then
                group.Fields.Clear()
                For i As Integer = 0 To count - 1
                    Dim tagNames As Object = values(2 + count + i)
                    group.Fields.Add(New StandIn.LoggingField With {.Name = CStr(values(2 + i)), .TagNames = If(TypeOf tagNames Is String(), DirectCast(tagNames, String()), {CStr(tagNames)}),
                                                                    .DataType = CStr(values(2 + 2 * count + i)), .Size = CInt(values(2 + 3 * count + i))})
                Next
            End If
            Return result
        End Function

        Public Function GetDataLoggingNames(ByVal NetworkNode As String) As String()
            If Check(NetworkNode, "Data Logging", "GetDataLoggingNames", Nothing, "") <> 1 Then Return New String() {}
            Return DataService.LoggingGroups.Keys.ToArray()
        End Function

        ''' <summary>The tags of the group's fields.</summary>
        Public Function GetHistoryTagNames(ByVal DataLoggingGroup As String, ByVal NetworkNode As String, ByRef ReturnCode As String) As String()
            Dim group As StandIn.LoggingGroup = Nothing
            If Check(NetworkNode, "Data Logging", "GetHistoryTagNames", If(DataService.LoggingGroups.TryGetValue(DataLoggingGroup, group), Nothing,
                                                                           "Data logging group " & DataLoggingGroup & " not found."), ReturnCode) <> 1 Then Return New String() {}
            Return group.Fields.SelectMany(Function(f) f.TagNames).ToArray()
        End Function

        Public Function SaveOptions(ByVal NetworkNode As String, ByRef ErrorString As String) As Integer
            Return Check(NetworkNode, "Options", "SaveOptions", If(DataService.Reached(NetworkNode), DataService.SaveOptions(), Nothing), ErrorString)
        End Function

        Public Function LoadOptions(ByVal NetworkNode As String, ByRef ErrorString As String) As Integer
            Return Check(NetworkNode, "Options", "LoadOptions", If(DataService.Reached(NetworkNode), DataService.LoadOptions(), Nothing), ErrorString)
        End Function

        ''' <summary>
        ''' The system types that have errors; with a type, its groups; with a group, its categories, each
        ''' flagged active when the newest call of one of its entries failed; with all three, the
        ''' category's messages, newest first.
        ''' </summary>
        Public Function GetSystemErrors(ByVal SystemType As String, ByVal Group As String, ByVal Category As String, ByRef IsActive() As Boolean, ByVal NetworkNode As String, ByRef ErrorString As String) As String()
            Dim within As List(Of StandIn.SystemError) = DataService.SystemErrors.Where(Function(r) (SystemType = "" OrElse r.SystemType = SystemType) AndAlso
                (Group = "" OrElse r.Group = Group) AndAlso (Category = "" OrElse r.Category = Category)).ToList()
            Dim failed As List(Of StandIn.SystemError) = within.Where(Function(r) r.Failed).ToList()
            ErrorString = If(NotReached(NetworkNode), If(failed.Count = 0 AndAlso SystemType <> "",
                "No system errors under " & String.Join(", ", {SystemType, Group, Category}.Where(Function(s) s <> "")) & ".", "Success"))
            IsActive = New Boolean() {}
            If ErrorString <> "Success" Then Return New String() {}
            If Category <> "" Then
                failed.Reverse()
                IsActive = failed.Select(Function(r) r.Failed).ToArray()
                Return failed.Select(Function(r) r.Message).ToArray()
            End If
            Dim level As Func(Of StandIn.SystemError, String) = Function(r) If(SystemType = "", r.SystemType, If(Group = "", r.Group, r.Category))
            Dim keys() As String = failed.Select(level).Distinct().OrderBy(Function(k) k).ToArray()
            IsActive = keys.Select(Function(k) within.Where(Function(r) level(r) = k).GroupBy(Function(r) r.SystemType & vbTab & r.Group & vbTab & r.Category).
                                                      Any(Function(entry) entry.Last().Failed)).ToArray()
            Return keys
        End Function
    End Class

End Namespace
