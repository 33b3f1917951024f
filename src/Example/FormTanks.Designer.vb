<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTanks
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTanks))
        Me.PictureBoxTanks = New System.Windows.Forms.PictureBox()
        Me.ImageListPump = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPump = New OPCControls.OPCControlsButton()
        Me.ImageListTank1Fill = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonTank1FillValve = New OPCControls.OPCControlsButton()
        Me.ImageListTank1Drain = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonTank1DrainValve = New OPCControls.OPCControlsButton()
        Me.ImageListTank2Fill = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButton1 = New OPCControls.OPCControlsButton()
        Me.ImageListTank2Drain = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButton2 = New OPCControls.OPCControlsButton()
        Me.OpcControlsLabelTank1Level = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelTank2Level = New OPCControls.OPCControlsLabel()
        Me.OpcAlarmControl1 = New OPCAlarmControl.OPCAlarmControl()
        CType(Me.PictureBoxTanks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxTanks
        '
        Me.PictureBoxTanks.Image = Global.Example.Properties.Resources.OPCSystemsDemo
        Me.PictureBoxTanks.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxTanks.Name = "PictureBoxTanks"
        Me.PictureBoxTanks.Size = New System.Drawing.Size(800, 600)
        Me.PictureBoxTanks.TabIndex = 0
        Me.PictureBoxTanks.TabStop = False
        '
        'ImageListPump
        '
        Me.ImageListPump.ImageStream = CType(resources.GetObject("ImageListPump.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump.Images.SetKeyName(0, "PumpRed.jpg")
        Me.ImageListPump.Images.SetKeyName(1, "PumpGreen.jpg")
        Me.ImageListPump.Images.SetKeyName(2, "PumpYellow.jpg")
        '
        'OpcControlsButtonPump
        '
        Me.OpcControlsButtonPump.ImageIndex = 0
        Me.OpcControlsButtonPump.ImageIndexOPCSystems_Tag = "Tanks.Pump.Value"
        Me.OpcControlsButtonPump.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonPump.ImageList = Me.ImageListPump
        Me.OpcControlsButtonPump.Location = New System.Drawing.Point(364, 345)
        Me.OpcControlsButtonPump.Name = "OpcControlsButtonPump"
        Me.OpcControlsButtonPump.SetValueOPCSystems = True
        Me.OpcControlsButtonPump.SetValueOPCSystems_Tag = "Tanks.Pump.Value"
        Me.OpcControlsButtonPump.Size = New System.Drawing.Size(84, 108)
        Me.OpcControlsButtonPump.TabIndex = 1
        Me.OpcControlsButtonPump.UseVisualStyleBackColor = True
        '
        'ImageListTank1Fill
        '
        Me.ImageListTank1Fill.ImageStream = CType(resources.GetObject("ImageListTank1Fill.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTank1Fill.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTank1Fill.Images.SetKeyName(0, "Tank1InletValveRed.jpg")
        Me.ImageListTank1Fill.Images.SetKeyName(1, "Tank1InletValveGreen.jpg")
        Me.ImageListTank1Fill.Images.SetKeyName(2, "Tank1InletValveYellow.jpg")
        '
        'OpcControlsButtonTank1FillValve
        '
        Me.OpcControlsButtonTank1FillValve.ImageIndex = 0
        Me.OpcControlsButtonTank1FillValve.ImageIndexOPCSystems_Tag = "Tanks.Tank 1.Fill Valve.Value"
        Me.OpcControlsButtonTank1FillValve.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonTank1FillValve.ImageList = Me.ImageListTank1Fill
        Me.OpcControlsButtonTank1FillValve.Location = New System.Drawing.Point(315, 264)
        Me.OpcControlsButtonTank1FillValve.Name = "OpcControlsButtonTank1FillValve"
        Me.OpcControlsButtonTank1FillValve.SetValueOPCSystems = True
        Me.OpcControlsButtonTank1FillValve.SetValueOPCSystems_Tag = "Tanks.Tank 1.Fill Valve.Value"
        Me.OpcControlsButtonTank1FillValve.Size = New System.Drawing.Size(39, 51)
        Me.OpcControlsButtonTank1FillValve.TabIndex = 2
        Me.OpcControlsButtonTank1FillValve.UseVisualStyleBackColor = True
        '
        'ImageListTank1Drain
        '
        Me.ImageListTank1Drain.ImageStream = CType(resources.GetObject("ImageListTank1Drain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTank1Drain.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTank1Drain.Images.SetKeyName(0, "Tank1DischargeValveRed.jpg")
        Me.ImageListTank1Drain.Images.SetKeyName(1, "Tank1DischargeValveGreen.jpg")
        Me.ImageListTank1Drain.Images.SetKeyName(2, "Tank1DischargeValveYellow.jpg")
        '
        'OpcControlsButtonTank1DrainValve
        '
        Me.OpcControlsButtonTank1DrainValve.ImageIndex = 0
        Me.OpcControlsButtonTank1DrainValve.ImageIndexOPCSystems_Tag = "Tanks.Tank 1.Drain Valve.Value"
        Me.OpcControlsButtonTank1DrainValve.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonTank1DrainValve.ImageList = Me.ImageListTank1Drain
        Me.OpcControlsButtonTank1DrainValve.Location = New System.Drawing.Point(105, 324)
        Me.OpcControlsButtonTank1DrainValve.Name = "OpcControlsButtonTank1DrainValve"
        Me.OpcControlsButtonTank1DrainValve.SetValueOPCSystems = True
        Me.OpcControlsButtonTank1DrainValve.SetValueOPCSystems_Tag = "Tanks.Tank 1.Drain Valve.Value"
        Me.OpcControlsButtonTank1DrainValve.Size = New System.Drawing.Size(30, 39)
        Me.OpcControlsButtonTank1DrainValve.TabIndex = 3
        Me.OpcControlsButtonTank1DrainValve.UseVisualStyleBackColor = True
        '
        'ImageListTank2Fill
        '
        Me.ImageListTank2Fill.ImageStream = CType(resources.GetObject("ImageListTank2Fill.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTank2Fill.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTank2Fill.Images.SetKeyName(0, "Tank2InletValveRed.jpg")
        Me.ImageListTank2Fill.Images.SetKeyName(1, "Tank2InletValveGreen.jpg")
        Me.ImageListTank2Fill.Images.SetKeyName(2, "Tank2InletValveYellow.jpg")
        '
        'OpcControlsButton1
        '
        Me.OpcControlsButton1.ImageIndex = 0
        Me.OpcControlsButton1.ImageIndexOPCSystems_Tag = "Tanks.Tank 2.Fill Valve.Value"
        Me.OpcControlsButton1.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButton1.ImageList = Me.ImageListTank2Fill
        Me.OpcControlsButton1.Location = New System.Drawing.Point(420, 276)
        Me.OpcControlsButton1.Name = "OpcControlsButton1"
        Me.OpcControlsButton1.SetValueOPCSystems = True
        Me.OpcControlsButton1.SetValueOPCSystems_Tag = "Tanks.Tank 2.Fill Valve.Value"
        Me.OpcControlsButton1.Size = New System.Drawing.Size(45, 56)
        Me.OpcControlsButton1.TabIndex = 4
        Me.OpcControlsButton1.UseVisualStyleBackColor = True
        '
        'ImageListTank2Drain
        '
        Me.ImageListTank2Drain.ImageStream = CType(resources.GetObject("ImageListTank2Drain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTank2Drain.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTank2Drain.Images.SetKeyName(0, "Tank2DischargeValveRed.jpg")
        Me.ImageListTank2Drain.Images.SetKeyName(1, "Tank2DischargeValveGreen.jpg")
        Me.ImageListTank2Drain.Images.SetKeyName(2, "Tank2DischargeValveYellow.jpg")
        '
        'OpcControlsButton2
        '
        Me.OpcControlsButton2.ImageIndex = 0
        Me.OpcControlsButton2.ImageIndexOPCSystems_Tag = "Tanks.Tank 2.Drain Valve.Value"
        Me.OpcControlsButton2.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButton2.ImageList = Me.ImageListTank2Drain
        Me.OpcControlsButton2.Location = New System.Drawing.Point(681, 418)
        Me.OpcControlsButton2.Name = "OpcControlsButton2"
        Me.OpcControlsButton2.SetValueOPCSystems = True
        Me.OpcControlsButton2.SetValueOPCSystems_Tag = "Tanks.Tank 2.Drain Valve.Value"
        Me.OpcControlsButton2.Size = New System.Drawing.Size(44, 47)
        Me.OpcControlsButton2.TabIndex = 5
        Me.OpcControlsButton2.UseVisualStyleBackColor = True
        '
        'OpcControlsLabelTank1Level
        '
        Me.OpcControlsLabelTank1Level.AutoSize = True
        Me.OpcControlsLabelTank1Level.BackColor = System.Drawing.Color.Black
        Me.OpcControlsLabelTank1Level.BackColorOPCSystems_Tag = "Tanks.Tank 1.Level.AlarmStatusHighHigh"
        Me.OpcControlsLabelTank1Level.BackColorOPCSystemsBadQualityColor = System.Drawing.Color.Gold
        Me.OpcControlsLabelTank1Level.BackColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsLabelTank1Level.BackColorOPCSystemsTrue = System.Drawing.Color.Red
        Me.OpcControlsLabelTank1Level.BackColorV02OPCSystems_Tag = "Tanks.Tank 1.Level.AlarmStatusHigh"
        Me.OpcControlsLabelTank1Level.BackColorV02OPCSystemsTrue = System.Drawing.Color.DarkRed
        Me.OpcControlsLabelTank1Level.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelTank1Level.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabelTank1Level.Location = New System.Drawing.Point(143, 279)
        Me.OpcControlsLabelTank1Level.Location_Y_OPCSystems_Tag = "Tanks.Tank 1.Level.Value"
        Me.OpcControlsLabelTank1Level.Location_Y_OPCSystemsBadQualityPosition = 279
        Me.OpcControlsLabelTank1Level.Location_Y_OPCSystemsGain = -17.8R
        Me.OpcControlsLabelTank1Level.Location_Y_OPCSystemsOffset = 279
        Me.OpcControlsLabelTank1Level.Name = "OpcControlsLabelTank1Level"
        Me.OpcControlsLabelTank1Level.Size = New System.Drawing.Size(72, 20)
        Me.OpcControlsLabelTank1Level.TabIndex = 6
        Me.OpcControlsLabelTank1Level.Text = "0.000 Ft."
        Me.OpcControlsLabelTank1Level.TextOPCSystems_Tag = "Tanks.Tank 1.Level.Value"
        Me.OpcControlsLabelTank1Level.TextOPCSystemsFormatFloat = "0.000 Ft."
        '
        'OpcControlsLabelTank2Level
        '
        Me.OpcControlsLabelTank2Level.AutoSize = True
        Me.OpcControlsLabelTank2Level.BackColor = System.Drawing.Color.Black
        Me.OpcControlsLabelTank2Level.BackColorOPCSystems_Tag = "Tanks.Tank 2.Level.AlarmStatusHighHigh"
        Me.OpcControlsLabelTank2Level.BackColorOPCSystemsBadQualityColor = System.Drawing.Color.Gold
        Me.OpcControlsLabelTank2Level.BackColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsLabelTank2Level.BackColorOPCSystemsTrue = System.Drawing.Color.Red
        Me.OpcControlsLabelTank2Level.BackColorV02OPCSystems_Tag = "Tanks.Tank 2.Level.AlarmStatusHigh"
        Me.OpcControlsLabelTank2Level.BackColorV02OPCSystemsTrue = System.Drawing.Color.DarkRed
        Me.OpcControlsLabelTank2Level.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelTank2Level.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabelTank2Level.Location = New System.Drawing.Point(596, 332)
        Me.OpcControlsLabelTank2Level.Location_Y_OPCSystems_Tag = "Tanks.Tank 2.Level.Value"
        Me.OpcControlsLabelTank2Level.Location_Y_OPCSystemsBadQualityPosition = 332
        Me.OpcControlsLabelTank2Level.Location_Y_OPCSystemsGain = -19.4R
        Me.OpcControlsLabelTank2Level.Location_Y_OPCSystemsOffset = 332
        Me.OpcControlsLabelTank2Level.Name = "OpcControlsLabelTank2Level"
        Me.OpcControlsLabelTank2Level.Size = New System.Drawing.Size(72, 20)
        Me.OpcControlsLabelTank2Level.TabIndex = 7
        Me.OpcControlsLabelTank2Level.Text = "0.000 Ft."
        Me.OpcControlsLabelTank2Level.TextOPCSystems_Tag = "Tanks.Tank 2.Level.Value"
        Me.OpcControlsLabelTank2Level.TextOPCSystemsFormatFloat = "0.000 Ft."
        '
        'OpcAlarmControl1
        '
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.BackgroundColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.GroupingBackColor = System.Drawing.Color.RoyalBlue
        Me.OpcAlarmControl1.AlarmColors.GroupingText = "Drag column headers here to create groups"
        Me.OpcAlarmControl1.AlarmColors.HeadingBackColor = System.Drawing.Color.LightGray
        Me.OpcAlarmControl1.AlarmColors.HeadingForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventBackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventBackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColumns.AckedDateTimeVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AckedDateTimeWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.AckedUserVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AckedUserWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.AckedVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AckedWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.ActiveVisible = True
        Me.OpcAlarmControl1.AlarmColumns.ActiveWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.AlarmDateTimeVisible = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmDateTimeWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.AlarmIDIncludeNetworkNode = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmIDVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AlarmIDWidth = 300
        Me.OpcAlarmControl1.AlarmColumns.AlarmValueVisible = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmValueWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.ClearedDateTimeVisible = False
        Me.OpcAlarmControl1.AlarmColumns.ClearedDateTimeWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.ClearedValueVisible = False
        Me.OpcAlarmControl1.AlarmColumns.ClearedValueWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.DateTimeFormat = "MM/dd/yyyy HH:mm:ss"
        Me.OpcAlarmControl1.AlarmColumns.DateTimeHistorySelectionFormat = "MM/dd/yyyy HH:mm:ss"
        Me.OpcAlarmControl1.AlarmColumns.DurationVisible = False
        Me.OpcAlarmControl1.AlarmColumns.DurationWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.GroupVisible = True
        Me.OpcAlarmControl1.AlarmColumns.GroupWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.NetworkNodeVisible = False
        Me.OpcAlarmControl1.AlarmColumns.NetworkNodeWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.PriorityVisible = True
        Me.OpcAlarmControl1.AlarmColumns.PriorityWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.SortColumn1 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.SortAlarmDateTime
        Me.OpcAlarmControl1.AlarmColumns.SortColumn1Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.SortOrderDecending
        Me.OpcAlarmControl1.AlarmColumns.SortColumn2 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.SortNone
        Me.OpcAlarmControl1.AlarmColumns.SortColumn2Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.SortOrderDecending
        Me.OpcAlarmControl1.AlarmColumns.SortColumn3 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.SortNone
        Me.OpcAlarmControl1.AlarmColumns.SortColumn3Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.SortOrderDecending
        Me.OpcAlarmControl1.AlarmColumns.TextVisible = True
        Me.OpcAlarmControl1.AlarmColumns.TextWidth = 300
        Me.OpcAlarmControl1.AlarmColumns.TimeDelayVisible = False
        Me.OpcAlarmControl1.AlarmColumns.TimeDelayWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.TypeVisible = True
        Me.OpcAlarmControl1.AlarmColumns.TypeWidth = 80
        Me.OpcAlarmControl1.AlarmFilter.AlarmActive = True
        Me.OpcAlarmControl1.AlarmFilter.AlarmActiveAcked = True
        Me.OpcAlarmControl1.AlarmFilter.AlarmNotActive = True
        Me.OpcAlarmControl1.AlarmFilter.AlarmNotActiveAcked = False
        Me.OpcAlarmControl1.AlarmFilter.Groups = New String() {"Tanks"}
        Me.OpcAlarmControl1.AlarmFilter.IncludeDigital = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeHigh = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeHighHigh = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeLow = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeLowLow = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeOPC = False
        Me.OpcAlarmControl1.AlarmFilter.IncludeOperatorEvents = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeROC = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeSystem = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeTagClient = False
        Me.OpcAlarmControl1.AlarmFilter.IncludeTagEvents = True
        Me.OpcAlarmControl1.AlarmFilter.MaximumPriority = 1000000
        Me.OpcAlarmControl1.AlarmFilter.MinimumPriority = 0
        Me.OpcAlarmControl1.AlarmFilter.WPFAlarmFilterGroups = CType(resources.GetObject("resource.WPFAlarmFilterGroups"), System.Collections.Generic.List(Of OPCAlarmControl.ClassAlarmFilterGroup))
        Me.OpcAlarmControl1.AlarmFonts.ActiveAckedFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.NotActiveAckedFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.NotActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.OperatorEventFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.TagEventFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmGrouping = False
        Me.OpcAlarmControl1.AlarmGroupingColumns = Nothing
        Me.OpcAlarmControl1.AlarmNetworkNodes = New String() {"localhost"}
        Me.OpcAlarmControl1.AlarmRows.DisableAlarmAckOnDoubleClick = False
        Me.OpcAlarmControl1.AlarmRows.RowHeight = 20
        Me.OpcAlarmControl1.AlarmToolbar.AckAllButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.AckButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.CloseButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.EditButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.EnableRuntimeMenu = True
        Me.OpcAlarmControl1.AlarmToolbar.GroupingButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.HistoryButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.LogInButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.LogOffButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.Position = OPCAlarmControl.ToolbarPositionTypes.ToolbarTop
        Me.OpcAlarmControl1.AlarmToolbar.Size = OPCAlarmControl.ToolbarSizeTypes.ToolbarSmall
        Me.OpcAlarmControl1.AlarmToolbar.StartRuntimeButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.StopRuntimeButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.Visible = False
        Me.OpcAlarmControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcAlarmControl1.AutoRuntime = True
        Me.OpcAlarmControl1.ConfigurationFile = Nothing
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryEnable = False
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryFields = New OPCAlarmControl.ClassCustomHistoryField(-1) {}
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryIncludeDateTime = True
        Me.OpcAlarmControl1.Location = New System.Drawing.Point(0, 469)
        Me.OpcAlarmControl1.LogTransactions = False
        Me.OpcAlarmControl1.LogTransactionsPath = "C:\AlarmControl.txt"
        Me.OpcAlarmControl1.ModifyMode = False
        Me.OpcAlarmControl1.Name = "OpcAlarmControl1"
        Me.OpcAlarmControl1.Runtime = False
        Me.OpcAlarmControl1.Size = New System.Drawing.Size(790, 95)
        Me.OpcAlarmControl1.TabIndex = 8
        Me.OpcAlarmControl1.WatchDogRate = 5
        Me.OpcAlarmControl1.WPFAlarmNetworkNodes = CType(resources.GetObject("OpcAlarmControl1.WPFAlarmNetworkNodes"), System.Collections.Generic.List(Of OPCAlarmControl.ClassAlarmNetworkNode))
        '
        'FormTanks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.OpcAlarmControl1)
        Me.Controls.Add(Me.OpcControlsLabelTank2Level)
        Me.Controls.Add(Me.OpcControlsLabelTank1Level)
        Me.Controls.Add(Me.OpcControlsButton2)
        Me.Controls.Add(Me.OpcControlsButton1)
        Me.Controls.Add(Me.OpcControlsButtonTank1DrainValve)
        Me.Controls.Add(Me.OpcControlsButtonTank1FillValve)
        Me.Controls.Add(Me.OpcControlsButtonPump)
        Me.Controls.Add(Me.PictureBoxTanks)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTanks"
        Me.Text = "Tanks"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxTanks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend PictureBoxTanks As System.Windows.Forms.PictureBox
    Friend ImageListPump As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPump As OPCControls.OPCControlsButton
    Friend ImageListTank1Fill As System.Windows.Forms.ImageList
    Friend OpcControlsButtonTank1FillValve As OPCControls.OPCControlsButton
    Friend ImageListTank1Drain As System.Windows.Forms.ImageList
    Friend OpcControlsButtonTank1DrainValve As OPCControls.OPCControlsButton
    Friend ImageListTank2Fill As System.Windows.Forms.ImageList
    Friend OpcControlsButton1 As OPCControls.OPCControlsButton
    Friend ImageListTank2Drain As System.Windows.Forms.ImageList
    Friend OpcControlsButton2 As OPCControls.OPCControlsButton
    Friend OpcControlsLabelTank1Level As OPCControls.OPCControlsLabel
    Friend OpcControlsLabelTank2Level As OPCControls.OPCControlsLabel
    Friend OpcAlarmControl1 As OPCAlarmControl.OPCAlarmControl
End Class
