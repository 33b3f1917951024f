''' <summary>
''' Lets the user build an OPC browse selection step by step, calling the shared
''' OPCSystemsComponent1 held in ModuleNetworkNode for each query. Data flows through the text
''' boxes: choosing a network node fills TextBoxNetworkNode, choosing a server fills
''' TextBoxOPCServer, choosing a branch fills TextBoxReferencePath, and choosing an item fills
''' TextBoxOPCItem, and each later query reads those boxes. The working order is therefore node,
''' then server, then branch path, then items, then item properties, though any box can also be
''' typed into directly. Every component call except the node list takes a Status string that must
''' equal "Success" before the returned array is shown; any other text is displayed as the error.
''' </summary>
Public Class FormConfigureOPC

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Get Network Nodes"
    Private Sub ButtonGetNetworkNodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetNetworkNodes.Click
        ' WaitCursor set through Cursor.Current lasts only until the form returns to its message
        ' loop, so it covers this blocking call and needs no reset.
        Cursor.Current = Cursors.WaitCursor

        Dim Nodes() As String = Nothing

        ' Clearing first keeps repeated clicks from piling up duplicate entries; the two fixed
        ' entries always take indexes 0 and 1, ahead of whatever the component returns.
        ComboBoxNetworkNodes.Items.Clear()
        ComboBoxNetworkNodes.Items.Add("localhost")
        ComboBoxNetworkNodes.Items.Add("www.opcsystemsserver.com")

        ' Nodes found by the component are appended after the fixed entries; an empty array leaves
        ' just the two built-in choices.
        Nodes = ModuleNetworkNode.OPCSystemsComponent1.GetNetworkNodes()
        If Nodes.GetLength(0) >= 1 Then
            For Each Node As String In Nodes
                ComboBoxNetworkNodes.Items.Add(Node)
            Next
        End If

        ' After Clear the index is -1, so setting 0 raises SelectedIndexChanged and copies
        ' "localhost" into TextBoxNetworkNode, making it the default node for every later query.
        ComboBoxNetworkNodes.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNetworkNodes.SelectedIndexChanged
        ' SelectedItem is Nothing while the list is being cleared, which is why the copy is
        ' guarded.
        If ComboBoxNetworkNodes.SelectedItem IsNot Nothing Then
            TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString()
        End If
    End Sub
#End Region

#Region "Get List Of OPC Servers"
    Private Sub ButtonGetListOfOPCServers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetListOfOPCServers.Click
        Cursor.Current = Cursors.WaitCursor

        Dim OPCServers() As String = Nothing
        Dim Status As String = ""

        ListBoxListOfOPCServers.Items.Clear()

        ' The node is read from TextBoxNetworkNode, so a hand-typed name works as well as one
        ' picked from the combo box.
        OPCServers = ModuleNetworkNode.OPCSystemsComponent1.GetListOfOPCServers(TextBoxNetworkNode.Text, Status)
        ' Status is checked before the array is touched; on any other text the returned array is
        ' ignored and Status itself becomes the message.
        If Status = "Success" Then
            If OPCServers.GetLength(0) < 1 Then
                ' The placeholder is an ordinary list entry, so selecting it copies this text into
                ' TextBoxOPCServer like a real server name.
                ListBoxListOfOPCServers.Items.Add("No OPC Servers Found")
                Exit Sub
            End If
            For Each OPCServer As String In OPCServers
                ListBoxListOfOPCServers.Items.Add(OPCServer)
            Next
        Else
            MessageBox.Show(Status, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub ListBoxListOfOPCServers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxListOfOPCServers.SelectedIndexChanged
        If ListBoxListOfOPCServers.SelectedItem IsNot Nothing Then
            TextBoxOPCServer.Text = ListBoxListOfOPCServers.SelectedItem.ToString()
            ' Clearing the path keeps a branch browsed under the previously chosen server from
            ' being sent along with the new one.
            TextBoxReferencePath.Text = ""
        End If
    End Sub
#End Region

#Region "Get OPC Branches"
    Private Sub ButtonGetOPCBranches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetOPCBranches.Click
        Cursor.Current = Cursors.WaitCursor

        Dim OPCBranches() As String = Nothing
        Dim Status As String = ""

        ListBoxOPCBranches.Items.Clear()

        ' Server, current reference path and node all come from the text boxes, so browsing deeper
        ' means selecting a branch below and clicking again.
        OPCBranches = ModuleNetworkNode.OPCSystemsComponent1.GetOPCBranches(TextBoxOPCServer.Text, TextBoxReferencePath.Text, TextBoxNetworkNode.Text, Status)
        If Status = "Success" Then
            ' Unlike the server and item lists, an empty result adds no placeholder and simply
            ' leaves the list empty.
            If OPCBranches.GetLength(0) >= 1 Then
                For Each OPCBranch As String In OPCBranches
                    ListBoxOPCBranches.Items.Add(OPCBranch)
                Next
            End If
        Else
            MessageBox.Show(Status, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ListBoxOPCBranches_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxOPCBranches.SelectedIndexChanged
        If ListBoxOPCBranches.SelectedItem IsNot Nothing Then
            ' The selected branch becomes the reference path for the next branch, item or
            ' all-items request.
            TextBoxReferencePath.Text = ListBoxOPCBranches.SelectedItem.ToString()
        End If
    End Sub
#End Region

#Region "Get OPC Branches With Display Names"
    Private Sub ButtonGetOPCBranchesWithDisplayNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetOPCBranchesWithDisplayNames.Click
        Cursor.Current = Cursors.WaitCursor

        Dim OPCBranches() As String = Nothing
        Dim Status As String = ""

        ListBoxOPCBranchesWithDisplayName.Items.Clear()

        ' Same inputs and status handling as the plain branch query; only the component method and
        ' the target list differ.
        OPCBranches = ModuleNetworkNode.OPCSystemsComponent1.GetOPCBranchesWithDisplayNames(TextBoxOPCServer.Text, TextBoxReferencePath.Text, TextBoxNetworkNode.Text, Status)
        If Status = "Success" Then
            If OPCBranches.GetLength(0) >= 1 Then
                For Each OPCBranch As String In OPCBranches
                    ListBoxOPCBranchesWithDisplayName.Items.Add(OPCBranch)
                Next
            End If
        Else
            MessageBox.Show(Status, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ListBoxOPCBranchesWithDisplayName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxOPCBranchesWithDisplayName.SelectedIndexChanged
        If ListBoxOPCBranchesWithDisplayName.SelectedItem IsNot Nothing Then
            ' Both branch lists write to the same path box, so whichever list was clicked last
            ' decides the path.
            TextBoxReferencePath.Text = ListBoxOPCBranchesWithDisplayName.SelectedItem.ToString()
        End If
    End Sub
#End Region

#Region "Get OPC Items"
    Private Sub ButtonGetOPCItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetOPCItems.Click
        Cursor.Current = Cursors.WaitCursor

        Dim OPCItems() As String = Nothing
        Dim Status As String = ""

        ListBoxOPCItems.Items.Clear()

        OPCItems = ModuleNetworkNode.OPCSystemsComponent1.GetOPCItems(TextBoxOPCServer.Text, TextBoxReferencePath.Text, TextBoxNetworkNode.Text, Status)
        If Status = "Success" Then
            If OPCItems.GetLength(0) < 1 Then
                ListBoxOPCItems.Items.Add("No OPC Items Found")
                Exit Sub
            End If
            ' AddRange inserts the whole array in one call, giving the same list as adding each
            ' string in turn.
            ListBoxOPCItems.Items.AddRange(OPCItems)
        Else
            MessageBox.Show(Status, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ButtonGetOPCItemsAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetOPCItemsAll.Click
        Cursor.Current = Cursors.WaitCursor

        ' Only an exact match on this server name asks for confirmation; any answer but Yes leaves
        ' the existing list untouched, since it is cleared only afterwards.
        If TextBoxOPCServer.Text = "OPCSystems.NET" Then
            Dim Response As DialogResult
            Response = MessageBox.Show("Continue with Getting All Items from OPCSystems.NET OPC Server?", "DirectOPC with OPCSystems.NET OPC Server browse all OPC Servers", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Response <> DialogResult.Yes Then
                Exit Sub
            End If
        End If

        Dim OPCItems() As String = Nothing
        Dim Status As String = ""

        ListBoxAllOPCItems.Items.Clear()

        ' Takes the same server, path and node as GetOPCItems but fills the separate all-items
        ' list.
        OPCItems = ModuleNetworkNode.OPCSystemsComponent1.GetOPCItemsAll(TextBoxOPCServer.Text, TextBoxReferencePath.Text, TextBoxNetworkNode.Text, Status)
        If Status = "Success" Then
            If OPCItems.GetLength(0) < 1 Then
                ListBoxAllOPCItems.Items.Add("No OPC Items Found")
                Exit Sub
            End If
            ListBoxAllOPCItems.Items.AddRange(OPCItems)
        Else
            MessageBox.Show(Status, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ListBoxOPCItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxOPCItems.SelectedIndexChanged
        If ListBoxOPCItems.SelectedItem IsNot Nothing Then
            TextBoxOPCItem.Text = ListBoxOPCItems.SelectedItem.ToString()
        End If
    End Sub

    Private Sub ButtonGetOPCItemProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetOPCItemProperties.Click
        Cursor.Current = Cursors.WaitCursor

        Dim OPCItemProperties() As Object = Nothing
        ' The item name comes from TextBoxOPCItem, filled by selecting in ListBoxOPCItems or by
        ' typing.
        Dim OPCItem As String = TextBoxOPCItem.Text
        Dim Status As String = ""

        ' Blanking all six fields first means unchecked or failed properties show empty rather
        ' than values left over from an earlier item.
        TextBoxDataType.Text = ""
        TextBoxScanRate.Text = ""
        TextBoxDescription.Text = ""
        TextBoxUnits.Text = ""
        TextBoxEnumeratedValue.Text = ""
        TextBoxEnumeratedValues.Text = ""

        ' Each check box tells the component which properties to fetch; no server name is passed
        ' here, only the item text and the node.
        OPCItemProperties = ModuleNetworkNode.OPCSystemsComponent1.GetOPCItemProperties(OPCItem, _
                                                                      CheckBoxDataType.Checked, _
                                                                      CheckBoxScanRate.Checked, _
                                                                      CheckBoxDescription.Checked, _
                                                                      CheckBoxUnits.Checked, _
                                                                      CheckBoxEnumeratedValue.Checked, _
                                                                      TextBoxNetworkNode.Text, _
                                                                      Status)

        If Status = "Success" Then
            ' The array is read by fixed position, 0 to 5, so a length under 6 is rejected
            ' whichever boxes are checked; a 5-element result, for example, fills nothing even if
            ' only Data Type is checked.
            If OPCItemProperties.GetLength(0) < 6 Then
                MessageBox.Show("Invalid Length of Properties Array", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Each property sits in its own Try, so an element whose ToString fails, such as
            ' Nothing, shows one message while the remaining properties are still filled.
            If CheckBoxDataType.Checked = True Then
                Try : TextBoxDataType.Text = OPCItemProperties(0).ToString()
                Catch : MessageBox.Show("Cannot convert Data Type to String", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

            If CheckBoxScanRate.Checked = True Then
                Try : TextBoxScanRate.Text = OPCItemProperties(1).ToString()
                Catch : MessageBox.Show("Cannot convert Scan Rate to String", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

            If CheckBoxDescription.Checked = True Then
                Try : TextBoxDescription.Text = OPCItemProperties(2).ToString()
                Catch : MessageBox.Show("Cannot convert Description to String", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

            If CheckBoxUnits.Checked = True Then
                Try : TextBoxUnits.Text = OPCItemProperties(3).ToString()
                Catch : MessageBox.Show("Cannot convert Units to String", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

            ' One check box covers two slots: index 4 goes to TextBoxEnumeratedValue and index 5
            ' to TextBoxEnumeratedValues, each with its own error message.
            If CheckBoxEnumeratedValue.Checked = True Then
                Try : TextBoxEnumeratedValue.Text = OPCItemProperties(4).ToString()
                Catch : MessageBox.Show("Cannot convert Enumerated Value to String", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                Try : TextBoxEnumeratedValues.Text = OPCItemProperties(5).ToString()
                Catch : MessageBox.Show("Cannot convert Enumerated Values to String", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

        Else
            MessageBox.Show(Status, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
#End Region

End Class
