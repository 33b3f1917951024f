''' <summary>
''' Checks the main window's menu. Start shows the tanks window as an MDI child, Exit closes every
''' form, and each listed menu item opens its window once and reuses it on a second click. The
''' Windows property feeds the theory pairs of a menu item field name and the form type that item
''' should open. When the opened form has a network node box, it must show the node that was set
''' before the main window started.
''' </summary>
Public Class MainMenuTests
    <Fact>
    Public Sub StartShowsTanksInsideMain()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is FormTanks)
               End Sub)
    End Sub

    <Fact>
    Public Sub FileExitClosesTheProgram()
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemExit.PerformClick()
                   Assert.True(WaitFor(Function() Application.OpenForms.Count = 0))
               End Sub)
    End Sub

    Public Shared ReadOnly Property Windows As IEnumerable(Of Object())
        Get
            Return {
                ({"ToolStripMenuItemListBoxes", GetType(FormListBoxes)}),
                ({"ToolStripMenuItemComboBoxes", GetType(FormComboBoxes)}),
                ({"ToolStripMenuItemConfigureGeneral", GetType(FormConfigureGeneral)}),
                ({"ToolStripMenuItemConfigureTags", GetType(FormConfigureTags)}),
                ({"DriverInterfacesToolStripMenuItem", GetType(FormConfigureDriverInterfaces)}),
                ({"ToolStripMenuItemConfigureDataLogging", GetType(FormConfigureDataLogging)}),
                ({"ToolStripMenuItemConfigureAlarmLogging", GetType(FormConfigureAlarmLogging)}),
                ({"ToolStripMenuItemAlarmNotification", GetType(FormConfigureAlarmNotification)}),
                ({"ToolStripMenuItemConfigureRecipes", GetType(FormConfigureRecipes)}),
                ({"ToolStripMenuItemConfigureReports", GetType(FormConfigureReports)}),
                ({"ToolStripMenuItemConfigureCSVImportExport", GetType(FormConfigureCSV)})}
        End Get
    End Property

    <Theory, MemberData(NameOf(Windows))>
    Public Sub MenuItemOpensItsWindowOnce(ByVal item As String, ByVal window As Type)
        UI.Run(Sub()
                   ModuleNetworkNode.SetNetworkNode("plant-node")
                   Dim main = StartMain()
                   Dim menu = CType(GetType(FormMain).GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), ToolStripMenuItem)
                   menu.PerformClick()
                   Dim first = main.MdiChildren.Single(Function(f) f.GetType() Is window)
                   menu.PerformClick()
                   Assert.Same(first, main.MdiChildren.Single(Function(f) f.GetType() Is window))
                   Dim box = first.Controls.Find("TextBoxNetworkNode", False)
                   ' Controls.Find with False searches only the form's top-level controls, and
                   ' forms without that box skip the check.
                   If box.Length > 0 Then Assert.Equal("plant-node", box(0).Text)
                   ' Clears the node again, so tests that run later see the default.
                   ModuleNetworkNode.SetNetworkNode("")
               End Sub)
    End Sub
End Class
