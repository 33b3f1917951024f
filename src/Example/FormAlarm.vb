Public Class FormAlarm

    ''' <summary>
    ''' The arrays run in parallel with one element each, so index 0 of every array describes the
    ''' single alarm sent, and only the first configured network node receives it.
    ''' </summary>
    Private Sub ButtonAddAlarmProgrammatically_Click(sender As Object, e As EventArgs)
        Dim Err As String = ""
        'Define Alarms that will be added programatically to the alarm table
        Dim AlarmIDName() As String = {"MyCustomAlarmMessageID"} 'Definse the necessary AlarmID, must be unique.  If the ID is the same as a current alarm, it will override the current alarm
        Dim AlarmObjectType() As String = {"System"} 'Define the objecttype 
        Dim AlarmSource() As String = {"Example App"} 'Define the alarm source
        Dim AlarmGroup() As Integer = {0} 'Define the alarm group
        Dim AlarmText() As String = {TextBoxCustomAlarmMessage.Text} 'Define the alarm text
        Dim AlarmActive() As Boolean = {CheckBoxCustomAlarmActive.Checked} 'Define if the alarm is active or cleared
        Dim AlarmValue() As Double = {0} 'Define the Alarm Value.  This is an Optional Field
        Dim AlarmDateTime() As DateTime = {DateTime.Now} 'Define the Alarm Date and Time
        Dim AlarmPriority() As Integer = {0} 'Define the Alarm Priority.  This is an Optional Field
        Dim AlarmDigitalEvent() As Boolean = {False} 'Define if the alarm is a digital event or not.  Ignored if Alarm_Active = true.  This is an optional field
        Dim AlarmValueBasedEventDisabled() As Boolean = {False} 'Disables Value Based Event Logging for Updates with this Alarm ID for this network node only, does not affect Value Based Event Logging for other network nodes.  This is an optional field
        'Get the AlarmNetworkNodes that is currently defined in the OpcAlarmControl1 control
        Dim AlarmNetworkNode() As String = OpcAlarmControl1.AlarmNetworkNodes
        ' AlarmNetworkNode(0) is read below, so a missing or empty node list must stop here before
        ' that index throws.
        If AlarmNetworkNode Is Nothing OrElse AlarmNetworkNode.Length = 0 Then
            MessageBox.Show("Select Network Node to connect to", "No AlarmNetworkNodes have been defined", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        'Add the alarm
        ModuleNetworkNode.OPCSystemsComponent1.AddAlarms(AlarmIDName, AlarmObjectType, AlarmSource, AlarmGroup, AlarmText, AlarmActive, AlarmValue,
                                                      AlarmDateTime, AlarmPriority, AlarmDigitalEvent, AlarmValueBasedEventDisabled, AlarmNetworkNode(0), Err)
        ' AddAlarms reports its result through Err, so any text other than exactly "Success",
        ' including the empty starting value, is shown as an error.
        If Err <> "Success" Then
            MessageBox.Show(Err, "Error Adding Alarm", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

End Class
