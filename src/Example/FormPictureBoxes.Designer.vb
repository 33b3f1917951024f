<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPictureBoxes
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend OpcControlsPictureBoxBackColor As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBoxVisibleOn As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBoxVisibleOff As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBoxEnabledOn As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBoxEnabledOff As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBoxEnabledPump As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBoxMoveH As OPCControls.OPCControlsPictureBox
	Friend OpcControlsPictureBox1 As OPCControls.OPCControlsPictureBox
    Friend ImageListButton As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend OpcControlsPictureBoxResizeBothStretchRamp As OPCControls.OPCControlsPictureBox
    Friend OpcControlsPictureBoxResizeVStrecthRamp As OPCControls.OPCControlsPictureBox
    Friend OpcControlsPictureBoxResizeHStretchRamp As OPCControls.OPCControlsPictureBox
    Friend Label2 As System.Windows.Forms.Label
    Friend Label1 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend Label6 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPictureBoxes))
        Me.OpcControlsPictureBoxBackColor = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxVisibleOn = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxVisibleOff = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxEnabledOn = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxEnabledOff = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxEnabledPump = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxMoveH = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBox1 = New OPCControls.OPCControlsPictureBox()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.OpcControlsPictureBoxResizeBothStretchRamp = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxResizeVStrecthRamp = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsPictureBoxResizeHStretchRamp = New OPCControls.OPCControlsPictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.OpcControlsPictureBoxBackColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxVisibleOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxVisibleOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxEnabledOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxEnabledOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxEnabledPump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxMoveH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxResizeBothStretchRamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxResizeVStrecthRamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxResizeHStretchRamp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsPictureBoxBackColor
        '
        Me.OpcControlsPictureBoxBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxBackColor.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxBackColor.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxBackColor.Image = CType(resources.GetObject("OpcControlsPictureBoxBackColor.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxBackColor.Location = New System.Drawing.Point(40, 288)
        Me.OpcControlsPictureBoxBackColor.Name = "OpcControlsPictureBoxBackColor"
        Me.OpcControlsPictureBoxBackColor.Size = New System.Drawing.Size(96, 80)
        Me.OpcControlsPictureBoxBackColor.TabIndex = 15
        Me.OpcControlsPictureBoxBackColor.TabStop = False
        '
        'OpcControlsPictureBoxVisibleOn
        '
        Me.OpcControlsPictureBoxVisibleOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxVisibleOn.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxVisibleOn.Image = CType(resources.GetObject("OpcControlsPictureBoxVisibleOn.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxVisibleOn.Location = New System.Drawing.Point(40, 112)
        Me.OpcControlsPictureBoxVisibleOn.Name = "OpcControlsPictureBoxVisibleOn"
        Me.OpcControlsPictureBoxVisibleOn.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxVisibleOn.TabIndex = 16
        Me.OpcControlsPictureBoxVisibleOn.TabStop = False
        Me.OpcControlsPictureBoxVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxVisibleOn.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsPictureBoxVisibleOff
        '
        Me.OpcControlsPictureBoxVisibleOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxVisibleOff.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxVisibleOff.Image = CType(resources.GetObject("OpcControlsPictureBoxVisibleOff.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxVisibleOff.Location = New System.Drawing.Point(40, 192)
        Me.OpcControlsPictureBoxVisibleOff.Name = "OpcControlsPictureBoxVisibleOff"
        Me.OpcControlsPictureBoxVisibleOff.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxVisibleOff.TabIndex = 17
        Me.OpcControlsPictureBoxVisibleOff.TabStop = False
        Me.OpcControlsPictureBoxVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxVisibleOff.VisibleOPCSystemsBadQualityVisible = False
        Me.OpcControlsPictureBoxVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsPictureBoxEnabledOn
        '
        Me.OpcControlsPictureBoxEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxEnabledOn.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxEnabledOn.Image = CType(resources.GetObject("OpcControlsPictureBoxEnabledOn.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxEnabledOn.Location = New System.Drawing.Point(328, 112)
        Me.OpcControlsPictureBoxEnabledOn.Name = "OpcControlsPictureBoxEnabledOn"
        Me.OpcControlsPictureBoxEnabledOn.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxEnabledOn.TabIndex = 18
        Me.OpcControlsPictureBoxEnabledOn.TabStop = False
        '
        'OpcControlsPictureBoxEnabledOff
        '
        Me.OpcControlsPictureBoxEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxEnabledOff.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsPictureBoxEnabledOff.Image = CType(resources.GetObject("OpcControlsPictureBoxEnabledOff.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxEnabledOff.Location = New System.Drawing.Point(328, 192)
        Me.OpcControlsPictureBoxEnabledOff.Name = "OpcControlsPictureBoxEnabledOff"
        Me.OpcControlsPictureBoxEnabledOff.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxEnabledOff.TabIndex = 19
        Me.OpcControlsPictureBoxEnabledOff.TabStop = False
        '
        'OpcControlsPictureBoxEnabledPump
        '
        Me.OpcControlsPictureBoxEnabledPump.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxEnabledPump.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxEnabledPump.Image = CType(resources.GetObject("OpcControlsPictureBoxEnabledPump.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxEnabledPump.Location = New System.Drawing.Point(192, 0)
        Me.OpcControlsPictureBoxEnabledPump.Name = "OpcControlsPictureBoxEnabledPump"
        Me.OpcControlsPictureBoxEnabledPump.Size = New System.Drawing.Size(136, 96)
        Me.OpcControlsPictureBoxEnabledPump.TabIndex = 21
        Me.OpcControlsPictureBoxEnabledPump.TabStop = False
        '
        'OpcControlsPictureBoxMoveH
        '
        Me.OpcControlsPictureBoxMoveH.BackColor = System.Drawing.SystemColors.Control
        Me.OpcControlsPictureBoxMoveH.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxMoveH.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxMoveH.Image = CType(resources.GetObject("OpcControlsPictureBoxMoveH.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxMoveH.Location = New System.Drawing.Point(40, 432)
        Me.OpcControlsPictureBoxMoveH.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPictureBoxMoveH.Location_X_OPCSystemsBadQualityPosition = 40
        Me.OpcControlsPictureBoxMoveH.Location_X_OPCSystemsGain = 5.76R
        Me.OpcControlsPictureBoxMoveH.Location_X_OPCSystemsOffset = 40
        Me.OpcControlsPictureBoxMoveH.Name = "OpcControlsPictureBoxMoveH"
        Me.OpcControlsPictureBoxMoveH.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxMoveH.TabIndex = 33
        Me.OpcControlsPictureBoxMoveH.TabStop = False
        '
        'OpcControlsPictureBox1
        '
        Me.OpcControlsPictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.OpcControlsPictureBox1.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBox1.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBox1.Image = CType(resources.GetObject("OpcControlsPictureBox1.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBox1.Location = New System.Drawing.Point(696, 192)
        Me.OpcControlsPictureBox1.Location_X_OPCSystemsBadQualityPosition = 40
        Me.OpcControlsPictureBox1.Location_X_OPCSystemsGain = 5.76R
        Me.OpcControlsPictureBox1.Location_X_OPCSystemsOffset = 40
        Me.OpcControlsPictureBox1.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPictureBox1.Location_Y_OPCSystemsBadQualityPosition = 192
        Me.OpcControlsPictureBox1.Location_Y_OPCSystemsGain = 2.4R
        Me.OpcControlsPictureBox1.Location_Y_OPCSystemsOffset = 192
        Me.OpcControlsPictureBox1.Name = "OpcControlsPictureBox1"
        Me.OpcControlsPictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBox1.TabIndex = 34
        Me.OpcControlsPictureBox1.TabStop = False
        '
        'ImageListButton
        '
        Me.ImageListButton.ImageStream = CType(resources.GetObject("ImageListButton.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButton.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButton.Images.SetKeyName(0, "")
        Me.ImageListButton.Images.SetKeyName(1, "")
        Me.ImageListButton.Images.SetKeyName(2, "")
        Me.ImageListButton.Images.SetKeyName(3, "")
        '
        'OpcControlsButtonPumpToggle
        '
        Me.OpcControlsButtonPumpToggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonPumpToggle.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPumpToggle.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsButtonPumpToggle.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsButtonPumpToggle.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPumpToggle.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonPumpToggle.ImageList = Me.ImageListButton
        Me.OpcControlsButtonPumpToggle.Location = New System.Drawing.Point(32, 32)
        Me.OpcControlsButtonPumpToggle.Name = "OpcControlsButtonPumpToggle"
        Me.OpcControlsButtonPumpToggle.SetValueOPCSystems = True
        Me.OpcControlsButtonPumpToggle.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPumpToggle.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonPumpToggle.TabIndex = 0
        Me.OpcControlsButtonPumpToggle.Text = "?"
        Me.OpcControlsButtonPumpToggle.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPumpToggle.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsButtonPumpToggle.TextOPCSystemsFormatBooleanFalse = "Turn Pump On"
        Me.OpcControlsButtonPumpToggle.TextOPCSystemsFormatBooleanTrue = "Turn Pump Off"
        '
        'PictureBoxOPCControls
        '
        Me.PictureBoxOPCControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCControls.Image = CType(resources.GetObject("PictureBoxOPCControls.Image"), System.Drawing.Image)
        Me.PictureBoxOPCControls.Location = New System.Drawing.Point(632, 0)
        Me.PictureBoxOPCControls.Name = "PictureBoxOPCControls"
        Me.PictureBoxOPCControls.Size = New System.Drawing.Size(160, 152)
        Me.PictureBoxOPCControls.TabIndex = 47
        Me.PictureBoxOPCControls.TabStop = False
        '
        'OpcControlsPictureBoxResizeBothStretchRamp
        '
        Me.OpcControlsPictureBoxResizeBothStretchRamp.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxResizeBothStretchRamp.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Image = CType(resources.GetObject("OpcControlsPictureBoxResizeBothStretchRamp.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location = New System.Drawing.Point(520, 288)
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_X_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_X_OPCSystemsBadQualityPosition = 520
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_X_OPCSystemsGain = -40.0R
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_Y_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_Y_OPCSystemsBadQualityPosition = 288
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_Y_OPCSystemsGain = -40.0R
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Location_Y_OPCSystemsOffset = 328
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Name = "OpcControlsPictureBoxResizeBothStretchRamp"
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size_Height_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size_Height_OPCSystemsBadQualityHeight = 80
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size_Height_OPCSystemsGain = 80.0R
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size_Width_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size_Width_OPCSystemsBadQualityWidth = 80
        Me.OpcControlsPictureBoxResizeBothStretchRamp.Size_Width_OPCSystemsGain = 80.0R
        Me.OpcControlsPictureBoxResizeBothStretchRamp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpcControlsPictureBoxResizeBothStretchRamp.TabIndex = 32
        Me.OpcControlsPictureBoxResizeBothStretchRamp.TabStop = False
        '
        'OpcControlsPictureBoxResizeVStrecthRamp
        '
        Me.OpcControlsPictureBoxResizeVStrecthRamp.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxResizeVStrecthRamp.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Image = CType(resources.GetObject("OpcControlsPictureBoxResizeVStrecthRamp.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Location = New System.Drawing.Point(424, 288)
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Location_Y_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Location_Y_OPCSystemsBadQualityPosition = 288
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Location_Y_OPCSystemsGain = -80.0R
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Location_Y_OPCSystemsOffset = 368
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Name = "OpcControlsPictureBoxResizeVStrecthRamp"
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Size_Height_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Size_Height_OPCSystemsBadQualityHeight = 80
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Size_Height_OPCSystemsGain = 80.0R
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Size_Width_OPCSystemsBadQualityWidth = 80
        Me.OpcControlsPictureBoxResizeVStrecthRamp.Size_Width_OPCSystemsGain = 0.8R
        Me.OpcControlsPictureBoxResizeVStrecthRamp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpcControlsPictureBoxResizeVStrecthRamp.TabIndex = 31
        Me.OpcControlsPictureBoxResizeVStrecthRamp.TabStop = False
        '
        'OpcControlsPictureBoxResizeHStretchRamp
        '
        Me.OpcControlsPictureBoxResizeHStretchRamp.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxResizeHStretchRamp.EnabledOPCSystemsBadQualityEnabled = False
        Me.OpcControlsPictureBoxResizeHStretchRamp.Image = CType(resources.GetObject("OpcControlsPictureBoxResizeHStretchRamp.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxResizeHStretchRamp.Location = New System.Drawing.Point(328, 288)
        Me.OpcControlsPictureBoxResizeHStretchRamp.Location_X_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeHStretchRamp.Location_X_OPCSystemsBadQualityPosition = 328
        Me.OpcControlsPictureBoxResizeHStretchRamp.Location_X_OPCSystemsGain = -80.0R
        Me.OpcControlsPictureBoxResizeHStretchRamp.Location_X_OPCSystemsOffset = 408
        Me.OpcControlsPictureBoxResizeHStretchRamp.Name = "OpcControlsPictureBoxResizeHStretchRamp"
        Me.OpcControlsPictureBoxResizeHStretchRamp.Size = New System.Drawing.Size(80, 80)
        Me.OpcControlsPictureBoxResizeHStretchRamp.Size_Width_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsPictureBoxResizeHStretchRamp.Size_Width_OPCSystemsBadQualityWidth = 80
        Me.OpcControlsPictureBoxResizeHStretchRamp.Size_Width_OPCSystemsGain = 80.0R
        Me.OpcControlsPictureBoxResizeHStretchRamp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpcControlsPictureBoxResizeHStretchRamp.TabIndex = 30
        Me.OpcControlsPictureBoxResizeHStretchRamp.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "BackColor"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(48, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Visible"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(328, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Enabled"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(328, 272)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Size"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(40, 408)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Location X"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(648, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Location Y"
        '
        'FormPictureBoxes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsPictureBox1)
        Me.Controls.Add(Me.OpcControlsPictureBoxMoveH)
        Me.Controls.Add(Me.OpcControlsPictureBoxResizeBothStretchRamp)
        Me.Controls.Add(Me.OpcControlsPictureBoxResizeVStrecthRamp)
        Me.Controls.Add(Me.OpcControlsPictureBoxResizeHStretchRamp)
        Me.Controls.Add(Me.OpcControlsPictureBoxEnabledPump)
        Me.Controls.Add(Me.OpcControlsPictureBoxEnabledOff)
        Me.Controls.Add(Me.OpcControlsPictureBoxEnabledOn)
        Me.Controls.Add(Me.OpcControlsPictureBoxVisibleOff)
        Me.Controls.Add(Me.OpcControlsPictureBoxVisibleOn)
        Me.Controls.Add(Me.OpcControlsPictureBoxBackColor)
        Me.Name = "FormPictureBoxes"
        Me.Text = "PictureBoxes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.OpcControlsPictureBoxBackColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxVisibleOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxVisibleOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxEnabledOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxEnabledOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxEnabledPump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxMoveH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxResizeBothStretchRamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxResizeVStrecthRamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxResizeHStretchRamp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
