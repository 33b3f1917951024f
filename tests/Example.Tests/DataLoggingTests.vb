' Exercises data logging both from its window and directly through OPCSystemsComponent1. Tags and
' logging groups are imported from CSV lines. An event-driven group writes a CSV row when its
' trigger tag rises. Failing calls leave their reason in the result argument they are given. Each
' test works in its own temporary folder and removes the groups, tags and values it added, so the
' next test does not find them.
Imports StandIn

''' <summary>The data logging window: tags, an event-driven logging group that logs to CSV, and the rows it logs.</summary>
Public Class DataLoggingTests
    <Fact>
    Public Sub DataLoggingLogsTheThousandRowsToCSV()
        ' The comma in the folder name does no harm here, because the path goes in through a text
        ' box and not through a CSV line.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "Logging, " & Guid.NewGuid().ToString("N"))).FullName
        UI.Run(Sub()
                   Dim main = StartMain()
                   main.ToolStripMenuItemDataLogging.PerformClick()
                   Dim form = main.MdiChildren.OfType(Of FormDataLogging).Single()
                   form.ButtonGetNetworkNodes.PerformClick()
                   Assert.Equal("localhost", form.TextBoxNetworkNode.Text)
                   form.ButtonAddTags.PerformClick()
                   Assert.Equal("4 tags imported.", form.LabelTagCSVImportResult.Text)
                   ' Choosing Access disables the server box. Unchecking Windows authentication
                   ' enables the user name. Unchecking LogToDB then disables all database fields
                   ' again.
                   Assert.True(form.TextBoxDBServer.Enabled)
                   form.ComboBoxProvider.SelectedItem = "Access"
                   Assert.False(form.TextBoxDBServer.Enabled)
                   form.CheckBoxUseWindowsAuthentication.Checked = False
                   Assert.True(form.TextBoxUserName.Enabled)
                   form.CheckBoxLogToDB.Checked = False
                   Assert.False(form.ComboBoxProvider.Enabled OrElse form.TextBoxTable.Enabled OrElse form.TextBoxUserName.Enabled)
                   form.CheckBoxLogToCSV.Checked = False
                   Assert.False(form.TextBoxCSVPath.Enabled)
                   form.CheckBoxLogToCSV.Checked = True
                   form.TextBoxCSVPath.Text = folder
                   form.ButtonSetupDataLogging.PerformClick()
                   Assert.Equal("1 data logging groups imported." & vbCrLf & "Database Fields Successfully Updated.", form.LabelSetupDataLoggingResult.Text)
                   ' One click logs 1000 rows plus the header. The tag columns run from 0,0,0 in
                   ' the first row to 999,999,999 in the last.
                   form.ButtonAddValues.PerformClick()
                   Dim rows = IO.File.ReadAllLines(IO.Path.Combine(folder, "HighSpeed.csv"))
                   Assert.Equal("Time Stamp,MilliSecond,MicroSecond,NanoSecond,Tag1,Tag2,Tag3", rows(0))
                   Assert.Equal(1001, rows.Length)
                   Assert.EndsWith(",0,0,0", rows(1))
                   Assert.EndsWith(",999,999,999", rows(1000))
                   ' Column 3 is NanoSecond and grows by 100 per row, wrapping at 1000: for
                   ' example, 950 in the first row gives 50 in the second.
                   Dim nanoseconds = rows.Skip(1).Select(Function(r) CInt(r.Split(","c)(3))).ToArray()
                   Assert.Equal((nanoseconds(0) + 100) Mod 1000, nanoseconds(1))
                   DataService.LoggingGroups.Remove("Data Logging Example")
                   For Each tag In {"Tag 1", "Tag 2", "Tag 3", "Trigger"}
                       DataService.Write("", "Data Logging." & tag & ".Value", 0)
                   Next
               End Sub)
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub LoggingGroupLogsOnlyWhenItsTriggerRises()
        ' No comma in this name, since the path goes into a comma-separated import line below,
        ' where a comma would split it.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "Logging-" & Guid.NewGuid().ToString("N"))).FullName
        UI.Run(Sub()
                   Dim result As String = ""
                   Dim component = ModuleNetworkNode.OPCSystemsComponent1
                   component.TagCSVImport({"Tag,Data Type", "Rise.Trigger,Boolean", "Rise.Count,Integer"}, "", result)
                   component.DataLoggingCSVImport({"Logging Group Name,Logging Type,Logging Active,Tag For Event Driven Logging,Log To CSV,Path For CSV File Name,CSV File Name",
                                                   "Rise,EventDriven,1,Rise.Trigger.Value,True," & folder & ",Rise.txt"}, "", result)
                   ' The second element, 1, is the field count, and the one field logs
                   ' Rise.Count.Value as Count.
                   component.SetDataLogging_Parameter_Value("DBFields", New Object() {2, 1, "Count", New String() {"Rise.Count.Value"}, "Integer", 100}, "Rise", "", result)
                   ' Count is written before the trigger, so a logged row sees the new count. True
                   ' logs 1, the second True is no rise, False drops the trigger, and the last
                   ' True rises and logs 3.
                   For Each value In {True, True, False, True}
                       DataService.Write("", "Rise.Count.Value", If(value, 1, 0) + DataService.Read("", "Rise.Count.Value").Value)
                       DataService.Write("", "Rise.Trigger.Value", value)
                   Next
                   Dim rows = IO.File.ReadAllLines(IO.Path.Combine(folder, "Rise.txt"))
                   Assert.Equal({"Count", "1", "3"}, rows.Select(Function(r) r.Split(","c).Last()).ToArray())
                   ' A folder that isn't there is a system error of the logging.
                   DataService.LoggingGroups("Rise").Settings("Path For CSV File Name") = IO.Path.Combine(folder, "missing")
                   ' Writing False then True makes a fresh rise, so the group tries to write to
                   ' the missing folder.
                   DataService.Write("", "Rise.Trigger.Value", False)
                   DataService.Write("", "Rise.Trigger.Value", True)
                   Assert.True(DataService.SystemErrors.Last().Failed)
                   Assert.Equal("Log To CSV", DataService.SystemErrors.Last().Category)
                   DataService.LoggingGroups.Remove("Rise")
                   DataService.Tags.Remove("Rise.Trigger")
                   DataService.Tags.Remove("Rise.Count")
               End Sub)
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub DataLoggingCallsGiveTheirReasons()
        UI.Run(Sub()
                   Dim result As String = ""
                   Dim component = ModuleNetworkNode.OPCSystemsComponent1
                   ' The unknown type Double fails the whole import: the return is empty, the
                   ' result names the line, and no tag is added.
                   Assert.Equal("", component.TagCSVImport({"Tag,Data Type", "Bad.Tag,Double"}, "", result))
                   Assert.Equal("Line 2: unknown data type ""Double"" for Bad.Tag.", result)
                   Assert.False(DataService.Tags.ContainsKey("Bad.Tag"))
                   ' A group that does not exist gives 0 and a reason.
                   Assert.Equal(0, component.SetDataLogging_Parameter_Value("DBFields", New Object() {2, 0}, "No Such Logging", "", result))
                   Assert.Equal("Data logging group No Such Logging not found.", result)
                   component.DataLoggingCSVImport({"Logging Group Name", "Short"}, "", result)
                   ' Two fields with only "A" and "B" after the count is too short for the field
                   ' entries, so this also gives 0.
                   Assert.Equal(0, component.SetDataLogging_Parameter_Value("DBFields", New Object() {2, 2, "A", "B"}, "Short", "", result))
                   Assert.Equal("The DBFields parameter array is too short for its 2 fields.", result)
                   DataService.LoggingGroups.Remove("Short")
                   ' The window shows a failed setup in its label and a message box.
                   Dim main = StartMain()
                   main.ToolStripMenuItemDataLogging.PerformClick()
                   Dim form = main.MdiChildren.OfType(Of FormDataLogging).Single()
                   form.TextBoxNetworkNode.Text = "unreached-node"
                   form.CheckBoxLogToDB.Checked = False
                   Assert.Equal({"Error|OPC Systems Service not reached on unreached-node."}, Dialogs(Sub() form.ButtonSetupDataLogging.PerformClick()))
                   ' An unreached node gives -1, unlike the 0 returned for a bad group or a short
                   ' array.
                   Assert.Equal(-1, component.SetDataLogging_Parameter_Value("DBFields", New Object() {2, 0}, "Short", "unreached-node", result))
               End Sub)
    End Sub
End Class
