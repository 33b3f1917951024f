' Stand-in for the OPCTrendControl library (trend chart control), which can't be had here.
' Only the members that the program's files use.
Namespace OPCTrendControl

    Public Class ClassPen

        Public Enum LineStyleTypes
            Dash
            DashDot
            Dot
            Solid
            ltsDotted
            ltsSolid
            ltsSquare
        End Enum

        Public Enum MarkerStyleTypes
            Diamond
            None
            mssCircle
            mssCircleWithFill
        End Enum

        Public Enum LimitColorTypes
            Pen
            lctsColorPen
        End Enum

        Public Enum LineBorderStyleTypes
            None
            lbsStyleThick
        End Enum

        Public Enum PenLineTypes
            PenData
            ltsLines
        End Enum

        Public Enum TypeOfStatProcessTypes
            None
            tspNone
        End Enum

        Public Property Description As String = ""
        Public Property LineBorderColor As System.Drawing.Color
        Public Property LineFillColor As System.Drawing.Color
        Public Property LineStyle As ClassPen.LineStyleTypes
        Public Property MarkerFillColor As System.Drawing.Color
        Public Property MarkerSize As Integer
        Public Property MarkerStyle As ClassPen.MarkerStyleTypes
        Public Property YAxisRangeHigh As Double
        Public Property YAxisRangeLow As Double
        Public Property TagPath As String = ""
        Public Property NetworkNode As String = ""
        Public Property Visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal TagPath As String, ByVal NetworkNode As String)
            Me.TagPath = TagPath
            Me.NetworkNode = NetworkNode
        End Sub

        ''' <summary>
        ''' The designers' form: tag, node and description, then the pen's settings in a fixed order,
        ''' of which the range, line, marker and visibility are kept.
        ''' </summary>
        Public Sub New(ByVal TagPath As String, ByVal NetworkNode As String, ByVal Description As String, ByVal ParamArray Settings() As Object)
            Me.New(TagPath, NetworkNode)
            Me.Description = Description
            YAxisRangeHigh = Settings(1)
            YAxisRangeLow = Settings(2)
            LineStyle = Settings(6)
            LineBorderColor = Settings(10)
            LineFillColor = Settings(12)
            MarkerStyle = Settings(13)
            MarkerSize = Settings(14)
            MarkerFillColor = Settings(16)
            Visible = Settings(18)
        End Sub
    End Class

    ''' <summary>
    ''' Its properties only hold the values they are given, and the control paints nothing, unlike
    ''' the OPCTrendControl library's control, which draws a trend chart from its pens and settings.
    ''' </summary>
    Public Class OPCTrendControl
        Inherits System.Windows.Forms.UserControl

        Public Property AutoRuntime As Boolean
        Public Property ChartMargins As New ClassChartMargins
        Public Property ChartRates As New ClassChartRates
        Public Property ChartType As New ClassChartType
        Public Property ConfigurationFile As String = ""
        Public Property CustomHistorySelect As New ClassCustomHistorySelect
        Public Property DataGrid As New ClassDataGrid
        Public Property Header As New ClassHeader
        Public Property Legend As New ClassLegend
        Public Property Limits As New ClassChartLimits
        Public Property LogTransactions As Boolean
        Public Property LogTransactionsPath As String = ""
        Public Property MissingDataAppearance As New ClassMissingDataAppearance
        Public Property ModifyMode As Boolean
        Public Property MultiLineMode As MultiLineModeTypes
        Public Property Pens As ClassPen()
        Public Property RenderMode3D As Boolean
        Public Property Runtime As Boolean
        Public Property Toolbar As New ClassToolbar
        Public Property Views As New ClassViews
        Public Property Walls As New ClassWalls
        Public Property WatchDogRate As Integer
        Public Property XAxis As New ClassXAxis
        Public Property YAxis As New ClassYAxis

        Private ReadOnly m_Login As New StandIn.Login

        Public Function LogIn(ByVal UserName As String, ByVal Password As String) As String
            Return m_Login.LogIn(UserName, Password)
        End Function
        Public Sub LogOff()
            m_Login.LogOff()
        End Sub
    End Class

    Public Class ClassChartMargins

        Public Property Bottom As Integer
        Public Property HeaderPositionForAutoAdjust As HeaderPositionMarginTypes
        Public Property Left As Integer
        Public Property MarginColor As System.Drawing.Color
    End Class

    Public Class ClassChartRates

        Public Property SampleRate As Double
        Public Property TimeFrame As Double
        Public Property UpdateRate As Double
    End Class

    Public Class ClassChartType

        Public Property PolarBeginAngle As Single
    End Class

    Public Class ClassCustomHistorySelect

        Public Property CustomHistoryEnable As Boolean
        Public Property CustomHistoryFields As ClassCustomHistoryField()
        Public Property CustomHistoryIncludeDateTime As Boolean
        Public Property ReturnAllData As Boolean
    End Class

    Public Class ClassDataGrid

        Public Property Font As System.Drawing.Font
        Public Property Visible As Boolean = True
    End Class

    Public Class ClassHeader

        Public Property Font As System.Drawing.Font
        Public Property Text As Object
        Public Property TextColor As System.Drawing.Color
    End Class

    Public Class ClassLegend

        Public Property BackPlaneColor As System.Drawing.Color
        Public Property DataCursor1FillColor As System.Drawing.Color
        Public Property DataCursor1LegendBackPlaneColor As System.Drawing.Color
        Public Property DataCursor1LineColor As System.Drawing.Color
        Public Property DataCursor2FillColor As System.Drawing.Color
        Public Property DataCursor2LegendBackPlaneColor As System.Drawing.Color
        Public Property DataCursor2LineColor As System.Drawing.Color
        Public Property Font As System.Drawing.Font
        Public Property Position As LegendPositionTypes
        Public Property RowsAndColumns As LegendRowsAndColumnsTypes
        Public Property TextColor As System.Drawing.Color
        Public Property Visible As Boolean = True
    End Class

    Public Class ClassChartLimits

        Public Enum FlashTypes
            None
            ftText
        End Enum

        Public Property FlashColor As System.Drawing.Color
        Public Property FlashTextColor As System.Drawing.Color
        Public Property FlashTextFont As System.Drawing.Font
        Public Property FlashTextPositionOffset As Single
        Public Property FlashType As ClassChartLimits.FlashTypes
        Public Property HighLimitFillColor As System.Drawing.Color
        Public Property HighLimitLineColor As System.Drawing.Color
        Public Property HighLimitLineStyle As LineStyleTypes
        Public Property HighLimitLineStyleFactor As Integer
        Public Property HighLimitLineWidth As Integer
        Public Property HighLimitType As LinePlaneTypes
        Public Property HighLimitValue As Double
        Public Property HighLimitVisible As Boolean
        Public Property LowLimitFillColor As System.Drawing.Color
        Public Property LowLimitLineColor As System.Drawing.Color
        Public Property LowLimitLineStyle As LineStyleTypes
        Public Property LowLimitLineStyleFactor As Integer
        Public Property LowLimitLineWidth As Integer
        Public Property LowLimitType As LinePlaneTypes
        Public Property LowLimitValue As Double
        Public Property LowLimitVisible As Boolean
    End Class

    Public Class ClassMissingDataAppearance

        Public Property FillColor As System.Drawing.Color
        Public Property LineColor As System.Drawing.Color
        Public Property LineStyle As LineStyleTypes
        Public Property LineStyleFactor As Integer
        Public Property LineWidth As Integer
        Public Property Type As MissingDataAppearanceTypes
        Public Property Values As MissingDataValueTypes
    End Class

    Public Class ClassToolbar

        Public Property CloseButtonVisible As Boolean
        Public Property DataCursor2ButtonVisible As Boolean
        Public Property DataCursorButtonVisible As Boolean
        Public Property DataGridButtonVisible As Boolean
        Public Property DataUnZoomButtonTooltip As String = ""
        Public Property DataUnZoomButtonVisible As Boolean
        Public Property DataViewPosition As ToolbarPositionTypes
        Public Property DataViewToolbarVisible As Boolean
        Public Property DataZoomButtonVisible As Boolean
        Public Property EditButtonVisible As Boolean
        Public Property EnableEditButtonChartType As Boolean
        Public Property EnableEditButtonDataGrid As Boolean
        Public Property EnableEditButtonHeader As Boolean
        Public Property EnableEditButtonLegend As Boolean
        Public Property EnableEditButtonLimits As Boolean
        Public Property EnableEditButtonMargins As Boolean
        Public Property EnableEditButtonMissingAppearance As Boolean
        Public Property EnableEditButtonPens As Boolean
        Public Property EnableEditButtonToolbar As Boolean
        Public Property EnableEditButtonUpdateRates As Boolean
        Public Property EnableEditButtonView As Boolean
        Public Property EnableEditButtonWalls As Boolean
        Public Property EnableEditButtonXAxis As Boolean
        Public Property EnableEditButtonYAxis As Boolean
        Public Property EnableRuntimeMenu As Boolean
        Public Property EnableRuntimeMenuDataCursor As Boolean
        Public Property EnableRuntimeMenuDataCursor2 As Boolean
        Public Property EnableRuntimeMenuDataGrid As Boolean
        Public Property EnableRuntimeMenuFreeze As Boolean
        Public Property EnableRuntimeMenuHistory As Boolean
        Public Property EnableRuntimeMenuLoadData As Boolean
        Public Property EnableRuntimeMenuLogIn As Boolean
        Public Property EnableRuntimeMenuLogOff As Boolean
        Public Property EnableRuntimeMenuModifyChart As Boolean
        Public Property EnableRuntimeMenuModifyChartDataGrid As Boolean
        Public Property EnableRuntimeMenuModifyChartHeader As Boolean
        Public Property EnableRuntimeMenuModifyChartLegend As Boolean
        Public Property EnableRuntimeMenuModifyChartLimits As Boolean
        Public Property EnableRuntimeMenuModifyChartMargins As Boolean
        Public Property EnableRuntimeMenuModifyChartMissingAppearance As Boolean
        Public Property EnableRuntimeMenuModifyChartPens As Boolean
        Public Property EnableRuntimeMenuModifyChartToolbar As Boolean
        Public Property EnableRuntimeMenuModifyChartType As Boolean
        Public Property EnableRuntimeMenuModifyChartUpdateRates As Boolean
        Public Property EnableRuntimeMenuModifyChartView As Boolean
        Public Property EnableRuntimeMenuModifyChartWalls As Boolean
        Public Property EnableRuntimeMenuModifyChartXAxis As Boolean
        Public Property EnableRuntimeMenuModifyChartYAxis As Boolean
        Public Property EnableRuntimeMenuPropertiesHelp As Boolean
        Public Property EnableRuntimeMenuSaveData As Boolean
        Public Property EnableRuntimeMenuToolbar As Boolean
        Public Property EnableRuntimeMenuToolbarHelp As Boolean
        Public Property EnableRuntimeMenuUnFreeze As Boolean
        Public Property EnableRuntimeMenuZoom As Boolean
        Public Property HistoryButtonVisible As Boolean
        Public Property HistoryToolbarBackButtonVisible As Boolean
        Public Property HistoryToolbarForwardButtonVisible As Boolean
        Public Property HistoryToolbarVisible As Boolean
        Public Property HistoryToolbarVisibleAtRuntime As Boolean
        Public Property LoadDataButtonVisible As Boolean
        Public Property LogInButtonVisible As Boolean
        Public Property LogOffButtonVisible As Boolean
        Public Property Position As ToolbarPositionTypes
        Public Property PrintButtonVisible As Boolean
        Public Property PrintShowDialog As Boolean
        Public Property SaveDataButtonVisible As Boolean
        Public Property Size As ToolbarSizeTypes
        Public Property StartRuntimeButtonVisible As Boolean
        Public Property StopRuntimeButtonVisible As Boolean
        Public Property View2DButtonVisible As Boolean
        Public Property ViewLightingButtonVisible As Boolean
        Public Property ViewMoveButtonVisible As Boolean
        Public Property ViewOrthogonalButtonVisible As Boolean
        Public Property ViewPerspectiveButtonVisible As Boolean
        Public Property ViewRotateButtonVisible As Boolean
        Public Property ViewZoomButtonVisible As Boolean
        Public Property Visible As Boolean = True
    End Class

    Public Class ClassViews

        Public Property Lighting As LightingTypes
        Public Property PerspectiveDepth As Double
        Public Property PerspectiveView As PerspectiveViewTypes
        Public Property ViewAxisDepthNumbers As Boolean
    End Class

    Public Class ClassWalls

        Public Property BackWallColor As System.Drawing.Color
        Public Property BackWallVisible As Boolean
        Public Property FloorColor As System.Drawing.Color
        Public Property FloorVisible As Boolean
        Public Property FrontWallColor As System.Drawing.Color
        Public Property LeftWallColor As System.Drawing.Color
        Public Property LeftWallVisible As Boolean
        Public Property RightWallColor As System.Drawing.Color
    End Class

    Public Class ClassXAxis

        Public Enum AxisTypes
            RollingDateTime
            xatScrollingTimeBased
        End Enum

        Public Property AxisType As ClassXAxis.AxisTypes
        Public Property AxisXYPlotRangeHigh As Double
        Public Property AxisXYPlotRangeLow As Double
        Public Property DateTimeFormat As String = ""
        Public Property DateTimeHistorySelectionFormat As String = ""
        Public Property GridMajorColor As System.Drawing.Color
        Public Property GridMajorStyle As LineStyleTypes
        Public Property GridMajorStyleFactor As Integer
        Public Property GridMajorVisible As Boolean
        Public Property GridMajorWidth As Integer
        Public Property GridMinorColor As System.Drawing.Color
        Public Property GridMinorStyle As LineStyleTypes
        Public Property GridMinorStyleFactor As Integer
        Public Property GridMinorVisible As Boolean
        Public Property GridMinorWidth As Integer
        Public Property LabelFont As System.Drawing.Font
        Public Property LabelLineColor As System.Drawing.Color
        Public Property LabelMajorTicks As Integer
        Public Property LabelSubTicks As Integer
        Public Property LabelTextColor As System.Drawing.Color
        Public Property Visible As Boolean = True
    End Class

    Public Class ClassYAxis

        Public Property BandColor As System.Drawing.Color
        Public Property BandHighLimit As Double
        Public Property BandLowLimit As Double
        Public Property BandVisible As Boolean
        Public Property GridMajorColor As System.Drawing.Color
        Public Property GridMajorStyle As LineStyleTypes
        Public Property GridMajorStyleFactor As Integer
        Public Property GridMajorVisible As Boolean
        Public Property GridMajorWidth As Integer
        Public Property GridMinorColor As System.Drawing.Color
        Public Property GridMinorStyle As LineStyleTypes
        Public Property GridMinorStyleFactor As Integer
        Public Property GridMinorVisible As Boolean
        Public Property GridMinorWidth As Integer
        Public Property LabelFont As System.Drawing.Font
        Public Property LabelLineColor As System.Drawing.Color
        Public Property LabelMajorTicks As Integer
        Public Property LabelSubTicks As Integer
        Public Property LabelTextColor As System.Drawing.Color
        Public Property RangeHigh As Double
        Public Property RangeLabelPenNumber As Double
        Public Property RangeLow As Double
        Public Property ScaleMode As YAxisScaleModeTypes
        Public Property ScaleRangeRound As Boolean
        Public Property ScaleType As ScaleTypes
        Public Property StackedChartMarginPct As Double
        Public Property StackedChartMode As StackedChartModeTypes
        Public Property StackedChartScaleMode01 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode02 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode03 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode04 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode05 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode06 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode07 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode08 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode09 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode10 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode11 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode12 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode13 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode14 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode15 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode16 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode17 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode18 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode19 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode20 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode21 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode22 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode23 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode24 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode25 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode26 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode27 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode28 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode29 As YAxisStackedScaleModeTypes
        Public Property StackedChartScaleMode30 As YAxisStackedScaleModeTypes
        Public Property ValueFormat As String = ""
        Public Property Visible As Boolean = True
    End Class

    Public Enum HeaderPositionMarginTypes
        Top
        hpmAboveChartMargin
    End Enum

    Public Enum LegendPositionTypes
        [Right]
        lptRight
    End Enum

    Public Enum LegendRowsAndColumnsTypes
        OnePerRow
        lracAutoAdjust
    End Enum

    Public Enum LineStyleTypes
        Dash
        Dot
        Solid
        ltsDashed
        ltsDotted
        ltsSolid
    End Enum

    Public Enum LinePlaneTypes
        Line
        lptLineAndPlane
    End Enum

    Public Enum MissingDataAppearanceTypes
        Line
        mdaLine
    End Enum

    Public Enum MissingDataValueTypes
        NaN
        mdvMidValue
    End Enum

    Public Enum MultiLineModeTypes
        Overlay
        mlmIntegrated
    End Enum

    Public Enum ToolbarPositionTypes
        TopLeft
        tptTop
    End Enum

    Public Enum ToolbarSizeTypes
        Large
        tstSmall
    End Enum

    Public Enum LightingTypes
        None
        [Off]
        [On]
    End Enum

    Public Enum PerspectiveViewTypes
        Front
        Orthogonal
        ptsQuadratic
    End Enum

    Public Enum YAxisScaleModeTypes
        Fixed
        smSeparate
    End Enum

    Public Enum ScaleTypes
        Linear
    End Enum

    Public Enum StackedChartModeTypes
        NotStacked
    End Enum

    Public Enum YAxisStackedScaleModeTypes
        Individual
        ssmSeparate
    End Enum

    Public Class ClassCustomHistoryField

    End Class

End Namespace
