' Stand-in for the OPCAlarmControl library (alarm list control), which can't be had here.
' Only the members that the program's files use.
Namespace OPCAlarmControl

    Public Class OPCAlarmControl
        Inherits System.Windows.Forms.UserControl

        Public Property AlarmColors As New ClassAlarmColors
        Public Property AlarmColumns As New ClassAlarmColumns
        Public Property AlarmFilter As New ClassAlarmFilter
        Public Property AlarmFonts As New ClassAlarmFonts
        Public Property AlarmGrouping As Boolean
        Public Property AlarmGroupingColumns As Object
        Public Property AlarmNetworkNodes As String()
        Public Property AlarmRows As New ClassAlarmRows
        Public Property AlarmSounds As New ClassAlarmSounds
        Public Property AlarmToolbar As New ClassAlarmToolbar
        Public Property AutoRuntime As Boolean
        Public Property ConfigurationFile As String = ""
        Public Property CustomHistorySelect As New ClassCustomHistorySelect
        Public Property LogTransactions As Boolean
        Public Property LogTransactionsPath As String = ""
        Public Property ModifyMode As Boolean
        Public Property Runtime As Boolean
        Public Property WPFAlarmNetworkNodes As System.Collections.Generic.List(Of ClassAlarmNetworkNode)
        Public Property WatchDogRate As Long

        Private ReadOnly m_Login As New StandIn.Login
        Private ReadOnly m_List As New System.Windows.Forms.ListView With {.Dock = System.Windows.Forms.DockStyle.Fill, .View = System.Windows.Forms.View.Details, .FullRowSelect = True}
        Private WithEvents m_Timer As New System.Windows.Forms.Timer With {.Interval = 1000}

        ''' <summary>The alarms of the nodes are shown as a plain list (time, ID, text, active), refreshed each second.</summary>
        Public Sub New()
            ' This stub always shows the same four columns, each 150 wide, and reads none of the
            ' visibility, width or sort settings in AlarmColumns; of those settings only
            ' DateTimeFormat is used, when the rows are filled. The library's control lays out its
            ' alarm columns from these settings.
            For Each column As String In {"Time", "ID", "Text", "Active"}
                m_List.Columns.Add(column, 150)
            Next
            Controls.Add(m_List)
            m_Timer.Start()
        End Sub

        Private Sub m_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
            m_List.BeginUpdate()
            m_List.Items.Clear()
            ' Every node that reaches the stand-in reaches the same service, so its alarms are shown once.
            If AlarmNetworkNodes IsNot Nothing AndAlso AlarmNetworkNodes.Any(AddressOf StandIn.DataService.Reached) Then
                ' The rows are not filtered, sorted, grouped, coloured or given fonts here.
                ' AlarmFilter, AlarmColors, AlarmFonts and the grouping settings are stored but
                ' never read, so every alarm of the service is listed in the order of the Alarms
                ' dictionary. The library's control applies these settings to its rows.
                For Each alarm As StandIn.Alarm In StandIn.DataService.Alarms.Values
                    Dim time As String = If(AlarmColumns.DateTimeFormat = "", alarm.DateTime.ToString(), alarm.DateTime.ToString(AlarmColumns.DateTimeFormat))
                    m_List.Items.Add(New System.Windows.Forms.ListViewItem({time, alarm.ID, alarm.Text, alarm.Active.ToString()}))
                Next
            End If
            m_List.EndUpdate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then m_Timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Return m_Login.LogIn(UserName, Password)
        End Function
        Public Sub LogOff()
            m_Login.LogOff()
        End Sub
    End Class

    Public Class ClassAlarmColors

        Public Enum AlarmColorTypes
            ColorByState
            Plant_Default_Colors
        End Enum

        Public Property ActiveAckedBackColor As System.Drawing.Color
        Public Property ActiveAckedDigitalBackColor As System.Drawing.Color
        Public Property ActiveAckedDigitalForeColor As System.Drawing.Color
        Public Property ActiveAckedForeColor As System.Drawing.Color
        Public Property ActiveAckedHighBackColor As System.Drawing.Color
        Public Property ActiveAckedHighForeColor As System.Drawing.Color
        Public Property ActiveAckedHighHighBackColor As System.Drawing.Color
        Public Property ActiveAckedHighHighForeColor As System.Drawing.Color
        Public Property ActiveAckedLowBackColor As System.Drawing.Color
        Public Property ActiveAckedLowForeColor As System.Drawing.Color
        Public Property ActiveAckedLowLowBackColor As System.Drawing.Color
        Public Property ActiveAckedLowLowForeColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange00BackColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange00ForeColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange01BackColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange01ForeColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange02BackColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange02ForeColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange03BackColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange03ForeColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange04BackColor As System.Drawing.Color
        Public Property ActiveAckedPriorityRange04ForeColor As System.Drawing.Color
        Public Property ActiveAckedROCBackColor As System.Drawing.Color
        Public Property ActiveAckedROCForeColor As System.Drawing.Color
        Public Property ActiveBackColor As System.Drawing.Color
        Public Property ActiveDigitalBackColor As System.Drawing.Color
        Public Property ActiveDigitalForeColor As System.Drawing.Color
        Public Property ActiveForeColor As System.Drawing.Color
        Public Property ActiveHighBackColor As System.Drawing.Color
        Public Property ActiveHighForeColor As System.Drawing.Color
        Public Property ActiveHighHighBackColor As System.Drawing.Color
        Public Property ActiveHighHighForeColor As System.Drawing.Color
        Public Property ActiveLowBackColor As System.Drawing.Color
        Public Property ActiveLowForeColor As System.Drawing.Color
        Public Property ActiveLowLowBackColor As System.Drawing.Color
        Public Property ActiveLowLowForeColor As System.Drawing.Color
        Public Property ActivePriorityRange00BackColor As System.Drawing.Color
        Public Property ActivePriorityRange00ForeColor As System.Drawing.Color
        Public Property ActivePriorityRange01BackColor As System.Drawing.Color
        Public Property ActivePriorityRange01ForeColor As System.Drawing.Color
        Public Property ActivePriorityRange02BackColor As System.Drawing.Color
        Public Property ActivePriorityRange02ForeColor As System.Drawing.Color
        Public Property ActivePriorityRange03BackColor As System.Drawing.Color
        Public Property ActivePriorityRange03ForeColor As System.Drawing.Color
        Public Property ActivePriorityRange04BackColor As System.Drawing.Color
        Public Property ActivePriorityRange04ForeColor As System.Drawing.Color
        Public Property ActiveROCBackColor As System.Drawing.Color
        Public Property ActiveROCForeColor As System.Drawing.Color
        Public Property BackgroundColor As System.Drawing.Color
        Public Property ColorType As ClassAlarmColors.AlarmColorTypes
        Public Property GroupingBackColor As System.Drawing.Color
        Public Property GroupingText As String = ""
        Public Property HeadingBackColor As System.Drawing.Color
        Public Property HeadingForeColor As System.Drawing.Color
        Public Property NotActiveAckedBackColor As System.Drawing.Color
        Public Property NotActiveAckedDigitalBackColor As System.Drawing.Color
        Public Property NotActiveAckedDigitalForeColor As System.Drawing.Color
        Public Property NotActiveAckedForeColor As System.Drawing.Color
        Public Property NotActiveAckedHighBackColor As System.Drawing.Color
        Public Property NotActiveAckedHighForeColor As System.Drawing.Color
        Public Property NotActiveAckedHighHighBackColor As System.Drawing.Color
        Public Property NotActiveAckedHighHighForeColor As System.Drawing.Color
        Public Property NotActiveAckedLowBackColor As System.Drawing.Color
        Public Property NotActiveAckedLowForeColor As System.Drawing.Color
        Public Property NotActiveAckedLowLowBackColor As System.Drawing.Color
        Public Property NotActiveAckedLowLowForeColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange00BackColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange00ForeColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange01BackColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange01ForeColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange02BackColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange02ForeColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange03BackColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange03ForeColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange04BackColor As System.Drawing.Color
        Public Property NotActiveAckedPriorityRange04ForeColor As System.Drawing.Color
        Public Property NotActiveAckedROCBackColor As System.Drawing.Color
        Public Property NotActiveAckedROCForeColor As System.Drawing.Color
        Public Property NotActiveBackColor As System.Drawing.Color
        Public Property NotActiveDigitalBackColor As System.Drawing.Color
        Public Property NotActiveDigitalForeColor As System.Drawing.Color
        Public Property NotActiveForeColor As System.Drawing.Color
        Public Property NotActiveHighBackColor As System.Drawing.Color
        Public Property NotActiveHighForeColor As System.Drawing.Color
        Public Property NotActiveHighHighBackColor As System.Drawing.Color
        Public Property NotActiveHighHighForeColor As System.Drawing.Color
        Public Property NotActiveLowBackColor As System.Drawing.Color
        Public Property NotActiveLowForeColor As System.Drawing.Color
        Public Property NotActiveLowLowBackColor As System.Drawing.Color
        Public Property NotActiveLowLowForeColor As System.Drawing.Color
        Public Property NotActivePriorityRange00BackColor As System.Drawing.Color
        Public Property NotActivePriorityRange00ForeColor As System.Drawing.Color
        Public Property NotActivePriorityRange01BackColor As System.Drawing.Color
        Public Property NotActivePriorityRange01ForeColor As System.Drawing.Color
        Public Property NotActivePriorityRange02BackColor As System.Drawing.Color
        Public Property NotActivePriorityRange02ForeColor As System.Drawing.Color
        Public Property NotActivePriorityRange03BackColor As System.Drawing.Color
        Public Property NotActivePriorityRange03ForeColor As System.Drawing.Color
        Public Property NotActivePriorityRange04BackColor As System.Drawing.Color
        Public Property NotActivePriorityRange04ForeColor As System.Drawing.Color
        Public Property NotActiveROCBackColor As System.Drawing.Color
        Public Property NotActiveROCForeColor As System.Drawing.Color
        Public Property OperatorEventBackColor As System.Drawing.Color
        Public Property OperatorEventForeColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange00BackColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange00ForeColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange01BackColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange01ForeColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange02BackColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange02ForeColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange03BackColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange03ForeColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange04BackColor As System.Drawing.Color
        Public Property OperatorEventPriorityRange04ForeColor As System.Drawing.Color
        Public Property TagEventBackColor As System.Drawing.Color
        Public Property TagEventForeColor As System.Drawing.Color
        Public Property TagEventPriorityRange00BackColor As System.Drawing.Color
        Public Property TagEventPriorityRange00ForeColor As System.Drawing.Color
        Public Property TagEventPriorityRange01BackColor As System.Drawing.Color
        Public Property TagEventPriorityRange01ForeColor As System.Drawing.Color
        Public Property TagEventPriorityRange02BackColor As System.Drawing.Color
        Public Property TagEventPriorityRange02ForeColor As System.Drawing.Color
        Public Property TagEventPriorityRange03BackColor As System.Drawing.Color
        Public Property TagEventPriorityRange03ForeColor As System.Drawing.Color
        Public Property TagEventPriorityRange04BackColor As System.Drawing.Color
        Public Property TagEventPriorityRange04ForeColor As System.Drawing.Color
    End Class

    Public Class ClassAlarmColumns

        Public Enum SortColumnTypes
            Alarm_Date_And_Time
            Alarm_ID
            DateTime
            None
            SortAlarmDateTime
            SortNone
        End Enum

        Public Enum SortOrderTypes
            Descending
            SortOrderDecending
        End Enum

        Public Property AckedDateTimeVisible As Boolean
        Public Property AckedDateTimeWidth As Integer
        Public Property AckedUserVisible As Boolean
        Public Property AckedUserWidth As Integer
        Public Property AckedVisible As Boolean
        Public Property AckedWidth As Integer
        Public Property ActiveVisible As Boolean
        Public Property ActiveWidth As Integer
        Public Property AlarmDateTimeVisible As Boolean
        Public Property AlarmDateTimeWidth As Integer
        Public Property AlarmIDIncludeNetworkNode As Boolean
        Public Property AlarmIDVisible As Boolean
        Public Property AlarmIDWidth As Integer
        Public Property AlarmLimitText As String = ""
        Public Property AlarmLimitVisible As Boolean
        Public Property AlarmLimitWidth As Integer
        Public Property AlarmValueVisible As Boolean
        Public Property AlarmValueWidth As Integer
        Public Property ClearedDateTimeVisible As Boolean
        Public Property ClearedDateTimeWidth As Integer
        Public Property ClearedValueVisible As Boolean
        Public Property ClearedValueWidth As Integer
        Public Property CommentVisible As Boolean
        Public Property CommentWidth As Integer
        Public Property DateTimeFormat As String = ""
        Public Property DateTimeHistorySelectionFormat As String = ""
        Public Property DocumentVisible As Boolean
        Public Property DocumentWidth As Integer
        Public Property DurationVisible As Boolean
        Public Property DurationWidth As Integer
        Public Property GroupVisible As Boolean
        Public Property GroupWidth As Integer
        Public Property NetworkNodeVisible As Boolean
        Public Property NetworkNodeWidth As Integer
        Public Property PriorityVisible As Boolean
        Public Property PriorityWidth As Integer
        Public Property SortColumn1 As ClassAlarmColumns.SortColumnTypes
        Public Property SortColumn1Order As ClassAlarmColumns.SortOrderTypes
        Public Property SortColumn2 As ClassAlarmColumns.SortColumnTypes
        Public Property SortColumn2Order As ClassAlarmColumns.SortOrderTypes
        Public Property SortColumn3 As ClassAlarmColumns.SortColumnTypes
        Public Property SortColumn3Order As ClassAlarmColumns.SortOrderTypes
        Public Property TextVisible As Boolean
        Public Property TextWidth As Integer
        Public Property TimeDelayVisible As Boolean
        Public Property TimeDelayWidth As Integer
        Public Property TypeVisible As Boolean
        Public Property TypeWidth As Integer
    End Class

    Public Class ClassAlarmFilter

        Public Property AlarmActive As Boolean
        Public Property AlarmActiveAcked As Boolean
        Public Property AlarmNotActive As Boolean
        Public Property AlarmNotActiveAcked As Boolean
        Public Property Groups As String()
        Public Property IncludeDigital As Boolean
        Public Property IncludeHigh As Boolean
        Public Property IncludeHighHigh As Boolean
        Public Property IncludeLow As Boolean
        Public Property IncludeLowLow As Boolean
        Public Property IncludeOPC As Boolean
        Public Property IncludeOperatorEvents As Boolean
        Public Property IncludeROC As Boolean
        Public Property IncludeSystem As Boolean
        Public Property IncludeTagClient As Boolean
        Public Property IncludeTagEvents As Boolean
        Public Property MaximumPriority As Long
        Public Property MinimumPriority As Integer
        Public Property WPFAlarmFilterGroups As System.Collections.Generic.List(Of ClassAlarmFilterGroup)
    End Class

    Public Class ClassAlarmFonts

        Public Property ActiveAckedFont As System.Drawing.Font
        Public Property ActiveFont As System.Drawing.Font
        Public Property HeadingFont As System.Drawing.Font
        Public Property NotActiveAckedFont As System.Drawing.Font
        Public Property NotActiveFont As System.Drawing.Font
        Public Property OperatorEventFont As System.Drawing.Font
        Public Property TagEventFont As System.Drawing.Font
    End Class

    Public Class ClassAlarmRows

        Public Property DisableAlarmAckOnDoubleClick As Boolean
        Public Property MaximumNumberOfRows As Integer
        Public Property RowHeight As Integer
    End Class

    Public Class ClassAlarmSounds

        Public Enum AlarmSoundTypes
            None
            One_Time_State_Change_Sound
        End Enum

        Public Property SoundType As ClassAlarmSounds.AlarmSoundTypes
    End Class

    Public Class ClassAlarmToolbar

        Public Property AckAllButtonVisible As Boolean
        Public Property AckButtonVisible As Boolean
        Public Property CloseButtonVisible As Boolean
        Public Property DeleteButtonVisible As Boolean
        Public Property EditButtonVisible As Boolean
        Public Property EnableRuntimeMenu As Boolean
        Public Property GroupingButtonVisible As Boolean
        Public Property HistoryButtonVisible As Boolean
        Public Property LogInButtonVisible As Boolean
        Public Property LogOffButtonVisible As Boolean
        Public Property Position As ToolbarPositionTypes
        Public Property Size As ToolbarSizeTypes
        Public Property StartRuntimeButtonVisible As Boolean
        Public Property StopRuntimeButtonVisible As Boolean
        Public Property Visible As Boolean = True
    End Class

    Public Class ClassCustomHistorySelect

        Public Property CustomHistoryEnable As Boolean
        Public Property CustomHistoryFields As ClassCustomHistoryField()
        Public Property CustomHistoryIncludeDateTime As Boolean
    End Class

    Public Enum ToolbarPositionTypes
        BottomRight
        [Right]
        ToolbarTop
    End Enum

    Public Enum ToolbarSizeTypes
        Large
        Small
        ToolbarSmall
    End Enum

    Public Class ClassAlarmFilterGroup

    End Class

    Public Class ClassAlarmNetworkNode

    End Class

    Public Class ClassCustomHistoryField

    End Class

End Namespace
