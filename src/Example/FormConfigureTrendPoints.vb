Option Strict Off
Option Explicit On

Partial Public Class FormConfigureTrendPoints
    Inherits System.Windows.Forms.Form

    Private Sub ButtonGetNetworkNodes_Click(sender As System.Object,
                                                e As System.EventArgs) Handles ButtonGetNetworkNodes.Click
        ' -----------------------------------------------------------------------------------------
        ' Make a call to find out the network nodes.  
        ' -----------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor         ' In case this call takes a while,
        ' give visual indication of CPU usage.

        Dim ReturnValue As String() = Nothing

        ' Clearing first keeps repeated clicks from stacking duplicate entries. The two fixed
        ' entries then always sit at the top, ahead of whatever the server returns.
        ComboBoxNetworkNodes.Items.Clear()          ' Clear out this list
        ComboBoxNetworkNodes.Items.Add("localhost") ' Just to give the user a head start
        ComboBoxNetworkNodes.Items.Add(
                                     "www.demo-node.example") ' Just to give the user a head start

        ' This function, when called with no parameters, will make a call to get all network nodes
        ' in the network.  The function returns as it's return value an array of string.

        ReturnValue = OPCSystemsComponent1.GetNetworkNodes()

        ' An empty array leaves only the two fixed entries. Found nodes are appended after them in
        ' the order the server returns them.
        If ReturnValue.GetLength(0) >= 1 Then
            ' Load the combobox with names of network nodes found
            For Each NetworkNodeName As String In ReturnValue
                ComboBoxNetworkNodes.Items.Add(NetworkNodeName)
            Next NetworkNodeName
        End If

        ' Index 0 always exists because the two fixed entries were just added. Setting it raises
        ' SelectedIndexChanged, which copies "localhost" into the Network Node box that every
        ' other request reads.
        ComboBoxNetworkNodes.SelectedIndex = 0      ' Select the first item in the list

    End Sub

    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(sender As System.Object,
                                                              e As System.EventArgs) _
        Handles ComboBoxNetworkNodes.SelectedIndexChanged

        ' The other requests read the text box, not the combo box, so a selection here retargets
        ' all of them.
        TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString
        ' Update the network node text
        ' to reflect the current item 
        ' selected in the list box.

    End Sub

    ' ========================================================================================== '
    '  ActiveX Server Specific Methods
    ' ========================================================================================== '

    Private Sub ButtonGetTrendPointGroupNames_Click(sender As System.Object,
                                                        e As System.EventArgs) _
        Handles ButtonGetTrendPointGroupNames.Click
        ' -----------------------------------------------------------------------------------------
        ' Update the trend point groups list box with Trend Point groups found in the top 
        ' Reference Group specified in the group path on the specified network node.  
        ' This is different from the GetAllTrendPointTagNames method, where this looks for 
        ' groups, this method looks for tags.
        ' -----------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor         ' In case this call takes a while,
        ' give visual indication of CPU usage.

        Dim ReturnValue As String() = Nothing
        ' The server call fills this in through its by-reference argument. Only the exact text
        ' "Success" counts as a good result.
        Dim ReturnCode As String = ""

        ' Cleared before the call so a failed request leaves the list empty rather than showing
        ' groups from an earlier node or path.
        ComboBoxGetTrendPointGroupNames.Items.Clear()
        ' The Reference Group text reflects which point(s) we're going to look
        ' at.  Since we are looking for groups, the Reference Group text element
        ' will be used as a reference to find other TrendPoint Groups.  

        ReturnValue =
            OPCSystemsComponent1.GetTrendPointGroupNames(TextBoxReferenceGroup.Text,
                                                         TextBoxNetworkNode.Text,
                                                         ReturnCode)

        ' Any other return text is shown to the user as the error message, and the list stays
        ' empty.
        If ReturnCode = "Success" Then
            For Each GroupName As String In ReturnValue
                ComboBoxGetTrendPointGroupNames.Items.Add(GroupName)
            Next GroupName

            ' A successful but empty result leaves no item at index 0, and setting SelectedIndex
            ' on an empty list throws.
            If ComboBoxGetTrendPointGroupNames.Items.Count > 0 Then
                ComboBoxGetTrendPointGroupNames.SelectedIndex = 0
            End If
        Else
            MessageBox.Show(ReturnCode, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If
    End Sub


	Private Sub ButtonGetTrendPointTagNames_Click(sender As System.Object, 
													e As System.EventArgs) Handles ButtonGetTrendPointTagNames.Click
        ' -----------------------------------------------------------------------------------------
        ' Update the trend point tag list box with the trend points in the selected group on the selected network node.
        ' -----------------------------------------------------------------------------------------
        
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor			' In case this call takes a while,
		' give visual indication of CPU usage.

		Dim ReturnValue As String() = Nothing
		Dim ReturnCode As String = ""
		
        ' This list is shared with GetAllTrendPointTagNames, so whichever button was pressed last
        ' decides its contents.
        ComboBoxGetTrendPointTagNames.Items.Clear()
        ' This line calls a function on the server component with the
        ' parameters of the referencegroup, network node, and return code call by reference.

		ReturnValue = OPCSystemsComponent1.GetTrendPointTagNames(TextBoxReferenceGroup.Text, 
                                TextBoxNetworkNode.Text, ReturnCode)

        If ReturnCode = "Success" Then
            For Each TagName As String In ReturnValue           ' Iterate through the returned array of trend points
                ComboBoxGetTrendPointTagNames.Items.Add(TagName)
            Next

            If ComboBoxGetTrendPointTagNames.Items.Count > 0 Then
                ' Selecting raises SelectedIndexChanged, which copies the first tag into the Tag
                ' Name box read by GetTrendPointParameterNames.
                ComboBoxGetTrendPointTagNames.SelectedIndex = 0
            End If
        Else
            MessageBox.Show(ReturnCode, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If

    End Sub

    Private Sub ButtonGetAllTrendPointTagNames_Click(sender As Object,
                                                        e As EventArgs) _
        Handles ButtonGetAllTrendPointTagNames.Click
        ' -----------------------------------------------------------------------------------------
        ' Update the trend point tag list box with the trend points in the selected group on the 
        ' selected network node (searches recursively in lower level Reference Groups).
        ' -----------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor         ' In case this call takes a while,
        ' give visual indication of CPU usage.

        Dim ReturnValue As String() = Nothing
        Dim ReturnCode As String = ""

        ' Same list as the single-level button. These results replace the earlier ones rather than
        ' merging with them.
        ComboBoxGetTrendPointTagNames.Items.Clear()
        ' This line calls a function on the server component with the
        ' parameters of the referencegroup, network node, and return code call by reference.

        ReturnValue =
            OPCSystemsComponent1.GetAllTrendPointTagNames(TextBoxReferenceGroup.Text,
                                                          TextBoxNetworkNode.Text,
                                                          ReturnCode)

        If ReturnCode = "Success" Then
            For Each TagName As String In ReturnValue 
                ComboBoxGetTrendPointTagNames.Items.Add(TagName)
            Next

            If ComboBoxGetTrendPointTagNames.Items.Count > 0 Then
                ' As above, this also overwrites the Tag Name box with the first tag found.
                ComboBoxGetTrendPointTagNames.SelectedIndex = 0
            End If
        Else
            MessageBox.Show(ReturnCode, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If

    End Sub

    Private Sub ComboBoxGetTrendPointTagNames_SelectedIndexChanged(sender As System.Object,
                                                                       e As System.EventArgs) _
        Handles ComboBoxGetTrendPointTagNames.SelectedIndexChanged
        ' The tag chosen here decides which trend point the parameter request asks about.
        TextBoxTag.Text = ComboBoxGetTrendPointTagNames.SelectedItem.ToString  ' Update the Tag text
        ' to reflect the current
        ' item selected in the
        ' list box.
    End Sub

    Private Sub ButtonGetTrendPointParameterNames_Click(sender As System.Object,
                                                            e As System.EventArgs) _
        Handles ButtonGetTrendPointParameterNames.Click
        ' -----------------------------------------------------------------------------------------
        ' Update the trend point parameters list box with the parameter names for the selected
        ' trend point name on the selected network node.
        ' -----------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor         ' In case this call takes a while,
        ' give visual indication of CPU usage.

        Dim ReturnValue As String() = Nothing

        ComboBoxGetTrendPointParameterNames.Items.Clear()

        ' Reads the Tag Name box, so the selected or typed tag is what gets queried. This call
        ' takes no return code, so this path never shows an error message.
        ReturnValue =
            OPCSystemsComponent1.GetTrendPointParameterNames(TextBoxTag.Text,
                                                             TextBoxReferenceGroup.Text,
                                                             TextBoxNetworkNode.Text)
        For Each ParameterName As String In ReturnValue
            ComboBoxGetTrendPointParameterNames.Items.Add(ParameterName)
        Next

        ' Guard against an empty result, for the same reason as the group list.
        If ComboBoxGetTrendPointParameterNames.Items.Count > 0 Then
            ComboBoxGetTrendPointParameterNames.SelectedIndex = 0
        End If

    End Sub

    ' ========================================================================================== '
    ' =========== DATA LOGGING SPECIFIC METHODS ================================================ '

    Private Sub ButtonGetDataLoggingNames_Click(sender As System.Object,
                                                    e As System.EventArgs) _
        Handles ButtonGetDataLoggingNames.Click
        ' -----------------------------------------------------------------------------------------
        ' Update the data logging names list box with the data logging names on the selected
        ' network node.
        ' -----------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor         ' In case this call takes a while,
        ' give visual indication of CPU usage.

        Dim ReturnValue As String() = Nothing

        ComboBoxGetDataLoggingNames.Items.Clear()

        ' Only the network node is passed. The reference group path plays no part in data logging
        ' names.
        ReturnValue = OPCSystemsComponent1.GetDataLoggingNames(TextBoxNetworkNode.Text)

        For Each DataLoggingName As String In ReturnValue
            ComboBoxGetDataLoggingNames.Items.Add(DataLoggingName)
        Next

        If ComboBoxGetDataLoggingNames.Items.Count > 0 Then
            ' Raises SelectedIndexChanged, which fills the Data Logging Group box that
            ' GetHistoryTagNames reads.
            ComboBoxGetDataLoggingNames.SelectedIndex = 0
        End If

    End Sub

    Private Sub ComboBoxGetDataLoggingNames_SelectedIndexChanged(sender As System.Object,
                                                                     e As System.EventArgs) _
        Handles ComboBoxGetDataLoggingNames.SelectedIndexChanged
        ' A selection here retargets the history tag request to this logging group.
        TextBoxDataLoggingGroup.Text =
            ComboBoxGetDataLoggingNames.SelectedItem.ToString ' Update the data logging group text
    ' to reflect the current
    ' item selected in the
    ' list box.
    End Sub

    Private Sub ButtonGetHistoryTagNames_Click(sender As System.Object,
                                                e As System.EventArgs) _
        Handles ButtonGetHistoryTagNames.Click
        ' -----------------------------------------------------------------------------------------
        ' Update the history tag list box with the history tags in the selected logging group
        ' on the selected network node.
        ' -----------------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor         ' In case this call takes a while,
        ' give visual indication of CPU usage.

        Dim ReturnValue As String() = Nothing
        Dim ReturnCode As String = ""

        ' Cleared first so a failed request leaves no tags from an earlier group on screen.
        ComboBoxGetHistoryTagNames.Items.Clear()
        ' This line calls a function on the server component with the
        ' parameters of the data logging group, network node, and return code call by reference.

        ReturnValue =
            OPCSystemsComponent1.GetHistoryTagNames(TextBoxDataLoggingGroup.Text,
                                                    TextBoxNetworkNode.Text,
                                                    ReturnCode)

        ' Same rule as the trend requests: only the exact text "Success" loads the list, and any
        ' other text is shown as the error.
        If ReturnCode = "Success" Then
            For Each TagName As String In ReturnValue
                ' Iterate through the returned array of history tags
                ComboBoxGetHistoryTagNames.Items.Add(TagName)
            Next

            If ComboBoxGetHistoryTagNames.Items.Count > 0 Then
                ComboBoxGetHistoryTagNames.SelectedIndex = 0
            End If
        Else
            MessageBox.Show(ReturnCode, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If


    End Sub

End Class
