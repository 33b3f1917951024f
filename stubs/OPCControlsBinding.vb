' Stand-in for the OPCControls library (data-bound WinForms controls), which can't be had here:
' the tag binding that every one of its controls shares.

Namespace OPCControls

    ''' <summary>
    ''' Makes a control follow the tags that its designer properties name (Text, ForeColor, BackColor,
    ''' Visible, Enabled, Checked, ImageIndex, Location_X/Y, Size_Width/Height, Value), read by name
    ''' from the control, refreshed by a timer on the UI thread while the control has a handle.
    ''' A property left unset (no tag, an empty text or Color.Empty) gives the control its own look.
    ''' </summary>
    Friend Class TagBinding
        Private ReadOnly m_Control As Control
        Private ReadOnly m_Timer As New System.Windows.Forms.Timer With {.Interval = 200}
        Private ReadOnly m_Own As New Dictionary(Of String, Object)
        ''' <summary>True while the binding sets the control's properties, so that no change is written back.</summary>
        Friend Updating As Boolean
        ''' <summary>True while the user moves the control's value: it is then not refreshed.</summary>
        Friend Moving As Boolean
        ''' <summary>True once a tag read in this refresh had bad quality.</summary>
        Private m_BadQuality As Boolean

        Friend Sub New(ByVal Control As Control)
            m_Control = Control
            AddHandler m_Timer.Tick, Sub() Refresh()
            AddHandler Control.HandleCreated, Sub() m_Timer.Start()
            AddHandler Control.HandleDestroyed, Sub() m_Timer.Stop()
            AddHandler Control.Disposed, Sub() m_Timer.Dispose()
        End Sub

        ''' <summary>The control's property of that name, Nothing where the control has none.</summary>
        Private Function Prop(ByVal Name As String) As Object
            Dim p = m_Control.GetType().GetProperty(Name)
            Return If(p Is Nothing, Nothing, p.GetValue(m_Control, Nothing))
        End Function

        Friend Shared Function Read(ByVal TagName As String) As StandIn.TagValue
            Return OPCControlsNetworkNodes.Aliases.Read(TagName)
        End Function

        Friend Shared Function Write(ByVal TagName As String, ByVal Value As Object) As Boolean
            Return OPCControlsNetworkNodes.Aliases.Write(TagName, Value)
        End Function

        ''' <summary>Writes the opposite of the tag's present truth; nothing when it can't be read.</summary>
        Friend Shared Sub Toggle(ByVal TagName As String)
            Dim v = Read(TagName)
            If v.Quality Then Write(TagName, Not Truth(v.Value))
        End Sub

        Friend Shared Function Truth(ByVal Value As Object) As Boolean
            If TypeOf Value Is Boolean Then Return CBool(Value)
            Dim result As Boolean
            If TypeOf Value Is String Then Return Boolean.TryParse(CStr(Value), result) AndAlso result
            Return Value IsNot Nothing AndAlso CDbl(Value) <> 0
        End Function

        ''' <summary>A number for the value: True counts 1, False 0, a text that is no number 0.</summary>
        Private Shared Function Number(ByVal Value As Object) As Double
            If TypeOf Value Is Boolean Then Return If(CBool(Value), 1, 0)
            Dim result As Double
            If TypeOf Value Is String Then Return If(Double.TryParse(CStr(Value), result), result, 0)
            Return If(Value Is Nothing, 0, CDbl(Value))
        End Function

        ''' <summary>Shows every bound family; Force refreshes even while the user edits the control.</summary>
        Friend Sub Refresh(Optional ByVal Force As Boolean = False)
            Dim focused As Boolean = Not Force AndAlso m_Control.Focused
            Updating = True
            m_BadQuality = False
            Try
                If Not (focused AndAlso Truth(Prop("TextOPCSystemsDisableUpdateWithFocus"))) Then
                    Follow("Text", "Text", "Text", AddressOf TextOf)
                End If
                Follow("ForeColor", "ForeColor", "Color", Function(v) Prop(If(Truth(v.Value), "ForeColorOPCSystemsTrue", "ForeColorOPCSystemsFalse")))
                Follow("BackColor", "BackColor", "Color", AddressOf BackColorOf)
                Follow("Enabled", "Enabled", "Enabled", Function(v) Truth(v.Value) = CBool(Prop("EnabledOPCSystemsOnTrue")))
                Follow("Checked", "Checked", "Checked", Function(v) Truth(v.Value) = CBool(Prop("CheckedOPCSystemsOnTrue")))
                Follow("ImageIndex", "ImageIndex", "Index", Function(v) Math.Max(0, CInt(Number(v.Value) * Gain("ImageIndex"))))
                Follow("Location_X_", "Left", "Position", Function(v) CInt(Number(v.Value) * Gain("Location_X_") + Offset("Location_X_")))
                Follow("Location_Y_", "Top", "Position", Function(v) CInt(Number(v.Value) * Gain("Location_Y_") + Offset("Location_Y_")))
                Follow("Size_Width_", "Width", "Width", Function(v) Math.Max(0, CInt(Number(v.Value) * Gain("Size_Width_") + Offset("Size_Width_"))))
                Follow("Size_Height_", "Height", "Height", Function(v) Math.Max(0, CInt(Number(v.Value) * Gain("Size_Height_") + Offset("Size_Height_"))))
                If Not Moving AndAlso Not (focused AndAlso Truth(Prop("ValueOPCSystemsDisableUpdateWithFocus"))) Then
                    Follow("Value", "Value", "Value", Function(v) Math.Min(CInt(Prop("Maximum")), Math.Max(CInt(Prop("Minimum")), CInt(Number(v.Value)))))
                End If
                ' Bad quality of any tag gives VisibleOPCSystemsBadQualityVisible; good quality the Visible tag's or the control's own visibility.
                If m_BadQuality AndAlso Prop("VisibleOPCSystemsBadQualityVisible") IsNot Nothing Then
                    Apply("Visible", Prop("VisibleOPCSystemsBadQualityVisible"))
                ElseIf Not String.IsNullOrEmpty(CStr(Prop("VisibleOPCSystems_Tag"))) Then
                    Follow("Visible", "Visible", "Visible", Function(v) Truth(v.Value) = CBool(Prop("VisibleOPCSystemsOnTrue")))
                ElseIf m_Own.ContainsKey("Visible") Then
                    Apply("Visible", Nothing)
                End If
            Finally
                Updating = False
            End Try
        End Sub

        Private Function Gain(ByVal Family As String) As Double
            Return CDbl(If(Prop(Family & "OPCSystemsGain"), 1))
        End Function

        Private Function Offset(ByVal Family As String) As Double
            Return CDbl(If(Prop(Family & "OPCSystemsOffset"), 0))
        End Function

        ''' <summary>
        ''' Sets the target property from the family's tag: Good turns a good value into the property's
        ''' value; bad quality gives the family's BadQuality property, or the control's own value where it has none.
        ''' </summary>
        Private Sub Follow(ByVal Family As String, ByVal Target As String, ByVal BadQuality As String, ByVal Good As Func(Of StandIn.TagValue, Object))
            Dim tagName As String = CStr(Prop(Family & "OPCSystems_Tag"))
            If String.IsNullOrEmpty(tagName) Then Return
            Dim v = Read(tagName)
            m_BadQuality = m_BadQuality OrElse Not v.Quality
            Apply(Target, If(v.Quality, Good(v), Prop(Family & "OPCSystemsBadQuality" & BadQuality)))
        End Sub

        ''' <summary>Sets the property; Nothing, an empty text or Color.Empty give back the control's own value; an image index stays within the image list.</summary>
        Private Sub Apply(ByVal Name As String, ByVal Value As Object)
            Dim p = m_Control.GetType().GetProperty(Name)
            Dim present As Object = p.GetValue(m_Control, Nothing)
            If Not m_Own.ContainsKey(Name) Then m_Own(Name) = present
            If Value Is Nothing OrElse Value.Equals("") OrElse Value.Equals(Color.Empty) Then Value = m_Own(Name)
            ' An index past the image list would break the control's painting.
            Dim images = TryCast(Prop("ImageList"), ImageList)
            If Name = "ImageIndex" AndAlso images IsNot Nothing Then Value = Math.Min(CInt(Value), images.Images.Count - 1)
            If Not Value.Equals(present) Then p.SetValue(m_Control, Value, Nothing)
        End Sub

        ''' <summary>A boolean as its True or False text, a number through the float format, a text as it is; then the time stamp where shown.</summary>
        Private Function TextOf(ByVal v As StandIn.TagValue) As String
            Dim text As String
            If TypeOf v.Value Is Boolean Then
                text = CStr(Prop(If(CBool(v.Value), "TextOPCSystemsFormatBooleanTrue", "TextOPCSystemsFormatBooleanFalse")))
                If String.IsNullOrEmpty(text) Then text = CStr(v.Value)
            ElseIf TypeOf v.Value Is String Then
                text = CStr(v.Value)
            Else
                text = CDbl(v.Value).ToString(CStr(Prop("TextOPCSystemsFormatFloat")))
            End If
            If Truth(Prop("TextShowTimeStamp")) Then
                Dim format As String = CStr(Prop("TagShowTimeStampFormat"))
                If String.IsNullOrEmpty(format) Then format = CStr(Prop("TextShowTimeStampFormat"))
                text &= " " & v.TimeStamp.ToString(format)
            End If
            Return text
        End Function

        ''' <summary>The True colour while the tag is True, else the second tag's True colour while that is True, else the False colour.</summary>
        Private Function BackColorOf(ByVal v As StandIn.TagValue) As Object
            If Truth(v.Value) Then Return Prop("BackColorOPCSystemsTrue")
            Dim second As String = CStr(Prop("BackColorV02OPCSystems_Tag"))
            If Not String.IsNullOrEmpty(second) Then
                Dim v2 = Read(second)
                If v2.Quality AndAlso Truth(v2.Value) Then Return Prop("BackColorV02OPCSystemsTrue")
            End If
            Return Prop("BackColorOPCSystemsFalse")
        End Function

        ''' <summary>Scroll bars write their value to the tag when the user's move ends.</summary>
        Friend Sub Scrolled(ByVal e As ScrollEventArgs)
            Moving = e.Type <> ScrollEventType.EndScroll
            If Not Moving AndAlso Truth(Prop("ValueOPCSystemsSetValue")) Then Write(CStr(Prop("ValueOPCSystems_Tag")), e.NewValue)
        End Sub

        ''' <summary>Asks for a number in a small modal window; False when cancelled or not a number.</summary>
        Friend Shared Function AskNumber(ByVal Owner As IWin32Window, ByRef Value As Double) As Boolean
            Using keypad As New Form With {.Text = "Keypad", .FormBorderStyle = FormBorderStyle.FixedDialog, .ClientSize = New Size(200, 70),
                                           .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterParent}
                Dim box As New TextBox With {.Location = New Point(10, 10), .Width = 180}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(30, 40)}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(110, 40)}
                keypad.Controls.AddRange({box, ok, cancel})
                keypad.AcceptButton = ok
                keypad.CancelButton = cancel
                Return keypad.ShowDialog(Owner) = DialogResult.OK AndAlso Double.TryParse(box.Text, Value)
            End Using
        End Function
    End Class

End Namespace
