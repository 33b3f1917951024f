' Exercises the security configuration window and the log-in dialog. Users and groups are added,
' their parameters are set and read back, configuration is saved to and loaded from a file, and
' failures report a reason. Each test opens the security window through OpenSecurity. LogIn
' answers the modal log-in dialog by filling its fields and pressing OK, and returns the message
' boxes that followed. Groups and users created by a test are removed in Finally blocks, and
' temporary folders are deleted, so shared DataService state does not leak between tests.
Imports System.IO

Public Class SecurityTests
    Private Shared Function OpenSecurity(ByVal main As FormMain) As FormConfigureSecurity
        Return Open(Of FormConfigureSecurity)(main, main.ToolStripMenuItemSecurity)
    End Function

    ''' <summary>Clicks Log In and answers the log-in dialog with the user and password.</summary>
    Private Shared Function LogIn(ByVal main As FormMain, ByVal user As String, ByVal password As String) As List(Of String)
        ' The first lambda clicks Log In. The second lambda is called by Dialogs for each visible
        ' modal form that is not a message box, which here is the log-in dialog.
        Return Dialogs(Sub() main.ToolStripMenuItemLogIn.PerformClick(),
                       Sub(f)
                           Dim dialog = CType(f, LoginFormUser)
                           dialog.UsernameTextBox.Text = user
                           dialog.PasswordTextBox.Text = password
                           dialog.OK.PerformClick()
                       End Sub)
    End Function

    <Fact>
    Public Sub UserAddedInSecurityLogsInAndOff()
        UI.Run(Sub()
                   Dim main = StartMain()
                   Dim security = OpenSecurity(main)
                   security.TextBoxSecurityUserName.Text = "loginuser"
                   ' The user is added before Try, so the Finally block only removes a user this
                   ' test created.
                   security.ButtonAddSecurityUser.PerformClick()
                   Try
                       security.TextBoxUserParameter.Text = "Password"
                       security.TextBoxUserValueToSet.Text = "secret"
                       ' Stores "secret" in the user's Password parameter, which the log-in
                       ' attempts below are checked against.
                       security.ButtonSetSecurityUser_Parameter_Value.PerformClick()

                       ' An empty user name gives exactly one message. The next two checks use
                       ' Contains, so they only require that their message appears.
                       Assert.Equal({"Cannot Log In to Application|Invalid User Name"}, LogIn(main, "", ""))
                       Assert.Contains("Log In nobody|Invalid User Name", LogIn(main, "nobody", "secret"))
                       Assert.Contains("Log In loginuser|Invalid Password", LogIn(main, "loginuser", "wrong"))
                       Assert.True(main.ToolStripMenuItemLogIn.Available)

                       ' A successful log-in shows no message box at all.
                       Assert.Empty(LogIn(main, "loginuser", "secret"))
                       Assert.Equal("loginuser", main.ToolStripTextBoxCurrentUser.Text)
                       Assert.False(main.ToolStripMenuItemLogIn.Available)
                       Assert.True(main.ToolStripMenuItemLogOff.Available)

                       main.ToolStripMenuItemLogOff.PerformClick()
                       Assert.Equal("", main.ToolStripTextBoxCurrentUser.Text)
                       Assert.True(main.ToolStripMenuItemLogIn.Available)
                       Assert.False(main.ToolStripMenuItemLogOff.Available)
                   Finally
                       ' The same window still holds "loginuser" in its user name box, so this
                       ' removes the user added above.
                       security.ButtonRemoveSecurityUser.PerformClick()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GroupsAndUsersAreListedSetAndSavedToAFile()
        ' A random folder under the temp path keeps saved files apart between runs. The outer
        ' Finally deletes it recursively, even if the UI body throws.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Try
            UI.Run(Sub()
                       Dim f = OpenSecurity(StartMain())
                       f.TextBoxSecurityGroup.Text = "shiftgroup"
                       f.ButtonAddSecurityGroup.PerformClick()
                       Assert.Equal("Group successfully added.", f.LabelAddSecurityGroupResult.Text)
                       ' The combo box is filled only by this button, so it has to run before the
                       ' group can be selected.
                       f.ButtonGetSecurityGroupNames.PerformClick()
                       f.ComboBoxGetSecurityGroupNames.SelectedItem = "shiftgroup"
                       ' Fetching the parameter names puts the first one, GroupName, into the
                       ' parameter box. It is then overwritten with Description.
                       f.ButtonGetSecurityParameterStrings.PerformClick()
                       Assert.Equal("GroupName", f.TextBoxParameter.Text)
                       f.TextBoxParameter.Text = "Description"
                       f.TextBoxValueToSet.Text = "Operators"
                       f.ButtonSetSecurity_Parameter_Value.PerformClick()
                       Assert.Equal("Parameter Successfully Updated.", f.LabelSetSecurity_Parameter_ValueResult.Text)
                       f.ButtonGetSecurity_Parameter_Value.PerformClick()
                       Assert.Equal("Operators", f.LabelGetSecurity_Parameter_ValueResult.Text)

                       f.TextBoxSecurityUserName.Text = "shiftuser"
                       f.ButtonAddSecurityUser.PerformClick()
                       Assert.Equal("User successfully added.", f.LabelAddSecurityUserResult.Text)
                       f.ButtonGetSecurityUserNames.PerformClick()
                       f.ComboBoxGetSecurityUserNames.SelectedItem = "shiftuser"
                       f.ButtonGetSecurityUserParameterStrings.PerformClick()
                       Assert.Equal("UserName", f.TextBoxUserParameter.Text)
                       f.TextBoxUserParameter.Text = "SecurityGroup"
                       f.TextBoxUserValueToSet.Text = "shiftgroup"
                       f.ButtonSetSecurityUser_Parameter_Value.PerformClick()
                       f.ButtonGetSecurityUser_Parameter_Value.PerformClick()
                       Assert.Equal("shiftgroup", f.LabelGetSecurityUser_Parameter_ValueResult.Text)

                       f.TextBoxFilePath.Text = Path.Combine(folder, "Configuration.Security")
                       ' Saving to the temp file shows no message box when it succeeds.
                       Assert.Empty(Dialogs(Sub() f.ButtonSaveSecurityConfiguration.PerformClick()))
                       f.ButtonRemoveSecurityUser.PerformClick()
                       ' Both entries are removed after saving, so a successful load below can
                       ' only come from the file.
                       f.ButtonRemoveSecurityGroup.PerformClick()
                       Assert.Equal("Group successfully removed.", f.LabelRemoveSecurityGroupResult.Text)
                       f.ButtonGetSecurityGroupNames.PerformClick()
                       Assert.DoesNotContain("shiftgroup", Texts(f.ComboBoxGetSecurityGroupNames.Items))

                       Assert.Empty(Dialogs(Sub() f.ButtonLoadSecurityConfiguration.PerformClick()))
                       f.ButtonGetSecurity_Parameter_Values.PerformClick()
                       ' The group's values come back in parameter order: name, the Description
                       ' set above, and a third parameter that was never set and reads "False".
                       Assert.Equal({"shiftgroup", "Operators", "False"}, Texts(f.ComboBoxGetSecurity_Parameter_Values.Items))
                       f.ButtonGetSecurityUser_Parameter_Values.PerformClick()
                       ' The user's second parameter is empty, and SecurityGroup holds the group
                       ' assigned before saving.
                       Assert.Equal({"shiftuser", "", "shiftgroup"}, Texts(f.ComboBoxGetSecurityUser_Parameter_Values.Items))
                       f.ButtonRemoveSecurityUser.PerformClick()
                       Assert.Equal("User successfully removed.", f.LabelRemoveSecurityUserResult.Text)
                       ' Removes the loaded group as well, so the temp folder can be deleted
                       ' without leaving security entries behind.
                       f.ButtonRemoveSecurityGroup.PerformClick()
                   End Sub)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub SecurityCallsShowTheirReasons()
        UI.Run(Sub()
                   Dim f = OpenSecurity(StartMain())
                   f.TextBoxSecurityGroup.Text = "errorgroup"
                   ' The group is created once before Try, so the click inside Try is a duplicate,
                   ' and Finally removes it.
                   f.ButtonAddSecurityGroup.PerformClick()
                   Try
                       f.ButtonAddSecurityGroup.PerformClick()
                       Assert.Equal("Security group errorgroup already exists", f.LabelAddSecurityGroupResult.Text)
                       ' Besides the label text, the failed call is recorded in the DataService
                       ' error list as a failed entry in the AddSecurityGroup category.
                       Dim recorded = StandIn.DataService.SystemErrors.Last()
                       Assert.True(recorded.Failed AndAlso recorded.Category = "AddSecurityGroup")
                       f.TextBoxSecurityUserName.Text = "nouser"
                       f.ButtonRemoveSecurityUser.PerformClick()
                       Assert.Equal("Security user nouser does not exist", f.LabelRemoveSecurityUserResult.Text)
                       f.TextBoxParameter.Text = "AllowWrite"
                       ' "maybe" cannot be parsed for the Boolean parameter AllowWrite, so the set
                       ' call reports the type mismatch.
                       f.TextBoxValueToSet.Text = "maybe"
                       f.ButtonSetSecurity_Parameter_Value.PerformClick()
                       Assert.Equal("Value maybe is not a Boolean for parameter AllowWrite", f.LabelSetSecurity_Parameter_ValueResult.Text)
                       f.TextBoxParameter.Text = "Colour"
                       f.ButtonGetSecurity_Parameter_Value.PerformClick()
                       Assert.Equal("Parameter Colour does not exist", f.LabelGetSecurity_Parameter_ValueResult.Text)
                       f.TextBoxNetworkNode.Text = "plant-node"
                       f.ButtonRemoveSecurityGroup.PerformClick()
                       ' Changing the node box to an unreachable node makes the next call report
                       ' that the service was not reached.
                       Assert.Equal("OPC Systems Service not reached.", f.LabelRemoveSecurityGroupResult.Text)
                   Finally
                       ' The node is switched back to localhost first, so the clean-up removal can
                       ' reach the service.
                       f.TextBoxNetworkNode.Text = "localhost"
                       f.ButtonRemoveSecurityGroup.PerformClick()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SecurityFileThatCannotBeWrittenOrReadShowsTheReason()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Try
            UI.Run(Sub()
                       Dim f = OpenSecurity(StartMain())
                       ' The path runs through a subfolder that does not exist, so both the save
                       ' and the load fail with an "Error" message box.
                       f.TextBoxFilePath.Text = Path.Combine(folder, "missing", "Configuration.Security")
                       Assert.StartsWith("Error|", Dialogs(Sub() f.ButtonSaveSecurityConfiguration.PerformClick()).Single())
                       Assert.StartsWith("Error|", Dialogs(Sub() f.ButtonLoadSecurityConfiguration.PerformClick()).Single())
                       f.TextBoxFilePath.Text = Path.Combine(folder, "other.txt")
                       ' The file exists but its content is not a security configuration, so the
                       ' load names the path in its error.
                       File.WriteAllText(f.TextBoxFilePath.Text, "not security")
                       Assert.Equal({"Error|" & f.TextBoxFilePath.Text & " is not a security configuration file"},
                                    Dialogs(Sub() f.ButtonLoadSecurityConfiguration.PerformClick()))
                   End Sub)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
