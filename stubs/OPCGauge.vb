' Stand-in for the OPCGauge library (gauge controls), which can't be had here.
' Only the members that the program's files use.
Namespace OPCGauge

    Public Class OPCGaugeLogin
        Inherits StandIn.Login

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class OPCGaugeNetworkNodes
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

    ''' <summary>
    ''' This stub's gauge is an empty UserControl that draws nothing and never reads BackColor_Tag
    ''' or its axes, unlike the library's gauge control, which draws a gauge.
    ''' </summary>
    Public Class OPCGaugeRound
        Inherits System.Windows.Forms.UserControl

        Public Property Axis1 As ClassAxisParameters
        Public Property Axis2 As ClassAxisParameters
        Public Property Axis3 As ClassAxisParameters
        Public Property Axis4 As ClassAxisParameters
        Public Property BackColor_Tag As String = ""
    End Class

    Public Class OPCGaugeStraight
        Inherits System.Windows.Forms.UserControl

        Public Enum OrientationTypes
            Horizontal
        End Enum

        Public Property Axis1 As ClassStraightAxisParameters
        Public Property Axis2 As ClassStraightAxisParameters
        Public Property Axis3 As ClassStraightAxisParameters
        Public Property Axis4 As ClassStraightAxisParameters
        Public Property BackColor_Tag As String = ""
        Public Property Orientation As OPCGaugeStraight.OrientationTypes
    End Class

    Public Class ClassAxisParameters

    End Class

    Public Class ClassStraightAxisParameters

    End Class

End Namespace
