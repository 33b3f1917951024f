<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGroupBoxes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGroupBoxes))
        Me.OpcControlsGroupBoxBackColor = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxForeColor = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxBothColors = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxVisibleOn = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxVisibleOff = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxEnableOn = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxEnabledOff = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxPumpText = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxRamp2Text = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxResizeHorizontal = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxResizeVertical = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxResizeBoth = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxMoveHorizontal = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBoxMoveVertical = New OPCControls.OPCControlsGroupBox
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.OpcControlsGroupBox1 = New OPCControls.OPCControlsGroupBox
        Me.OpcControlsGroupBox2 = New OPCControls.OPCControlsGroupBox
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsGroupBoxBackColor
        '
        Me.OpcControlsGroupBoxBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxBackColor.Location = New System.Drawing.Point(32, 104)
        Me.OpcControlsGroupBoxBackColor.Name = "OpcControlsGroupBoxBackColor"
        Me.OpcControlsGroupBoxBackColor.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxBackColor.TabIndex = 14
        Me.OpcControlsGroupBoxBackColor.TabStop = False
        Me.OpcControlsGroupBoxBackColor.Text = "BackColor"
        '
        'OpcControlsGroupBoxForeColor
        '
        Me.OpcControlsGroupBoxForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsGroupBoxForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsGroupBoxForeColor.Location = New System.Drawing.Point(200, 104)
        Me.OpcControlsGroupBoxForeColor.Name = "OpcControlsGroupBoxForeColor"
        Me.OpcControlsGroupBoxForeColor.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxForeColor.TabIndex = 15
        Me.OpcControlsGroupBoxForeColor.TabStop = False
        Me.OpcControlsGroupBoxForeColor.Text = "ForeColor"
        '
        'OpcControlsGroupBoxBothColors
        '
        Me.OpcControlsGroupBoxBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsGroupBoxBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsGroupBoxBothColors.Location = New System.Drawing.Point(368, 104)
        Me.OpcControlsGroupBoxBothColors.Name = "OpcControlsGroupBoxBothColors"
        Me.OpcControlsGroupBoxBothColors.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxBothColors.TabIndex = 16
        Me.OpcControlsGroupBoxBothColors.TabStop = False
        Me.OpcControlsGroupBoxBothColors.Text = "Both Colors"
        '
        'OpcControlsGroupBoxVisibleOn
        '
        Me.OpcControlsGroupBoxVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxVisibleOn.Location = New System.Drawing.Point(32, 200)
        Me.OpcControlsGroupBoxVisibleOn.Name = "OpcControlsGroupBoxVisibleOn"
        Me.OpcControlsGroupBoxVisibleOn.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxVisibleOn.TabIndex = 18
        Me.OpcControlsGroupBoxVisibleOn.TabStop = False
        Me.OpcControlsGroupBoxVisibleOn.Text = "Visible On"
        Me.OpcControlsGroupBoxVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsGroupBoxVisibleOff
        '
        Me.OpcControlsGroupBoxVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxVisibleOff.Location = New System.Drawing.Point(32, 272)
        Me.OpcControlsGroupBoxVisibleOff.Name = "OpcControlsGroupBoxVisibleOff"
        Me.OpcControlsGroupBoxVisibleOff.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxVisibleOff.TabIndex = 19
        Me.OpcControlsGroupBoxVisibleOff.TabStop = False
        Me.OpcControlsGroupBoxVisibleOff.Text = "Visible Off"
        Me.OpcControlsGroupBoxVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsGroupBoxEnableOn
        '
        Me.OpcControlsGroupBoxEnableOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxEnableOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxEnableOn.Location = New System.Drawing.Point(200, 200)
        Me.OpcControlsGroupBoxEnableOn.Name = "OpcControlsGroupBoxEnableOn"
        Me.OpcControlsGroupBoxEnableOn.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxEnableOn.TabIndex = 18
        Me.OpcControlsGroupBoxEnableOn.TabStop = False
        Me.OpcControlsGroupBoxEnableOn.Text = "Enabled On"
        '
        'OpcControlsGroupBoxEnabledOff
        '
        Me.OpcControlsGroupBoxEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsGroupBoxEnabledOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxEnabledOff.Location = New System.Drawing.Point(200, 272)
        Me.OpcControlsGroupBoxEnabledOff.Name = "OpcControlsGroupBoxEnabledOff"
        Me.OpcControlsGroupBoxEnabledOff.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxEnabledOff.TabIndex = 20
        Me.OpcControlsGroupBoxEnabledOff.TabStop = False
        Me.OpcControlsGroupBoxEnabledOff.Text = "Enabled Off"
        '
        'OpcControlsGroupBoxPumpText
        '
        Me.OpcControlsGroupBoxPumpText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxPumpText.Location = New System.Drawing.Point(368, 200)
        Me.OpcControlsGroupBoxPumpText.Name = "OpcControlsGroupBoxPumpText"
        Me.OpcControlsGroupBoxPumpText.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxPumpText.TabIndex = 21
        Me.OpcControlsGroupBoxPumpText.TabStop = False
        Me.OpcControlsGroupBoxPumpText.Text = "Pump ?"
        Me.OpcControlsGroupBoxPumpText.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBoxPumpText.TextOPCSystemsBadQualityText = "Pump ?"
        Me.OpcControlsGroupBoxPumpText.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsGroupBoxPumpText.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsGroupBoxRamp2Text
        '
        Me.OpcControlsGroupBoxRamp2Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxRamp2Text.Location = New System.Drawing.Point(368, 272)
        Me.OpcControlsGroupBoxRamp2Text.Name = "OpcControlsGroupBoxRamp2Text"
        Me.OpcControlsGroupBoxRamp2Text.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxRamp2Text.TabIndex = 22
        Me.OpcControlsGroupBoxRamp2Text.TabStop = False
        Me.OpcControlsGroupBoxRamp2Text.Text = "????"
        Me.OpcControlsGroupBoxRamp2Text.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsGroupBoxRamp2Text.TextOPCSystemsBadQualityText = "????"
        '
        'OpcControlsGroupBoxResizeHorizontal
        '
        Me.OpcControlsGroupBoxResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxResizeHorizontal.Location = New System.Drawing.Point(32, 392)
        Me.OpcControlsGroupBoxResizeHorizontal.Name = "OpcControlsGroupBoxResizeHorizontal"
        Me.OpcControlsGroupBoxResizeHorizontal.Size = New System.Drawing.Size(160, 80)
        Me.OpcControlsGroupBoxResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsGroupBoxResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 160
        Me.OpcControlsGroupBoxResizeHorizontal.Size_Width_OPCSystemsGain = 1.6
        Me.OpcControlsGroupBoxResizeHorizontal.TabIndex = 25
        Me.OpcControlsGroupBoxResizeHorizontal.TabStop = False
        Me.OpcControlsGroupBoxResizeHorizontal.Text = "Resize H"
        '
        'OpcControlsGroupBoxResizeVertical
        '
        Me.OpcControlsGroupBoxResizeVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxResizeVertical.Location = New System.Drawing.Point(200, 392)
        Me.OpcControlsGroupBoxResizeVertical.Name = "OpcControlsGroupBoxResizeVertical"
        Me.OpcControlsGroupBoxResizeVertical.Size = New System.Drawing.Size(160, 80)
        Me.OpcControlsGroupBoxResizeVertical.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsGroupBoxResizeVertical.Size_Height_OPCSystemsBadQualityHeight = 80
        Me.OpcControlsGroupBoxResizeVertical.Size_Height_OPCSystemsGain = 0.8
        Me.OpcControlsGroupBoxResizeVertical.TabIndex = 26
        Me.OpcControlsGroupBoxResizeVertical.TabStop = False
        Me.OpcControlsGroupBoxResizeVertical.Text = "Resize V"
        '
        'OpcControlsGroupBoxResizeBoth
        '
        Me.OpcControlsGroupBoxResizeBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxResizeBoth.Location = New System.Drawing.Point(368, 392)
        Me.OpcControlsGroupBoxResizeBoth.Name = "OpcControlsGroupBoxResizeBoth"
        Me.OpcControlsGroupBoxResizeBoth.Size = New System.Drawing.Size(160, 80)
        Me.OpcControlsGroupBoxResizeBoth.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsGroupBoxResizeBoth.Size_Height_OPCSystemsBadQualityHeight = 80
        Me.OpcControlsGroupBoxResizeBoth.Size_Height_OPCSystemsGain = 0.8
        Me.OpcControlsGroupBoxResizeBoth.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsGroupBoxResizeBoth.Size_Width_OPCSystemsBadQualityWidth = 160
        Me.OpcControlsGroupBoxResizeBoth.Size_Width_OPCSystemsGain = 1.6
        Me.OpcControlsGroupBoxResizeBoth.TabIndex = 27
        Me.OpcControlsGroupBoxResizeBoth.TabStop = False
        Me.OpcControlsGroupBoxResizeBoth.Text = "Resize Both"
        '
        'OpcControlsGroupBoxMoveHorizontal
        '
        Me.OpcControlsGroupBoxMoveHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxMoveHorizontal.Location = New System.Drawing.Point(32, 496)
        Me.OpcControlsGroupBoxMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsGroupBoxMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsGroupBoxMoveHorizontal.Location_X_OPCSystemsGain = 6.72
        Me.OpcControlsGroupBoxMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsGroupBoxMoveHorizontal.Name = "OpcControlsGroupBoxMoveHorizontal"
        Me.OpcControlsGroupBoxMoveHorizontal.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxMoveHorizontal.TabIndex = 28
        Me.OpcControlsGroupBoxMoveHorizontal.TabStop = False
        Me.OpcControlsGroupBoxMoveHorizontal.Text = "Move H"
        '
        'OpcControlsGroupBoxMoveVertical
        '
        Me.OpcControlsGroupBoxMoveVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBoxMoveVertical.Location = New System.Drawing.Point(704, 200)
        Me.OpcControlsGroupBoxMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsGroupBoxMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 200
        Me.OpcControlsGroupBoxMoveVertical.Location_Y_OPCSystemsGain = 2.96
        Me.OpcControlsGroupBoxMoveVertical.Location_Y_OPCSystemsOffset = 200
        Me.OpcControlsGroupBoxMoveVertical.Name = "OpcControlsGroupBoxMoveVertical"
        Me.OpcControlsGroupBoxMoveVertical.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBoxMoveVertical.TabIndex = 29
        Me.OpcControlsGroupBoxMoveVertical.TabStop = False
        Me.OpcControlsGroupBoxMoveVertical.Text = "Move V"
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
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(704, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Location Y"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Visible"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Enabled"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Size"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(368, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Text"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(536, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Time Stamp"
        '
        'OpcControlsGroupBox1
        '
        Me.OpcControlsGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBox1.Location = New System.Drawing.Point(536, 272)
        Me.OpcControlsGroupBox1.Name = "OpcControlsGroupBox1"
        Me.OpcControlsGroupBox1.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBox1.TabIndex = 55
        Me.OpcControlsGroupBox1.TabStop = False
        Me.OpcControlsGroupBox1.Text = "????"
        Me.OpcControlsGroupBox1.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsGroupBox1.TextOPCSystemsBadQualityText = "????"
        Me.OpcControlsGroupBox1.TextShowTimeStamp = True
        Me.OpcControlsGroupBox1.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'OpcControlsGroupBox2
        '
        Me.OpcControlsGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsGroupBox2.Location = New System.Drawing.Point(536, 200)
        Me.OpcControlsGroupBox2.Name = "OpcControlsGroupBox2"
        Me.OpcControlsGroupBox2.Size = New System.Drawing.Size(160, 64)
        Me.OpcControlsGroupBox2.TabIndex = 54
        Me.OpcControlsGroupBox2.TabStop = False
        Me.OpcControlsGroupBox2.Text = "Pump ?"
        Me.OpcControlsGroupBox2.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsGroupBox2.TextOPCSystemsBadQualityText = "Pump ?"
        Me.OpcControlsGroupBox2.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsGroupBox2.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsGroupBox2.TextShowTimeStamp = True
        Me.OpcControlsGroupBox2.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 480)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Location X"
        '
        'FormGroupBoxes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.OpcControlsGroupBox1)
        Me.Controls.Add(Me.OpcControlsGroupBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsGroupBoxMoveVertical)
        Me.Controls.Add(Me.OpcControlsGroupBoxMoveHorizontal)
        Me.Controls.Add(Me.OpcControlsGroupBoxResizeBoth)
        Me.Controls.Add(Me.OpcControlsGroupBoxResizeVertical)
        Me.Controls.Add(Me.OpcControlsGroupBoxResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsGroupBoxRamp2Text)
        Me.Controls.Add(Me.OpcControlsGroupBoxPumpText)
        Me.Controls.Add(Me.OpcControlsGroupBoxEnabledOff)
        Me.Controls.Add(Me.OpcControlsGroupBoxVisibleOff)
        Me.Controls.Add(Me.OpcControlsGroupBoxVisibleOn)
        Me.Controls.Add(Me.OpcControlsGroupBoxBothColors)
        Me.Controls.Add(Me.OpcControlsGroupBoxBackColor)
        Me.Controls.Add(Me.OpcControlsGroupBoxForeColor)
        Me.Controls.Add(Me.OpcControlsGroupBoxEnableOn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormGroupBoxes"
        Me.Text = "GroupBoxes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpcControlsGroupBoxBackColor As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxForeColor As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxBothColors As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxVisibleOn As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxVisibleOff As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxEnableOn As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxEnabledOff As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxPumpText As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxRamp2Text As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxResizeHorizontal As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxResizeVertical As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxResizeBoth As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxMoveHorizontal As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBoxMoveVertical As OPCControls.OPCControlsGroupBox
    Friend WithEvents ImageListButton As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OpcControlsGroupBox1 As OPCControls.OPCControlsGroupBox
    Friend WithEvents OpcControlsGroupBox2 As OPCControls.OPCControlsGroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
