Public Class FormConfigureSystemErrors

    Friend Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rebuilds the node list from scratch on each click, keeping the two fixed entries ahead of
    ''' the discovered nodes.
    ''' </summary>
    Private Sub ButtonGetNetworkNodes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetNetworkNodes.Click

        'display wait cursor
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim NetworkNodes As String() = Nothing

        'clear any previous devices in the combobox
        ComboBoxNetworkNodes.Items.Clear()

        'add localhost as a selection
        ComboBoxNetworkNodes.Items.Add("localhost")
        ComboBoxNetworkNodes.Items.Add("www.opcsystemsserver.com")

        'get nodes on the network and store in an array
        NetworkNodes = OPCSystemsComponent1.GetNetworkNodes()

        'check to make sure there are nodes
        If NetworkNodes.GetLength(0) >= 1 Then

            'loop thru all nodes in array
            For Each networknode As String In NetworkNodes

                'add the node to the combo box
                ComboBoxNetworkNodes.Items.Add(networknode)

            Next networknode
        End If

        ' Setting the index raises SelectedIndexChanged, which copies the node into the text box;
        ' index 0 always exists because localhost is added first.
        ComboBoxNetworkNodes.SelectedIndex = 0

    End Sub

    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNetworkNodes.SelectedIndexChanged
        TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString()
    End Sub

    Private Sub ComboBoxSystemType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBoxSystemType.SelectionChangeCommitted
        'a new system type invalidates the group and category lists
        ComboBoxGroup.Items.Clear()
        ComboBoxCategory.Items.Clear()
    End Sub

    Private Sub ComboBoxGroup_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBoxGroup.SelectionChangeCommitted
        'a new group invalidates the category list
        ComboBoxCategory.Items.Clear()
    End Sub

    Private Sub ButtonGetSystemErrors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGetSystemErrors.Click

        'display wait cursor
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' At most one of these flags is set; if none is, all three levels are chosen and the call
        ' returns the previous messages for that category.
        Dim GetSystemType As Boolean = False
        Dim GetGroup As Boolean = False
        Dim GetCategory As Boolean = False
        Dim SystemType As String = ""
        Dim Group As String = ""
        Dim Category As String = ""
        Dim SystemErrorArray As String() = Nothing
        Dim SystemErrorIsActiveArray As Boolean() = New Boolean() {}
        Dim ErrorMessage As String = ""

        'clear any messages in combobox
        ComboBoxPreviousMessages.Items.Clear()

        'set GetSystemType, GetGroup, GetCategory flag
        If String.IsNullOrEmpty(CStr(ComboBoxSystemType.SelectedItem)) Then
            GetSystemType = True
            ' Clearing the lower lists drops their selections, so the next click fills exactly the
            ' level after the one just filled instead of skipping ahead.
            ComboBoxSystemType.Items.Clear()
            ComboBoxGroup.Items.Clear()
            ComboBoxCategory.Items.Clear()
        ElseIf String.IsNullOrEmpty(CStr(ComboBoxGroup.SelectedItem)) Then
            'remove system type tag
            SystemType = ComboBoxSystemType.SelectedItem.ToString.Remove(0, 8)
            GetGroup = True
            ComboBoxGroup.Items.Clear()
            ComboBoxCategory.Items.Clear()
        ElseIf String.IsNullOrEmpty(CStr(ComboBoxCategory.SelectedItem)) Then
            'remove system type tag
            SystemType = ComboBoxSystemType.SelectedItem.ToString.Remove(0, 8)
            'remove group tag
            Group = ComboBoxGroup.SelectedItem.ToString.Remove(0, 8)
            GetCategory = True
            ComboBoxCategory.Items.Clear()
        Else
            'remove system type tag
            SystemType = ComboBoxSystemType.SelectedItem.ToString.Remove(0, 8)
            'remove group tag
            Group = ComboBoxGroup.SelectedItem.ToString.Remove(0, 8)
            'remove category tag
            Category = ComboBoxCategory.SelectedItem.ToString.Remove(0, 8)
        End If

        'get system errors
        SystemErrorArray = OPCSystemsComponent1.GetSystemErrors(SystemType, Group, Category, SystemErrorIsActiveArray, TextBoxNetworkNode.Text, ErrorMessage)

        'check for error message
        If ErrorMessage = "Success" Then
            'loop thru array containing system types, groups or categories
            Dim index As Integer = 0

            ' Each name is paired with the entry at the same index in the active array, so that
            ' array must be at least as long as the names array.
            For index = 0 To SystemErrorArray.GetLength(0) - 1
                If GetSystemType Then
                    'fill combobox with system types
                    If SystemErrorIsActiveArray(index) = True Then
                        ComboBoxSystemType.Items.Add("Error - " & SystemErrorArray(index))
                    Else
                        ' Both prefixes are exactly 8 characters, so Remove(0, 8) strips either
                        ' one and passes the bare name to the server.
                        ComboBoxSystemType.Items.Add("OK -    " & SystemErrorArray(index))
                    End If

                    'default first index in combobox
                    If index = 0 Then
                        ' Selecting the first entry makes that level non-empty, so the next click
                        ' moves one level deeper.
                        ComboBoxSystemType.SelectedIndex = 0
                    End If
                ElseIf GetGroup Then
                    'fill combobox with group
                    If SystemErrorIsActiveArray(index) = True Then
                        ComboBoxGroup.Items.Add("Error - " & SystemErrorArray(index))
                    Else
                        ComboBoxGroup.Items.Add("OK -    " & SystemErrorArray(index))
                    End If

                    'default first index in combobox
                    If index = 0 Then
                        ComboBoxGroup.SelectedIndex = 0
                    End If
                ElseIf GetCategory Then
                    'fill combobox with category
                    If SystemErrorIsActiveArray(index) = True Then
                        ComboBoxCategory.Items.Add("Error - " & SystemErrorArray(index))
                    Else
                        ComboBoxCategory.Items.Add("OK -    " & SystemErrorArray(index))
                    End If

                    'default first index in combobox
                    If index = 0 Then
                        ComboBoxCategory.SelectedIndex = 0
                    End If
                Else
                    'fill combobox with messages
                    ComboBoxPreviousMessages.Items.Add(SystemErrorArray(index))

                    'default first index in combobox
                    If index = 0 Then
                        ComboBoxPreviousMessages.SelectedIndex = 0
                    End If
                End If
            Next index
        Else
            'display error message
            MessageBox.Show(ErrorMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Cleared lists have no selected item, so the next GetSystemErrors click starts again at
    ''' system types.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        'clear all fields
        ComboBoxSystemType.Items.Clear()
        ComboBoxGroup.Items.Clear()
        ComboBoxCategory.Items.Clear()
        ComboBoxPreviousMessages.Items.Clear()
    End Sub

End Class
