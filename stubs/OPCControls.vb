' Stand-in for the OPCControls library (data-bound WinForms controls), which can't be had here.
' Only the members that the program's files use.
Namespace OPCControls

    Public Class OPCControlsButton
        Inherits System.Windows.Forms.Button

        Public Enum DataTypeTypes
            Discrete
            DisplayKeypad
            Float
            [Integer]
            [String]
        End Enum

        Public Enum SetDiscreteTypes
            Toggle
            OnlyIfTrue
            WhileDown
            WhileUp
        End Enum

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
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
        Public Property VisibleOPCSystemsBadQualityVisible As Boolean = True
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>With SetValueOPCSystems, a click writes the value of the data type (the keypad asks for it), or toggles a discrete tag.</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If Not SetValueOPCSystems Then Return
            Dim number As Double
            Select Case SetValueOPCSystemsDataType
                Case DataTypeTypes.Float : TagBinding.Write(SetValueOPCSystems_Tag, SetValueOPCSystemsFloatValue)
                Case DataTypeTypes.Integer : TagBinding.Write(SetValueOPCSystems_Tag, SetValueOPCSystemsIntegerValue)
                Case DataTypeTypes.String : TagBinding.Write(SetValueOPCSystems_Tag, SetValueOPCSystemsStringValue)
                Case DataTypeTypes.DisplayKeypad
                    If TagBinding.AskNumber(FindForm(), number) Then TagBinding.Write(SetValueOPCSystems_Tag, number)
                Case Else
                    If Not Held() Then TagBinding.Toggle(SetValueOPCSystems_Tag)
            End Select
        End Sub

        ''' <summary>WhileDown writes True while the button is held and False when it is let go; WhileUp the other way round.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Held() Then TagBinding.Write(SetValueOPCSystems_Tag, SetValueOPCSystemsDiscreteValue = SetDiscreteTypes.WhileDown)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Held() Then TagBinding.Write(SetValueOPCSystems_Tag, SetValueOPCSystemsDiscreteValue = SetDiscreteTypes.WhileUp)
        End Sub

        Private Function Held() As Boolean
            Return SetValueOPCSystems AndAlso SetValueOPCSystemsDataType = DataTypeTypes.Discrete AndAlso
                (SetValueOPCSystemsDiscreteValue = SetDiscreteTypes.WhileDown OrElse SetValueOPCSystemsDiscreteValue = SetDiscreteTypes.WhileUp)
        End Function
    End Class

    Public Class OPCControlsCheckBox
        Inherits System.Windows.Forms.CheckBox

        Public Enum DataTypeTypes
            DataDiscrete
            DataFloat
        End Enum

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property CheckedOPCSystemsBadQualityChecked As Boolean = True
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

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>With SetValueOPCSystems, a click writes the checked state (DataFloat: the float value of the state).</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If Not SetValueOPCSystems Then Return
            If SetValueOPCSystemsDataType = DataTypeTypes.DataFloat Then
                TagBinding.Write(SetValueOPCSystems_Tag, If(Checked, SetValueOPCSystemsFloatValueChecked, SetValueOPCSystemsFloatValueUnChecked))
            Else
                TagBinding.Write(SetValueOPCSystems_Tag, Checked)
            End If
        End Sub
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

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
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

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)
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

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>With ValueOPCSystemsSetValue the user's move is written to the tag when it ends.</summary>
        Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
            MyBase.OnScroll(e)
            m_Binding.Scrolled(e)
        End Sub
    End Class

    Public Class OPCControlsLabel
        Inherits System.Windows.Forms.Label

        Public Property BackColorOPCSystemsBadQualityColor As System.Drawing.Color
        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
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
        Public Property Location_Y_OPCSystemsBadQualityPosition As Integer
        Public Property Location_Y_OPCSystemsGain As Double = 1
        Public Property Location_Y_OPCSystemsOffset As Double
        Public Property Location_Y_OPCSystems_Tag As String = ""
        Public Property Size_Height_OPCSystemsBadQualityHeight As Integer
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
        Public Property VisibleOPCSystemsBadQualityVisible As Boolean = True
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)
    End Class

    Public Class OPCControlsLogin
        Inherits StandIn.Login

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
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

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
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

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)
    End Class

    Public Class OPCControlsPictureBox
        Inherits System.Windows.Forms.PictureBox

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property EnabledOPCSystemsBadQualityEnabled As Boolean = True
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
        Public Property VisibleOPCSystemsBadQualityVisible As Boolean = True
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)
    End Class

    Public Class OPCControlsRadioButton
        Inherits System.Windows.Forms.RadioButton

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
        Public Property BackColorOPCSystems_Tag As String = ""
        Public Property CheckedOPCSystemsBadQualityChecked As Boolean = True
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
        Public Property SetValueOPCSystemsDiscreteValueChecked As Boolean = True
        Public Property SetValueOPCSystems_Tag As String = ""
        Public Property TextOPCSystemsBadQualityText As String = ""
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>With SetValueOPCSystems, a click that checks the button writes SetValueOPCSystemsDiscreteValueChecked.</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If SetValueOPCSystems AndAlso Checked Then TagBinding.Write(SetValueOPCSystems_Tag, SetValueOPCSystemsDiscreteValueChecked)
        End Sub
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

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)
    End Class

    Public Class OPCControlsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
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
        Public Property TextOPCSystemsDisableUpdateWithFocus As Boolean = True
        Public Property TextOPCSystemsFormatBooleanFalse As String = ""
        Public Property TextOPCSystemsFormatBooleanTrue As String = ""
        Public Property TextOPCSystemsSendValueOnEnter As Boolean = True
        Public Property TextOPCSystemsSendValueRangeEnable As Boolean
        Public Property TextOPCSystems_Tag As String = ""
        Public Property TextShowTimeStamp As Boolean
        Public Property TextShowTimeStampFormat As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>
        ''' Enter sends the typed text to the tag, turned into its type: On or 1 and Off or 0 for a boolean,
        ''' a number (from 0 to 100 with TextOPCSystemsSendValueRangeEnable) for a numeric tag.
        ''' </summary>
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode <> Keys.Enter OrElse Not TextOPCSystemsSendValueOnEnter OrElse TextOPCSystems_Tag = "" Then Return
            e.SuppressKeyPress = True
            Dim value As Object = Text
            Dim number As Double
            Dim present As Object = TagBinding.Read(TextOPCSystems_Tag).Value
            If TypeOf present Is Boolean Then
                Select Case Text.Trim().ToLowerInvariant()
                    Case "on", "1" : value = True
                    Case "off", "0" : value = False
                    Case Else
                        MessageBox.Show("Enter On or 1, or Off or 0.", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                End Select
            ElseIf TypeOf present Is Double OrElse TypeOf present Is Integer Then
                If Not Double.TryParse(Text, number) Then
                    MessageBox.Show("Enter a number.", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If
                If TextOPCSystemsSendValueRangeEnable AndAlso (number < 0 OrElse number > 100) Then
                    MessageBox.Show("Enter a value from 0 to 100.", "Value Out of Range", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If
                value = number
            End If
            If TagBinding.Write(TextOPCSystems_Tag, value) Then m_Binding.Refresh(True)
        End Sub
    End Class

    Public Class OPCControlsTrackBar
        Inherits System.Windows.Forms.TrackBar

        Public Property BackColorOPCSystemsFalse As System.Drawing.Color = System.Drawing.Color.Red
        Public Property BackColorOPCSystemsTrue As System.Drawing.Color = System.Drawing.Color.Green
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
        Public Property ValueOPCSystemsDisableUpdateWithFocus As Boolean = True
        Public Property ValueOPCSystemsSetValue As Boolean
        Public Property ValueOPCSystems_Tag As String = ""
        Public Property VisibleOPCSystemsOnTrue As Boolean = True
        Public Property VisibleOPCSystems_Tag As String = ""

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>With ValueOPCSystemsSetValue the user's change is written: at once with ValueOPCSystemsContinuousWrite, else when the move ends.</summary>
        Private Sub ValueChangedByUser(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ValueChanged
            If m_Binding.Updating OrElse Not ValueOPCSystemsSetValue Then Return
            If ValueOPCSystemsContinuousWrite Then
                TagBinding.Write(ValueOPCSystems_Tag, Value)
            Else
                m_Binding.Moving = True
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            EndMove()
        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            EndMove()
        End Sub

        Private Sub EndMove()
            If m_Binding.Moving Then TagBinding.Write(ValueOPCSystems_Tag, Value)
            m_Binding.Moving = False
        End Sub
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

        ''' <summary>Follows the tags that its properties name.</summary>
        Private ReadOnly m_Binding As New TagBinding(Me)

        ''' <summary>With ValueOPCSystemsSetValue the user's move is written to the tag when it ends.</summary>
        Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
            MyBase.OnScroll(e)
            m_Binding.Scrolled(e)
        End Sub
    End Class

End Namespace
