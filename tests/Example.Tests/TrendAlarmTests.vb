' Checks the trend, alarm and gauge windows. Pens and alarm nodes follow the chosen network node,
' each trend check box switches its own chart setting, and custom alarms appear in the alarm list
' or are refused when no node is usable. Windows are opened from the main menu and found among the
' MDI children. Tests that add an alarm remove it by its ID from the shared DataService in
' Finally, and node changes are undone the same way as in the other tests.
Imports OPCTrendControl

Public Class TrendAlarmTests
    Private Shared Function AlarmList(ByVal alarm As FormAlarm) As ListView
        ' Finds the one ListView that the alarm control hosts, which holds the displayed alarm
        ' rows.
        Return alarm.OpcAlarmControl1.Controls.OfType(Of ListView).Single()
    End Function

    <Fact>
    Public Sub AllFollowsTheNetworkNode()
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemAll.PerformClick()
                   Dim all = main.MdiChildren.OfType(Of FormAll).Single()
                   Try
                       SetNode(main, "trend-node")
                       ' After the node changes, each pen's tag path carries a "\\trend-node\"
                       ' prefix, and the pens keep their order.
                       Assert.Equal({"\\trend-node\Ramp.Value", "\\trend-node\Sine.Value", "\\trend-node\Random.Value", "\\trend-node\Write Float.Value"},
                                    all.OpcTrendControl1.Pens.Select(Function(p) p.TagPath))
                       Assert.All(all.OpcTrendControl1.Pens, Sub(p) Assert.Equal("trend-node", p.NetworkNode))
                       Assert.Equal({"trend-node"}, all.OpcAlarmControl1.AlarmNetworkNodes)
                   Finally
                       SetNode(main, "localhost")
                       ' Resetting through the dialog alone leaves the module node set, so it is
                       ' also cleared directly.
                       ModuleNetworkNode.SetNetworkNode("")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TrendCheckBoxesSwitchTheirSettings()
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemTrend.PerformClick()
                   Dim trend = main.MdiChildren.OfType(Of FormTrend).Single()
                   Dim chart = trend.OpcTrendControl1
                   ' Reads the visibility of the pen whose path is the given name plus ".Value".
                   ' Single throws if there is not exactly one such pen.
                   Dim pen = Function(tag As String) chart.Pens.Single(Function(p) p.TagPath = tag & ".Value").Visible
                   ' Maps each check box to a check that reads the chart setting it controls, so
                   ' one loop can test unchecking and rechecking every box.
                   Dim settings As New Dictionary(Of CheckBox, Func(Of Boolean)) From {
                       {trend.CheckBoxLighting, Function() chart.Views.Lighting = LightingTypes.On},
                       {trend.CheckBox3D, Function() chart.Views.PerspectiveView = PerspectiveViewTypes.ptsQuadratic},
                       {trend.CheckBoxWalls, Function() chart.Walls.BackWallVisible AndAlso chart.Walls.LeftWallVisible AndAlso chart.Walls.FloorVisible},
                       {trend.CheckBoxRamp, Function() pen("Ramp")},
                       {trend.CheckBoxSine, Function() pen("Sine")},
                       {trend.CheckBoxRandom, Function() pen("Random")},
                       {trend.CheckBoxXAxis, Function() chart.XAxis.Visible},
                       {trend.CheckBoxYAxis, Function() chart.YAxis.Visible},
                       {trend.CheckBoxLegend, Function() chart.Legend.Visible},
                       {trend.CheckBoxToolBar, Function() chart.Toolbar.Visible}}
                   Dim penBoxes = {trend.CheckBoxRamp, trend.CheckBoxSine, trend.CheckBoxRandom}
                   For Each setting In settings
                       setting.Key.Checked = False
                       Assert.False(setting.Value.Invoke(), setting.Key.Name)
                       ' All three pens are visible outside the loop, because each box is checked
                       ' again before the next one. Unchecking a pen box, for example Sine, leaves
                       ' Ramp and Random, which is 2. Any other box leaves 3.
                       Assert.Equal(If(penBoxes.Contains(setting.Key), 2, 3), chart.Pens.Count(Function(p) p.Visible))
                       setting.Key.Checked = True
                       ' Rechecking the box must restore its setting, so each entry is tested in
                       ' both directions.
                       Assert.True(setting.Value.Invoke(), setting.Key.Name)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AddedAlarmShowsInTheAlarmList()
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemAlarms.PerformClick()
                   Dim alarm = main.MdiChildren.OfType(Of FormAlarm).Single()
                   alarm.TextBoxCustomAlarmMessage.Text = "custom message"
                   alarm.CheckBoxCustomAlarmActive.Checked = True
                   Try
                       Assert.Empty(Dialogs(Sub() alarm.ButtonAddAlarmProgrammatically.PerformClick()))
                       ' In the alarm list, column 2 holds the message and column 3 holds the
                       ' active flag. The row must appear within the default wait.
                       Assert.True(WaitFor(Function() AlarmList(alarm).Items.Cast(Of ListViewItem).Any(
                                               Function(i) i.SubItems(2).Text = "custom message" AndAlso i.SubItems(3).Text = "True")))
                       ' With no alarm nodes, adding an alarm is refused with a message box, and
                       ' no alarm is sent.
                       alarm.OpcAlarmControl1.AlarmNetworkNodes = New String() {}
                       Assert.Equal({"No AlarmNetworkNodes have been defined|Select Network Node to connect to"},
                                    Dialogs(Sub() alarm.ButtonAddAlarmProgrammatically.PerformClick()))
                   Finally
                       ' Removes the alarm by the ID the form uses, whether or not the asserts
                       ' above passed.
                       StandIn.DataService.Alarms.Remove("MyCustomAlarmMessageID")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub AlarmNodeNotReachedShowsNoAlarmsAndRefusesNew()
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemAlarms.PerformClick()
                   Dim alarm = main.MdiChildren.OfType(Of FormAlarm).Single()
                   Try
                       alarm.ButtonAddAlarmProgrammatically.PerformClick()
                       ' The alarm added with the form's defaults must first show up, so the later
                       ' empty list is a real change.
                       Assert.True(WaitFor(Function() AlarmList(alarm).Items.Count > 0))
                       alarm.OpcAlarmControl1.AlarmNetworkNodes = {"plant-node"}
                       ' Pointing the control at an unreachable node clears the list instead of
                       ' keeping the old rows.
                       Assert.True(WaitFor(Function() AlarmList(alarm).Items.Count = 0))
                       ' The add is refused and the error message names the node that could not be
                       ' reached.
                       Assert.Equal({"Error Adding Alarm|OPC Systems Service not reached on plant-node."},
                                    Dialogs(Sub() alarm.ButtonAddAlarmProgrammatically.PerformClick()))
                   Finally
                       StandIn.DataService.Alarms.Remove("MyCustomAlarmMessageID")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GaugesWindowOpens()
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemGauges.PerformClick()
                   Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is FormGauge)
               End Sub)
    End Sub
End Class
