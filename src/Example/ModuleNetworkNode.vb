''' <summary>
''' The network node that every window works against, and the one configuration component they
''' share.
''' </summary>
Public Module ModuleNetworkNode
    Private m_NetworkNode As String = ""
    Private m_NetworkNodeChanged As Boolean = False

    Public OPCSystemsComponent1 As New OPCSystems.OPCSystemsComponent

    ''' <summary>
    ''' The node in use; empty means localhost.
    ''' </summary>
    Public ReadOnly Property NetworkNode() As String
        Get
            Return m_NetworkNode
        End Get
    End Property

    ''' <summary>
    ''' The prefix put in front of tag names for a remote node, empty for localhost.
    ''' </summary>
    Public ReadOnly Property NetworkPath() As String
        Get
            If String.IsNullOrEmpty(m_NetworkNode) OrElse String.Compare(m_NetworkNode, "localhost", True) = 0 Then Return ""
            Return "\\" & m_NetworkNode & "\"
        End Get
    End Property

    ''' <summary>
    ''' True once a node other than the one in use has been recorded.
    ''' </summary>
    Public ReadOnly Property NetworkNodeChanged() As Boolean
        Get
            Return m_NetworkNodeChanged
        End Get
    End Property

    Public Sub SetNetworkNode(ByVal Node As String)
        If Node <> m_NetworkNode Then
            m_NetworkNode = Node
            m_NetworkNodeChanged = True
        End If
    End Sub
End Module
