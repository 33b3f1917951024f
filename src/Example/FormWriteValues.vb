' A form whose buttons write values to tags through OpcSystemsData. It covers single writes (pump
' on or off, and a number typed by the user), batch writes of three tags that return one status
' code per tag, and writes of full item paths to the node held in ModuleNetworkNode.NetworkNode.
' Each batch handler builds a tag array and a value array matched by position, so index i of the
' tag array pairs with index i of the value array and of the returned result array. The handlers
' share no state, and each one can run on its own in any order.
Imports OPCSystems
Imports System.Text

Public Class FormWriteValues
    Private Sub ButtonTurnPumpOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTurnPumpOn.Click
        OpcSystemsData.WriteTag("Pump.Value", True)
    End Sub

    Private Sub ButtonTurnPumpOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTurnPumpOff.Click
        OpcSystemsData.WriteTag("Pump.Value", False)
    End Sub

    Private Sub ButtonWriteValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteValue.Click
        ' Non-numeric text is turned away before conversion. An error box appears and focus goes
        ' back to the text box so the user can correct it, and no tag is written.
        If Not IsNumeric(TextBoxValue.Text) Then

            MessageBox.Show("Value is not a Number", "Change Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBoxValue.Focus()
            Exit Sub
        End If

        Dim newValue As Double = 0.0

        newValue = Convert.ToDouble(TextBoxValue.Text)
        OpcSystemsData.WriteTag("Write OPC Output.Value", newValue)
    End Sub

    Private Sub ButtonSyncWriteTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSyncWriteTags.Click
        Dim resultsArray() As Integer = Nothing

        ' Order matters: the Boolean goes to Pump.Value, 75.0 to Write OPC Output.Value and the
        ' string to Write String.Value.
        Dim aTagArray() As String = New String() {"Pump.Value", "Write OPC Output.Value", "Write String.Value"}
        Dim aValueArray() As Object = New Object() {True, 75.0, "Sync Write To String"}

        resultsArray = OpcSystemsData.SyncWriteTags(aTagArray, aValueArray)
        If resultsArray Is Nothing Then
            MessageBox.Show("The Tag array was null", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim i As Integer = 0
        Dim resultsText As New StringBuilder

        ' Each tag is paired with the result at the same index, and each code becomes a word.
        ' Codes 0, 1 and 2 map to Success, Not Reachable and Invalid Array Size. Any other code
        ' leaves only "name = " on that line. For example, results {0, 1, 0} mark only Write OPC
        ' Output.Value as Not Reachable.
        For i = 0 To aTagArray.GetLength(0) - 1
            resultsText.Append(aTagArray(i))
            resultsText.Append(" = ")
            Select Case resultsArray(i)
                Case 0
                    resultsText.Append("Success")
                Case 1
                    resultsText.Append("Not Reachable")
                Case 2
                    resultsText.Append("Invalid Array Size")
            End Select
            resultsText.AppendLine()
        Next

        MessageBox.Show(resultsText.ToString, "Sync Write Results", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ButtonSyncWriteTagsWithConfirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSyncWriteTagsWithConfirmation.Click
        Dim resultsArray() As Integer = Nothing

        Dim aTagArray() As String = New String() {"Pump.Value", "Write OPC Output.Value", "Write String.Value"}
        Dim aValueArray() As Object = New Object() {False, 100.0, "Sync Write To String with Confirmation"}

        ' The confirmed write takes two extra arguments, 10000 and 0.0001. Its result codes differ
        ' from the plain sync write: 2 means Timeout and 3 means Invalid Array Size, so the loop
        ' below keeps its own mapping.
        resultsArray = OpcSystemsData.SyncWriteTagsWithConfirmation(aTagArray, aValueArray, 10000, 0.0001)
        If resultsArray Is Nothing Then
            MessageBox.Show("The Tag array was null", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim i As Integer = 0
        Dim resultsText As New StringBuilder

        For i = 0 To aTagArray.GetLength(0) - 1
            resultsText.Append(aTagArray(i))
            resultsText.Append(" = ")
            Select Case resultsArray(i)
                Case 0
                    resultsText.Append("Success")
                Case 1
                    resultsText.Append("Not Reachable")
                Case 2
                    resultsText.Append("Timeout")
                Case 3
                    resultsText.Append("Invalid Array Size")
            End Select
            resultsText.AppendLine()
        Next

        MessageBox.Show(resultsText.ToString, "Sync Write with Confirmations Results", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ButtonWriteOPCItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteOPCItems.Click
        Dim resultsArray() As Integer = Nothing

        ' Items here are named by full path, with a service prefix and "Local." before the tag
        ' name, instead of by bare tag name. They are sent to the node given by
        ' ModuleNetworkNode.NetworkNode along with the value 10000.
        Dim aTagArray() As String = New String() {"OPCSystems.NET\Local.Pump.Value", "OPCSystems.NET\Local.Write OPC Output.Value", "OPCSystems.NET\Local.Write String.Value"}
        Dim aValueArray() As Object = New Object() {True, 85.0, "Write OPC Items"}

        resultsArray = OpcSystemsData.WriteOPCItems(ModuleNetworkNode.NetworkNode, aTagArray, aValueArray, 10000)
        If resultsArray Is Nothing Then
            MessageBox.Show("The OPC Item Array or Values Array was null", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        Dim i As Integer = 0
        Dim resultsText As New StringBuilder

        For i = 0 To aTagArray.GetLength(0) - 1
            resultsText.Append(aTagArray(i))
            resultsText.Append(" = ")
            ' For this call, code 1 is shown as Failure rather than Not Reachable, while 2 and 3
            ' keep the Timeout and Invalid Array Size meanings of the confirmed write.
            Select Case resultsArray(i)
                Case 0
                    resultsText.Append("Success")
                Case 1
                    resultsText.Append("Failure")
                Case 2
                    resultsText.Append("Timeout")
                Case 3
                    resultsText.Append("Invalid Array Size")
            End Select
            resultsText.AppendLine()
        Next

        MessageBox.Show(resultsText.ToString, "WriteOPCItems Results", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ButtonWriteOPCItemsWithoutResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWriteOPCItemsWithoutResults.Click
        Dim aTagArray() As String = New String() {"OPCSystems.NET\Local.Pump.Value", "OPCSystems.NET\Local.Write OPC Output.Value", "OPCSystems.NET\Local.Write String.Value"}
        Dim aValueArray() As Object = New Object() {True, 85.0, "Write OPC Items"}

        ' This call returns nothing, so the message box can report only that the values were
        ' passed on, not whether each write succeeded.
        OpcSystemsData.WriteOPCItemsWithoutResults(ModuleNetworkNode.NetworkNode, aTagArray, aValueArray)
        MessageBox.Show("Values transfered to service, no result will be returned to keep call non blocking", "Values written", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
