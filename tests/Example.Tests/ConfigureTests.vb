Imports StandIn

''' <summary>The configure windows for groups, trend points, OPC, options and system errors, on the stand-in's configuration.</summary>
Public Class ConfigureTests
    ''' <summary>
    ''' Walks one new group through add, rename and remove under the reference group Tanks, reading
    ''' the group names after each change. The node fetch must list this machine's name while the
    ''' node text box reads localhost.
    ''' </summary>
    <Fact>
    Public Sub GroupsListAddRenameRemoveAndAlarmGroups()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureGroups)(main, main.ToolStripMenuItemConfigureGroups)
                   form.ButtonGetNetworkNodes.PerformClick()
                   Assert.Contains(Environment.MachineName, Texts(form.ComboBoxNetworkNodes.Items))
                   Assert.Equal("localhost", form.TextBoxNetworkNode.Text)
                   form.TextBoxReferenceGroup.Text = "Tanks"
                   form.ButtonGetGroupNames.PerformClick()
                   ' Only Tank 1 and Tank 2 come back, named relative to Tanks, so Pump under
                   ' Tanks is a tag and not a group.
                   Assert.Equal({"Tank 1", "Tank 2"}, Texts(form.ComboBoxGetGroupNames.Items))
                   form.TextBoxGroup.Text = "Boiler"
                   form.ButtonAddGroup.PerformClick()
                   Assert.Equal("Group successfully added.", form.LabelAddGroupResult.Text)
                   form.TextBoxNewGroupName.Text = "Boiler Renamed"
                   form.ButtonRenameGroup.PerformClick()
                   Assert.Equal("Group successfully renamed.", form.LabelRenameGroupResult.Text)
                   form.ButtonGetGroupNames.PerformClick()
                   ' Boiler Renamed comes first though it was added last, which fits a list
                   ' returned in sorted order.
                   Assert.Equal({"Boiler Renamed", "Tank 1", "Tank 2"}, Texts(form.ComboBoxGetGroupNames.Items))
                   form.TextBoxGroup.Text = "Boiler Renamed"
                   form.ButtonRemoveGroup.PerformClick()
                   Assert.Equal("Group successfully removed.", form.LabelRemoveGroupResult.Text)
                   form.ButtonGetGroupNames.PerformClick()
                   Assert.Equal({"Tank 1", "Tank 2"}, Texts(form.ComboBoxGetGroupNames.Items))
                   form.ButtonGetAllAlarmGroups.PerformClick()
                   ' Alarm groups are given as full dotted paths that start with the reference
                   ' group, unlike the relative names above.
                   Assert.Equal({"Tanks.Tank 1", "Tanks.Tank 2"}, Texts(form.ComboBoxGetAllAlarmGroups.Items))
               End Sub)
    End Sub

    ''' <summary>
    ''' A failing group call writes its reason into that button's result label, except the name
    ''' fetch, which raises an Error dialog. The messages name the group by its full dotted path
    ''' under the reference group.
    ''' </summary>
    <Fact>
    Public Sub GroupCallsGiveTheirReasons()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureGroups)(main, main.ToolStripMenuItemConfigureGroups)
                   form.TextBoxReferenceGroup.Text = "Tanks"
                   form.TextBoxGroup.Text = "Tank 1"
                   form.ButtonAddGroup.PerformClick()
                   Assert.Equal("Group Tanks.Tank 1 already exists.", form.LabelAddGroupResult.Text)
                   form.TextBoxNewGroupName.Text = "Tank 2"
                   form.ButtonRenameGroup.PerformClick()
                   ' Renaming Tank 1 onto the existing Tank 2 fails just as adding a duplicate
                   ' does, so neither call overwrites a group.
                   Assert.Equal("Group Tanks.Tank 2 already exists.", form.LabelRenameGroupResult.Text)
                   form.TextBoxGroup.Text = "No Such Group"
                   form.ButtonRemoveGroup.PerformClick()
                   Assert.Equal("Group Tanks.No Such Group not found.", form.LabelRemoveGroupResult.Text)
                   form.TextBoxGroup.Text = ""
                   form.ButtonAddGroup.PerformClick()
                   ' An empty name gets its own message instead of a path such as Tanks. with
                   ' nothing after it.
                   Assert.Equal("The group name is empty.", form.LabelAddGroupResult.Text)
                   form.TextBoxReferenceGroup.Text = "No Such Group"
                   ' The reference group is checked before anything is listed, and the failure
                   ' comes as a dialog rather than in a label.
                   Assert.Equal({"Error|Reference group No Such Group not found."}, Dialogs(Sub() form.ButtonGetGroupNames.PerformClick()))
                   ' A group's tags move with it when it is renamed and go when it is removed.
                   DataService.AddTag("Boiler Errors.Tag", "Integer")
                   ' With the reference group cleared, Boiler Errors is a top-level group, which
                   ' matches the prefix of the tag key added above.
                   form.TextBoxReferenceGroup.Text = ""
                   form.TextBoxGroup.Text = "Boiler Errors"
                   form.TextBoxNewGroupName.Text = "Boiler Moved"
                   form.ButtonRenameGroup.PerformClick()
                   Assert.True(DataService.Tags.ContainsKey("Boiler Moved.Tag"))
                   form.TextBoxGroup.Text = "Boiler Moved"
                   form.ButtonRemoveGroup.PerformClick()
                   ' No key starting with Boiler is left, which shows the rename carried the tag
                   ' and the remove took it, and no later test sees these names.
                   Assert.False(DataService.Tags.Keys.Any(Function(k) k.StartsWith("Boiler")))
                   form.TextBoxNetworkNode.Text = "unreached-node"
                   form.ButtonAddGroup.PerformClick()
                   ' An unreached node leaves a fixed label message without the node's name,
                   ' unlike the dialogs in the other windows, which name it.
                   Assert.Equal("OPC Systems Service not reached.", form.LabelAddGroupResult.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Builds its own logging group through the component before the form opens. A CSV import with
    ''' a header row and one EventDriven row creates it, then its DBFields parameter is given a
    ''' value that includes the history tag Tanks.Tank 1.Level.Value.
    ''' </summary>
    <Fact>
    Public Sub TrendPointsListGroupsTagsParametersLoggingNamesAndHistoryTags()
        UI.Run(Sub()
                   Dim result As String = ""
                   ModuleNetworkNode.OPCSystemsComponent1.DataLoggingCSVImport({"Logging Group Name,Logging Type", "Trend Logging,EventDriven"}, "", result)
                   ModuleNetworkNode.OPCSystemsComponent1.SetDataLogging_Parameter_Value("DBFields", New Object() {2, 1, "Level", New String() {"Tanks.Tank 1.Level.Value"}, "Float", 100}, "Trend Logging", "", result)
                   ' A group without tags holds no trend points.
                   DataService.Groups.Add("Tanks.Trend Empty")
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureTrendPoints)(main, main.ToolStripMenuItemConfigureTrendPoints)
                   form.ButtonGetNetworkNodes.PerformClick()
                   form.TextBoxReferenceGroup.Text = "Tanks"
                   form.ButtonGetTrendPointGroupNames.PerformClick()
                   ' Trend Empty holds no tags, so it is left out even though it sits under Tanks.
                   Assert.Equal({"Tank 1", "Tank 2"}, Texts(form.ComboBoxGetTrendPointGroupNames.Items))
                   form.ButtonGetTrendPointTagNames.PerformClick()
                   ' This lists only Pump, the tag directly under Tanks; the all-tags button below
                   ' also descends into the subgroups.
                   Assert.Equal({"Pump"}, Texts(form.ComboBoxGetTrendPointTagNames.Items))
                   form.ButtonGetAllTrendPointTagNames.PerformClick()
                   ' Tags in subgroups are named relative to the reference group, for example Tank
                   ' 1.Level.
                   Assert.Equal({"Pump", "Tank 1.Drain Valve", "Tank 1.Fill Valve", "Tank 1.Level", "Tank 2.Drain Valve", "Tank 2.Fill Valve", "Tank 2.Level"},
                                Texts(form.ComboBoxGetTrendPointTagNames.Items))
                   form.ComboBoxGetTrendPointTagNames.SelectedItem = "Tank 1.Level"
                   form.ButtonGetTrendPointParameterNames.PerformClick()
                   ' Parameters come in the tag's own order, Value first and then the two limits,
                   ' not sorted.
                   Assert.Equal({"Value", "HighHighAlarmLimit", "HighAlarmLimit"}, Texts(form.ComboBoxGetTrendPointParameterNames.Items))
                   form.ButtonGetDataLoggingNames.PerformClick()
                   Assert.Contains("Trend Logging", Texts(form.ComboBoxGetDataLoggingNames.Items))
                   form.ComboBoxGetDataLoggingNames.SelectedItem = "Trend Logging"
                   form.ButtonGetHistoryTagNames.PerformClick()
                   ' The history tag is the one stored in DBFields at the start, given as a full
                   ' path.
                   Assert.Equal({"Tanks.Tank 1.Level.Value"}, Texts(form.ComboBoxGetHistoryTagNames.Items))
                   ' Removing the logging group and the empty group puts the shared configuration
                   ' back as it was before this test.
                   DataService.LoggingGroups.Remove("Trend Logging")
                   DataService.Groups.Remove("Tanks.Trend Empty")
               End Sub)
    End Sub

    ''' <summary>
    ''' A failing list call raises one Error dialog naming the missing group, logging group or node.
    ''' </summary>
    <Fact>
    Public Sub TrendPointCallsGiveTheirReasons()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureTrendPoints)(main, main.ToolStripMenuItemConfigureTrendPoints)
                   form.TextBoxReferenceGroup.Text = "No Such Group"
                   Assert.Equal({"Error|Reference group No Such Group not found."}, Dialogs(Sub() form.ButtonGetAllTrendPointTagNames.PerformClick()))
                   ' A Boolean tag has no numeric parameter.
                   form.TextBoxReferenceGroup.Text = "Tanks"
                   form.TextBoxTag.Text = "Pump"
                   form.ButtonGetTrendPointParameterNames.PerformClick()
                   ' The tag exists, so the parameter list comes back empty rather than raising a
                   ' dialog.
                   Assert.Empty(form.ComboBoxGetTrendPointParameterNames.Items)
                   form.TextBoxDataLoggingGroup.Text = "No Such Logging"
                   Assert.Equal({"Error|Data logging group No Such Logging not found."}, Dialogs(Sub() form.ButtonGetHistoryTagNames.PerformClick()))
                   form.TextBoxNetworkNode.Text = "unreached-node"
                   Assert.Equal({"Error|OPC Systems Service not reached on unreached-node."}, Dialogs(Sub() form.ButtonGetTrendPointGroupNames.PerformClick()))
               End Sub)
    End Sub

    ''' <summary>
    ''' Each press of the branch button lists the children of the selected branch, so selecting an
    ''' entry and pressing again descends one level, from the server to Local, Local.Tanks and
    ''' Local.Tanks.Tank 1.
    ''' </summary>
    <Fact>
    Public Sub OPCListsServersBranchesItemsAndProperties()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureOPC)(main, main.ToolStripMenuItemConfigureOPC)
                   form.ButtonGetListOfOPCServers.PerformClick()
                   Assert.Equal({"OPCSystems.NET"}, Texts(form.ListBoxListOfOPCServers.Items))
                   form.ListBoxListOfOPCServers.SelectedIndex = 0
                   form.ButtonGetOPCBranches.PerformClick()
                   Assert.Equal({"Local"}, Texts(form.ListBoxOPCBranches.Items))
                   form.ListBoxOPCBranches.SelectedIndex = 0
                   ' With Local selected, pressing again replaces the list with Local's children,
                   ' whose entries carry the full dotted path.
                   form.ButtonGetOPCBranches.PerformClick()
                   form.ListBoxOPCBranches.SelectedItem = "Local.Tanks"
                   ' Display names drop the path and keep only the last part of each child of
                   ' Local.Tanks.
                   form.ButtonGetOPCBranchesWithDisplayNames.PerformClick()
                   Assert.Equal({"Pump", "Tank 1", "Tank 2"}, Texts(form.ListBoxOPCBranchesWithDisplayName.Items))
                   form.ButtonGetOPCBranches.PerformClick()
                   form.ListBoxOPCBranches.SelectedItem = "Local.Tanks.Tank 1"
                   ' Getting all items first asks for confirmation, and the items are fetched only
                   ' because the answer given is Yes. That question is the only dialog seen.
                   Dim seen = Dialogs(Sub() form.ButtonGetOPCItemsAll.PerformClick(), answer:=DialogResult.Yes)
                   Assert.Equal("DirectOPC with OPCSystems.NET OPC Server browse all OPC Servers|Continue with Getting All Items from OPCSystems.NET OPC Server?", seen.Single())
                   Assert.Equal(5, form.ListBoxAllOPCItems.Items.Count)
                   form.ButtonGetOPCBranches.PerformClick()
                   form.ListBoxOPCBranches.SelectedItem = "Local.Tanks.Tank 1.Level"
                   form.ButtonGetOPCItems.PerformClick()
                   ' Each item name is the server name, a backslash, then the dotted branch path
                   ' and the parameter.
                   Assert.Equal({"OPCSystems.NET\Local.Tanks.Tank 1.Level.Value", "OPCSystems.NET\Local.Tanks.Tank 1.Level.HighHighAlarmLimit", "OPCSystems.NET\Local.Tanks.Tank 1.Level.HighAlarmLimit"},
                                Texts(form.ListBoxOPCItems.Items))
                   form.ListBoxOPCItems.SelectedIndex = 0
                   form.ButtonGetOPCItemProperties.PerformClick()
                   Assert.Equal("Float", form.TextBoxDataType.Text)
                   Assert.Equal("0", form.TextBoxScanRate.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each unknown server, path or item is tried on its own button and gives one Error dialog
    ''' quoting the name.
    ''' </summary>
    <Fact>
    Public Sub OPCCallsGiveTheirReasons()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureOPC)(main, main.ToolStripMenuItemConfigureOPC)
                   form.TextBoxReferencePath.Text = "Local.No Such Branch"
                   Assert.Equal({"Error|Path Local.No Such Branch not found."}, Dialogs(Sub() form.ButtonGetOPCItems.PerformClick()))
                   form.TextBoxOPCServer.Text = "No.Such.Server"
                   Assert.Equal({"Error|OPC server No.Such.Server not found."}, Dialogs(Sub() form.ButtonGetOPCBranches.PerformClick()))
                   form.TextBoxOPCItem.Text = "OPCSystems.NET\Local.Ramp.No Such Parameter"
                   Assert.Equal({"Error|OPC item OPCSystems.NET\Local.Ramp.No Such Parameter not found."}, Dialogs(Sub() form.ButtonGetOPCItemProperties.PerformClick()))
               End Sub)
    End Sub

    ''' <summary>
    ''' Saves, then changes the configuration, then loads. The test points the options folder at a
    ''' fresh temporary folder and, at the end, puts the previous folder back and deletes the
    ''' temporary one.
    ''' </summary>
    <Fact>
    Public Sub OptionsSaveAndLoadTheConfiguration()
        ' The GUID in the folder name keeps this run from reading an Options.txt left by another
        ' run.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "Options-" & Guid.NewGuid().ToString("N"))
        Dim before = DataService.OptionsFolder
        UI.Run(Sub()
                   DataService.OptionsFolder = folder
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureOptions)(main, main.ToolStripMenuItemConfigureOptions)
                   form.ButtonGetNetworkNodes.PerformClick()
                   Assert.Equal("localhost", form.TextBoxNetworkNode.Text)
                   ' Loading before any save gives an error that quotes the full path of
                   ' Options.txt in the chosen folder.
                   Assert.Equal({"Error|No options saved yet: " & IO.Path.Combine(folder, "Options.txt") & " not found"}, Dialogs(Sub() form.ButtonLoadOptions.PerformClick()))
                   DataService.Groups.Add("Options Saved")
                   ' A successful save raises no dialog at all.
                   Assert.Empty(Dialogs(Sub() form.ButtonSaveOptions.PerformClick()))
                   DataService.Groups.Remove("Options Saved")
                   DataService.Tags("Tanks.Tank 1.Level").Parameters.Remove("HighAlarmLimit")
                   DataService.AddTag("Options Unsaved", "String")
                   ' After the load the saved group and the HighAlarmLimit of 12.0 are back and
                   ' the tag added after the save is gone, so loading replaces the configuration
                   ' rather than merging into it.
                   Assert.Empty(Dialogs(Sub() form.ButtonLoadOptions.PerformClick()))
                   Assert.Contains("Options Saved", DataService.Groups)
                   Assert.Equal(12.0, DataService.Tags("Tanks.Tank 1.Level").Parameters("HighAlarmLimit").Value)
                   Assert.False(DataService.Tags.ContainsKey("Options Unsaved"))
                   ' Options Saved came back with the load, so it has to be removed again.
                   DataService.Groups.Remove("Options Saved")
                   form.TextBoxNetworkNode.Text = "unreached-node"
                   ' Saving also needs the service on the node, and the failure names that node.
                   Assert.Equal({"Error|OPC Systems Service not reached on unreached-node."}, Dialogs(Sub() form.ButtonSaveOptions.PerformClick()))
                   DataService.OptionsFolder = before
                   IO.Directory.Delete(folder, True)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each Get press goes one level further down: system types, then the groups of the chosen
    ''' type, then its categories, then the messages of the chosen category. Each list entry carries
    ''' an Error - prefix.
    ''' </summary>
    <Fact>
    Public Sub SystemErrorsWalkTypesGroupsCategoriesAndMessages()
        UI.Run(Sub()
                   Dim result As String = ""
                   ' This failing RemoveGroup call is what fills the Error - RemoveGroup category
                   ' read below.
                   ModuleNetworkNode.OPCSystemsComponent1.RemoveGroup("Missing Group", "", "", result)
                   Dim main = StartMain()
                   Dim form = Open(Of FormConfigureSystemErrors)(main, main.SystemErrorsToolStripMenuItem)
                   form.ButtonGetNetworkNodes.PerformClick()
                   form.ButtonGetSystemErrors.PerformClick()
                   form.ComboBoxSystemType.SelectedItem = "Error - OPCSystems"
                   form.ButtonGetSystemErrors.PerformClick()
                   form.ComboBoxGroup.SelectedItem = "Error - Groups"
                   form.ButtonGetSystemErrors.PerformClick()
                   form.ComboBoxCategory.SelectedItem = "Error - RemoveGroup"
                   form.ButtonGetSystemErrors.PerformClick()
                   ' Only the end of the message is fixed, so only the ending is compared.
                   Assert.EndsWith(" Group Missing Group not found.", form.ComboBoxPreviousMessages.Items(0).ToString())
                   ' Picking a system type again, as a user does in its list, starts over at its groups.
                   GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.ComboBoxSystemType, {EventArgs.Empty})
                   form.ButtonGetSystemErrors.PerformClick()
                   Assert.Contains("Error - Groups", Texts(form.ComboBoxGroup.Items))
                   ' The earlier messages are cleared, which shows the form went back to listing
                   ' groups.
                   Assert.Empty(form.ComboBoxPreviousMessages.Items)
                   ' Reset empties the lower lists, and the next Get starts again at the system
                   ' types.
                   form.ButtonReset.PerformClick()
                   Assert.Empty(form.ComboBoxCategory.Items)
                   form.ButtonGetSystemErrors.PerformClick()
                   Assert.Contains("Error - OPCSystems", Texts(form.ComboBoxSystemType.Items))
                   Assert.Empty(form.ComboBoxGroup.Items)
               End Sub)
    End Sub

    ''' <summary>
    ''' Calls the component directly. The RenameGroup category is active after a failed rename and
    ''' turns inactive once a later rename succeeds, while the failed message stays in its list.
    ''' </summary>
    <Fact>
    Public Sub SystemErrorEntryTurnsOKWhenItsNewestCallSucceeds()
        UI.Run(Sub()
                   Dim result As String = ""
                   Dim active As Boolean() = Nothing
                   Dim component = ModuleNetworkNode.OPCSystemsComponent1
                   component.RenameGroup("Missing Group", "Other Group", "", "", result)
                   Dim categories = component.GetSystemErrors("OPCSystems", "Groups", "", active, "", result)
                   ' The active flags come back through the ByRef array in the same order as the
                   ' returned categories, so the index of RenameGroup also finds its flag.
                   Assert.True(active(Array.IndexOf(categories, "RenameGroup")))
                   ' The group is added and, once renamed, removed, so the shared configuration is
                   ' left as it was.
                   component.AddGroup("Renamed Group", "", "", result)
                   component.RenameGroup("Renamed Group", "Done Group", "", "", result)
                   component.RemoveGroup("Done Group", "", "", result)
                   categories = component.GetSystemErrors("OPCSystems", "Groups", "", active, "", result)
                   Assert.False(active(Array.IndexOf(categories, "RenameGroup")))
                   ' With a category given, the call returns that category's messages, and the old
                   ' failure is still there.
                   Assert.EndsWith(" Group Missing Group not found.", component.GetSystemErrors("OPCSystems", "Groups", "RenameGroup", active, "", result)(0))
                   component.GetSystemErrors("No Such Type", "", "", active, "", result)
                   ' An unknown system type is reported through result, not by an exception.
                   Assert.Equal("No system errors under No Such Type.", result)
                   component.GetSystemErrors("", "", "", active, "unreached-node", result)
                   ' With an unreached node the reason is the service, not the empty type.
                   Assert.Equal("OPC Systems Service not reached on unreached-node.", result)
               End Sub)
    End Sub
End Class
