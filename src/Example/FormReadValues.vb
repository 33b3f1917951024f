Public Class FormReadValues

    Dim m_Closing As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub ButtonAddTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddTags.Click
        ' The same three names are removed by ButtonRemoveTags_Click and read by
        ' ButtonSyncRead_Click, so keep the lists in step.
        Dim TagNames() As String = New String(2) {"Ramp.Value", "Sine.Value", "Random.Value"}
        OpcSystemsData.AddTags(TagNames)
    End Sub

    Private Sub ButtonRemoveTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemoveTags.Click
        Dim TagNames() As String = New String(2) {"Ramp.Value", "Sine.Value", "Random.Value"}
        OpcSystemsData.RemoveTags(TagNames)
    End Sub

    Private Sub ButtonAddRamp2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddRamp2.Click
        OpcSystemsData.AddTag("Ramp2.Value")
    End Sub

    Private Sub ButtonRemveRamp2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRemveRamp2.Click
        OpcSystemsData.RemoveTag("Ramp2.Value")
    End Sub

    Private Sub ButtonAddRandom2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddRandom2.Click
        OpcSystemsData.AddTag("Random2.Value")
    End Sub

    Private Sub ButtonRemoveRandom2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRemoveRandom2.Click
        OpcSystemsData.RemoveTag("Random2.Value")
    End Sub

    Private Sub ButtonAddSine2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAddSine2.Click
        OpcSystemsData.AddTag("Sine2.Value")
    End Sub

    Private Sub ButtonRemoveSine2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRemoveSine2.Click
        OpcSystemsData.RemoveTag("Sine2.Value")
    End Sub

    Private Sub FormReadValues_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        m_Closing = True

        ' Wait for a tick pass already under way to clear m_InProcessValues before the form
        ' closes. DoEvents keeps the message loop running meanwhile, since only the tick handler
        ' clears the flag. Setting m_Closing first stops any new pass from starting, so the wait
        ' can end.
        While m_InProcessValues

            Application.DoEvents()

        End While

    End Sub


#Region "Asynchronous Read Code"

    Private m_DataValuesQueue As New Queue
    Private m_DataValuesHashtable As New Hashtable
    Private m_InProcessValues As Boolean

    ''' <summary>
    ''' This only enqueues under the queue lock and touches no control. The tick handler drains the
    ''' queue on the UI thread.
    ''' </summary>
    Private Sub OpcSystemsData_ValuesChangedAll(ByVal Tags() As String, ByVal Values() As Object, ByVal Qualities() As Boolean, ByVal TimeStamps() As Date) Handles OpcSystemsData.ValuesChangedAll

        SyncLock m_DataValuesQueue.SyncRoot

            ' The four arrays are stored by reference, not copied.
            m_DataValuesQueue.Enqueue(New ClassTagValues(Tags, Values, Qualities, TimeStamps))

        End SyncLock

    End Sub

    Private Sub FormReadValues_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Double buffering cuts flicker while the text box is updated on every tick.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)

    End Sub

    Private Sub TimerToProcessValues_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerToProcessValues.Tick

        ' The timer may tick again before a long pass ends, so a tick that finds a pass running is
        ' skipped.
        If m_InProcessValues Then

            Exit Sub

        End If

        If m_Closing Then

            Exit Sub

        End If

        ' From here on every exit path must clear this flag, or the Closing handler spins forever.
        m_InProcessValues = True

        Dim TagValuesArray() As ClassTagValues = New ClassTagValues() {}
        Dim DataValuesQueueCount As Integer = 0

        'First dequeue any existing values so that the
        'queue can continue to add new values through the
        'ValuesChanged event procedure

        SyncLock m_DataValuesQueue.SyncRoot

            ' On an empty queue the flag is cleared before leaving, because Exit Sub skips the
            ' reset at the end.
            If m_DataValuesQueue.Count < 1 Then
                'Nothing to do

                m_InProcessValues = False
                Exit Sub

            End If

            'Dequeue pending values

            DataValuesQueueCount = m_DataValuesQueue.Count

            ' ReDim takes the upper bound, so Count - 1 gives exactly Count slots. With 3 items
            ' queued, the slots are 0 to 2.
            ReDim TagValuesArray(DataValuesQueueCount - 1)

            ' Copy and Clear happen under one lock, so an event arriving between them can neither
            ' be lost nor be handled twice.
            m_DataValuesQueue.CopyTo(TagValuesArray, 0)

            m_DataValuesQueue.Clear()

        End SyncLock

        'Next process the values that were dequeued

        Dim Qindex As Integer = 0

        Dim TagNames() As String = Nothing
        Dim Values() As Object = Nothing
        Dim Qualities() As Boolean = Nothing
        Dim TimeStamps() As DateTime = Nothing

        Dim TagIndex As Integer = 0
        Dim TagCount As Integer = 0

        'Use a StringBuilder to build UI labels
        'If the code set the text property of too many lables in one pass,
        'it might prevent Add and Remove special interest indicators from
        'completing in a timely fashion (at least on slower PCs)

        Dim UIsb As New System.Text.StringBuilder

        'Get something to use as a starting point for the compiler

        Dim VarDouble As Double = 0
        Dim VarInteger As Integer = 0
        Dim VarBoolean As Boolean = False
        Dim VarString As String = ""

        ' The queue lock is released before this loop, so the event handler can keep adding items
        ' while this batch is shown.
        For Qindex = 0 To DataValuesQueueCount - 1

            'Get a TagValues class from the queue (array in this case)

            Dim TagValues As ClassTagValues = TagValuesArray(Qindex)

            'Extract the individual arrays to make them easier to work with

            TagNames = TagValues.TagNames
            Values = TagValues.Values
            Qualities = TagValues.Qualities
            TimeStamps = TagValues.TimeStamps

            'Since all the arrays are the same size, get the size of 1
            TagCount = TagNames.GetLength(0)

            'Now, loop on the tags that are bundled together in this TagValues item from the queue 
            '(I think they will most likely be separate TagValues items on the queue,
            'with just one tag and value each, but to be flexible, I wrote it so that they
            'can be bundled up into more than one tag and value if desired)...

            'Lock Hashtable so that new UpdateH can not be called later while another thread
            'is still reading values.

            SyncLock m_DataValuesHashtable.SyncRoot
                ' TagCount comes from TagNames only. Values, Qualities and TimeStamps must be at
                ' least as long, or the indexing throws.
                For TagIndex = 0 To TagCount - 1

                    'Append a timestamp

                    Try
                        ' This shows e.g. "14:03:07.250 ". If the timestamp cannot be read or
                        ' formatted, the catch writes "Unknown Time" instead.
                        UIsb.Append(TimeStamps(TagIndex).ToString("HH:mm:ss.fff") & " ")
                    Catch
                        UIsb.Append("Unknown Time ")
                    End Try

                    'Append the tag name and an equal sign

                    UIsb.Append(TagNames(TagIndex) & " = ")

                    ' Only good values are kept. A bad quality removes the entry, so
                    ' GetStringValueFromHashtable then reports the tag as not arrived or bad.
                    If Qualities(TagIndex) Then

                        'Quality is good

                        'Update Datavalues hashtable so that other UI features can read whatever
                        'might be the most recentl values

                        'Note that if there were more than one copy of this Tagname and Value
                        'pair in the mQueue, we are obviously skipping over some values and only
                        'processing the last one for this update. This is what will happen if some
                        'other thread(s) are updating data values faster than the timer here is 
                        'processing them. This is OK unless you want to create a historian with every
                        'value change archived (which should be done on the server end, not on one
                        ' particular UI client...

                        If m_DataValuesHashtable.Contains(TagNames(TagIndex)) Then

                            ' Only the newest value per tag is kept. Earlier values from the same
                            ' batch are still logged, but overwritten here.
                            m_DataValuesHashtable.Item(TagNames(TagIndex)) = Values(TagIndex)

                        Else

                            m_DataValuesHashtable.Add(TagNames(TagIndex), Values(TagIndex))

                        End If

                        'Now create string of latest TagNames, Values, Qualities, and TimeStamps and display

                        'Note that what follows is a faster way to convert values to strings than using the Visual Basic CStr() function

                        Try
                            ' Types other than these four add nothing after " = ". A Nothing value
                            ' throws on GetType and shows "Error".
                            If Values(TagIndex).GetType Is GetType(Double) Then

                                VarDouble = CDbl(Values(TagIndex))

                                UIsb.Append(VarDouble.ToString)

                            ElseIf Values(TagIndex).GetType Is GetType(Integer) Then

                                VarInteger = CInt(Values(TagIndex))

                                UIsb.Append(VarInteger.ToString)

                            ElseIf Values(TagIndex).GetType Is GetType(Boolean) Then

                                VarBoolean = CBool(Values(TagIndex))

                                UIsb.Append(VarBoolean.ToString)

                            ElseIf Values(TagIndex).GetType Is GetType(String) Then

                                VarString = Values(TagIndex).ToString

                                UIsb.Append(VarString)

                            End If
                        Catch
                            UIsb.Append("Error")
                        End Try
                    Else
                        'Bad quality

                        If m_DataValuesHashtable.Contains(TagNames(TagIndex)) Then

                            m_DataValuesHashtable.Remove(TagNames(TagIndex))

                        End If

                        UIsb.Append("Bad Quality")

                    End If

                    UIsb.Append(ControlChars.NewLine)

                    ' Errors from writing to the control are ignored so the loop goes on and the
                    ' flag still gets reset.
                    Try

                        'Set text of UI
                        If m_Closing = False Then
                            ' MaxLength is not set in the designer, so the TextBox default of
                            ' 32767 applies. Past 32667 characters the whole log is cleared rather
                            ' than trimmed.
                            If TextBoxValues.Text.Length > TextBoxValues.MaxLength - 100 Then
                                TextBoxValues.Text = ""
                            End If
                            ' The text is appended once per tag, so the builder holds one line at
                            ' a time. While closing it is not cleared, and lines pile up unused.
                            TextBoxValues.AppendText(UIsb.ToString)
                            UIsb.Remove(0, UIsb.Length)
                        End If

                    Catch
                    End Try

                Next TagIndex
            End SyncLock
        Next Qindex

        m_InProcessValues = False

    End Sub


    ''' <summary>
    ''' Builds a display line from the latest good value of TagName. The lookup is done under the
    ''' table lock, and the conversion after the lock is released.
    ''' </summary>
    Private Function GetStringValueFromHashtable(ByVal TagName As String) As String

        'Get an object from the Hashtable with the current data value
        '(Hashtable is threadsafe, but getting a value from it is not an atomic operation)

        Dim TagValueObj As Object = Nothing

        'Get and array value from the OPCSysyems.NET DataValuesHashtable

        'Get a local value
        Dim VarDouble As Double = 0
        Dim VarInteger As Integer = 0
        Dim VarBoolean As Boolean = False
        Dim VarString As String = Nothing

        'Get value object from hashtable
        'First Lock SyncRoot to make the not atomic operation be onl
        'allowed to be accessed by one thread at a time.
        SyncLock m_DataValuesHashtable.SyncRoot

            'Get current value from the Hashtable
            'Values are not kept in OPCSystems.NET internally
            'Values are kept on the server (if the server saves them)
            'Values are kept in OPCSystems.NET as they change if the user
            'codes them to be kept.

            If m_DataValuesHashtable.Contains(TagName) Then

                TagValueObj = m_DataValuesHashtable.Item(TagName)

            End If
        End SyncLock

        'Finally, convert the object value from the Hashtable to a String

        If TagValueObj Is Nothing Then

            ' Nothing means the tag never arrived or was removed for bad quality. A stored value
            ' of Nothing gives the same result.
            Return TagName & " has not arrived or is bad quality."

        Else

            'Convert the object value to the correct type to be used by visual below.
            'This is proably ugly, but is intended to show how fast you can do conversions
            'rather than elegant

            If TagValueObj.GetType Is GetType(Double) Then

                VarDouble = CDbl(TagValueObj)

                Return TagName & " = " & VarDouble.ToString

            ElseIf TagValueObj.GetType Is GetType(Integer) Then

                VarInteger = CInt(TagValueObj)

                Return TagName & " = " & VarInteger.ToString

            ElseIf TagValueObj.GetType Is GetType(Boolean) Then

                VarBoolean = CBool(TagValueObj)

                Return TagName & " = " & VarBoolean.ToString

            ElseIf TagValueObj.GetType Is GetType(String) Then

                VarString = TagValueObj.ToString

                Return TagName & " = " & VarString

            Else

                ' For other types only the value is returned, without the tag name.
                Return TagValueObj.ToString

            End If
        End If

    End Function

#End Region

#Region "Synchronous Read"


    Private Sub ButtonSyncRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSyncRead.Click

        'Use SyncReadTags to read a set of tags synchronously
        '(blocking on the OPCSystems.NET server end, either remote or local)

        Dim TagNames() As String = New String(2) {"Ramp.Value", "Sine.Value", "Random.Value"}
        Dim Qualities() As Integer = Nothing
        Dim Values() As Object = Nothing

        ' Qualities is filled by the call and is indexed in step with TagNames and Values.
        Values = OpcSystemsData.SyncReadTags(TagNames, Qualities, 10000)

        Dim index As Integer = 0
        Dim SyncReadSB As New Text.StringBuilder
        Dim doubleVar As Double = 0

        For index = 0 To TagNames.GetLength(0) - 1

            SyncReadSB.Append(TagNames(index))
            SyncReadSB.Append(" = ")

            ' 0 is good, 1 is bad quality and 2 is a timeout. Any other code adds nothing after "
            ' = ".
            Select Case Qualities(index)

                Case 0

                    ' CDbl throws if a good value is not numeric.
                    doubleVar = CDbl(Values(index))

                    SyncReadSB.Append(doubleVar.ToString)

                Case 1

                    SyncReadSB.Append("Bad Quality")

                Case 2

                    SyncReadSB.Append("Timeout")

            End Select

            SyncReadSB.AppendLine()

        Next index

        MessageBox.Show(SyncReadSB.ToString, "Sync Read Results", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub ButtonReadOPCItems_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonReadOPCItems.Click

        'Use ReadOpcItems to read a set of tags synchronously
        '(blocking on the OPC server, not on the OPCSystems.NET server)

        Dim TagNames() As String = New String(2) {"OPCSystems.NET\Local.Ramp.Value", "OPCSystems.NET\Local.Sine.Value", "OPCSystems.NET\Local.Random.Value"}
        Dim Qualities() As Integer = Nothing
        Dim Values() As Object = Nothing

        ' Here the names carry the full server path and the read goes to
        ' ModuleNetworkNode.NetworkNode. The results are handled just as in ButtonSyncRead_Click.
        Values = OpcSystemsData.ReadOPCItems(ModuleNetworkNode.NetworkNode, TagNames, Qualities, 10000)

        Dim index As Integer = 0
        Dim SyncReadSB As New Text.StringBuilder
        Dim doubleVar As Double = 0

        For index = 0 To TagNames.GetLength(0) - 1

            SyncReadSB.Append(TagNames(index))
            SyncReadSB.Append(" = ")

            Select Case Qualities(index)

                Case 0

                    doubleVar = CDbl(Values(index))

                    SyncReadSB.Append(doubleVar.ToString)

                Case 1

                    SyncReadSB.Append("Bad Quality")

                Case 2

                    SyncReadSB.Append("Timeout")

            End Select

            SyncReadSB.AppendLine()

        Next index

        MessageBox.Show(SyncReadSB.ToString, "Read OPC Items Results", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

    Private m_NumberOfValues As Integer

End Class
#Region "Help Classes"

''' <summary>
''' Holds the four parallel arrays of one ValuesChangedAll event. Index i of each array describes
''' the same tag.
''' </summary>
Class ClassTagValues

    'Class to hold references to the arrays for one update
    'from the OPCSystems.NRET datachange event
    'NOTE: This could just as well be done as a VB Structure
    Friend TagNames() As String
    Friend Values() As Object
    Friend Qualities() As Boolean
    Friend TimeStamps() As Date

    Public Sub New(ByVal NewTagNames() As String, ByVal NewValues() As Object, ByVal NewQualities() As Boolean, ByVal NewTimeStamps() As Date)

        TagNames = NewTagNames
        Values = NewValues
        Qualities = NewQualities
        TimeStamps = NewTimeStamps

    End Sub

End Class

#End Region
