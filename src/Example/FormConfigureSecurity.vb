''' <summary>
''' Windows Forms screen that reads and edits the security groups and users on one network node by
''' passing text box contents to the shared ModuleNetworkNode.OPCSystemsComponent1 object. Each
''' "Get" button fills a combo box, and that combo box's SelectedIndexChanged handler copies the
''' chosen item into a text box. The action buttons read only these text boxes: node, group or user
''' name, parameter, value and file path. A node must be set first, because every call except
''' GetNetworkNodes takes TextBoxNetworkNode.Text. Calls that return an Integer are read as -1 for
''' not reached, 1 for success and anything else for the returned message, while calls judged only
''' by strMessage must report exactly "Success".
''' </summary>
Public Class FormConfigureSecurity


#Region "Form Configure Security"

    ''' <summary>
    ''' Friend limits creation to code in the same assembly, and InitializeComponent must run before
    ''' anything else touches the designer-created controls.
    ''' </summary>
    Friend Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Builds the node list from two fixed entries followed by any nodes the component discovers,
    ''' so the fixed entries always sit at indexes 0 and 1. Setting SelectedIndex to 0 at the end
    ''' fires ComboBoxNetworkNodes_SelectedIndexChanged, which puts "localhost" into
    ''' TextBoxNetworkNode.
    ''' </summary>
    Private Sub ButtonGetNetworkNodes_Click(ByVal sender As System.Object, e As System.EventArgs) Handles ButtonGetNetworkNodes.Click

        'Declarations
        Dim strNetworkNodes() As String = Nothing

        'Query all available network nodes
        Cursor.Current = Cursors.WaitCursor

        'Add possible network node
        ComboBoxNetworkNodes.Items.Clear()
        ' The fixed entries are added before the discovery call, so they appear even when it
        ' returns nothing. Duplicates are not filtered, so a discovered "localhost" would be
        ' listed twice.
        ComboBoxNetworkNodes.Items.Add("localhost")
        ComboBoxNetworkNodes.Items.Add("www.opcsystemsserver.com")

        'Find out what Network Nodes are available on the network
        strNetworkNodes = ModuleNetworkNode.OPCSystemsComponent1.GetNetworkNodes()

        ' For a one-dimensional array, GetLength(0) is the element count, so an empty result adds
        ' nothing beyond the two fixed entries.
        If strNetworkNodes.GetLength(0) >= 1 Then
            'Load the combobox with returned network nodes
            For Each strNode As String In strNetworkNodes
                ComboBoxNetworkNodes.Items.Add(strNode)
            Next
        End If

        'Set the combobox to the first index
        ComboBoxNetworkNodes.SelectedIndex = 0

    End Sub


    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNetworkNodes.SelectedIndexChanged

        ' Every other handler reads the node from TextBoxNetworkNode, not from this combo box, so
        ' this copy is what makes a selection take effect.
        TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString()

    End Sub


    ''' <summary>
    ''' Lists the group names on the node in TextBoxNetworkNode. strMessage is read back after the
    ''' call to decide between filling the list and showing an error box.
    ''' </summary>
    Private Sub ButtonGetSecurityGroupNames_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurityGroupNames.Click

        'Declarations
        Dim strNames() As String = Nothing
        Dim strMessage As String = ""

        ' Cursor.Current reverts once the application next processes messages, so the wait cursor
        ' shows only while this handler is blocked on the component call.
        Cursor.Current = Cursors.WaitCursor

        ' The list is cleared before the call, so a failed call leaves it empty instead of showing
        ' names from an earlier node.
        ComboBoxGetSecurityGroupNames.Items.Clear()

        'Get the Group Names
        strNames = ModuleNetworkNode.OPCSystemsComponent1.GetSecurityGroupNames(TextBoxNetworkNode.Text, strMessage)

        ' Only the exact text "Success" counts as success. Any other text is shown as an error,
        ' including the initial empty string if the call leaves strMessage unchanged.
        If strMessage = "Success" Then

            'Load the combobox with returned group names
            For Each strName As String In strNames
                ComboBoxGetSecurityGroupNames.Items.Add(strName)
            Next

            ' Setting SelectedIndex to 0 on an empty list would throw ArgumentOutOfRangeException.
            ' On a filled list it fires the SelectedIndexChanged handler, which fills
            ' TextBoxSecurityGroup.
            If ComboBoxGetSecurityGroupNames.Items.Count > 0 Then
                'Set the combobox to the first index
                ComboBoxGetSecurityGroupNames.SelectedIndex = 0
            End If
        Else
            MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    Private Sub ComboBoxGetSecurityGroupNames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGetSecurityGroupNames.SelectedIndexChanged

        ' TextBoxSecurityGroup is the group argument for add, remove and all group parameter
        ' calls.
        TextBoxSecurityGroup.Text = ComboBoxGetSecurityGroupNames.SelectedItem.ToString()

    End Sub


    ''' <summary>
    ''' Adds the group named in TextBoxSecurityGroup. For example, a return of 1 shows "Group
    ''' successfully added.", -1 shows the not-reached text, and 0 or any other value shows whatever
    ''' strMessage holds.
    ''' </summary>
    Private Sub ButtonAddSecurityGroup_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddSecurityGroup.Click

        'Declarations
        Dim intReturnCode As Integer = 0
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Add the group
        intReturnCode = ModuleNetworkNode.OPCSystemsComponent1.AddSecurityGroup(TextBoxSecurityGroup.Text, TextBoxNetworkNode.Text, strMessage)

        'Display the Result of the Add Method
        If intReturnCode = -1 Then
            LabelAddSecurityGroupResult.Text = "OPC Systems Service not reached."
        ElseIf intReturnCode = 1 Then
            LabelAddSecurityGroupResult.Text = "Group successfully added."
        Else
            LabelAddSecurityGroupResult.Text = strMessage
        End If

    End Sub


    ''' <summary>
    ''' Same return-code mapping as the add handler, applied to removing the group in
    ''' TextBoxSecurityGroup.
    ''' </summary>
    Private Sub ButtonRemoveSecurityGroup_Click(sender As Object, e As EventArgs) Handles ButtonRemoveSecurityGroup.Click

        'Declarations
        Dim intReturnCode As Integer = 0
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Remove the group
        intReturnCode = ModuleNetworkNode.OPCSystemsComponent1.RemoveSecurityGroup(TextBoxSecurityGroup.Text, TextBoxNetworkNode.Text, strMessage)

        'Display the Result of the Remove Method
        If intReturnCode = -1 Then
            LabelRemoveSecurityGroupResult.Text = "OPC Systems Service not reached."
        ElseIf intReturnCode = 1 Then
            LabelRemoveSecurityGroupResult.Text = "Group successfully removed."
        Else
            LabelRemoveSecurityGroupResult.Text = strMessage
        End If

    End Sub


    ''' <summary>
    ''' Lists the parameter names that groups can hold on the node. The call has no message output,
    ''' so there is no error branch, and whatever array comes back is loaded directly.
    ''' </summary>
    Private Sub ButtonGetSecurityParameterStrings_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurityParameterStrings.Click

        'Declarations
        Dim strParameters() As String

        Cursor.Current = Cursors.WaitCursor

        ComboBoxGetSecurityParameterStrings.Items.Clear()

        'Get the Parameters
        strParameters = ModuleNetworkNode.OPCSystemsComponent1.GetSecurityParameterStrings(TextBoxNetworkNode.Text)

        'Load the combobox with returned parameters
        For Each strParameter As String In strParameters
            ComboBoxGetSecurityParameterStrings.Items.Add(strParameter)
        Next

        ' The count check guards the SelectedIndex assignment. Selecting index 0 fills
        ' TextBoxParameter through the SelectedIndexChanged handler.
        If ComboBoxGetSecurityParameterStrings.Items.Count > 0 Then
            ComboBoxGetSecurityParameterStrings.SelectedIndex = 0
        End If

    End Sub


    Private Sub ComboBoxGetSecurityParameterStrings_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGetSecurityParameterStrings.SelectedIndexChanged

        ' TextBoxParameter names the parameter that the single-value get and set handlers use.
        TextBoxParameter.Text = ComboBoxGetSecurityParameterStrings.SelectedItem.ToString()

    End Sub


    ''' <summary>
    ''' Reads one parameter of one group using the parameter, group and node text boxes. On success,
    ''' the value is copied both to the result label and to TextBoxValueToSet, so it can be edited
    ''' and sent back with the set button.
    ''' </summary>
    Private Sub ButtonGetSecurity_Parameter_Value_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurity_Parameter_Value.Click

        'Declarations
        Dim objValue As Object = Nothing
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Get the parameter value
        objValue = ModuleNetworkNode.OPCSystemsComponent1.GetSecurity_Parameter_Value(TextBoxParameter.Text, TextBoxSecurityGroup.Text, TextBoxNetworkNode.Text, strMessage)

        If strMessage = "Success" Then

            'Convert the value to string and display
            'Note that this will work for most but not all data types
            Try
                ' ToString runs inside Try because the returned Object may be Nothing. That raises
                ' NullReferenceException, which lands in the Catch and shows the conversion
                ' message.
                LabelGetSecurity_Parameter_ValueResult.Text = objValue.ToString()
                'Use Echo Display for the value to set
                TextBoxValueToSet.Text = objValue.ToString()
            Catch
                LabelGetSecurity_Parameter_ValueResult.Text = "Error converting value to string."
                TextBoxValueToSet.Text = ""
            End Try

        Else
            'Display the error
            LabelGetSecurity_Parameter_ValueResult.Text = strMessage
            ' TextBoxValueToSet is cleared on failure so it never holds a value from an earlier
            ' successful read.
            TextBoxValueToSet.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Loads every parameter value of the group, one combo entry per returned object, in returned
    ''' order. For example, {5, Nothing, True} becomes "5", "" and "True". An item whose ToString
    ''' throws becomes "Error Converting Object", and the remaining items still load.
    ''' </summary>
    Private Sub ButtonGetSecurity_Parameter_Values_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurity_Parameter_Values.Click

        'Declarations
        Dim objParameterValues() As Object = Nothing
        Dim strParameterValue As String = Nothing
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        ComboBoxGetSecurity_Parameter_Values.Items.Clear()

        'Get the parameter values
        objParameterValues = ModuleNetworkNode.OPCSystemsComponent1.GetSecurity_Parameter_Values(TextBoxSecurityGroup.Text, TextBoxNetworkNode.Text, strMessage)

        If strMessage = "Success" Then

            'Load the combobox with returned parameter values
            For Each objValue As Object In objParameterValues
                Try
                    ' Testing for Nothing first shows a null item as a blank entry instead of
                    ' sending it to the Catch.
                    If objValue Is Nothing Then
                        strParameterValue = ""
                    Else
                        strParameterValue = objValue.ToString()
                    End If
                    ComboBoxGetSecurity_Parameter_Values.Items.Add(strParameterValue)
                Catch
                    ComboBoxGetSecurity_Parameter_Values.Items.Add("Error Converting Object")
                End Try
            Next

            If ComboBoxGetSecurity_Parameter_Values.Items.Count > 0 Then
                ComboBoxGetSecurity_Parameter_Values.SelectedIndex = 0
            End If
        Else
            'Display the error
            MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Sends the value as the raw text of TextBoxValueToSet; any conversion to the parameter's type
    ''' is left to the component. The result label uses the same -1 / 1 / message mapping as the add
    ''' and remove handlers.
    ''' </summary>
    Private Sub ButtonSetSecurity_Parameter_Value_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetSecurity_Parameter_Value.Click

        'Declarations
        Dim intReturnCode As Integer = 0
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Set the parameter value
        intReturnCode = ModuleNetworkNode.OPCSystemsComponent1.SetSecurity_Parameter_Value(TextBoxParameter.Text, TextBoxValueToSet.Text, TextBoxSecurityGroup.Text, TextBoxNetworkNode.Text, strMessage)

        If intReturnCode = -1 Then
            'OPC Systems Service not reached
            LabelSetSecurity_Parameter_ValueResult.Text = "OPC Systems Service not reached."
        ElseIf intReturnCode = 1 Then
            LabelSetSecurity_Parameter_ValueResult.Text = "Parameter Successfully Updated."
        Else
            'Error
            LabelSetSecurity_Parameter_ValueResult.Text = strMessage
        End If

    End Sub


    ''' <summary>
    ''' The Handles clause, not the method name, binds this handler to ButtonGetSecurityUserNames.
    ''' It mirrors the group-name handler: clear, query, then fill or show an error.
    ''' </summary>
    Private Sub GetSecurityUserNames_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurityUserNames.Click

        'Declarations
        Dim strNames() As String = Nothing
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        ComboBoxGetSecurityUserNames.Items.Clear()

        'Get the User Names
        strNames = ModuleNetworkNode.OPCSystemsComponent1.GetSecurityUserNames(TextBoxNetworkNode.Text, strMessage)

        If strMessage = "Success" Then

            'Load the combobox with returned User Names
            For Each strName As String In strNames
                ComboBoxGetSecurityUserNames.Items.Add(strName)
            Next

            ' This guard against an empty list works as in the group handler, and selecting index
            ' 0 fills TextBoxSecurityUserName.
            If ComboBoxGetSecurityUserNames.Items.Count > 0 Then
                'Set the combobox to the first index
                ComboBoxGetSecurityUserNames.SelectedIndex = 0
            End If
        Else
            MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    Private Sub ComboBoxGetSecurityUserNames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGetSecurityUserNames.SelectedIndexChanged

        ' TextBoxSecurityUserName is the user argument for add, remove and all user parameter
        ' calls.
        TextBoxSecurityUserName.Text = ComboBoxGetSecurityUserNames.SelectedItem.ToString()

    End Sub


    ''' <summary>
    ''' Adds the user in TextBoxSecurityUserName. A return of 1 reports success, -1 reports not
    ''' reached, and any other value shows strMessage.
    ''' </summary>
    Private Sub ButtonAddSecurityUser_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddSecurityUser.Click

        'Declarations
        Dim intReturnCode As Integer = 0
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Add the Security User
        intReturnCode = ModuleNetworkNode.OPCSystemsComponent1.AddSecurityUser(TextBoxSecurityUserName.Text, TextBoxNetworkNode.Text, strMessage)

        'Display the Result of the Add Method
        If intReturnCode = -1 Then
            LabelAddSecurityUserResult.Text = "OPC Systems Service not reached."
        ElseIf intReturnCode = 1 Then
            LabelAddSecurityUserResult.Text = "User successfully added."
        Else
            LabelAddSecurityUserResult.Text = strMessage
        End If

    End Sub


    ''' <summary>
    ''' Same return-code mapping, applied to removing the user in TextBoxSecurityUserName.
    ''' </summary>
    Private Sub ButtonRemoveSecurityUser_Click(sender As Object, e As EventArgs) Handles ButtonRemoveSecurityUser.Click

        'Declarations
        Dim intReturnCode As Integer = 0
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Remove the Security User
        intReturnCode = ModuleNetworkNode.OPCSystemsComponent1.RemoveSecurityUser(TextBoxSecurityUserName.Text, TextBoxNetworkNode.Text, strMessage)

        'Display the Result of the Remove Method
        If intReturnCode = -1 Then
            LabelRemoveSecurityUserResult.Text = "OPC Systems Service not reached."
        ElseIf intReturnCode = 1 Then
            LabelRemoveSecurityUserResult.Text = "User successfully removed."
        Else
            LabelRemoveSecurityUserResult.Text = strMessage
        End If

    End Sub


    ''' <summary>
    ''' Lists the parameter names for users. Like the group version, it has no message output and no
    ''' error branch.
    ''' </summary>
    Private Sub ButtonGetSecurityUserParameterStrings_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurityUserParameterStrings.Click

        'Declarations
        Dim strParameters() As String

        Cursor.Current = Cursors.WaitCursor

        ComboBoxGetSecurityUserParameterStrings.Items.Clear()

        'Get the Parameters
        strParameters = ModuleNetworkNode.OPCSystemsComponent1.GetSecurityUserParameterStrings(TextBoxNetworkNode.Text)

        'Load the combobox with returned parameters
        For Each strParameter As String In strParameters
            ComboBoxGetSecurityUserParameterStrings.Items.Add(strParameter)
        Next

        ' Selecting the first entry fills TextBoxUserParameter through the SelectedIndexChanged
        ' handler.
        If ComboBoxGetSecurityUserParameterStrings.Items.Count > 0 Then
            ComboBoxGetSecurityUserParameterStrings.SelectedIndex = 0
        End If

    End Sub


    Private Sub ComboBoxGetSecurityUserParameterStrings_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGetSecurityUserParameterStrings.SelectedIndexChanged

        ' TextBoxUserParameter is used only by the user get and set handlers, not by the group
        ' ones.
        TextBoxUserParameter.Text = ComboBoxGetSecurityUserParameterStrings.SelectedItem.ToString()

    End Sub


    ''' <summary>
    ''' Reads one parameter of one user. On success, the value is echoed into TextBoxUserValueToSet
    ''' as well as the result label.
    ''' </summary>
    Private Sub ButtonGetSecurityUser_Parameter_Value_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurityUser_Parameter_Value.Click

        'Declarations
        Dim objValue As Object = Nothing
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Get the parameter value
        objValue = ModuleNetworkNode.OPCSystemsComponent1.GetSecurityUser_Parameter_Value(TextBoxUserParameter.Text, TextBoxSecurityUserName.Text, TextBoxNetworkNode.Text, strMessage)

        If strMessage = "Success" Then

            'Convert the value to string and display
            'Note that this will work for most but not all data types
            Try
                ' A Nothing value throws on ToString and is caught, so the label shows the
                ' conversion message and the echo box is cleared.
                LabelGetSecurityUser_Parameter_ValueResult.Text = objValue.ToString()
                'Use Echo Display for the value to set
                TextBoxUserValueToSet.Text = objValue.ToString()
            Catch
                LabelGetSecurityUser_Parameter_ValueResult.Text = "Error converting value to string."
                TextBoxUserValueToSet.Text = ""
            End Try

        Else
            'Display the error
            LabelGetSecurityUser_Parameter_ValueResult.Text = strMessage
            TextBoxUserValueToSet.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' Loads all parameter values of the user named in TextBoxSecurityUserName. It follows the
    ''' group version: Nothing becomes a blank entry and an item that fails to convert becomes
    ''' "Error Converting Object".
    ''' </summary>
    Private Sub ButtonGetSecurityUser_Parameter_Values_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetSecurityUser_Parameter_Values.Click

        'Declarations
        Dim objParameterValues() As Object = Nothing
        Dim strParameterValue As String = Nothing
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        ComboBoxGetSecurityUser_Parameter_Values.Items.Clear()

        'Get the parameter values
        objParameterValues = ModuleNetworkNode.OPCSystemsComponent1.GetSecurityUser_Parameter_Values(TextBoxSecurityUserName.Text, TextBoxNetworkNode.Text, strMessage)

        If strMessage = "Success" Then

            'Load the combobox with returned parameter values
            For Each objValue As Object In objParameterValues
                Try
                    ' The Nothing test keeps a null value from being reported as a conversion
                    ' error.
                    If objValue Is Nothing Then
                        strParameterValue = ""
                    Else
                        strParameterValue = objValue.ToString()
                    End If
                    ComboBoxGetSecurityUser_Parameter_Values.Items.Add(strParameterValue)
                Catch
                    ComboBoxGetSecurityUser_Parameter_Values.Items.Add("Error Converting Object")
                End Try
            Next

            If ComboBoxGetSecurityUser_Parameter_Values.Items.Count > 0 Then
                ComboBoxGetSecurityUser_Parameter_Values.SelectedIndex = 0
            End If
        Else
            'Display the error
            MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Writes the text of TextBoxUserValueToSet to the user parameter in TextBoxUserParameter, then
    ''' reports the result with the -1 / 1 / message mapping.
    ''' </summary>
    Private Sub ButtonSetSecurityUser_Parameter_Value_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetSecurityUser_Parameter_Value.Click

        'Declarations
        Dim intReturnCode As Integer = 0
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Set the parameter value
        intReturnCode = ModuleNetworkNode.OPCSystemsComponent1.SetSecurityUser_Parameter_Value(TextBoxUserParameter.Text, TextBoxUserValueToSet.Text, TextBoxSecurityUserName.Text, TextBoxNetworkNode.Text, strMessage)

        If intReturnCode = -1 Then
            'OPC Systems Service not reached
            LabelSetSecurityUser_Parameter_ValueResult.Text = "OPC Systems Service not reached."
        ElseIf intReturnCode = 1 Then
            LabelSetSecurityUser_Parameter_ValueResult.Text = "Parameter Successfully Updated."
        Else
            'Error
            LabelSetSecurityUser_Parameter_ValueResult.Text = strMessage
        End If

    End Sub


    ''' <summary>
    ''' Passes TextBoxFilePath and the node to SaveSecurityConfiguration. Its return value is not
    ''' read, only strMessage is. Success gives no visible feedback, and an error box appears only
    ''' when the message is not exactly "Success".
    ''' </summary>
    Private Sub ButtonSaveSecurityConfiguration_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaveSecurityConfiguration.Click

        'Declarations
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Save the Current Configuration File
        ModuleNetworkNode.OPCSystemsComponent1.SaveSecurityConfiguration(TextBoxFilePath.Text, TextBoxNetworkNode.Text, strMessage)

        If Not strMessage = "Success" Then
            'Display the Error
            MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Loads the configuration file at TextBoxFilePath onto the node. The combo boxes are not
    ''' refreshed afterwards, so the group, user and value lists keep their earlier contents until
    ''' their Get buttons are pressed again.
    ''' </summary>
    Private Sub ButtonLoadSecurityConfiguration_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLoadSecurityConfiguration.Click

        'Declarations
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        'Load the Current Configuration File
        ModuleNetworkNode.OPCSystemsComponent1.LoadSecurityConfiguration(TextBoxFilePath.Text, TextBoxNetworkNode.Text, strMessage)

        If Not strMessage = "Success" Then
            'Display the Error
            MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

#End Region


End Class
