''' <summary>
''' Sets up and tests event-driven data logging against the node named in TextBoxNetworkNode, which
''' every call to OPCSystemsComponent1 and every tag write targets. The steps run in order through
''' the buttons: fill the node list, import the logging tags, import a logging group and its
''' database fields, then write a batch of timestamped values. Both CSV imports treat "Success" in
''' the error string as success and show the returned text; otherwise they show the error. The check
''' box and provider handlers keep the database and CSV inputs enabled only when their settings
''' apply, and the setup validation uses the same server rule.
''' </summary>
Public Class FormDataLogging

#Region " Windows Form Designer generated code "

    Friend Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub ButtonGetNetworkNodes_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGetNetworkNodes.Click
        Cursor.Current = Cursors.WaitCursor

        ' Filled by GetNetworkNodes and appended after the two fixed choices, so those always stay
        ' at indexes 0 and 1.
        Dim networkNodes As String() = Nothing

        ComboBoxNetworkNodes.Items.Clear()
        ComboBoxNetworkNodes.Items.Add("localhost")
        ComboBoxNetworkNodes.Items.Add("www.opcsystemsserver.com")
        networkNodes = OPCSystemsComponent1.GetNetworkNodes()

        If networkNodes.GetLength(0) >= 1 Then
            For Each networkNode As String In networkNodes
                ComboBoxNetworkNodes.Items.Add(networkNode)
            Next networkNode
        End If

        ' Selects "localhost", and the SelectedIndexChanged handler copies it into
        ' TextBoxNetworkNode.
        ComboBoxNetworkNodes.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxNetworkNodes_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxNetworkNodes.SelectedIndexChanged
        ' Whatever the combo shows becomes the target node for every later call, but the user may
        ' still type a node by hand.
        TextBoxNetworkNode.Text = ComboBoxNetworkNodes.SelectedItem.ToString()
    End Sub

#Region " 2. Add Tags "
    Private Sub ButtonAddTags_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddTags.Click
        Dim strResult As String = Nothing

        ' One header row plus four tag rows, so the upper bound is 4.
        Dim arrayTags(4) As String

        'Header.
        arrayTags(0) = "Tag,Value - Data Type"

        'Tags to add. DataTypes must be specified if tag doesnt already exist.

        arrayTags(1) = "Data Logging.Tag 1,Integer"
        arrayTags(2) = "Data Logging.Tag 2,Integer"
        arrayTags(3) = "Data Logging.Tag 3,Integer"

        ' Data Logging.Trigger.Value becomes the event tag of the logging group, so its Boolean
        ' type must match the True and False values written later.
        arrayTags(4) = "Data Logging.Trigger,Boolean"

        Dim strError As String = ""
        ' strError is passed in empty and comes back as "Success" or an error message, which
        ' decides which text is shown.
        strResult = OPCSystemsComponent1.TagCSVImport(arrayTags, TextBoxNetworkNode.Text, strError)

        If strError = "Success" Then
            Me.LabelTagCSVImportResult.Text = strResult
        Else
            Me.LabelTagCSVImportResult.Text = strError
        End If
    End Sub
#End Region

    Private Sub ButtonSetupDataLogging_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSetupDataLogging.Click

        'Validation.
        If CheckBoxLogToDB.Checked Then
            ' A server name is required only when logging to a database through SQLServer or
            ' mySQL. This is the same rule that enables TextBoxDBServer.
            If ComboBoxProvider.SelectedItem.ToString() = "SQLServer" OrElse ComboBoxProvider.SelectedItem.ToString() = "mySQL" Then
                If String.IsNullOrEmpty(TextBoxDBServer.Text) Then
                    MessageBox.Show("Database Server is not specified", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
        End If

        '*** Setup Data Logging
        Dim strSetupDataLoggingResult As String = Nothing
        Dim strResult As String = Nothing

        ' One header line and one group line. The values are joined by commas, and a text box
        ' value holding a comma is quoted so it stays in its own column.
        Dim arrayLoggingInfo(1) As String

        'Header.
        arrayLoggingInfo(0) = "Logging Group Name,Logging Type,Logging Active,Tag For Event Driven Logging,Use MilliSecond Field,Use MicroSecond Field,Use NanoSecond Field,Log To DB,DB Provider,DB Server Name,Database Name,Table Name,Use WinNT Authentication,DB User Name,DB Password,Log To CSV,Path For CSV File Name,CSV File Name,Last Column"

        'Data Logging Setup.
        arrayLoggingInfo(1) = "Data Logging Example,EventDriven,1,Data Logging.Trigger.Value,1,1,1," & CheckBoxLogToDB.Checked.ToString() & "," & _
                                                        ComboBoxProvider.SelectedItem.ToString() & "," & _
                                                        CsvField(TextBoxDBServer.Text) & "," & CsvField(TextBoxDatabase.Text) & "," & _
                                                        CsvField(TextBoxTable.Text) & "," & _
                                                        CheckBoxUseWindowsAuthentication.Checked.ToString() & "," & _
                                                        CsvField(TextBoxUserName.Text) & "," & CsvField(TextBoxPassword.Text) & "," & _
                                                        CheckBoxLogToCSV.Checked.ToString() & "," & _
                                                        CsvField(TextBoxCSVPath.Text) & "," & CsvField(TextBoxCSVFile.Text) & ",Last Column"
        ' The row has 19 columns, the same as the header. The check boxes write "True" or "False",
        ' while the fixed flags write 1. "Data Logging Example" must match the group name given in
        ' the field update below.
        Dim strError As String = ""
        strResult = OPCSystemsComponent1.DataLoggingCSVImport(arrayLoggingInfo, TextBoxNetworkNode.Text, strError)

        If strError = "Success" Then
            ' The result is kept and shown only after the database fields also succeed, so the
            ' label gets both messages together.
            strSetupDataLoggingResult = strResult & vbCrLf
        Else
            Me.LabelSetupDataLoggingResult.Text = strError
            MessageBox.Show(strError, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        '*** Modify Database Fields
        Dim lngReturn As Integer = 0
        ' Holds 14 entries, 0 to 13. After the first two, the entries come in groups of three, one
        ' per field and in the same order, so Tag1 goes with Tag 1.Value, Integer and 100.
        Dim parameterArray As Object() = New Object(13) {}

        'Parameter Array.
        parameterArray(0) = 2
        parameterArray(1) = 3
        parameterArray(2) = "Tag1"
        parameterArray(3) = "Tag2"
        parameterArray(4) = "Tag3"
        'Tags.
        Dim tagNumeric_1(0) As String
        Dim tagNumeric_2(0) As String
        Dim tagNumeric_3(0) As String
        tagNumeric_1(0) = "Data Logging.Tag 1.Value"
        tagNumeric_2(0) = "Data Logging.Tag 2.Value"
        tagNumeric_3(0) = "Data Logging.Tag 3.Value"
        'Tag Names.
        parameterArray(5) = tagNumeric_1
        parameterArray(6) = tagNumeric_2
        parameterArray(7) = tagNumeric_3
        'Data Types.
        parameterArray(8) = "Integer"
        parameterArray(9) = "Integer"
        parameterArray(10) = "Integer"
        parameterArray(11) = 100
        parameterArray(12) = 100
        parameterArray(13) = 100

        strError = ""
        ' This step changes the group created just above, so it only runs after that import
        ' reports "Success".
        lngReturn = OPCSystemsComponent1.SetDataLogging_Parameter_Value("DBFields", parameterArray, "Data Logging Example", TextBoxNetworkNode.Text, strError)

        ' The return code has three branches. -1 means the service was not reached, 1 means the
        ' update worked, and any other value shows strError.
        If lngReturn = -1 Then
            Me.LabelSetupDataLoggingResult.Text = "OPC Systems Service not reached."
            MessageBox.Show("OPC Systems Service not reached.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf lngReturn = 1 Then
            strSetupDataLoggingResult = strSetupDataLoggingResult & "Database Fields Successfully Updated."
        Else
            Me.LabelSetupDataLoggingResult.Text = strError
            MessageBox.Show(strError, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.LabelSetupDataLoggingResult.Text = strSetupDataLoggingResult
    End Sub

    Private Sub ButtonAddValues_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddValues.Click
        Dim strTagComputerName As String = ""
        ' An empty node or "localhost" in any letter case leaves the prefix empty. Any other node,
        ' say Plant1, gives "\\Plant1\Data Logging.Tag 1.Value".
        If Not String.IsNullOrEmpty(TextBoxNetworkNode.Text) Then
            If TextBoxNetworkNode.Text.ToLower <> "localhost" Then
                strTagComputerName = "\\" & TextBoxNetworkNode.Text & "\"
            End If
        End If

        ' 1000 rows of 5 writes each fill indexes 0 to 4999. Index intIndex*5+k is slot k of row
        ' intIndex.
        Dim arrayTagNames(4999) As String
        Dim arrayTagValues(4999) As Object
        Dim arrayTagTimeStamps(4999) As DateTime

        Dim intIndex As Integer = 0

        ' One base time is taken, and every row steps it forward by one tick. All five writes in a
        ' row share the same stamp.
        Dim dteTimeStamp As DateTime = DateTime.Now

        'Tag.Value.
        For intIndex = 0 To 999

            arrayTagNames(intIndex * 5) = strTagComputerName & "Data Logging.Tag 1.Value"
            arrayTagNames(intIndex * 5 + 1) = strTagComputerName & "Data Logging.Tag 2.Value"
            arrayTagNames(intIndex * 5 + 2) = strTagComputerName & "Data Logging.Tag 3.Value"
            arrayTagNames(intIndex * 5 + 3) = strTagComputerName & "Data Logging.Trigger.Value"
            ' Trigger is written True and then False at the same stamp, which pulses the group's
            ' event tag once per row. For row 2, indexes 10 to 12 get 2 and indexes 13 and 14 get
            ' True and False, all at base plus 2 ticks.
            arrayTagNames(intIndex * 5 + 4) = strTagComputerName & "Data Logging.Trigger.Value"

            arrayTagValues(intIndex * 5) = intIndex
            arrayTagValues(intIndex * 5 + 1) = intIndex
            arrayTagValues(intIndex * 5 + 2) = intIndex
            arrayTagValues(intIndex * 5 + 3) = True
            arrayTagValues(intIndex * 5 + 4) = False

            arrayTagTimeStamps(intIndex * 5) = dteTimeStamp
            arrayTagTimeStamps(intIndex * 5 + 1) = dteTimeStamp
            arrayTagTimeStamps(intIndex * 5 + 2) = dteTimeStamp
            arrayTagTimeStamps(intIndex * 5 + 3) = dteTimeStamp
            arrayTagTimeStamps(intIndex * 5 + 4) = dteTimeStamp

            dteTimeStamp = dteTimeStamp.AddTicks(1)
        Next intIndex

        ' The three arrays are sent in one call and must stay parallel, with name, value and time
        ' stamp at the same index.
        OpcControlsData1.WriteTags(arrayTagNames, arrayTagValues, arrayTagTimeStamps)
    End Sub


    ''' <summary>
    ''' Also handles the Windows authentication box, so user name and password switch whenever
    ''' either box changes. Those fields are enabled only for database logging without Windows
    ''' authentication.
    ''' </summary>
    Private Sub CheckBoxLogToDB_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxLogToDB.CheckedChanged, CheckBoxUseWindowsAuthentication.CheckedChanged
        ComboBoxProvider.Enabled = CheckBoxLogToDB.Checked
        ' With no provider selected, the server box stays disabled instead of reading
        ' SelectedItem.
        If ComboBoxProvider.SelectedItem Is Nothing Then
            TextBoxDBServer.Enabled = False
        Else
            TextBoxDBServer.Enabled = CheckBoxLogToDB.Checked AndAlso (ComboBoxProvider.SelectedItem.ToString() = "SQLServer" OrElse ComboBoxProvider.SelectedItem.ToString() = "mySQL")
        End If
        TextBoxDatabase.Enabled = CheckBoxLogToDB.Checked
        TextBoxTable.Enabled = CheckBoxLogToDB.Checked
        CheckBoxUseWindowsAuthentication.Enabled = CheckBoxLogToDB.Checked
        TextBoxUserName.Enabled = CheckBoxLogToDB.Checked AndAlso Not CheckBoxUseWindowsAuthentication.Checked
        TextBoxPassword.Enabled = CheckBoxLogToDB.Checked AndAlso Not CheckBoxUseWindowsAuthentication.Checked
    End Sub

    ''' <summary>
    ''' Repeats the server rule from the check box handler, so changing the provider alone also
    ''' updates the server box.
    ''' </summary>
    Private Sub ComboBoxProvider_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxProvider.SelectedIndexChanged
        If ComboBoxProvider.SelectedItem Is Nothing Then
            TextBoxDBServer.Enabled = False
        Else
            TextBoxDBServer.Enabled = CheckBoxLogToDB.Checked AndAlso (ComboBoxProvider.SelectedItem.ToString() = "SQLServer" OrElse ComboBoxProvider.SelectedItem.ToString() = "mySQL")
        End If
    End Sub

    Private Sub CheckBoxLogToCSV_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxLogToCSV.CheckedChanged
        TextBoxCSVPath.Enabled = CheckBoxLogToCSV.Checked
        TextBoxCSVFile.Enabled = CheckBoxLogToCSV.Checked
    End Sub

    Private Sub FormDataLogging_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Gives the provider combo a selection before any click reads SelectedItem. If the index
        ' changes, this also runs the provider handler.
        ComboBoxProvider.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Quotes a value only if it contains a comma, and doubles any quotes inside it, so a,"b"
    ''' becomes "a,""b""". Nothing, or a value with no comma, is returned unchanged.
    ''' </summary>
    Private Shared Function CsvField(value As String) As String
        If value Is Nothing OrElse value.IndexOf(","c) < 0 Then Return value
        Return """" & value.Replace("""", """""") & """"
    End Function

    Private Sub ButtonViewVideo_Click(sender As System.Object, e As System.EventArgs) Handles ButtonViewVideo.Click
        ' Opens the address through the shell. Any exception is caught and dropped, so a failed
        ' launch leaves the form running.
        Try
            System.Diagnostics.Process.Start("http://www.opcsystems.com/highspeedlogging_video.htm")
        Catch
        End Try
    End Sub

End Class
