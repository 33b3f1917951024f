''' <summary>
''' Lets the user pick a network node, then save or load options on that node through
''' OPCSystemsComponent1. The node list is rebuilt on demand from two fixed entries plus whatever
''' nodes the component returns. Choosing an entry copies it into TextBoxNetworkNode, which both the
''' save and load buttons read. Any result message other than "Success" is shown as an error.
''' </summary>
Public Class FormConfigureOptions
    Private Sub ButtonGetNetworkNodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetNetworkNodes.Click
        Cursor.Current = Cursors.WaitCursor

        Dim NetworkNodes() As String = Nothing

        ComboBoxNetworkNodes.Items.Clear()
        ComboBoxNetworkNodes.Items.Add("localhost")
        ComboBoxNetworkNodes.Items.Add("www.opcsystemsserver.com")
        NetworkNodes = OPCSystemsComponent1.GetNetworkNodes()
        ' Found nodes go after the two fixed entries, so localhost stays at index 0.
        If NetworkNodes.GetLength(0) >= 1 Then
            For Each NetworkNode As String In NetworkNodes
                ComboBoxNetworkNodes.Items.Add(NetworkNode)
            Next
        End If
        ' Clear left the index at -1, so this change raises SelectedIndexChanged and puts
        ' localhost into the text box.
        ComboBoxNetworkNodes.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxNetworkNodes.SelectedIndexChanged
        TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString
    End Sub

    Private Sub ButtonSaveOptions_Click(sender As Object, e As EventArgs) Handles ButtonSaveOptions.Click
        Cursor.Current = Cursors.WaitCursor

        Dim ErrorMessage As String = ""

        ' The check below depends on SaveOptions writing its outcome into ErrorMessage; an empty
        ' string would also be shown as an error.
        OPCSystemsComponent1.SaveOptions(TextBoxNetworkNode.Text, ErrorMessage)
        If ErrorMessage <> "Success" Then
            MessageBox.Show(ErrorMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ButtonLoadOptions_Click(sender As Object, e As EventArgs) Handles ButtonLoadOptions.Click
        Cursor.Current = Cursors.WaitCursor

        Dim ErrorMessage As String = ""

        ' Uses the same node text and the same exact "Success" match as saving.
        OPCSystemsComponent1.LoadOptions(TextBoxNetworkNode.Text, ErrorMessage)
        If ErrorMessage <> "Success" Then
            MessageBox.Show(ErrorMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
