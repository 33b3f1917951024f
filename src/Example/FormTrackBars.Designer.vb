Partial Class FormTrackBars
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTrackBars))
		Me.OpcControlsTrackBarWriteValueContinuous = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTextBoxWriteFloat = New OPCControls.OPCControlsTextBox()
		Me.OpcControlsTrackBarWriteValueMouseUp = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarBackColor = New OPCControls.OPCControlsTrackBar()
		Me.ImageListOPCSys = New System.Windows.Forms.ImageList(Me.components)
		Me.OpcControlsLabelOPCSysImage = New OPCControls.OPCControlsLabel()
		Me.OpcControlsTrackBarVisibleOn = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarVisibleOff = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarEnabledOn = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarEnabledOff = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarVerticalContinuous = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarVerticalMouseUp = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarVertical3 = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarVerticalResizeVertical = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarResizeHorizontal = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarMoveHorizontal = New OPCControls.OPCControlsTrackBar()
		Me.OpcControlsTrackBarMoveVertical = New OPCControls.OPCControlsTrackBar()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
		Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
		Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		CType(Me.OpcControlsTrackBarWriteValueContinuous, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarWriteValueMouseUp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarBackColor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarVisibleOn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarVisibleOff, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarEnabledOn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarEnabledOff, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarVerticalContinuous, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarVerticalMouseUp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarVertical3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarVerticalResizeVertical, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarResizeHorizontal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarMoveHorizontal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpcControlsTrackBarMoveVertical, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'OpcControlsTrackBarWriteValueContinuous
		'
		Me.OpcControlsTrackBarWriteValueContinuous.LargeChange = 1
		Me.OpcControlsTrackBarWriteValueContinuous.Location = New System.Drawing.Point(32, 128)
		Me.OpcControlsTrackBarWriteValueContinuous.Maximum = 100
		Me.OpcControlsTrackBarWriteValueContinuous.Name = "OpcControlsTrackBarWriteValueContinuous"
		Me.OpcControlsTrackBarWriteValueContinuous.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarWriteValueContinuous.TabIndex = 3
		Me.OpcControlsTrackBarWriteValueContinuous.TickFrequency = 10
		Me.OpcControlsTrackBarWriteValueContinuous.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarWriteValueContinuous.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarWriteValueContinuous.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTextBoxWriteFloat
		'
		Me.OpcControlsTextBoxWriteFloat.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpcControlsTextBoxWriteFloat.Location = New System.Drawing.Point(192, 56)
		Me.OpcControlsTextBoxWriteFloat.Name = "OpcControlsTextBoxWriteFloat"
		Me.OpcControlsTextBoxWriteFloat.Size = New System.Drawing.Size(112, 29)
		Me.OpcControlsTextBoxWriteFloat.TabIndex = 1
		Me.OpcControlsTextBoxWriteFloat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.OpcControlsTextBoxWriteFloat.TextOPCSystems_Tag = "Write OPC Output.Value"
		'
		'OpcControlsTrackBarWriteValueMouseUp
		'
		Me.OpcControlsTrackBarWriteValueMouseUp.LargeChange = 1
		Me.OpcControlsTrackBarWriteValueMouseUp.Location = New System.Drawing.Point(32, 192)
		Me.OpcControlsTrackBarWriteValueMouseUp.Maximum = 100
		Me.OpcControlsTrackBarWriteValueMouseUp.Name = "OpcControlsTrackBarWriteValueMouseUp"
		Me.OpcControlsTrackBarWriteValueMouseUp.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarWriteValueMouseUp.TabIndex = 4
		Me.OpcControlsTrackBarWriteValueMouseUp.TickFrequency = 10
		Me.OpcControlsTrackBarWriteValueMouseUp.TickStyle = System.Windows.Forms.TickStyle.TopLeft
		Me.OpcControlsTrackBarWriteValueMouseUp.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarWriteValueMouseUp.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarBackColor
		'
		Me.OpcControlsTrackBarBackColor.BackColorOPCSystems_Tag = "Pump.Value"
		Me.OpcControlsTrackBarBackColor.LargeChange = 1
		Me.OpcControlsTrackBarBackColor.Location = New System.Drawing.Point(296, 128)
		Me.OpcControlsTrackBarBackColor.Maximum = 100
		Me.OpcControlsTrackBarBackColor.Name = "OpcControlsTrackBarBackColor"
		Me.OpcControlsTrackBarBackColor.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarBackColor.TabIndex = 10
		Me.OpcControlsTrackBarBackColor.TickFrequency = 10
		Me.OpcControlsTrackBarBackColor.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarBackColor.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarBackColor.ValueOPCSystemsSetValue = True
		'
		'ImageListOPCSys
		'
		Me.ImageListOPCSys.ImageStream = CType(resources.GetObject("ImageListOPCSys.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageListOPCSys.TransparentColor = System.Drawing.Color.Transparent
		Me.ImageListOPCSys.Images.SetKeyName(0, "")
		Me.ImageListOPCSys.Images.SetKeyName(1, "")
		Me.ImageListOPCSys.Images.SetKeyName(2, "")
		Me.ImageListOPCSys.Images.SetKeyName(3, "")
		Me.ImageListOPCSys.Images.SetKeyName(4, "")
		Me.ImageListOPCSys.Images.SetKeyName(5, "")
		Me.ImageListOPCSys.Images.SetKeyName(6, "")
		Me.ImageListOPCSys.Images.SetKeyName(7, "")
		Me.ImageListOPCSys.Images.SetKeyName(8, "")
		Me.ImageListOPCSys.Images.SetKeyName(9, "")
		Me.ImageListOPCSys.Images.SetKeyName(10, "")
		Me.ImageListOPCSys.Images.SetKeyName(11, "")
		Me.ImageListOPCSys.Images.SetKeyName(12, "")
		Me.ImageListOPCSys.Images.SetKeyName(13, "")
		Me.ImageListOPCSys.Images.SetKeyName(14, "")
		Me.ImageListOPCSys.Images.SetKeyName(15, "")
		Me.ImageListOPCSys.Images.SetKeyName(16, "")
		Me.ImageListOPCSys.Images.SetKeyName(17, "")
		Me.ImageListOPCSys.Images.SetKeyName(18, "")
		Me.ImageListOPCSys.Images.SetKeyName(19, "")
		Me.ImageListOPCSys.Images.SetKeyName(20, "")
		Me.ImageListOPCSys.Images.SetKeyName(21, "")
		Me.ImageListOPCSys.Images.SetKeyName(22, "")
		Me.ImageListOPCSys.Images.SetKeyName(23, "")
		Me.ImageListOPCSys.Images.SetKeyName(24, "")
		Me.ImageListOPCSys.Images.SetKeyName(25, "")
		Me.ImageListOPCSys.Images.SetKeyName(26, "")
		Me.ImageListOPCSys.Images.SetKeyName(27, "")
		Me.ImageListOPCSys.Images.SetKeyName(28, "")
		Me.ImageListOPCSys.Images.SetKeyName(29, "")
		'
		'OpcControlsLabelOPCSysImage
		'
		Me.OpcControlsLabelOPCSysImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.OpcControlsLabelOPCSysImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpcControlsLabelOPCSysImage.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
		Me.OpcControlsLabelOPCSysImage.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
		Me.OpcControlsLabelOPCSysImage.ImageIndex = 2
		Me.OpcControlsLabelOPCSysImage.ImageIndexOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsLabelOPCSysImage.ImageIndexOPCSystemsBadQualityIndex = 0
		Me.OpcControlsLabelOPCSysImage.ImageIndexOPCSystemsGain = 0.3R
		Me.OpcControlsLabelOPCSysImage.ImageList = Me.ImageListOPCSys
		Me.OpcControlsLabelOPCSysImage.Location = New System.Drawing.Point(320, 16)
		Me.OpcControlsLabelOPCSysImage.Name = "OpcControlsLabelOPCSysImage"
		Me.OpcControlsLabelOPCSysImage.Size = New System.Drawing.Size(144, 72)
		Me.OpcControlsLabelOPCSysImage.TabIndex = 2
		Me.OpcControlsLabelOPCSysImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.OpcControlsLabelOPCSysImage.TextOPCSystemsBadQualityText = "?"
		Me.OpcControlsLabelOPCSysImage.TextOPCSystemsFormatBooleanFalse = "Pump Off"
		Me.OpcControlsLabelOPCSysImage.TextOPCSystemsFormatBooleanTrue = "Pump On"
		Me.OpcControlsLabelOPCSysImage.VisibleOPCSystemsBadQualityVisible = False
		'
		'OpcControlsTrackBarVisibleOn
		'
		Me.OpcControlsTrackBarVisibleOn.LargeChange = 1
		Me.OpcControlsTrackBarVisibleOn.Location = New System.Drawing.Point(32, 264)
		Me.OpcControlsTrackBarVisibleOn.Maximum = 100
		Me.OpcControlsTrackBarVisibleOn.Name = "OpcControlsTrackBarVisibleOn"
		Me.OpcControlsTrackBarVisibleOn.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarVisibleOn.TabIndex = 5
		Me.OpcControlsTrackBarVisibleOn.TickFrequency = 10
		Me.OpcControlsTrackBarVisibleOn.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarVisibleOn.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarVisibleOn.ValueOPCSystemsSetValue = True
		Me.OpcControlsTrackBarVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
		'
		'OpcControlsTrackBarVisibleOff
		'
		Me.OpcControlsTrackBarVisibleOff.LargeChange = 1
		Me.OpcControlsTrackBarVisibleOff.Location = New System.Drawing.Point(32, 312)
		Me.OpcControlsTrackBarVisibleOff.Maximum = 100
		Me.OpcControlsTrackBarVisibleOff.Name = "OpcControlsTrackBarVisibleOff"
		Me.OpcControlsTrackBarVisibleOff.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarVisibleOff.TabIndex = 6
		Me.OpcControlsTrackBarVisibleOff.TickFrequency = 10
		Me.OpcControlsTrackBarVisibleOff.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarVisibleOff.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarVisibleOff.ValueOPCSystemsSetValue = True
		Me.OpcControlsTrackBarVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
		Me.OpcControlsTrackBarVisibleOff.VisibleOPCSystemsOnTrue = False
		'
		'OpcControlsTrackBarEnabledOn
		'
		Me.OpcControlsTrackBarEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
		Me.OpcControlsTrackBarEnabledOn.LargeChange = 1
		Me.OpcControlsTrackBarEnabledOn.Location = New System.Drawing.Point(32, 384)
		Me.OpcControlsTrackBarEnabledOn.Maximum = 100
		Me.OpcControlsTrackBarEnabledOn.Name = "OpcControlsTrackBarEnabledOn"
		Me.OpcControlsTrackBarEnabledOn.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarEnabledOn.TabIndex = 7
		Me.OpcControlsTrackBarEnabledOn.TickFrequency = 10
		Me.OpcControlsTrackBarEnabledOn.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarEnabledOn.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarEnabledOn.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarEnabledOff
		'
		Me.OpcControlsTrackBarEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
		Me.OpcControlsTrackBarEnabledOff.EnabledOPCSystemsOnTrue = False
		Me.OpcControlsTrackBarEnabledOff.LargeChange = 1
		Me.OpcControlsTrackBarEnabledOff.Location = New System.Drawing.Point(32, 432)
		Me.OpcControlsTrackBarEnabledOff.Maximum = 100
		Me.OpcControlsTrackBarEnabledOff.Name = "OpcControlsTrackBarEnabledOff"
		Me.OpcControlsTrackBarEnabledOff.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarEnabledOff.TabIndex = 8
		Me.OpcControlsTrackBarEnabledOff.TickFrequency = 10
		Me.OpcControlsTrackBarEnabledOff.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarEnabledOff.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarEnabledOff.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarVerticalContinuous
		'
		Me.OpcControlsTrackBarVerticalContinuous.LargeChange = 1
		Me.OpcControlsTrackBarVerticalContinuous.Location = New System.Drawing.Point(328, 256)
		Me.OpcControlsTrackBarVerticalContinuous.Maximum = 100
		Me.OpcControlsTrackBarVerticalContinuous.Name = "OpcControlsTrackBarVerticalContinuous"
		Me.OpcControlsTrackBarVerticalContinuous.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.OpcControlsTrackBarVerticalContinuous.Size = New System.Drawing.Size(45, 256)
		Me.OpcControlsTrackBarVerticalContinuous.TabIndex = 12
		Me.OpcControlsTrackBarVerticalContinuous.TickFrequency = 10
		Me.OpcControlsTrackBarVerticalContinuous.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarVerticalContinuous.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarVerticalContinuous.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarVerticalMouseUp
		'
		Me.OpcControlsTrackBarVerticalMouseUp.LargeChange = 1
		Me.OpcControlsTrackBarVerticalMouseUp.Location = New System.Drawing.Point(376, 256)
		Me.OpcControlsTrackBarVerticalMouseUp.Maximum = 100
		Me.OpcControlsTrackBarVerticalMouseUp.Name = "OpcControlsTrackBarVerticalMouseUp"
		Me.OpcControlsTrackBarVerticalMouseUp.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.OpcControlsTrackBarVerticalMouseUp.Size = New System.Drawing.Size(45, 256)
		Me.OpcControlsTrackBarVerticalMouseUp.TabIndex = 13
		Me.OpcControlsTrackBarVerticalMouseUp.TickFrequency = 10
		Me.OpcControlsTrackBarVerticalMouseUp.TickStyle = System.Windows.Forms.TickStyle.TopLeft
		Me.OpcControlsTrackBarVerticalMouseUp.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarVerticalMouseUp.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarVertical3
		'
		Me.OpcControlsTrackBarVertical3.LargeChange = 1
		Me.OpcControlsTrackBarVertical3.Location = New System.Drawing.Point(424, 256)
		Me.OpcControlsTrackBarVertical3.Maximum = 100
		Me.OpcControlsTrackBarVertical3.Name = "OpcControlsTrackBarVertical3"
		Me.OpcControlsTrackBarVertical3.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.OpcControlsTrackBarVertical3.Size = New System.Drawing.Size(45, 256)
		Me.OpcControlsTrackBarVertical3.TabIndex = 14
		Me.OpcControlsTrackBarVertical3.TickFrequency = 10
		Me.OpcControlsTrackBarVertical3.TickStyle = System.Windows.Forms.TickStyle.Both
		Me.OpcControlsTrackBarVertical3.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarVertical3.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarVertical3.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarVerticalResizeVertical
		'
		Me.OpcControlsTrackBarVerticalResizeVertical.LargeChange = 1
		Me.OpcControlsTrackBarVerticalResizeVertical.Location = New System.Drawing.Point(488, 256)
		Me.OpcControlsTrackBarVerticalResizeVertical.Maximum = 100
		Me.OpcControlsTrackBarVerticalResizeVertical.Name = "OpcControlsTrackBarVerticalResizeVertical"
		Me.OpcControlsTrackBarVerticalResizeVertical.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.OpcControlsTrackBarVerticalResizeVertical.Size = New System.Drawing.Size(45, 256)
		Me.OpcControlsTrackBarVerticalResizeVertical.Size_Height_OPCSystems_Tag = "Sine2.Value"
		Me.OpcControlsTrackBarVerticalResizeVertical.Size_Height_OPCSystemsBadQualityHeight = 256
		Me.OpcControlsTrackBarVerticalResizeVertical.Size_Height_OPCSystemsGain = 2.56R
		Me.OpcControlsTrackBarVerticalResizeVertical.TabIndex = 15
		Me.OpcControlsTrackBarVerticalResizeVertical.TickFrequency = 10
		Me.OpcControlsTrackBarVerticalResizeVertical.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarVerticalResizeVertical.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarVerticalResizeVertical.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarResizeHorizontal
		'
		Me.OpcControlsTrackBarResizeHorizontal.LargeChange = 1
		Me.OpcControlsTrackBarResizeHorizontal.Location = New System.Drawing.Point(296, 200)
		Me.OpcControlsTrackBarResizeHorizontal.Maximum = 100
		Me.OpcControlsTrackBarResizeHorizontal.Name = "OpcControlsTrackBarResizeHorizontal"
		Me.OpcControlsTrackBarResizeHorizontal.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
		Me.OpcControlsTrackBarResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 256
		Me.OpcControlsTrackBarResizeHorizontal.Size_Width_OPCSystemsGain = 2.56R
		Me.OpcControlsTrackBarResizeHorizontal.TabIndex = 11
		Me.OpcControlsTrackBarResizeHorizontal.TickFrequency = 10
		Me.OpcControlsTrackBarResizeHorizontal.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarResizeHorizontal.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarResizeHorizontal.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarMoveHorizontal
		'
		Me.OpcControlsTrackBarMoveHorizontal.LargeChange = 1
		Me.OpcControlsTrackBarMoveHorizontal.Location = New System.Drawing.Point(32, 520)
		Me.OpcControlsTrackBarMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
		Me.OpcControlsTrackBarMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
		Me.OpcControlsTrackBarMoveHorizontal.Location_X_OPCSystemsGain = 4.96R
		Me.OpcControlsTrackBarMoveHorizontal.Location_X_OPCSystemsOffset = 32
		Me.OpcControlsTrackBarMoveHorizontal.Maximum = 100
		Me.OpcControlsTrackBarMoveHorizontal.Name = "OpcControlsTrackBarMoveHorizontal"
		Me.OpcControlsTrackBarMoveHorizontal.Size = New System.Drawing.Size(256, 45)
		Me.OpcControlsTrackBarMoveHorizontal.TabIndex = 9
		Me.OpcControlsTrackBarMoveHorizontal.TickFrequency = 10
		Me.OpcControlsTrackBarMoveHorizontal.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarMoveHorizontal.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarMoveHorizontal.ValueOPCSystemsSetValue = True
		'
		'OpcControlsTrackBarMoveVertical
		'
		Me.OpcControlsTrackBarMoveVertical.LargeChange = 1
		Me.OpcControlsTrackBarMoveVertical.Location = New System.Drawing.Point(568, 16)
		Me.OpcControlsTrackBarMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
		Me.OpcControlsTrackBarMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 16
		Me.OpcControlsTrackBarMoveVertical.Location_Y_OPCSystemsGain = 2.88R
		Me.OpcControlsTrackBarMoveVertical.Location_Y_OPCSystemsOffset = 16
		Me.OpcControlsTrackBarMoveVertical.Maximum = 100
		Me.OpcControlsTrackBarMoveVertical.Name = "OpcControlsTrackBarMoveVertical"
		Me.OpcControlsTrackBarMoveVertical.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.OpcControlsTrackBarMoveVertical.Size = New System.Drawing.Size(45, 256)
		Me.OpcControlsTrackBarMoveVertical.TabIndex = 16
		Me.OpcControlsTrackBarMoveVertical.TickFrequency = 10
		Me.OpcControlsTrackBarMoveVertical.TickStyle = System.Windows.Forms.TickStyle.TopLeft
		Me.OpcControlsTrackBarMoveVertical.ValueOPCSystems_Tag = "Write OPC Output.Value"
		Me.OpcControlsTrackBarMoveVertical.ValueOPCSystemsContinuousWrite = True
		Me.OpcControlsTrackBarMoveVertical.ValueOPCSystemsSetValue = True
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(40, 104)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(216, 16)
		Me.Label1.TabIndex = 18
		Me.Label1.Text = "Write Continuously While Mouse Down"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(40, 176)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(216, 16)
		Me.Label2.TabIndex = 19
		Me.Label2.Text = "Write On Mouse Up"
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
		Me.PictureBoxOPCControls.TabIndex = 49
		Me.PictureBoxOPCControls.TabStop = False
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(304, 104)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(216, 16)
		Me.Label3.TabIndex = 50
		Me.Label3.Text = "BackColor"
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(40, 240)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(104, 16)
		Me.Label4.TabIndex = 51
		Me.Label4.Text = "Visible"
		'
		'Label5
		'
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(304, 176)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(104, 16)
		Me.Label5.TabIndex = 52
		Me.Label5.Text = "Size"
		'
		'Label6
		'
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(40, 360)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(104, 16)
		Me.Label6.TabIndex = 53
		Me.Label6.Text = "Enabled"
		'
		'Label7
		'
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(304, 240)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(104, 16)
		Me.Label7.TabIndex = 54
		Me.Label7.Text = "Vertical"
		'
		'Label8
		'
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(40, 496)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(104, 16)
		Me.Label8.TabIndex = 55
		Me.Label8.Text = "Location X"
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(512, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(104, 16)
		Me.Label9.TabIndex = 56
		Me.Label9.Text = "Location Y"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'FormTrackBars
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(792, 566)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.PictureBoxOPCControls)
		Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.OpcControlsTrackBarMoveVertical)
		Me.Controls.Add(Me.OpcControlsTrackBarMoveHorizontal)
		Me.Controls.Add(Me.OpcControlsTrackBarResizeHorizontal)
		Me.Controls.Add(Me.OpcControlsTrackBarVerticalResizeVertical)
		Me.Controls.Add(Me.OpcControlsTrackBarVertical3)
		Me.Controls.Add(Me.OpcControlsTrackBarVerticalMouseUp)
		Me.Controls.Add(Me.OpcControlsTrackBarVerticalContinuous)
		Me.Controls.Add(Me.OpcControlsTrackBarEnabledOff)
		Me.Controls.Add(Me.OpcControlsTrackBarEnabledOn)
		Me.Controls.Add(Me.OpcControlsTrackBarVisibleOff)
		Me.Controls.Add(Me.OpcControlsTrackBarVisibleOn)
		Me.Controls.Add(Me.OpcControlsLabelOPCSysImage)
		Me.Controls.Add(Me.OpcControlsTrackBarBackColor)
		Me.Controls.Add(Me.OpcControlsTrackBarWriteValueMouseUp)
		Me.Controls.Add(Me.OpcControlsTextBoxWriteFloat)
		Me.Controls.Add(Me.OpcControlsTrackBarWriteValueContinuous)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FormTrackBars"
		Me.Text = "TrackBars"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.OpcControlsTrackBarWriteValueContinuous, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarWriteValueMouseUp, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarBackColor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarVisibleOn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarVisibleOff, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarEnabledOn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarEnabledOff, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarVerticalContinuous, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarVerticalMouseUp, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarVertical3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarVerticalResizeVertical, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarResizeHorizontal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarMoveHorizontal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpcControlsTrackBarMoveVertical, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpcControlsTextBoxWriteFloat As OPCControls.OPCControlsTextBox
    Friend WithEvents ImageListOPCSys As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsLabelOPCSysImage As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsTrackBarBackColor As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarVisibleOn As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarVisibleOff As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarEnabledOn As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarEnabledOff As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarVertical3 As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarVerticalResizeVertical As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarResizeHorizontal As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarMoveHorizontal As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarMoveVertical As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarWriteValueContinuous As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarWriteValueMouseUp As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarVerticalContinuous As OPCControls.OPCControlsTrackBar
    Friend WithEvents OpcControlsTrackBarVerticalMouseUp As OPCControls.OPCControlsTrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageListButton As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
