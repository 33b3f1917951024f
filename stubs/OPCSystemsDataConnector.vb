' Stand-in for the OPCSystemsDataConnector library (tag data connector), which can't be had here.
' Only the members that the program's files use.
Namespace OPCSystemsDataConnector

    Public Class OPCSystemsData
        Inherits System.ComponentModel.Component

        ''' <summary>The tags subscribed, by the name the caller gave, with the value last sent for each.</summary>
        Private ReadOnly m_Subscribed As New Dictionary(Of String, StandIn.TagValue)
        Private WithEvents m_Timer As New System.Windows.Forms.Timer With {.Interval = 100}

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then m_Timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Raised with each change of the subscribed tags.</summary>
        Public Event ValuesChangedAll(ByVal Tags() As String, ByVal Values() As Object, ByVal Qualities() As Boolean, ByVal TimeStamps() As Date)

        Public Sub AddTag(ByVal TagName As String)
            AddTags({TagName})
        End Sub

        Public Sub AddTags(ByVal TagNames() As String)
            For Each name As String In TagNames
                If Not m_Subscribed.ContainsKey(name) Then m_Subscribed.Add(name, Nothing)
            Next
            m_Timer.Enabled = True
        End Sub

        Public Sub RemoveTag(ByVal TagName As String)
            RemoveTags({TagName})
        End Sub

        Public Sub RemoveTags(ByVal TagNames() As String)
            For Each name As String In TagNames
                m_Subscribed.Remove(name)
            Next
            m_Timer.Enabled = m_Subscribed.Count > 0
        End Sub

        Private Sub m_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
            Dim names As New List(Of String)
            Dim values As New List(Of StandIn.TagValue)
            For Each name As String In m_Subscribed.Keys.ToList()
                Dim value As StandIn.TagValue = OPCSystemsDataNetworkNodes.Aliases.Read(name)
                Dim last As StandIn.TagValue = m_Subscribed(name)
                If last Is Nothing OrElse last.Quality <> value.Quality OrElse Not Equals(last.Value, value.Value) OrElse last.TimeStamp <> value.TimeStamp Then
                    m_Subscribed(name) = value
                    names.Add(name)
                    values.Add(value)
                End If
            Next
            If names.Count > 0 Then
                RaiseEvent ValuesChangedAll(names.ToArray(), values.Select(Function(v) v.Value).ToArray(),
                                            values.Select(Function(v) v.Quality).ToArray(), values.Select(Function(v) v.TimeStamp).ToArray())
            End If
        End Sub

        ''' <summary>Reads the tags; Qualities gets 0 for good and 1 for bad quality.</summary>
        Public Function SyncReadTags(ByVal TagNames() As String, ByRef Qualities() As Integer, ByVal TimeOut As Integer) As Object()
            ' TimeOut is ignored in this stub, which takes the values at once from its node alias
            ' table; the library waits on the data service for at most that many milliseconds.
            Return Reads(TagNames.Select(Function(name) OPCSystemsDataNetworkNodes.Aliases.Read(name)).ToArray(), Qualities)
        End Function

        ''' <summary>Reads OPC item paths (the server's name, then "Local." and the tag) on the node given.</summary>
        Public Function ReadOPCItems(ByVal NetworkNode As String, ByVal OPCItems() As String, ByRef Qualities() As Integer, ByVal TimeOut As Integer) As Object()
            Dim node As String = OPCSystemsDataNetworkNodes.Aliases.Resolve(NetworkNode)
            Return Reads(OPCItems.Select(Function(item) StandIn.DataService.Read(node, OPCItemTag(item))).ToArray(), Qualities)
        End Function

        Private Shared Function Reads(ByVal Read() As StandIn.TagValue, ByRef Qualities() As Integer) As Object()
            Qualities = Read.Select(Function(v) If(v.Quality, 0, 1)).ToArray()
            Return Read.Select(Function(v) v.Value).ToArray()
        End Function

        ''' <summary>The tag of an OPC item path of the stand-in's server, or Nothing.</summary>
        Private Shared Function OPCItemTag(ByVal OPCItem As String) As String
            Dim prefix As String = StandIn.DataService.OPCServer & "\Local."
            If OPCItem IsNot Nothing AndAlso OPCItem.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then Return OPCItem.Substring(prefix.Length)
            Return Nothing
        End Function

        Public Sub WriteTag(ByVal TagName As String, ByVal Value As Object)
            OPCSystemsDataNetworkNodes.Aliases.Write(TagName, Value)
        End Sub

        ''' <summary>0 success, 1 not reachable, 2 invalid array size.</summary>
        Public Function SyncWriteTags(ByVal TagNames() As String, ByVal Values() As Object) As Integer()
            If TagNames Is Nothing Then Return Nothing
            If Values Is Nothing OrElse Values.Length <> TagNames.Length Then Return Enumerable.Repeat(2, TagNames.Length).ToArray()
            Return TagNames.Select(Function(name, i) If(OPCSystemsDataNetworkNodes.Aliases.Write(name, Values(i)), 0, 1)).ToArray()
        End Function

        ''' <summary>0 success, 1 not reachable, 2 the value did not read back within the dead band before the time out, 3 invalid array size.</summary>
        Public Function SyncWriteTagsWithConfirmation(ByVal TagNames() As String, ByVal Values() As Object, ByVal TimeOut As Integer, ByVal DeadBand As Double) As Integer()
            If TagNames Is Nothing Then Return Nothing
            If Values Is Nothing OrElse Values.Length <> TagNames.Length Then Return Enumerable.Repeat(3, TagNames.Length).ToArray()
            Dim results(TagNames.Length - 1) As Integer
            For i As Integer = 0 To TagNames.Length - 1
                If Not OPCSystemsDataNetworkNodes.Aliases.Write(TagNames(i), Values(i)) Then
                    results(i) = 1
                    Continue For
                End If
                Dim deadline As Date = Date.Now.AddMilliseconds(TimeOut)
                Do Until ReadsBack(OPCSystemsDataNetworkNodes.Aliases.Read(TagNames(i)).Value, Values(i), DeadBand)
                    If Date.Now > deadline Then
                        results(i) = 2
                        Exit Do
                    End If
                    Threading.Thread.Sleep(50)
                Loop
            Next
            Return results
        End Function

        Private Shared Function ReadsBack(ByVal Read As Object, ByVal Written As Object, ByVal DeadBand As Double) As Boolean
            If TypeOf Read Is Double OrElse TypeOf Read Is Integer Then Return Math.Abs(CDbl(Read) - CDbl(Written)) <= DeadBand
            Return Equals(Read, Written)
        End Function

        ''' <summary>0 success, 1 failure, 3 invalid array size.</summary>
        Public Function WriteOPCItems(ByVal NetworkNode As String, ByVal OPCItems() As String, ByVal Values() As Object, ByVal TimeOut As Integer) As Integer()
            If OPCItems Is Nothing OrElse Values Is Nothing Then Return Nothing
            If Values.Length <> OPCItems.Length Then Return Enumerable.Repeat(3, OPCItems.Length).ToArray()
            Dim node As String = OPCSystemsDataNetworkNodes.Aliases.Resolve(NetworkNode)
            ' TimeOut is ignored in this stub, so each write returns at once with the data
            ' service's success or failure.
            Return OPCItems.Select(Function(item, i) If(StandIn.DataService.Write(node, OPCItemTag(item), Values(i)), 0, 1)).ToArray()
        End Function

        Public Sub WriteOPCItemsWithoutResults(ByVal NetworkNode As String, ByVal OPCItems() As String, ByVal Values() As Object)
            WriteOPCItems(NetworkNode, OPCItems, Values, 0)
        End Sub
    End Class

    Public Class OPCSystemsDataLogin
        Inherits StandIn.Login

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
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
