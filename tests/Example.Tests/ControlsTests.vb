' Drives each demo window of the main form through its data-bound controls. Each test opens one
' window from its menu item and then acts on it. It either writes tags through DataService or
' raises the clicks, keys, scrolls and mouse events a user would. It then waits until the
' controls' text, colours, images, positions or visibility match the tag values. Most tests put
' the tags they touched back to off or zero in a Finally block, and tests such as
' TextBoxRefusesWhatTheTagCannotTake and TrackBarWritesWhenTheMoveEnds assert exactly that
' starting state before they act.
Imports System.Drawing
Imports System.Reflection
Imports StandIn

''' <summary>
''' The windows' data-bound controls follow their tags and write them back; then the rules and
''' error paths of the binding.
''' </summary>
Public Class ControlsTests

    ''' <summary>
    ''' Fails the test at once when DataService.Write returns False, so a refused set-up or cleanup
    ''' write shows up here and not later as an unrelated wait timing out.
    ''' </summary>
    Private Shared Sub SetTag(ByVal name As String, ByVal value As Object)
        Assert.True(DataService.Write("", name, value))
    End Sub

    ''' <summary>Calls a control's protected input handler, as a mouse or key does.</summary>
    Private Shared Sub Raise(ByVal control As Control, ByVal handler As String, ByVal e As EventArgs)
        ' GetMethod is given e's runtime type, so a KeyEventArgs selects OnKeyDown and
        ' EventArgs.Empty selects OnClick. NonPublic with Instance also returns protected handlers
        ' inherited from base classes such as Control. When no overload matches, GetMethod returns
        ' Nothing and the Invoke call throws.
        control.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>Each control lies wholly within the window.</summary>
    Private Shared Sub AssertWithin(ByVal window As Form, ByVal ParamArray controls() As Control)
        ' c.Bounds is measured from c's parent, so this check only means something for controls
        ' placed directly on the window. The message names the control and its bounds, so a
        ' failure shows where the control went.
        For Each c In controls
            Assert.True(window.ClientRectangle.Contains(c.Bounds), c.Name & " at " & c.Bounds.ToString())
        Next
    End Sub

    ''' <summary>
    ''' The text is in place before the Enter key event is raised, matching a user who types and
    ''' then presses Enter.
    ''' </summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub TanksPumpButtonWritesAndLevelLabelFollows()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim tanks = Open(Of FormTanks)(main, main.ToolStripMenuItemTanks)
                   Dim level = tanks.OpcControlsLabelTank1Level
                   Try
                       ' The write is checked right away with TagValue, while the button image and
                       ' the level label only change once the value comes back, hence the wait
                       ' below.
                       tanks.OpcControlsButtonPump.PerformClick()
                       Assert.Equal(True, TagValue("Tanks.Pump.Value"))
                       SetTag("Tanks.Tank 1.Level.Value", 8)
                       ' At level 8 the label shows the value with three decimals and its unit,
                       ' and it sits at Top 137. The pump button shows ImageIndex 1 once the pump
                       ' is on.
                       Assert.True(WaitFor(Function() tanks.OpcControlsButtonPump.ImageIndex = 1 AndAlso level.Text = "8.000 Ft" AndAlso level.Top = 137))
                       ' Level 8 keeps the Black back colour, 13 gives DarkRed and 14 gives Red.
                       ' So the colour changes somewhere above 8 and changes again between 13 and
                       ' 14.
                       Assert.Equal(Color.Black, level.BackColor)
                       SetTag("Tanks.Tank 1.Level.Value", 13)
                       Assert.True(WaitFor(Function() level.BackColor = Color.DarkRed))
                       SetTag("Tanks.Tank 1.Level.Value", 14)
                       Assert.True(WaitFor(Function() level.BackColor = Color.Red))
                   Finally
                       ' Both tags go back to off and zero even when an assert above fails, since
                       ' other tests read the same tags.
                       SetTag("Tanks.Pump.Value", False)
                       SetTag("Tanks.Tank 1.Level.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SymbolsFollowPumpAndTankLevel()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim symbols = Open(Of FormSymbols)(main, main.ToolStripMenuItemSymbols)
                   Try
                       ' The click turns the pump on. Pipe002's ImageIndex 1 in the wait below is
                       ' what follows it.
                       symbols.OpcControlsButtonPump.PerformClick()
                       SetTag("Tank Level.Value", 50)
                       ' One level of 50 drives three controls at once: the text "50.0", image 10
                       ' of the level image list, and the track bar position 50.
                       Assert.True(WaitFor(Function() symbols.OpcControlsLabelPipe002.ImageIndex = 1 AndAlso symbols.OpcControlsLabelTankLevel.Text = "50.0" AndAlso
                                               symbols.OpcControlsLabelTankLevelImage.ImageIndex = 10 AndAlso symbols.OpcControlsTrackBar1.Value = 50))
                       ' Checked after the wait, so the label has already moved for level 50.
                       Assert.Equal(324, symbols.OpcControlsLabelTankLevel.Top)
                   Finally
                       SetTag("Pump.Value", False)
                       SetTag("Tank Level.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub LabelsFollowThePumpRamp2AndSine2()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim labels = Open(Of FormLabels)(main, main.ToolStripMenuItemLabels)
                   Try
                       SetTag("Pump.Value", True)
                       Assert.True(WaitFor(Function() labels.OpcControlsLabelPump.Text = "Pump On" AndAlso labels.OpcControlsLabelForeColor.ForeColor = Color.Lime AndAlso
                                               labels.OpcControlsLabelBackColor.BackColor = Color.Green AndAlso
                                               Not labels.OpcControlsLabelVisibleOff.Visible AndAlso Not labels.OpcControlsLabel1.Enabled))
                       ' These are asserted without a wait because they are expected to already
                       ' hold once the Off controls have switched.
                       Assert.True(labels.OpcControlsLabelVisibleOn.Visible)
                       Assert.True(labels.OpcControlsLabelEnabledOn.Enabled)
                       ' The pump image labels' image lists are missing art: the window must still paint them.
                       labels.Refresh()
                       ' The condition is never met, so this call only lets time pass so the
                       ' window can paint; its result is ignored.
                       WaitFor(Function() False, 300)
                       Assert.False(labels.IsDisposed)
                       ' The Ramp2 and Sine2 demos move and resize within the window on live values; the Sine2 one grows past 2 px.
                       AssertWithin(labels, labels.OpcControlsLabel10, labels.OpcControlsLabel6)
                       ' Waits up to 8000 for the Sine2-driven label to grow past 2 px, since it
                       ' starts smaller and grows only as live values arrive.
                       Assert.True(WaitFor(Function() labels.OpcControlsLabel12.Height > 2, 8000))
                       AssertWithin(labels, labels.OpcControlsLabel12, labels.OpcControlsLabelResizeHorizontal)
                       SetTag("Pump.Value", False)
                       ' Turning the pump off flips the label from Green to Red, so both states of
                       ' the back-colour binding are covered.
                       Assert.True(WaitFor(Function() labels.OpcControlsLabelBackColor.BackColor = Color.Red))
                   Finally
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ButtonsWriteAndShowTheirTags()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim buttons = Open(Of FormButtons)(main, main.ToolStripMenuItemButtons)
                   Try
                       ' Toggling the pump and writing 50 are done back to back. A single wait
                       ' then checks every control that follows either tag.
                       buttons.OpcControlsButtonPumpToggle.PerformClick()
                       buttons.OpcControlsButtonWrite50.PerformClick()
                       ' The Write0 button shows the value that the Write50 button wrote, so a
                       ' button displays a tag it does not write.
                       Assert.True(WaitFor(Function() buttons.OpcControlsButtonPumpToggle.Text = "Turn Pump Off" AndAlso buttons.OpcControlsButtonWrite0.Text = "Value is 50" AndAlso
                                               Not buttons.OpcControlsButtonVisibleOff.Visible AndAlso Not buttons.OpcControlsButtonEnableOff.Enabled))
                       buttons.OpcControlsButtonPumpToggle.PerformClick()
                       ' A second toggle click turns the pump off. The tag is read at once, so the
                       ' click's write must already be done when PerformClick returns.
                       Assert.Equal(False, TagValue("Pump.Value"))
                   Finally
                       SetTag("Pump.Value", False)
                       SetTag("Write OPC Output.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TextBoxesSendTypedValues()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim boxes = Open(Of FormTextBoxes)(main, main.ToolStripMenuItemTextBoxes)
                   Try
                       ' "On" is accepted as a boolean text; the refusal message in
                       ' TextBoxRefusesWhatTheTagCannotTake lists On, 1, Off and 0.
                       Type(boxes.OpcControlsTextBoxSetPumpValue, "On")
                       Type(boxes.OpcControlsTextBoxSetOutputValue, "42.5")
                       Assert.Equal(True, TagValue("Pump.Value"))
                       ' The typed box still shows "On" after the value comes back, and another
                       ' box shows the float 42.5 that was typed.
                       Assert.True(WaitFor(Function() boxes.OpcControlsTextBoxSetPumpOnOff.Text = "Pump On" AndAlso boxes.OpcControlsTextBox3.Text = "42.5" AndAlso
                                               boxes.OpcControlsTextBoxSetPumpValue.Text = "On" AndAlso boxes.OpcControlsTextBoxForeColor.ForeColor = Color.Lime))
                       ' "0" is the numeric form of off and writes False.
                       Type(boxes.OpcControlsTextBoxSetPumpValue, "0")
                       Assert.Equal(False, TagValue("Pump.Value"))
                   Finally
                       SetTag("Pump.Value", False)
                       SetTag("Write OPC Output.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckBoxesWriteTheirState()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim boxes = Open(Of FormCheckBoxes)(main, main.ToolStripMenuItemCheckBoxes)
                   Try
                       ' Raising OnClick toggles the check state as a real click does. The
                       ' ForeColor box is expected to write the pump tag, as the next assert
                       ' shows.
                       Raise(boxes.OpcControlsCheckBoxForeColor, "OnClick", EventArgs.Empty)
                       Raise(boxes.OpcControlsCheckBoxSetFloat, "OnClick", EventArgs.Empty)
                       Assert.Equal(True, TagValue("Pump.Value"))
                       ' Checking SetFloat writes 100.0, and unchecking it below writes 0.0.
                       Assert.Equal(100.0, TagValue("Write OPC Output.Value"))
                       ' SetFloat2 stays unchecked even though the output it follows is now 100.
                       Assert.True(WaitFor(Function() boxes.OpcControlsCheckBoxTextPump.Checked AndAlso boxes.OpcControlsCheckBoxTextPump.Text = "Pump On" AndAlso
                                               Not boxes.OpcControlsCheckBoxSetFloat2.Checked AndAlso Not boxes.OpcControlsCheckBoxVisibleOff.Visible))
                       Raise(boxes.OpcControlsCheckBoxSetFloat, "OnClick", EventArgs.Empty)
                       Assert.Equal(0.0, TagValue("Write OPC Output.Value"))
                   Finally
                       SetTag("Pump.Value", False)
                       SetTag("Write OPC Output.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub RadioButtonsWriteTheirCheckedValue()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim radios = Open(Of FormRadioButtons)(main, main.ToolStripMenuItemRadioButtons)
                   Try
                       ' Turning the pump on is checked in the tag at once. The radio buttons
                       ' bound to the pump then follow after the wait.
                       radios.OpcControlsRadioButtonTurnPumpOn.PerformClick()
                       Assert.Equal(True, TagValue("Pump.Value"))
                       Assert.True(WaitFor(Function() radios.OpcControlsRadioButtonTurnPumpOnText.Text = "Pump Is On" AndAlso radios.OpcControlsRadioButtonTurnPumpOnForeColor.Checked AndAlso
                                               Not radios.OpcControlsRadioButtonTurnPumpOffForeColor.Checked))
                       radios.OpcControlsRadioButtonTurnPumpOff.PerformClick()
                       Assert.Equal(False, TagValue("Pump.Value"))
                       ' After the pump turns off, the Off radio button becomes checked.
                       Assert.True(WaitFor(Function() radios.OpcControlsRadioButtonTurnPumpOffForeColor.Checked))
                   Finally
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GroupBoxesFollowThePump()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim groups = Open(Of FormGroupBoxes)(main, main.ToolStripMenuItemGroupBoxes)
                   Try
                       SetTag("Pump.Value", True)
                       ' StartsWith lets the wait succeed as soon as the text arrives, whatever
                       ' the time part says.
                       Assert.True(WaitFor(Function() groups.OpcControlsGroupBoxPumpText.Text = "Pump On" AndAlso groups.OpcControlsGroupBox2.Text.StartsWith("Pump On ") AndAlso
                                               Not groups.OpcControlsGroupBoxVisibleOff.Visible AndAlso Not groups.OpcControlsGroupBoxEnabledOff.Enabled))
                       ' The time stamp that follows "Pump On " must be hours, minutes and seconds
                       ' with three-digit milliseconds, for example "Pump On 14:05:09.123".
                       Assert.Matches("^Pump On \d\d:\d\d:\d\d\.\d\d\d$", groups.OpcControlsGroupBox2.Text)
                   Finally
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PictureBoxesFollowThePumpRamp2AndSine2()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim pictures = Open(Of FormPictureBoxes)(main, main.ToolStripMenuItemPictureBoxes)
                   Try
                       SetTag("Pump.Value", True)
                       Assert.True(WaitFor(Function() pictures.OpcControlsPictureBoxBackColor.BackColor = Color.Green AndAlso Not pictures.OpcControlsPictureBoxVisibleOff.Visible AndAlso
                                               Not pictures.OpcControlsPictureBoxEnabledOff.Enabled))
                       ' Ramp2 stretches and Sine2 moves the pictures within the window on live values; the Sine2 one moves past its first 10 px.
                       Assert.True(WaitFor(Function() pictures.OpcControlsPictureBoxMoveH.Left > 50, 8000))
                       WaitFor(Function() False, 300)
                       AssertWithin(pictures, pictures.OpcControlsPictureBoxMoveH, pictures.OpcControlsPictureBox1, pictures.OpcControlsPictureBoxResizeBothStretchRamp,
                                    pictures.OpcControlsPictureBoxResizeHStretchRamp, pictures.OpcControlsPictureBoxResizeVStrecthRamp)
                   Finally
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PanelsFollowThePump()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim panels = Open(Of FormPanels)(main, main.ToolStripMenuItemPanels)
                   Try
                       SetTag("Pump.Value", True)
                       Assert.True(WaitFor(Function() panels.OpcControlsPanelForeColor.ForeColor = Color.Lime AndAlso Not panels.OpcControlsPanelVisibleOff.Visible AndAlso
                                               Not panels.OpcControlsPanelEnabledOff.Enabled))
                       ' The EnabledOn panel keeps Enabled while the EnabledOff panel turns off.
                       Assert.True(panels.OpcControlsPanelEnabledOn.Enabled)
                   Finally
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub HScrollBarsFollowAndWriteTheOutput()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim bars = Open(Of FormHScrollBars)(main, main.ToolStripMenuItemHScrollBars)
                   Try
                       SetTag("Write OPC Output.Value", 40)
                       ' Both bars follow the same output tag, whatever their own visible or
                       ' enabled binding.
                       Assert.True(WaitFor(Function() bars.OpcControlsHScrollBarVisibleOn.Value = 40 AndAlso bars.OpcControlsHScrollBarEnabledOff.Value = 40))
                       Dim bar = bars.OpcControlsHScrollBarMoveVertical
                       ' Setting Value alone does not write. A ThumbTrack scroll still leaves the
                       ' tag at 40, and only EndScroll writes 60, so a drag writes once, when it
                       ' is released.
                       bar.Value = 60
                       Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, 40, 60))
                       Assert.Equal(40.0, TagValue("Write OPC Output.Value"))
                       Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 60, 60))
                       Assert.Equal(60.0, TagValue("Write OPC Output.Value"))
                       ' The other bar picks up the 60 written by this one.
                       Assert.True(WaitFor(Function() bars.OpcControlsHScrollBarVisibleOn.Value = 60))
                   Finally
                       SetTag("Write OPC Output.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub VScrollBarsFollowTheOutputAndPump()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim bars = Open(Of FormVScrollBars)(main, main.ToolStripMenuItemVScrollBars)
                   Try
                       SetTag("Write OPC Output.Value", 70)
                       SetTag("Pump.Value", True)
                       ' Both tags are set before one wait, so the bar's value and its visibility
                       ' and enabled bindings are checked together.
                       Assert.True(WaitFor(Function() bars.OpcControlsVScrollBarVisibleOn.Value = 70 AndAlso Not bars.OpcControlsVScrollBarVisibleOff.Visible AndAlso
                                               Not bars.OpcControlsVScrollBarEnabledOff.Enabled))
                   Finally
                       SetTag("Write OPC Output.Value", 0)
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TrackBarWritesWhileItMoves()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim bars = Open(Of FormTrackBars)(main, main.ToolStripMenuItemTrackBars)
                   Try
                       ' Setting Value is enough for the continuous bar, and the tag is 30 as soon
                       ' as the assignment returns.
                       bars.OpcControlsTrackBarWriteValueContinuous.Value = 30
                       Assert.Equal(30.0, TagValue("Write OPC Output.Value"))
                       ' The same 30 shows in the mouse-up bar, in a text box as "30", and as
                       ' image 9 of the image label.
                       Assert.True(WaitFor(Function() bars.OpcControlsTrackBarWriteValueMouseUp.Value = 30 AndAlso bars.OpcControlsTextBoxWriteFloat.Text = "30" AndAlso
                                               bars.OpcControlsLabelOPCSysImage.ImageIndex = 9))
                   Finally
                       SetTag("Write OPC Output.Value", 0)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusBarsFollowThePump()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim bars = Open(Of FormStatusBars)(main, main.ToolStripMenuItemStatusBars)
                   Try
                       SetTag("Pump.Value", True)
                       ' The docked status bar follows the pump just as the free one does, and the
                       ' time stamp bar adds a time after "Pump On ".
                       Assert.True(WaitFor(Function() bars.OpcControlsStatusBarPump.Text = "Pump On" AndAlso bars.OpcControlsStatusBarDocked.Text = "Pump On" AndAlso
                                               bars.OpcControlsStatusBarPumpTimeStamp.Text.StartsWith("Pump On ") AndAlso Not bars.OpcControlsStatusBarVisibleOff.Visible))
                   Finally
                       SetTag("Pump.Value", False)
                   End Try
               End Sub)
    End Sub

    ''' <summary>A node that is not reached gives each control its bad-quality settings, or its own look where it has none; a label without a Visible tag hides.</summary>
    <Fact>
    Public Sub UnreachedNodeShowsBadQuality()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim tanks = Open(Of FormTanks)(main, main.ToolStripMenuItemTanks)
                   Dim labels = Open(Of FormLabels)(main, main.ToolStripMenuItemLabels)
                   Try
                       ' Pointing the localhost alias at a node that cannot be reached turns every
                       ' bound tag on both open windows to bad quality.
                       main.OpcControlsNetworkNodes1.AddNetworkNodeAlias("localhost", "unreached-node")
                       Assert.True(WaitFor(Function() tanks.OpcControlsLabelTank1Level.BackColor = Color.Gold AndAlso tanks.OpcControlsButtonPump.ImageIndex = 2 AndAlso
                                               labels.OpcControlsLabelPump.Text = "?" AndAlso Not labels.OpcControlsLabelVisibleOff.Visible AndAlso Not labels.OpcControlsRandom2.Visible))
                       ' At bad quality the level label sits at Top 279 and shows "0.000 Ft." with
                       ' a full stop.
                       Assert.Equal(279, tanks.OpcControlsLabelTank1Level.Top)
                       Assert.Equal("0.000 Ft.", tanks.OpcControlsLabelTank1Level.Text)
                   Finally
                       ' Mapping the alias back to localhost restores live data even when an
                       ' assert above has failed.
                       main.OpcControlsNetworkNodes1.AddNetworkNodeAlias("localhost", "localhost")
                   End Try
                   ' Good quality returns "Pump Off" and shows the labels again, because the pump
                   ' was left off.
                   Assert.True(WaitFor(Function() labels.OpcControlsLabelPump.Text = "Pump Off" AndAlso labels.OpcControlsLabelVisibleOff.Visible AndAlso labels.OpcControlsRandom2.Visible))
               End Sub)
    End Sub

    ''' <summary>A text box refuses a number out of range and a text that is no boolean, each with its message; a box that doesn't send on Enter writes nothing.</summary>
    <Fact>
    Public Sub TextBoxRefusesWhatTheTagCannotTake()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim boxes = Open(Of FormTextBoxes)(main, main.ToolStripMenuItemTextBoxes)
                   ' Only two messages are seen for three entries. OpcControlsTextBox7 does not
                   ' send on Enter, so it neither writes nor shows a message.
                   Dim seen = Dialogs(Sub()
                                          Type(boxes.OpcControlsTextBoxSetOutputValueLimitRange, "150")
                                          Type(boxes.OpcControlsTextBoxSetPumpValue, "maybe")
                                          Type(boxes.OpcControlsTextBox7, "On")
                                      End Sub)
                   Assert.Equal({"Value Out of Range|Enter a value from 0 to 100.", "Invalid Value|Enter On or 1, or Off or 0."}, seen)
                   ' Neither refused entry reached its tag: the output is still 0.0 and the pump
                   ' still off.
                   Assert.Equal(0.0, TagValue("Write OPC Output.Value"))
                   Assert.Equal(False, TagValue("Pump.Value"))
                   Dim box = boxes.OpcControlsTextBoxSetOutputValue
                   box.Focus()
                   box.Text = "12"
                   ' The box is focused and its new text is not sent, yet over 600 the tag's value
                   ' does not overwrite it. So a box being edited is not refreshed.
                   Assert.False(WaitFor(Function() box.Text <> "12", 600))
                   Assert.True(box.Focused)
               End Sub)
    End Sub

    ''' <summary>The keypad button writes the number typed; held buttons write while down or up; the string button its text.</summary>
    <Fact>
    Public Sub ButtonDataTypesAndHeldButtons()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim buttons = Open(Of FormButtons)(main, main.ToolStripMenuItemButtons)
                   Try
                       ' The click opens a keypad. The second handler types 75 into the keypad's
                       ' only TextBox and presses its AcceptButton, so 75.0 is written.
                       Dialogs(Sub() buttons.OpcControlsButtonWrite100.PerformClick(),
                               Sub(keypad)
                                   keypad.Controls.OfType(Of TextBox)().Single().Text = "75"
                                   keypad.AcceptButton.PerformClick()
                               End Sub)
                       Assert.Equal(75.0, TagValue("Write OPC Output.Value"))
                       buttons.OpcControlsButtonWriteString.PerformClick()
                       ' The string button writes its fixed text "String", reset to empty in the
                       ' Finally block.
                       Assert.Equal("String", TagValue("Write String.Value"))
                       Dim press = New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                       ' Button3 writes True on mouse down and False on mouse up. Button5 writes
                       ' True on mouse up, so it turns the pump on again after Button3 turned it
                       ' off.
                       Raise(buttons.OpcControlsButton3, "OnMouseDown", press)
                       Assert.Equal(True, TagValue("Pump.Value"))
                       Raise(buttons.OpcControlsButton3, "OnMouseUp", press)
                       Assert.Equal(False, TagValue("Pump.Value"))
                       Raise(buttons.OpcControlsButton5, "OnMouseUp", press)
                       Assert.Equal(True, TagValue("Pump.Value"))
                   Finally
                       SetTag("Pump.Value", False)
                       SetTag("Write OPC Output.Value", 0)
                       SetTag("Write String.Value", "")
                   End Try
               End Sub)
    End Sub

    ''' <summary>A track bar without continuous write writes only when the move ends, and is not refreshed while it moves.</summary>
    <Fact>
    Public Sub TrackBarWritesWhenTheMoveEnds()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim bars = Open(Of FormTrackBars)(main, main.ToolStripMenuItemTrackBars)
                   Dim bar = bars.OpcControlsTrackBarWriteValueMouseUp
                   Try
                       bar.Value = 20
                       ' For 600 the value 20 is not replaced from the tag, and the tag still
                       ' holds 0.0, so neither direction moves while the bar is in motion.
                       Assert.False(WaitFor(Function() bar.Value <> 20, 600))
                       Assert.Equal(0.0, TagValue("Write OPC Output.Value"))
                       ' Only the mouse up writes the bar's 20.
                       Raise(bar, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                       Assert.Equal(20.0, TagValue("Write OPC Output.Value"))
                   Finally
                       SetTag("Write OPC Output.Value", 0)
                   End Try
               End Sub)
    End Sub
End Class
