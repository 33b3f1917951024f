' Stand-in for the OPCControls library (data-bound WinForms controls), which can't be had here.
' Only the members that the program's files use.
Namespace OPCControls

    Public Class OPCControlsButton
        Inherits System.Windows.Forms.Button

        Public Enum DataTypeTypes
            DisplayKeypad
            Float
            [String]
        End Enum

        Public Enum SetDiscreteTypes
            OnlyIfTrue
            WhileDown
            WhileUp
        End Enum

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color
        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property ImageIndexOPCSystemsBadQualityIndex As Integer
        Public Property ImageIndexOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property SetValueOPCSystems As Boolean
        Public Property SetValueOPCSystemsDataType As OPCControlsButton.DataTypeTypes
        Public Property SetValueOPCSystemsDiscreteValue As OPCControlsButton.SetDiscreteTypes
        Public Property SetValueOPCSystemsFloatValue As Double
        Public Property SetValueOPCSystemsIntegerValue As Integer
        Public Property SetValueOPCSystemsStringValue As String = ""
        Public Property SetValueOPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystemsFormatFloat As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsBadQualityVisible As Boolean
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsCheckBox
        Inherits System.Windows.Forms.CheckBox

        Public Enum DataTypeTypes
            DataFloat
        End Enum

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property CheckedOPCSystemsBadQualityChecked As Boolean
        Public Property CheckedOPCSystemsOnTrue As Boolean = True
        Public Property CheckedOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property ImageIndexOPCSystemsBadQualityIndex As Integer
        Public Property ImageIndexOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property SetValueOPCSystems As Boolean
        Public Property SetValueOPCSystemsDataType As OPCControlsCheckBox.DataTypeTypes
        Public Property SetValueOPCSystemsFloatValueChecked As Double
        Public Property SetValueOPCSystemsFloatValueUnChecked As Double
        Public Property SetValueOPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsData
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Writes the tags in order, each with its own time stamp.</summary>
        Public Sub WriteTags(ByVal TagNames() As String, ByVal Values() As Object, ByVal TimeStamps() As Date)
            For i As Integer = 0 To TagNames.Length - 1
                OPCControlsNetworkNodes.Aliases.Write(TagNames(i), Values(i), TimeStamps(i))
            Next
        End Sub
    End Class

    Public Class OPCControlsGroupBox
        Inherits System.Windows.Forms.GroupBox

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsHScrollBar
        Inherits System.Windows.Forms.HScrollBar

        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property ValueOPCSystemsSetValue As Boolean
        Public Property ValueOPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsLabel
        Inherits System.Windows.Forms.Label

        Public Property BackColorOPCSystemsBadQualityColor As System.Drawing.Color
        Public Property BackColorOPCSystemsFalse As System.Drawing.Color
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color
        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property BackColorV02OPCSystemsTrue As System.Drawing.Color
        Public Property BackColorV02OPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property ImageIndexOPCSystemsBadQualityIndex As Integer
        Public Property ImageIndexOPCSystemsGain As Double = 1
        Public Property ImageIndexOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Double
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Double
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystemsOffset As Double
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystemsFormatFloat As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsBadQualityVisible As Boolean
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsLogin
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub


        Private ReadOnly m_Login As New StandIn.Login

        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Return m_Login.LogIn(UserName, Password)
        End Function
        Public Sub LogOff()
            m_Login.LogOff()
        End Sub
        Public Function CurrentUser() As String
            Return m_Login.CurrentUser
        End Function
    End Class

    Public Class OPCControlsNetworkNodes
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

    Public Class OPCControlsPanel
        Inherits System.Windows.Forms.Panel

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsPictureBox
        Inherits System.Windows.Forms.PictureBox

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsBadQualityEnabled As Boolean
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsBadQualityVisible As Boolean
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsRadioButton
        Inherits System.Windows.Forms.RadioButton

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property CheckedOPCSystemsBadQualityChecked As Boolean
        Public Property CheckedOPCSystemsOnTrue As Boolean = True
        Public Property CheckedOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property ImageIndexOPCSystemsBadQualityIndex As Integer
        Public Property ImageIndexOPCSystems_Tag As String = ""
        Public Property SetValueOPCSystems As Boolean
        Public Property SetValueOPCSystemsDiscreteValueChecked As Boolean
        Public Property SetValueOPCSystems_Tag As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsStatusBar
        Inherits System.Windows.Forms.StatusBar

        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property TagShowTimeStampFormat As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property ForeColorOPCSystemsFalse As System.Drawing.Color
        Public Property ForeColorOPCSystemsTrue As System.Drawing.Color
        Public Property ForeColorOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property TagShowTimeStampFormat As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsDisableUpdateWithFocus As Boolean
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystemsSendValueOnEnter As Boolean = True
        Public Property TextOPCSystemsSendValueRangeEnable As Boolean
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsTrackBar
        Inherits System.Windows.Forms.TrackBar

        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property ValueOPCSystemsContinuousWrite As Boolean
        Public Property ValueOPCSystemsDisableUpdateWithFocus As Boolean
        Public Property ValueOPCSystemsSetValue As Boolean
        Public Property ValueOPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

    Public Class OPCControlsVScrollBar
        Inherits System.Windows.Forms.VScrollBar

        Public Property EnabledOPCSystemsOnTrue As Boolean = True
        Public Property EnabledOPCSystems_Tag As String = ""
        Public Property Location_X_OPCSystemsBadQualityPosition As Integer
        Public Property Location_X_OPCSystemsGain As Double = 1
        Public Property Location_X_OPCSystemsOffset As Double
        Public Property Location_X_OPCSystems_Tag As String = ""
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
        Public Property Size_Height_OPCSystemsGain As Double = 1
        Public Property Size_Height_OPCSystems_Tag As String = ""
        Public Property Size_Width_OPCSystemsBadQualityWidth As Integer
        Public Property Size_Width_OPCSystemsGain As Double = 1
        Public Property Size_Width_OPCSystems_Tag As String = ""
        Public Property ValueOPCSystemsSetValue As Boolean
        Public Property ValueOPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""
    End Class

End Namespace
