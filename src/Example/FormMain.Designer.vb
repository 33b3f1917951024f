<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.OpcControlsNetworkNodes1 = New OPCControls.OPCControlsNetworkNodes(Me.components)
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.ToolStripTextBoxCurrentUser = New System.Windows.Forms.ToolStripTextBox()
        Me.OpcControlsLogin1 = New OPCControls.OPCControlsLogin(Me.components)
        Me.OpcGaugeNetworkNodes1 = New OPCGauge.OPCGaugeNetworkNodes(Me.components)
        Me.OpcGaugeLogin1 = New OPCGauge.OPCGaugeLogin(Me.components)
        Me.OpcSystemsDataLogin1 = New OPCSystemsDataConnector.OPCSystemsDataLogin(Me.components)
        Me.OpcSystemsDataNetworkNodes1 = New OPCSystemsDataConnector.OPCSystemsDataNetworkNodes(Me.components)
        Me.ToolStripMenuItemFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemTanks = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSymbols = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemTrend = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemAlarms = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemGauges = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemControls = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemButtons = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemTextBoxes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCheckBoxes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemRadioButtons = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemGroupBoxes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPictureBoxes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPanels = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemListBoxes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemComboBoxes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemHScrollBars = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemVScrollBars = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemTrackBars = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemStatusBars = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemReadValues = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemWriteValues = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDataLogging = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigure = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureGeneral = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureGroups = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureTags = New System.Windows.Forms.ToolStripMenuItem()
        Me.DriverInterfacesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureTrendPoints = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureDataLogging = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureAlarmLogging = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemAlarmNotification = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureRecipes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSecurity = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureCSVImportExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureOPC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemConfigureOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemNetworkNode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemLogIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemLogOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStripMain
        '
        Me.MenuStripMain.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemFile, Me.ToolStripMenuItemMenu, Me.ToolStripMenuItemControls, Me.ToolStripMenuItemData, Me.ToolStripMenuItemConfigure, Me.ToolStripMenuItemNetworkNode, Me.ToolStripMenuItemLogIn, Me.ToolStripMenuItemLogOff, Me.ToolStripTextBoxCurrentUser})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.Size = New System.Drawing.Size(792, 27)
        Me.MenuStripMain.TabIndex = 1
        Me.MenuStripMain.Text = "MenuStrip1"
        '
        'ToolStripTextBoxCurrentUser
        '
        Me.ToolStripTextBoxCurrentUser.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBoxCurrentUser.Name = "ToolStripTextBoxCurrentUser"
        Me.ToolStripTextBoxCurrentUser.ReadOnly = True
        Me.ToolStripTextBoxCurrentUser.Size = New System.Drawing.Size(100, 23)
        Me.ToolStripTextBoxCurrentUser.Visible = False
        '
        'ToolStripMenuItemFile
        '
        Me.ToolStripMenuItemFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemExit})
        Me.ToolStripMenuItemFile.Image = Global.Example.Properties.Resources.window
        Me.ToolStripMenuItemFile.Name = "ToolStripMenuItemFile"
        Me.ToolStripMenuItemFile.Size = New System.Drawing.Size(53, 23)
        Me.ToolStripMenuItemFile.Text = "&File"
        '
        'ToolStripMenuItemExit
        '
        Me.ToolStripMenuItemExit.Image = Global.Example.Properties.Resources.stop32
        Me.ToolStripMenuItemExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemExit.Name = "ToolStripMenuItemExit"
        Me.ToolStripMenuItemExit.Size = New System.Drawing.Size(108, 38)
        Me.ToolStripMenuItemExit.Text = "&Exit"
        '
        'ToolStripMenuItemMenu
        '
        Me.ToolStripMenuItemMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemTanks, Me.ToolStripMenuItemSymbols, Me.ToolStripMenuItemAll, Me.ToolStripMenuItemTrend, Me.ToolStripMenuItemAlarms, Me.ToolStripMenuItemGauges})
        Me.ToolStripMenuItemMenu.Image = Global.Example.Properties.Resources.Valve_green_16x16
        Me.ToolStripMenuItemMenu.Name = "ToolStripMenuItemMenu"
        Me.ToolStripMenuItemMenu.Size = New System.Drawing.Size(66, 23)
        Me.ToolStripMenuItemMenu.Text = "Menu"
        '
        'ToolStripMenuItemTanks
        '
        Me.ToolStripMenuItemTanks.Image = Global.Example.Properties.Resources.Tank_yellow_32x32
        Me.ToolStripMenuItemTanks.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemTanks.Name = "ToolStripMenuItemTanks"
        Me.ToolStripMenuItemTanks.Size = New System.Drawing.Size(135, 38)
        Me.ToolStripMenuItemTanks.Text = "Tanks"
        '
        'ToolStripMenuItemSymbols
        '
        Me.ToolStripMenuItemSymbols.Image = Global.Example.Properties.Resources.Valvegreen32
        Me.ToolStripMenuItemSymbols.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemSymbols.Name = "ToolStripMenuItemSymbols"
        Me.ToolStripMenuItemSymbols.Size = New System.Drawing.Size(135, 38)
        Me.ToolStripMenuItemSymbols.Text = "Symbols"
        '
        'ToolStripMenuItemAll
        '
        Me.ToolStripMenuItemAll.Image = Global.Example.Properties.Resources.window32
        Me.ToolStripMenuItemAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemAll.Name = "ToolStripMenuItemAll"
        Me.ToolStripMenuItemAll.Size = New System.Drawing.Size(135, 38)
        Me.ToolStripMenuItemAll.Text = "All"
        '
        'ToolStripMenuItemTrend
        '
        Me.ToolStripMenuItemTrend.Image = Global.Example.Properties.Resources.chart32
        Me.ToolStripMenuItemTrend.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemTrend.Name = "ToolStripMenuItemTrend"
        Me.ToolStripMenuItemTrend.Size = New System.Drawing.Size(135, 38)
        Me.ToolStripMenuItemTrend.Text = "Trend"
        '
        'ToolStripMenuItemAlarms
        '
        Me.ToolStripMenuItemAlarms.Image = Global.Example.Properties.Resources.timer32
        Me.ToolStripMenuItemAlarms.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemAlarms.Name = "ToolStripMenuItemAlarms"
        Me.ToolStripMenuItemAlarms.Size = New System.Drawing.Size(135, 38)
        Me.ToolStripMenuItemAlarms.Text = "Alarms"
        '
        'ToolStripMenuItemGauges
        '
        Me.ToolStripMenuItemGauges.Image = Global.Example.Properties.Resources.Gauge32
        Me.ToolStripMenuItemGauges.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemGauges.Name = "ToolStripMenuItemGauges"
        Me.ToolStripMenuItemGauges.Size = New System.Drawing.Size(135, 38)
        Me.ToolStripMenuItemGauges.Text = "Gauges"
        '
        'ToolStripMenuItemControls
        '
        Me.ToolStripMenuItemControls.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemLabels, Me.ToolStripMenuItemButtons, Me.ToolStripMenuItemTextBoxes, Me.ToolStripMenuItemCheckBoxes, Me.ToolStripMenuItemRadioButtons, Me.ToolStripMenuItemGroupBoxes, Me.ToolStripMenuItemPictureBoxes, Me.ToolStripMenuItemPanels, Me.ToolStripMenuItemListBoxes, Me.ToolStripMenuItemComboBoxes, Me.ToolStripMenuItemHScrollBars, Me.ToolStripMenuItemVScrollBars, Me.ToolStripMenuItemTrackBars, Me.ToolStripMenuItemStatusBars})
        Me.ToolStripMenuItemControls.Image = Global.Example.Properties.Resources.Label32
        Me.ToolStripMenuItemControls.Name = "ToolStripMenuItemControls"
        Me.ToolStripMenuItemControls.Size = New System.Drawing.Size(80, 23)
        Me.ToolStripMenuItemControls.Text = "Controls"
        '
        'ToolStripMenuItemLabels
        '
        Me.ToolStripMenuItemLabels.Image = Global.Example.Properties.Resources.Label32
        Me.ToolStripMenuItemLabels.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemLabels.Name = "ToolStripMenuItemLabels"
        Me.ToolStripMenuItemLabels.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemLabels.Text = "Labels"
        '
        'ToolStripMenuItemButtons
        '
        Me.ToolStripMenuItemButtons.Image = Global.Example.Properties.Resources.Button32
        Me.ToolStripMenuItemButtons.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemButtons.Name = "ToolStripMenuItemButtons"
        Me.ToolStripMenuItemButtons.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemButtons.Text = "Buttons"
        '
        'ToolStripMenuItemTextBoxes
        '
        Me.ToolStripMenuItemTextBoxes.Image = Global.Example.Properties.Resources.TextBox32
        Me.ToolStripMenuItemTextBoxes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemTextBoxes.Name = "ToolStripMenuItemTextBoxes"
        Me.ToolStripMenuItemTextBoxes.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemTextBoxes.Text = "TextBoxes"
        '
        'ToolStripMenuItemCheckBoxes
        '
        Me.ToolStripMenuItemCheckBoxes.Image = Global.Example.Properties.Resources.CheckBox32
        Me.ToolStripMenuItemCheckBoxes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemCheckBoxes.Name = "ToolStripMenuItemCheckBoxes"
        Me.ToolStripMenuItemCheckBoxes.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemCheckBoxes.Text = "CheckBoxes"
        '
        'ToolStripMenuItemRadioButtons
        '
        Me.ToolStripMenuItemRadioButtons.Image = Global.Example.Properties.Resources.RadioButton32
        Me.ToolStripMenuItemRadioButtons.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemRadioButtons.Name = "ToolStripMenuItemRadioButtons"
        Me.ToolStripMenuItemRadioButtons.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemRadioButtons.Text = "RadioButtons"
        '
        'ToolStripMenuItemGroupBoxes
        '
        Me.ToolStripMenuItemGroupBoxes.Image = Global.Example.Properties.Resources.GroupBox32
        Me.ToolStripMenuItemGroupBoxes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemGroupBoxes.Name = "ToolStripMenuItemGroupBoxes"
        Me.ToolStripMenuItemGroupBoxes.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemGroupBoxes.Text = "GroupBoxes"
        '
        'ToolStripMenuItemPictureBoxes
        '
        Me.ToolStripMenuItemPictureBoxes.Image = Global.Example.Properties.Resources.PictureBox32
        Me.ToolStripMenuItemPictureBoxes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemPictureBoxes.Name = "ToolStripMenuItemPictureBoxes"
        Me.ToolStripMenuItemPictureBoxes.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemPictureBoxes.Text = "PictureBoxes"
        '
        'ToolStripMenuItemPanels
        '
        Me.ToolStripMenuItemPanels.Image = Global.Example.Properties.Resources.Panel32
        Me.ToolStripMenuItemPanels.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemPanels.Name = "ToolStripMenuItemPanels"
        Me.ToolStripMenuItemPanels.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemPanels.Text = "Panels"
        '
        'ToolStripMenuItemListBoxes
        '
        Me.ToolStripMenuItemListBoxes.Image = Global.Example.Properties.Resources.ListBox32
        Me.ToolStripMenuItemListBoxes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemListBoxes.Name = "ToolStripMenuItemListBoxes"
        Me.ToolStripMenuItemListBoxes.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemListBoxes.Text = "ListBoxes"
        '
        'ToolStripMenuItemComboBoxes
        '
        Me.ToolStripMenuItemComboBoxes.Image = Global.Example.Properties.Resources.ComboBox32
        Me.ToolStripMenuItemComboBoxes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemComboBoxes.Name = "ToolStripMenuItemComboBoxes"
        Me.ToolStripMenuItemComboBoxes.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemComboBoxes.Text = "ComboBoxes"
        '
        'ToolStripMenuItemHScrollBars
        '
        Me.ToolStripMenuItemHScrollBars.Image = Global.Example.Properties.Resources.HScrollBar32
        Me.ToolStripMenuItemHScrollBars.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemHScrollBars.Name = "ToolStripMenuItemHScrollBars"
        Me.ToolStripMenuItemHScrollBars.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemHScrollBars.Text = "HScrollBars"
        '
        'ToolStripMenuItemVScrollBars
        '
        Me.ToolStripMenuItemVScrollBars.Image = Global.Example.Properties.Resources.VScrollBar32
        Me.ToolStripMenuItemVScrollBars.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemVScrollBars.Name = "ToolStripMenuItemVScrollBars"
        Me.ToolStripMenuItemVScrollBars.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemVScrollBars.Text = "VScrollBars"
        '
        'ToolStripMenuItemTrackBars
        '
        Me.ToolStripMenuItemTrackBars.Image = Global.Example.Properties.Resources.TrackBar32
        Me.ToolStripMenuItemTrackBars.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemTrackBars.Name = "ToolStripMenuItemTrackBars"
        Me.ToolStripMenuItemTrackBars.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemTrackBars.Text = "TrackBars"
        '
        'ToolStripMenuItemStatusBars
        '
        Me.ToolStripMenuItemStatusBars.Image = Global.Example.Properties.Resources.StatusBar32
        Me.ToolStripMenuItemStatusBars.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemStatusBars.Name = "ToolStripMenuItemStatusBars"
        Me.ToolStripMenuItemStatusBars.Size = New System.Drawing.Size(161, 38)
        Me.ToolStripMenuItemStatusBars.Text = "StatusBars"
        '
        'ToolStripMenuItemData
        '
        Me.ToolStripMenuItemData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemReadValues, Me.ToolStripMenuItemWriteValues, Me.ToolStripMenuItemDataLogging})
        Me.ToolStripMenuItemData.Image = Global.Example.Properties.Resources.Motor_a_yellow_16x16
        Me.ToolStripMenuItemData.Name = "ToolStripMenuItemData"
        Me.ToolStripMenuItemData.Size = New System.Drawing.Size(74, 23)
        Me.ToolStripMenuItemData.Text = "Data     "
        '
        'ToolStripMenuItemReadValues
        '
        Me.ToolStripMenuItemReadValues.Image = Global.Example.Properties.Resources.ReadValues32
        Me.ToolStripMenuItemReadValues.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemReadValues.Name = "ToolStripMenuItemReadValues"
        Me.ToolStripMenuItemReadValues.Size = New System.Drawing.Size(155, 38)
        Me.ToolStripMenuItemReadValues.Text = "Read Values"
        '
        'ToolStripMenuItemWriteValues
        '
        Me.ToolStripMenuItemWriteValues.Image = Global.Example.Properties.Resources.WriteValues32
        Me.ToolStripMenuItemWriteValues.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemWriteValues.Name = "ToolStripMenuItemWriteValues"
        Me.ToolStripMenuItemWriteValues.Size = New System.Drawing.Size(155, 38)
        Me.ToolStripMenuItemWriteValues.Text = "Write Values"
        '
        'ToolStripMenuItemDataLogging
        '
        Me.ToolStripMenuItemDataLogging.Image = Global.Example.Properties.Resources.DB32
        Me.ToolStripMenuItemDataLogging.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemDataLogging.Name = "ToolStripMenuItemDataLogging"
        Me.ToolStripMenuItemDataLogging.Size = New System.Drawing.Size(155, 38)
        Me.ToolStripMenuItemDataLogging.Text = "Logging"
        '
        'ToolStripMenuItemConfigure
        '
        Me.ToolStripMenuItemConfigure.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemConfigureGeneral, Me.ToolStripMenuItemConfigureGroups, Me.ToolStripMenuItemConfigureTags, Me.DriverInterfacesToolStripMenuItem, Me.ToolStripMenuItemConfigureTrendPoints, Me.ToolStripMenuItemConfigureDataLogging, Me.ToolStripMenuItemConfigureAlarmLogging, Me.ToolStripMenuItemAlarmNotification, Me.ToolStripMenuItemConfigureRecipes, Me.ToolStripMenuItemConfigureReports, Me.ToolStripMenuItemSecurity, Me.ToolStripMenuItemConfigureCSVImportExport, Me.ToolStripMenuItemConfigureOPC, Me.ToolStripMenuItemConfigureOptions, Me.SystemErrorsToolStripMenuItem})
        Me.ToolStripMenuItemConfigure.Image = Global.Example.Properties.Resources.tools_16
        Me.ToolStripMenuItemConfigure.Name = "ToolStripMenuItemConfigure"
        Me.ToolStripMenuItemConfigure.Size = New System.Drawing.Size(88, 23)
        Me.ToolStripMenuItemConfigure.Text = "Configure"
        '
        'ToolStripMenuItemConfigureGeneral
        '
        Me.ToolStripMenuItemConfigureGeneral.Image = Global.Example.Properties.Resources.General32
        Me.ToolStripMenuItemConfigureGeneral.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureGeneral.Name = "ToolStripMenuItemConfigureGeneral"
        Me.ToolStripMenuItemConfigureGeneral.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureGeneral.Text = "General"
        '
        'ToolStripMenuItemConfigureGroups
        '
        Me.ToolStripMenuItemConfigureGroups.Image = Global.Example.Properties.Resources.foldr32
        Me.ToolStripMenuItemConfigureGroups.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureGroups.Name = "ToolStripMenuItemConfigureGroups"
        Me.ToolStripMenuItemConfigureGroups.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureGroups.Text = "Groups"
        '
        'ToolStripMenuItemConfigureTags
        '
        Me.ToolStripMenuItemConfigureTags.Image = Global.Example.Properties.Resources.folder32
        Me.ToolStripMenuItemConfigureTags.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureTags.Name = "ToolStripMenuItemConfigureTags"
        Me.ToolStripMenuItemConfigureTags.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureTags.Text = "Tags"
        '
        'DriverInterfacesToolStripMenuItem
        '
        Me.DriverInterfacesToolStripMenuItem.Image = Global.Example.Properties.Resources.connect
        Me.DriverInterfacesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DriverInterfacesToolStripMenuItem.Name = "DriverInterfacesToolStripMenuItem"
        Me.DriverInterfacesToolStripMenuItem.Size = New System.Drawing.Size(194, 38)
        Me.DriverInterfacesToolStripMenuItem.Text = "Driver Interfaces"
        '
        'ToolStripMenuItemConfigureTrendPoints
        '
        Me.ToolStripMenuItemConfigureTrendPoints.Image = Global.Example.Properties.Resources.chart32
        Me.ToolStripMenuItemConfigureTrendPoints.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureTrendPoints.Name = "ToolStripMenuItemConfigureTrendPoints"
        Me.ToolStripMenuItemConfigureTrendPoints.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureTrendPoints.Text = "Trend Points"
        '
        'ToolStripMenuItemConfigureDataLogging
        '
        Me.ToolStripMenuItemConfigureDataLogging.Image = Global.Example.Properties.Resources.DB32
        Me.ToolStripMenuItemConfigureDataLogging.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureDataLogging.Name = "ToolStripMenuItemConfigureDataLogging"
        Me.ToolStripMenuItemConfigureDataLogging.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureDataLogging.Text = "Data Logging"
        '
        'ToolStripMenuItemConfigureAlarmLogging
        '
        Me.ToolStripMenuItemConfigureAlarmLogging.Image = Global.Example.Properties.Resources.AlarmLog32
        Me.ToolStripMenuItemConfigureAlarmLogging.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureAlarmLogging.Name = "ToolStripMenuItemConfigureAlarmLogging"
        Me.ToolStripMenuItemConfigureAlarmLogging.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureAlarmLogging.Text = "Alarm Logging"
        '
        'ToolStripMenuItemAlarmNotification
        '
        Me.ToolStripMenuItemAlarmNotification.Image = Global.Example.Properties.Resources.timer_32
        Me.ToolStripMenuItemAlarmNotification.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemAlarmNotification.Name = "ToolStripMenuItemAlarmNotification"
        Me.ToolStripMenuItemAlarmNotification.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemAlarmNotification.Text = "Alarm Notification"
        '
        'ToolStripMenuItemConfigureRecipes
        '
        Me.ToolStripMenuItemConfigureRecipes.Image = Global.Example.Properties.Resources.Recipe32
        Me.ToolStripMenuItemConfigureRecipes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureRecipes.Name = "ToolStripMenuItemConfigureRecipes"
        Me.ToolStripMenuItemConfigureRecipes.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureRecipes.Text = "Recipes"
        '
        'ToolStripMenuItemConfigureReports
        '
        Me.ToolStripMenuItemConfigureReports.Image = Global.Example.Properties.Resources.fileedit32
        Me.ToolStripMenuItemConfigureReports.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureReports.Name = "ToolStripMenuItemConfigureReports"
        Me.ToolStripMenuItemConfigureReports.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureReports.Text = "Reports"
        '
        'ToolStripMenuItemSecurity
        '
        Me.ToolStripMenuItemSecurity.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemSecurity.Name = "ToolStripMenuItemSecurity"
        Me.ToolStripMenuItemSecurity.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemSecurity.Text = "Security"
        '
        'ToolStripMenuItemConfigureCSVImportExport
        '
        Me.ToolStripMenuItemConfigureCSVImportExport.Image = Global.Example.Properties.Resources.fileup32
        Me.ToolStripMenuItemConfigureCSVImportExport.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureCSVImportExport.Name = "ToolStripMenuItemConfigureCSVImportExport"
        Me.ToolStripMenuItemConfigureCSVImportExport.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureCSVImportExport.Text = "CSV Import / Export"
        '
        'ToolStripMenuItemConfigureOPC
        '
        Me.ToolStripMenuItemConfigureOPC.Image = Global.Example.Properties.Resources.OPC32
        Me.ToolStripMenuItemConfigureOPC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureOPC.Name = "ToolStripMenuItemConfigureOPC"
        Me.ToolStripMenuItemConfigureOPC.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureOPC.Text = "OPC"
        '
        'ToolStripMenuItemConfigureOptions
        '
        Me.ToolStripMenuItemConfigureOptions.Image = Global.Example.Properties.Resources.Options32
        Me.ToolStripMenuItemConfigureOptions.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItemConfigureOptions.Name = "ToolStripMenuItemConfigureOptions"
        Me.ToolStripMenuItemConfigureOptions.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItemConfigureOptions.Text = "Options"
        '
        'SystemErrorsToolStripMenuItem
        '
        Me.SystemErrorsToolStripMenuItem.Image = Global.Example.Properties.Resources.triang_red32
        Me.SystemErrorsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SystemErrorsToolStripMenuItem.Name = "SystemErrorsToolStripMenuItem"
        Me.SystemErrorsToolStripMenuItem.Size = New System.Drawing.Size(194, 38)
        Me.SystemErrorsToolStripMenuItem.Text = "System Errors"
        '
        'ToolStripMenuItemNetworkNode
        '
        Me.ToolStripMenuItemNetworkNode.Image = Global.Example.Properties.Resources.www2
        Me.ToolStripMenuItemNetworkNode.Name = "ToolStripMenuItemNetworkNode"
        Me.ToolStripMenuItemNetworkNode.Size = New System.Drawing.Size(112, 23)
        Me.ToolStripMenuItemNetworkNode.Text = "Network Node"
        '
        'ToolStripMenuItemLogIn
        '
        Me.ToolStripMenuItemLogIn.Image = Global.Example.Properties.Resources.user_blue
        Me.ToolStripMenuItemLogIn.Name = "ToolStripMenuItemLogIn"
        Me.ToolStripMenuItemLogIn.Size = New System.Drawing.Size(68, 23)
        Me.ToolStripMenuItemLogIn.Text = "Log In"
        '
        'ToolStripMenuItemLogOff
        '
        Me.ToolStripMenuItemLogOff.Image = Global.Example.Properties.Resources.user
        Me.ToolStripMenuItemLogOff.Name = "ToolStripMenuItemLogOff"
        Me.ToolStripMenuItemLogOff.Size = New System.Drawing.Size(75, 23)
        Me.ToolStripMenuItemLogOff.Text = "Log Off"
        Me.ToolStripMenuItemLogOff.Visible = False
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.MenuStripMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStripMain
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FormMain"
        Me.Text = "OPC Systems.NET Example"
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItemFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSymbols As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemTrend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAlarms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureGeneral As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureGroups As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureTags As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureTrendPoints As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureDataLogging As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureAlarmLogging As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureRecipes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureCSVImportExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureOPC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemConfigureOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemLogIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemLogOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBoxCurrentUser As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents OpcControlsLogin1 As OPCControls.OPCControlsLogin
    Friend WithEvents ToolStripMenuItemAlarmNotification As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemControls As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemLabels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemButtons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemTextBoxes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCheckBoxes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemRadioButtons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemGroupBoxes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPictureBoxes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPanels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemListBoxes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemComboBoxes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemHScrollBars As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemVScrollBars As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemTrackBars As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemStatusBars As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemReadValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemWriteValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSecurity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemNetworkNode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemGauges As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcGaugeNetworkNodes1 As OPCGauge.OPCGaugeNetworkNodes
    Friend WithEvents OpcGaugeLogin1 As OPCGauge.OPCGaugeLogin
    Friend WithEvents ToolStripMenuItemTanks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDataLogging As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemErrorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcSystemsDataLogin1 As OPCSystemsDataConnector.OPCSystemsDataLogin
    Friend WithEvents OpcSystemsDataNetworkNodes1 As OPCSystemsDataConnector.OPCSystemsDataNetworkNodes
    Friend WithEvents DriverInterfacesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcControlsNetworkNodes1 As OPCControls.OPCControlsNetworkNodes

End Class
