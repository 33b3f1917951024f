''' <summary>
''' Every server call goes through the shared ModuleNetworkNode.OPCSystemsComponent1. Node,
''' reference group and group name are read from the text boxes at click time, so a combo selection
''' matters only through the text it copies into them.
''' </summary>
Public Class FormConfigureGroups

    ''' <summary>
    ''' InitializeComponent must run before anything touches a control, because the WithEvents
    ''' fields stay Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub ButtonGetNetworkNodes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetNetworkNodes.Click

        ' Set the Current Cursor to the Wait Cursor (Hourglass)
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim NetworkNodes() As String = Nothing
        Dim NetworkNode As String

        ' The ComboBox must be cleared before being repopulated
        ' if the button is pressed more than once
        ComboBoxNetworkNodes.Items.Clear()

        ' Always add localhost (the default node) to the ComboBox
        ComboBoxNetworkNodes.Items.Add("localhost")

        ' The URL of the Demo OPC Server running in the Cloud
        ComboBoxNetworkNodes.Items.Add("www.opcsystemsserver.com")

        ' Call GetNetworkNodes
        NetworkNodes = ModuleNetworkNode.OPCSystemsComponent1.GetNetworkNodes()

        ' Add network node names to the ComboBox, if there are any 
        If NetworkNodes.GetLength(0) >= 1 Then
            For Each NetworkNode In NetworkNodes
                ComboBoxNetworkNodes.Items.Add(NetworkNode)
            Next
        End If

        ' Index 0 always exists because localhost is added first. Setting it raises
        ' SelectedIndexChanged, which overwrites any node typed into TextBoxNetworkNode with
        ' "localhost".
        ComboBoxNetworkNodes.SelectedIndex = 0

    End Sub

    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNetworkNodes.SelectedIndexChanged
        ' TextBoxNetworkNode, not this combo, is what every server call reads, so a typed node
        ' name that is not in the list still works.
        TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString
    End Sub

    ''' <summary>
    ''' Lists the groups under TextBoxReferenceGroup on the node in TextBoxNetworkNode. The combo is
    ''' cleared before the call, so on failure it stays empty rather than showing the previous list.
    ''' </summary>
    Private Sub ButtonGetGroupNames_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetGroupNames.Click

        ' Set the Current Cursor to the Wait Cursor (Hourglass)
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The ComboBox must be cleared before being repopulated
        ' if the button is pressed more than once
        ComboBoxGetGroupNames.Items.Clear()

        ' Define Group Name objects
        Dim GroupNames() As String = Nothing
        Dim GroupName As String

        ' Define Get Group Names Result string
        Dim GetGroupNamesResult As String = ""

        ' Call the GetGroupNames function to obtain a list of existing groups
        ' on the Node.
        GroupNames = ModuleNetworkNode.OPCSystemsComponent1.GetGroupNames(TextBoxReferenceGroup.Text, TextBoxNetworkNode.Text, GetGroupNamesResult)

        ' Inspect the GetGroupNamesResult to see whether the GetGroupNames() function
        ' was successful before proceeding.  If not, display a message box to the 
        ' user reporting the error result
        If GetGroupNamesResult = "Success" Then  ' The Get Group Names function was successful

            ' Iterate thru the GroupNames array and populate the Combo Box
            For Each GroupName In GroupNames
                ComboBoxGetGroupNames.Items.Add(GroupName)
            Next

            ' Select the first item in the list for orientation
            If ComboBoxGetGroupNames.Items.Count > 0 Then
                ' This raises SelectedIndexChanged, which replaces whatever was typed in
                ' TextBoxGroup with the first group name, so a later Add, Remove or Rename acts on
                ' that group.
                ComboBoxGetGroupNames.SelectedIndex = 0
            End If

        Else

            ' Report error message received from the server
            MessageBox.Show(GetGroupNamesResult, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)

        End If

    End Sub

    Private Sub ComboBoxGetGroupNames_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxGetGroupNames.SelectedIndexChanged
        ' TextBoxGroup is the group name that Add, Remove and Rename pass to the server.
        TextBoxGroup.Text = ComboBoxGetGroupNames.SelectedItem.ToString
    End Sub

    Private Sub ButtonAddGroup_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ButtonAddGroup.Click

        ' Set the Current Cursor to the Wait Cursor (Hourglass)
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Only -1 and 1 have their own message, and any other number shows the server's result
        ' text instead. Each label keeps its outcome until that same button is clicked again.
        Dim AddGroupResultNumber As Integer = 0
        Dim AddGroupResultText As String = ""

        ' Call the OPC Systems AddGroup function to add the group named
        ' TextBoxGroup.Text on the Node identified by TextBoxNetworkNode.Text,
        ' below the reference group(s) given in TextBoxReferenceGroup.Text.
        AddGroupResultNumber = ModuleNetworkNode.OPCSystemsComponent1.AddGroup(TextBoxGroup.Text, TextBoxReferenceGroup.Text, TextBoxNetworkNode.Text, AddGroupResultText)

        ' Show the outcome in the AddGroupResult Label: -1 means the service
        ' was not reached, 1 means success, otherwise the returned result text.
        If AddGroupResultNumber = -1 Then
            LabelAddGroupResult.Text = "OPC Systems Service not reached."
            Exit Sub
        Else
            If AddGroupResultNumber = 1 Then
                LabelAddGroupResult.Text = "Group successfully added."
            Else
                LabelAddGroupResult.Text = AddGroupResultText
            End If
        End If

    End Sub

    Private Sub ButtonRemoveGroup_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ButtonRemoveGroup.Click

        ' Set the Current Cursor to the Wait Cursor (Hourglass)
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim RemoveGroupResultNumber As Integer = 0
        Dim RemoveGroupResultText As String = ""

        ' Call the OPC Systems RemoveGroup function to remove the group named
        ' TextBoxGroup.Text on the Node identified by TextBoxNetworkNode.Text,
        ' below the reference group(s) given in TextBoxReferenceGroup.Text.
        RemoveGroupResultNumber = ModuleNetworkNode.OPCSystemsComponent1.RemoveGroup(TextBoxGroup.Text, TextBoxReferenceGroup.Text, TextBoxNetworkNode.Text, RemoveGroupResultText)

        ' Show the outcome in the RemoveGroupResult Label: -1 means the service
        ' was not reached, 1 means success, otherwise the returned result text.
        If RemoveGroupResultNumber = -1 Then
            LabelRemoveGroupResult.Text = "OPC Systems Service not reached."
        Else
            If RemoveGroupResultNumber = 1 Then
                LabelRemoveGroupResult.Text = "Group successfully removed."
            Else
                LabelRemoveGroupResult.Text = RemoveGroupResultText
            End If
        End If

    End Sub

    ''' <summary>
    ''' TextBoxGroup holds the current name and TextBoxNewGroupName the name it becomes. Both are
    ''' looked up under the same reference group, so a rename never moves a group to another parent.
    ''' </summary>
    Private Sub ButtonRenameGroup_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ButtonRenameGroup.Click

        ' Set the Current Cursor to the Wait Cursor (Hourglass)
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim RenameGroupResultNumber As Integer = 0
        Dim RenameGroupResultText As String = ""

        ' Call the OPC Systems RenameGroup function to rename the group named
        ' TextBoxGroup.Text to TextBoxNewGroupName.Text, below the reference
        ' group(s) given in TextBoxReferenceGroup.Text on the selected Node.
        RenameGroupResultNumber = ModuleNetworkNode.OPCSystemsComponent1.RenameGroup(TextBoxGroup.Text, TextBoxNewGroupName.Text, TextBoxReferenceGroup.Text, TextBoxNetworkNode.Text, RenameGroupResultText)

        ' Show the outcome in the RenameGroupResult Label: -1 means the service
        ' was not reached, 1 means success, otherwise the returned result text.
        If RenameGroupResultNumber = -1 Then
            LabelRenameGroupResult.Text = "OPC Systems Service not reached."
        Else
            If RenameGroupResultNumber = 1 Then
                LabelRenameGroupResult.Text = "Group successfully renamed."
            Else
                LabelRenameGroupResult.Text = RenameGroupResultText
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike the group list, this reads only the node and ignores TextBoxReferenceGroup. As with
    ''' the group list, the combo is cleared first and stays empty when the result is not "Success".
    ''' </summary>
    Private Sub ButtonGetAllAlarmGroups_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetAllAlarmGroups.Click

        ' Set the Current Cursor to the Wait Cursor (Hourglass)
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' The ComboBox for Get All Alarm Groups must be cleared before being repopulated
        ' if the button is pressed more than once
        ComboBoxGetAllAlarmGroups.Items.Clear()

        ' Define Alarm Group names
        Dim AlarmGroupNames() As String = Nothing
        ' The success check is an exact string comparison, so any other wording from the server is
        ' treated as an error and shown in the message box.
        Dim AlarmGroupName As String

        ' Define Get All Alarm Groups Result string
        Dim GetAllAlarmGroupsResult As String = ""

        ' Define Get All Alarm Groups NetworkNode and AlarmGroupFilter strings
        Dim NetworkNode As String = TextBoxNetworkNode.Text
        Dim AlarmGroupFilter As String = "*"

        ' Call GetAllAlarmGroups
        AlarmGroupNames = ModuleNetworkNode.OPCSystemsComponent1.GetAllAlarmGroups(NetworkNode, GetAllAlarmGroupsResult)

        ' Inspect the GetAllAlarmGroupsResult to see whether the GetAllAlarmGroups() function
        ' was successful before proceeding.  If not, display a message box to the 
        ' user reporting the error result
        If GetAllAlarmGroupsResult = "Success" Then  ' The Get All Alarm Groups function was successful

            ' Iterate thru the AlarmGroupNames array and populate the Combo Box
            For Each AlarmGroupName In AlarmGroupNames
                ComboBoxGetAllAlarmGroups.Items.Add(AlarmGroupName)
            Next

            ' Select the first item in the list for orientation
            If ComboBoxGetAllAlarmGroups.Items.Count > 0 Then
                ComboBoxGetAllAlarmGroups.SelectedIndex = 0
            End If

        Else

            ' Report error message received from the server
            MessageBox.Show(GetAllAlarmGroupsResult, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)

        End If

    End Sub

End Class
