Partial Class FormTrend
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTrend))
        Dim ClassPen1 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Ramp.Value", "localhost", "Ramp", "", 100.0, 0.0, 1.0, 0.0, 1, OPCTrendControl.ClassPen.LineStyleTypes.ltsSquare, 10.0, OPCTrendControl.ClassPen.LineBorderStyleTypes.lbsStyleThick, 2, System.Drawing.Color.Blue, 1, System.Drawing.Color.Blue, OPCTrendControl.ClassPen.MarkerStyleTypes.mssCircle, 2.0, System.Drawing.Color.Black, System.Drawing.Color.Red, False, True, "0", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.tspNone, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.ltsLines, Nothing, 0.0!, 0.0!, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 10.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.lctsColorPen, False, False, False, False, 0.0, 0.0, 0.0, 0.0, Nothing, Nothing, False)
        Dim ClassPen2 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Sine.Value", "localhost", "Sine", "", 1.0, -1.0, 1.0, 0.0, 2, OPCTrendControl.ClassPen.LineStyleTypes.ltsDotted, 10.0, OPCTrendControl.ClassPen.LineBorderStyleTypes.lbsStyleThick, 2, System.Drawing.Color.Red, 1, System.Drawing.Color.Red, OPCTrendControl.ClassPen.MarkerStyleTypes.mssCircle, 2.0, System.Drawing.Color.Black, System.Drawing.Color.Red, False, True, "0.00", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.tspNone, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.ltsLines, Nothing, 0.0!, 0.0!, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 10.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.lctsColorPen, False, False, False, False, 0.0, 0.0, 0.0, 0.0, Nothing, Nothing, False)
        Dim ClassPen3 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Random.Value", "localhost", "Random", "", 100.0, 0.0, 1.0, 0.0, 3, OPCTrendControl.ClassPen.LineStyleTypes.ltsSolid, 10.0, OPCTrendControl.ClassPen.LineBorderStyleTypes.lbsStyleThick, 2, System.Drawing.Color.Green, 1, System.Drawing.Color.Green, OPCTrendControl.ClassPen.MarkerStyleTypes.mssCircleWithFill, 20.0, System.Drawing.Color.Black, System.Drawing.Color.Green, False, True, "0", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.tspNone, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.ltsLines, Nothing, 0.0!, 0.0!, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 10.0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.lctsColorPen, False, False, False, False, 0.0, 0.0, 0.0, 0.0, Nothing, Nothing, False)
        Me.CheckBoxRamp = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSine = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRandom = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLighting = New System.Windows.Forms.CheckBox()
        Me.CheckBox3D = New System.Windows.Forms.CheckBox()
        Me.CheckBoxWalls = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLegend = New System.Windows.Forms.CheckBox()
        Me.CheckBoxXAxis = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYAxis = New System.Windows.Forms.CheckBox()
        Me.CheckBoxToolBar = New System.Windows.Forms.CheckBox()
        Me.PictureBoxOPCTrend = New System.Windows.Forms.PictureBox()
        Me.OpcTrendControl1 = New OPCTrendControl.OPCTrendControl()
        CType(Me.PictureBoxOPCTrend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBoxRamp
        '
        Me.CheckBoxRamp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRamp.Checked = True
        Me.CheckBoxRamp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRamp.Location = New System.Drawing.Point(104, 512)
        Me.CheckBoxRamp.Name = "CheckBoxRamp"
        Me.CheckBoxRamp.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxRamp.TabIndex = 3
        Me.CheckBoxRamp.Text = "Ramp"
        '
        'CheckBoxSine
        '
        Me.CheckBoxSine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSine.Checked = True
        Me.CheckBoxSine.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSine.Location = New System.Drawing.Point(104, 528)
        Me.CheckBoxSine.Name = "CheckBoxSine"
        Me.CheckBoxSine.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxSine.TabIndex = 4
        Me.CheckBoxSine.Text = "Sine"
        '
        'CheckBoxRandom
        '
        Me.CheckBoxRandom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRandom.Checked = True
        Me.CheckBoxRandom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRandom.Location = New System.Drawing.Point(104, 544)
        Me.CheckBoxRandom.Name = "CheckBoxRandom"
        Me.CheckBoxRandom.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxRandom.TabIndex = 5
        Me.CheckBoxRandom.Text = "Random"
        '
        'CheckBoxLighting
        '
        Me.CheckBoxLighting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxLighting.Checked = True
        Me.CheckBoxLighting.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLighting.Location = New System.Drawing.Point(16, 512)
        Me.CheckBoxLighting.Name = "CheckBoxLighting"
        Me.CheckBoxLighting.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxLighting.TabIndex = 0
        Me.CheckBoxLighting.Text = "Lighting"
        '
        'CheckBox3D
        '
        Me.CheckBox3D.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox3D.Checked = True
        Me.CheckBox3D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3D.Location = New System.Drawing.Point(16, 528)
        Me.CheckBox3D.Name = "CheckBox3D"
        Me.CheckBox3D.Size = New System.Drawing.Size(80, 16)
        Me.CheckBox3D.TabIndex = 1
        Me.CheckBox3D.Text = "3D"
        '
        'CheckBoxWalls
        '
        Me.CheckBoxWalls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWalls.Checked = True
        Me.CheckBoxWalls.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWalls.Location = New System.Drawing.Point(16, 544)
        Me.CheckBoxWalls.Name = "CheckBoxWalls"
        Me.CheckBoxWalls.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxWalls.TabIndex = 2
        Me.CheckBoxWalls.Text = "Walls"
        '
        'CheckBoxLegend
        '
        Me.CheckBoxLegend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxLegend.Checked = True
        Me.CheckBoxLegend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLegend.Location = New System.Drawing.Point(200, 544)
        Me.CheckBoxLegend.Name = "CheckBoxLegend"
        Me.CheckBoxLegend.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxLegend.TabIndex = 8
        Me.CheckBoxLegend.Text = "Legend"
        '
        'CheckBoxXAxis
        '
        Me.CheckBoxXAxis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxXAxis.Checked = True
        Me.CheckBoxXAxis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXAxis.Location = New System.Drawing.Point(200, 512)
        Me.CheckBoxXAxis.Name = "CheckBoxXAxis"
        Me.CheckBoxXAxis.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxXAxis.TabIndex = 6
        Me.CheckBoxXAxis.Text = "X Axis"
        '
        'CheckBoxYAxis
        '
        Me.CheckBoxYAxis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYAxis.Checked = True
        Me.CheckBoxYAxis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxYAxis.Location = New System.Drawing.Point(200, 528)
        Me.CheckBoxYAxis.Name = "CheckBoxYAxis"
        Me.CheckBoxYAxis.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxYAxis.TabIndex = 7
        Me.CheckBoxYAxis.Text = "Y Axis"
        '
        'CheckBoxToolBar
        '
        Me.CheckBoxToolBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxToolBar.Checked = True
        Me.CheckBoxToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxToolBar.Location = New System.Drawing.Point(296, 512)
        Me.CheckBoxToolBar.Name = "CheckBoxToolBar"
        Me.CheckBoxToolBar.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxToolBar.TabIndex = 9
        Me.CheckBoxToolBar.Text = "ToolBar"
        '
        'PictureBoxOPCTrend
        '
        Me.PictureBoxOPCTrend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCTrend.Image = CType(resources.GetObject("PictureBoxOPCTrend.Image"), System.Drawing.Image)
        Me.PictureBoxOPCTrend.Location = New System.Drawing.Point(632, 0)
        Me.PictureBoxOPCTrend.Name = "PictureBoxOPCTrend"
        Me.PictureBoxOPCTrend.Size = New System.Drawing.Size(160, 152)
        Me.PictureBoxOPCTrend.TabIndex = 47
        Me.PictureBoxOPCTrend.TabStop = False
        '
        'OpcTrendControl1
        '
        Me.OpcTrendControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcTrendControl1.AutoRuntime = True
        Me.OpcTrendControl1.ChartMargins.Bottom = 40
        Me.OpcTrendControl1.ChartMargins.HeaderPositionForAutoAdjust = OPCTrendControl.HeaderPositionMarginTypes.hpmAboveChartMargin
        Me.OpcTrendControl1.ChartMargins.Left = 40
        Me.OpcTrendControl1.ChartMargins.MarginColor = System.Drawing.Color.White
        Me.OpcTrendControl1.ChartRates.SampleRate = 1.0
        Me.OpcTrendControl1.ChartRates.TimeFrame = 60.0
        Me.OpcTrendControl1.ChartRates.UpdateRate = 1.0
        Me.OpcTrendControl1.ChartType.PolarBeginAngle = 90.0!
        Me.OpcTrendControl1.ConfigurationFile = Nothing
        Me.OpcTrendControl1.CustomHistorySelect.CustomHistoryEnable = False
        Me.OpcTrendControl1.CustomHistorySelect.CustomHistoryFields = New OPCTrendControl.ClassCustomHistoryField(-1) {}
        Me.OpcTrendControl1.CustomHistorySelect.CustomHistoryIncludeDateTime = True
        Me.OpcTrendControl1.CustomHistorySelect.ReturnAllData = False
        Me.OpcTrendControl1.DataGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.OpcTrendControl1.DataGrid.Visible = False
        Me.OpcTrendControl1.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.OpcTrendControl1.Header.Text = Nothing
        Me.OpcTrendControl1.Header.TextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Legend.BackPlaneColor = System.Drawing.Color.White
        Me.OpcTrendControl1.Legend.DataCursor1FillColor = System.Drawing.Color.Blue
        Me.OpcTrendControl1.Legend.DataCursor1LegendBackPlaneColor = System.Drawing.Color.Blue
        Me.OpcTrendControl1.Legend.DataCursor1LineColor = System.Drawing.Color.Blue
        Me.OpcTrendControl1.Legend.DataCursor2FillColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Legend.DataCursor2LegendBackPlaneColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Legend.DataCursor2LineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Legend.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.OpcTrendControl1.Legend.Position = OPCTrendControl.LegendPositionTypes.lptRight
        Me.OpcTrendControl1.Legend.RowsAndColumns = OPCTrendControl.LegendRowsAndColumnsTypes.lracAutoAdjust
        Me.OpcTrendControl1.Legend.TextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Limits.FlashColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Limits.FlashTextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Limits.FlashTextFont = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.OpcTrendControl1.Limits.FlashTextPositionOffset = 60.0!
        Me.OpcTrendControl1.Limits.FlashType = OPCTrendControl.ClassChartLimits.FlashTypes.ftText
        Me.OpcTrendControl1.Limits.HighLimitFillColor = System.Drawing.Color.Yellow
        Me.OpcTrendControl1.Limits.HighLimitLineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Limits.HighLimitLineStyle = OPCTrendControl.LineStyleTypes.ltsSolid
        Me.OpcTrendControl1.Limits.HighLimitLineStyleFactor = 1
        Me.OpcTrendControl1.Limits.HighLimitLineWidth = 1
        Me.OpcTrendControl1.Limits.HighLimitType = OPCTrendControl.LinePlaneTypes.lptLineAndPlane
        Me.OpcTrendControl1.Limits.HighLimitValue = 80.0
        Me.OpcTrendControl1.Limits.HighLimitVisible = False
        Me.OpcTrendControl1.Limits.LowLimitFillColor = System.Drawing.Color.Yellow
        Me.OpcTrendControl1.Limits.LowLimitLineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Limits.LowLimitLineStyle = OPCTrendControl.LineStyleTypes.ltsSolid
        Me.OpcTrendControl1.Limits.LowLimitLineStyleFactor = 1
        Me.OpcTrendControl1.Limits.LowLimitLineWidth = 1
        Me.OpcTrendControl1.Limits.LowLimitType = OPCTrendControl.LinePlaneTypes.lptLineAndPlane
        Me.OpcTrendControl1.Limits.LowLimitValue = 20.0
        Me.OpcTrendControl1.Limits.LowLimitVisible = False
        Me.OpcTrendControl1.Location = New System.Drawing.Point(0, 0)
        Me.OpcTrendControl1.LogTransactions = False
        Me.OpcTrendControl1.LogTransactionsPath = "C:\TrendControl.txt"
        Me.OpcTrendControl1.MissingDataAppearance.FillColor = System.Drawing.Color.LightGray
        Me.OpcTrendControl1.MissingDataAppearance.LineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.MissingDataAppearance.LineStyle = OPCTrendControl.LineStyleTypes.ltsDashed
        Me.OpcTrendControl1.MissingDataAppearance.LineStyleFactor = 3
        Me.OpcTrendControl1.MissingDataAppearance.LineWidth = 1
        Me.OpcTrendControl1.MissingDataAppearance.Type = OPCTrendControl.MissingDataAppearanceTypes.mdaLine
        Me.OpcTrendControl1.MissingDataAppearance.Values = OPCTrendControl.MissingDataValueTypes.mdvMidValue
        Me.OpcTrendControl1.ModifyMode = False
        Me.OpcTrendControl1.MultiLineMode = OPCTrendControl.MultiLineModeTypes.mlmIntegrated
        Me.OpcTrendControl1.Name = "OpcTrendControl1"
        Me.OpcTrendControl1.Pens = New OPCTrendControl.ClassPen() {ClassPen1, ClassPen2, ClassPen3}
        Me.OpcTrendControl1.RenderMode3D = False
        Me.OpcTrendControl1.Runtime = False
        Me.OpcTrendControl1.Size = New System.Drawing.Size(791, 500)
        Me.OpcTrendControl1.TabIndex = 48
        Me.OpcTrendControl1.Toolbar.CloseButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataCursor2ButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataCursorButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataGridButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataUnZoomButtonTooltip = "Data Unzoom"
        Me.OpcTrendControl1.Toolbar.DataUnZoomButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataViewPosition = OPCTrendControl.ToolbarPositionTypes.tptTop
        Me.OpcTrendControl1.Toolbar.DataViewToolbarVisible = True
        Me.OpcTrendControl1.Toolbar.DataZoomButtonVisible = True
        Me.OpcTrendControl1.Toolbar.EditButtonVisible = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonChartType = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonDataGrid = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonHeader = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonLegend = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonLimits = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonMargins = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonMissingAppearance = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonPens = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonToolbar = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonUpdateRates = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonView = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonWalls = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonXAxis = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonYAxis = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenu = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuDataCursor = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuDataCursor2 = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuDataGrid = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuFreeze = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuHistory = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuLoadData = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuLogIn = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuLogOff = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChart = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartDataGrid = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartHeader = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartLegend = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartLimits = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartMargins = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartMissingAppearance = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartPens = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartToolbar = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartType = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartUpdateRates = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartView = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartWalls = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartXAxis = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartYAxis = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuPropertiesHelp = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuSaveData = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuToolbar = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuToolbarHelp = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuUnFreeze = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuZoom = True
        Me.OpcTrendControl1.Toolbar.HistoryButtonVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarBackButtonVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarForwardButtonVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarVisibleAtRuntime = False
        Me.OpcTrendControl1.Toolbar.LoadDataButtonVisible = True
        Me.OpcTrendControl1.Toolbar.LogInButtonVisible = True
        Me.OpcTrendControl1.Toolbar.LogOffButtonVisible = True
        Me.OpcTrendControl1.Toolbar.Position = OPCTrendControl.ToolbarPositionTypes.tptTop
        Me.OpcTrendControl1.Toolbar.PrintButtonVisible = True
        Me.OpcTrendControl1.Toolbar.PrintShowDialog = False
        Me.OpcTrendControl1.Toolbar.SaveDataButtonVisible = True
        Me.OpcTrendControl1.Toolbar.Size = OPCTrendControl.ToolbarSizeTypes.tstSmall
        Me.OpcTrendControl1.Toolbar.StartRuntimeButtonVisible = True
        Me.OpcTrendControl1.Toolbar.StopRuntimeButtonVisible = True
        Me.OpcTrendControl1.Toolbar.View2DButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewLightingButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewMoveButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewOrthogonalButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewPerspectiveButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewRotateButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewZoomButtonVisible = True
        Me.OpcTrendControl1.Toolbar.Visible = True
        Me.OpcTrendControl1.Views.Lighting = OPCTrendControl.LightingTypes.On
        Me.OpcTrendControl1.Views.PerspectiveDepth = 20.0
        Me.OpcTrendControl1.Views.PerspectiveView = OPCTrendControl.PerspectiveViewTypes.ptsQuadratic
        Me.OpcTrendControl1.Views.ViewAxisDepthNumbers = False
        Me.OpcTrendControl1.Walls.BackWallColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Walls.FloorColor = System.Drawing.Color.Silver
        Me.OpcTrendControl1.Walls.FloorVisible = True
        Me.OpcTrendControl1.Walls.FrontWallColor = System.Drawing.Color.White
        Me.OpcTrendControl1.Walls.LeftWallColor = System.Drawing.Color.Silver
        Me.OpcTrendControl1.Walls.LeftWallVisible = True
        Me.OpcTrendControl1.Walls.RightWallColor = System.Drawing.Color.White
        Me.OpcTrendControl1.WatchDogRate = 10
        Me.OpcTrendControl1.XAxis.AxisType = OPCTrendControl.ClassXAxis.AxisTypes.xatScrollingTimeBased
        Me.OpcTrendControl1.XAxis.AxisXYPlotRangeHigh = 100.0
        Me.OpcTrendControl1.XAxis.AxisXYPlotRangeLow = 0.0
        Me.OpcTrendControl1.XAxis.DateTimeFormat = "HH:mm:ss"
        Me.OpcTrendControl1.XAxis.DateTimeHistorySelectionFormat = "MM/dd/yyyy HH:mm:ss"
        Me.OpcTrendControl1.XAxis.GridMajorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.XAxis.GridMajorStyle = OPCTrendControl.LineStyleTypes.ltsSolid
        Me.OpcTrendControl1.XAxis.GridMajorStyleFactor = 1
        Me.OpcTrendControl1.XAxis.GridMajorVisible = True
        Me.OpcTrendControl1.XAxis.GridMajorWidth = 1
        Me.OpcTrendControl1.XAxis.GridMinorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.XAxis.GridMinorStyle = OPCTrendControl.LineStyleTypes.ltsDotted
        Me.OpcTrendControl1.XAxis.GridMinorStyleFactor = 2
        Me.OpcTrendControl1.XAxis.GridMinorVisible = True
        Me.OpcTrendControl1.XAxis.GridMinorWidth = 1
        Me.OpcTrendControl1.XAxis.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcTrendControl1.XAxis.LabelLineColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.XAxis.LabelMajorTicks = 2
        Me.OpcTrendControl1.XAxis.LabelSubTicks = 3
        Me.OpcTrendControl1.XAxis.LabelTextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.XAxis.Visible = True
        Me.OpcTrendControl1.YAxis.BandColor = System.Drawing.Color.SkyBlue
        Me.OpcTrendControl1.YAxis.BandHighLimit = 60.0
        Me.OpcTrendControl1.YAxis.BandLowLimit = 40.0
        Me.OpcTrendControl1.YAxis.BandVisible = False
        Me.OpcTrendControl1.YAxis.GridMajorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.YAxis.GridMajorStyle = OPCTrendControl.LineStyleTypes.ltsSolid
        Me.OpcTrendControl1.YAxis.GridMajorStyleFactor = 1
        Me.OpcTrendControl1.YAxis.GridMajorVisible = True
        Me.OpcTrendControl1.YAxis.GridMajorWidth = 1
        Me.OpcTrendControl1.YAxis.GridMinorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.YAxis.GridMinorStyle = OPCTrendControl.LineStyleTypes.ltsDotted
        Me.OpcTrendControl1.YAxis.GridMinorStyleFactor = 2
        Me.OpcTrendControl1.YAxis.GridMinorVisible = True
        Me.OpcTrendControl1.YAxis.GridMinorWidth = 1
        Me.OpcTrendControl1.YAxis.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcTrendControl1.YAxis.LabelLineColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.YAxis.LabelMajorTicks = 5
        Me.OpcTrendControl1.YAxis.LabelSubTicks = 1
        Me.OpcTrendControl1.YAxis.LabelTextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.YAxis.RangeHigh = 100.0
        Me.OpcTrendControl1.YAxis.RangeLabelPenNumber = 0
        Me.OpcTrendControl1.YAxis.RangeLow = 0.0
        Me.OpcTrendControl1.YAxis.ScaleMode = OPCTrendControl.YAxisScaleModeTypes.smSeparate
        Me.OpcTrendControl1.YAxis.ScaleRangeRound = False
        Me.OpcTrendControl1.YAxis.ScaleType = OPCTrendControl.ScaleTypes.Linear
        Me.OpcTrendControl1.YAxis.StackedChartMarginPct = 5.0
        Me.OpcTrendControl1.YAxis.StackedChartMode = OPCTrendControl.StackedChartModeTypes.NotStacked
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode01 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode02 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode03 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode04 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode05 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode06 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode07 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode08 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode09 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode10 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode11 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode12 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode13 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode14 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode15 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode16 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode17 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode18 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode19 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode20 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode21 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode22 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode23 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode24 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode25 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode26 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode27 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode28 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode29 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode30 = OPCTrendControl.YAxisStackedScaleModeTypes.ssmSeparate
        Me.OpcTrendControl1.YAxis.ValueFormat = "0.00"
        Me.OpcTrendControl1.YAxis.Visible = True
        '
        'FormTrend
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PictureBoxOPCTrend)
        Me.Controls.Add(Me.OpcTrendControl1)
        Me.Controls.Add(Me.CheckBoxToolBar)
        Me.Controls.Add(Me.CheckBoxYAxis)
        Me.Controls.Add(Me.CheckBoxXAxis)
        Me.Controls.Add(Me.CheckBoxLegend)
        Me.Controls.Add(Me.CheckBoxWalls)
        Me.Controls.Add(Me.CheckBox3D)
        Me.Controls.Add(Me.CheckBoxLighting)
        Me.Controls.Add(Me.CheckBoxRandom)
        Me.Controls.Add(Me.CheckBoxSine)
        Me.Controls.Add(Me.CheckBoxRamp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTrend"
        Me.Text = "Trend"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCTrend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        AddHandler Me.CheckBoxLighting.CheckedChanged, AddressOf CheckBoxLighting_CheckedChanged
        AddHandler Me.CheckBox3D.CheckedChanged, AddressOf CheckBox3D_CheckedChanged
        AddHandler Me.CheckBoxWalls.CheckedChanged, AddressOf CheckBoxWalls_CheckedChanged
        AddHandler Me.CheckBoxRamp.CheckedChanged, AddressOf CheckBoxRamp_CheckedChanged
        AddHandler Me.CheckBoxSine.CheckedChanged, AddressOf CheckBoxSine_CheckedChanged
        AddHandler Me.CheckBoxRandom.CheckedChanged, AddressOf CheckBoxRandom_CheckedChanged
        AddHandler Me.CheckBoxXAxis.CheckedChanged, AddressOf CheckBoxXAxis_CheckedChanged
        AddHandler Me.CheckBoxYAxis.CheckedChanged, AddressOf CheckBoxYAxis_CheckedChanged
        AddHandler Me.CheckBoxLegend.CheckedChanged, AddressOf CheckBoxLegend_CheckedChanged
        AddHandler Me.CheckBoxToolBar.CheckedChanged, AddressOf CheckBoxToolBar_CheckedChanged

    End Sub
    Friend CheckBoxRamp As System.Windows.Forms.CheckBox
    Friend CheckBoxSine As System.Windows.Forms.CheckBox
    Friend CheckBoxRandom As System.Windows.Forms.CheckBox
    Friend CheckBoxLighting As System.Windows.Forms.CheckBox
    Friend CheckBox3D As System.Windows.Forms.CheckBox
    Friend CheckBoxWalls As System.Windows.Forms.CheckBox
    Friend CheckBoxLegend As System.Windows.Forms.CheckBox
    Friend CheckBoxXAxis As System.Windows.Forms.CheckBox
    Friend CheckBoxYAxis As System.Windows.Forms.CheckBox
    Friend CheckBoxToolBar As System.Windows.Forms.CheckBox
    Friend OpcTrendControl1 As OPCTrendControl.OPCTrendControl
    Friend PictureBoxOPCTrend As System.Windows.Forms.PictureBox
End Class
