<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRadioButtons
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRadioButtons))
        Me.OpcControlsRadioButtonTurnPumpOn = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOff = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxOnOff = New System.Windows.Forms.GroupBox
        Me.GroupBoxForeColor = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnForeColor = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOffForeColor = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxBackColor = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnBackColor = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOffBackColor = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxBothColors = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnBothColors = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOffBothColors = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButton5 = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButton6 = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxImage = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnImage = New OPCControls.OPCControlsRadioButton
        Me.ImageListPump32 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsRadioButtonTurnPumpOffImage = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxVisible = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxEnabled = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff = New OPCControls.OPCControlsRadioButton
        Me.GroupBoxText = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButtonTurnPumpOnText = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButtonTurnPumpOffText = New OPCControls.OPCControlsRadioButton
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton
        Me.GroupBoxTimeStamp = New System.Windows.Forms.GroupBox
        Me.OpcControlsRadioButton1 = New OPCControls.OPCControlsRadioButton
        Me.OpcControlsRadioButton2 = New OPCControls.OPCControlsRadioButton
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox
        Me.GroupBoxOnOff.SuspendLayout()
        Me.GroupBoxForeColor.SuspendLayout()
        Me.GroupBoxBackColor.SuspendLayout()
        Me.GroupBoxBothColors.SuspendLayout()
        Me.GroupBoxImage.SuspendLayout()
        Me.GroupBoxVisible.SuspendLayout()
        Me.GroupBoxEnabled.SuspendLayout()
        Me.GroupBoxText.SuspendLayout()
        Me.GroupBoxTimeStamp.SuspendLayout()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsRadioButtonTurnPumpOn
        '
        Me.OpcControlsRadioButtonTurnPumpOn.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOn.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOn.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOn.Name = "OpcControlsRadioButtonTurnPumpOn"
        Me.OpcControlsRadioButtonTurnPumpOn.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOn.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOn.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOn.TabIndex = 7
        Me.OpcControlsRadioButtonTurnPumpOn.Text = "Turn Pump On"
        '
        'OpcControlsRadioButtonTurnPumpOff
        '
        Me.OpcControlsRadioButtonTurnPumpOff.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOff.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOff.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOff.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOff.Name = "OpcControlsRadioButtonTurnPumpOff"
        Me.OpcControlsRadioButtonTurnPumpOff.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOff.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOff.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOff.TabIndex = 8
        Me.OpcControlsRadioButtonTurnPumpOff.Text = "Turn Pump Off"
        '
        'GroupBoxOnOff
        '
        Me.GroupBoxOnOff.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOn)
        Me.GroupBoxOnOff.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOff)
        Me.GroupBoxOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOnOff.Location = New System.Drawing.Point(24, 208)
        Me.GroupBoxOnOff.Name = "GroupBoxOnOff"
        Me.GroupBoxOnOff.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxOnOff.TabIndex = 16
        Me.GroupBoxOnOff.TabStop = False
        Me.GroupBoxOnOff.Text = "Set On/Off"
        '
        'GroupBoxForeColor
        '
        Me.GroupBoxForeColor.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnForeColor)
        Me.GroupBoxForeColor.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOffForeColor)
        Me.GroupBoxForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxForeColor.Location = New System.Drawing.Point(24, 104)
        Me.GroupBoxForeColor.Name = "GroupBoxForeColor"
        Me.GroupBoxForeColor.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxForeColor.TabIndex = 17
        Me.GroupBoxForeColor.TabStop = False
        Me.GroupBoxForeColor.Text = "ForeColor"
        '
        'OpcControlsRadioButtonTurnPumpOnForeColor
        '
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.Name = "OpcControlsRadioButtonTurnPumpOnForeColor"
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.TabIndex = 1
        Me.OpcControlsRadioButtonTurnPumpOnForeColor.Text = "Turn Pump On"
        '
        'OpcControlsRadioButtonTurnPumpOffForeColor
        '
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.Name = "OpcControlsRadioButtonTurnPumpOffForeColor"
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.TabIndex = 2
        Me.OpcControlsRadioButtonTurnPumpOffForeColor.Text = "Turn Pump Off"
        '
        'GroupBoxBackColor
        '
        Me.GroupBoxBackColor.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnBackColor)
        Me.GroupBoxBackColor.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOffBackColor)
        Me.GroupBoxBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBackColor.Location = New System.Drawing.Point(216, 104)
        Me.GroupBoxBackColor.Name = "GroupBoxBackColor"
        Me.GroupBoxBackColor.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxBackColor.TabIndex = 18
        Me.GroupBoxBackColor.TabStop = False
        Me.GroupBoxBackColor.Text = "BackColor"
        '
        'OpcControlsRadioButtonTurnPumpOnBackColor
        '
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.Name = "OpcControlsRadioButtonTurnPumpOnBackColor"
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.TabIndex = 3
        Me.OpcControlsRadioButtonTurnPumpOnBackColor.Text = "Turn Pump On"
        '
        'OpcControlsRadioButtonTurnPumpOffBackColor
        '
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.Name = "OpcControlsRadioButtonTurnPumpOffBackColor"
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.TabIndex = 4
        Me.OpcControlsRadioButtonTurnPumpOffBackColor.Text = "Turn Pump Off"
        '
        'GroupBoxBothColors
        '
        Me.GroupBoxBothColors.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnBothColors)
        Me.GroupBoxBothColors.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOffBothColors)
        Me.GroupBoxBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBothColors.Location = New System.Drawing.Point(408, 104)
        Me.GroupBoxBothColors.Name = "GroupBoxBothColors"
        Me.GroupBoxBothColors.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxBothColors.TabIndex = 19
        Me.GroupBoxBothColors.TabStop = False
        Me.GroupBoxBothColors.Text = "Both Colors"
        '
        'OpcControlsRadioButtonTurnPumpOnBothColors
        '
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.Name = "OpcControlsRadioButtonTurnPumpOnBothColors"
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.TabIndex = 5
        Me.OpcControlsRadioButtonTurnPumpOnBothColors.Text = "Turn Pump On"
        '
        'OpcControlsRadioButtonTurnPumpOffBothColors
        '
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.Name = "OpcControlsRadioButtonTurnPumpOffBothColors"
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.TabIndex = 6
        Me.OpcControlsRadioButtonTurnPumpOffBothColors.Text = "Turn Pump Off"
        '
        'OpcControlsRadioButton5
        '
        Me.OpcControlsRadioButton5.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton5.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButton5.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButton5.Name = "OpcControlsRadioButton5"
        Me.OpcControlsRadioButton5.SetValueOPCSystems = True
        Me.OpcControlsRadioButton5.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton5.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButton5.TabIndex = 14
        Me.OpcControlsRadioButton5.Text = "Turn Pump On"
        '
        'OpcControlsRadioButton6
        '
        Me.OpcControlsRadioButton6.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton6.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButton6.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButton6.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButton6.Name = "OpcControlsRadioButton6"
        Me.OpcControlsRadioButton6.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButton6.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButton6.TabIndex = 15
        Me.OpcControlsRadioButton6.Text = "Turn Pump Off"
        '
        'GroupBoxImage
        '
        Me.GroupBoxImage.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnImage)
        Me.GroupBoxImage.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOffImage)
        Me.GroupBoxImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxImage.Location = New System.Drawing.Point(24, 312)
        Me.GroupBoxImage.Name = "GroupBoxImage"
        Me.GroupBoxImage.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxImage.TabIndex = 20
        Me.GroupBoxImage.TabStop = False
        Me.GroupBoxImage.Text = "ImageIndex"
        '
        'OpcControlsRadioButtonTurnPumpOnImage
        '
        Me.OpcControlsRadioButtonTurnPumpOnImage.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnImage.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnImage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpcControlsRadioButtonTurnPumpOnImage.ImageIndex = 2
        Me.OpcControlsRadioButtonTurnPumpOnImage.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnImage.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsRadioButtonTurnPumpOnImage.ImageList = Me.ImageListPump32
        Me.OpcControlsRadioButtonTurnPumpOnImage.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnImage.Name = "OpcControlsRadioButtonTurnPumpOnImage"
        Me.OpcControlsRadioButtonTurnPumpOnImage.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnImage.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnImage.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnImage.TabIndex = 13
        Me.OpcControlsRadioButtonTurnPumpOnImage.Text = "On"
        Me.OpcControlsRadioButtonTurnPumpOnImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageListPump32
        '
        Me.ImageListPump32.ImageStream = CType(resources.GetObject("ImageListPump32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump32.Images.SetKeyName(0, "")
        Me.ImageListPump32.Images.SetKeyName(1, "")
        Me.ImageListPump32.Images.SetKeyName(2, "")
        '
        'OpcControlsRadioButtonTurnPumpOffImage
        '
        Me.OpcControlsRadioButtonTurnPumpOffImage.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffImage.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffImage.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOffImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOffImage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpcControlsRadioButtonTurnPumpOffImage.ImageIndex = 2
        Me.OpcControlsRadioButtonTurnPumpOffImage.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffImage.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsRadioButtonTurnPumpOffImage.ImageList = Me.ImageListPump32
        Me.OpcControlsRadioButtonTurnPumpOffImage.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOffImage.Name = "OpcControlsRadioButtonTurnPumpOffImage"
        Me.OpcControlsRadioButtonTurnPumpOffImage.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOffImage.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffImage.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffImage.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOffImage.TabIndex = 14
        Me.OpcControlsRadioButtonTurnPumpOffImage.Text = "Off"
        Me.OpcControlsRadioButtonTurnPumpOffImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxVisible
        '
        Me.GroupBoxVisible.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnVisibleOn)
        Me.GroupBoxVisible.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnVisibleOff)
        Me.GroupBoxVisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxVisible.Location = New System.Drawing.Point(216, 312)
        Me.GroupBoxVisible.Name = "GroupBoxVisible"
        Me.GroupBoxVisible.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxVisible.TabIndex = 21
        Me.GroupBoxVisible.TabStop = False
        Me.GroupBoxVisible.Text = "Visible"
        '
        'OpcControlsRadioButtonTurnPumpOnVisibleOn
        '
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.Name = "OpcControlsRadioButtonTurnPumpOnVisibleOn"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.TabIndex = 15
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.Text = "Visible On"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsRadioButtonTurnPumpOnVisibleOff
        '
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.Name = "OpcControlsRadioButtonTurnPumpOnVisibleOff"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.TabIndex = 16
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.Text = "Visible Off"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'GroupBoxEnabled
        '
        Me.GroupBoxEnabled.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnEnabledOn)
        Me.GroupBoxEnabled.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnEnabledOff)
        Me.GroupBoxEnabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxEnabled.Location = New System.Drawing.Point(408, 312)
        Me.GroupBoxEnabled.Name = "GroupBoxEnabled"
        Me.GroupBoxEnabled.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxEnabled.TabIndex = 22
        Me.GroupBoxEnabled.TabStop = False
        Me.GroupBoxEnabled.Text = "Enabled"
        '
        'OpcControlsRadioButtonTurnPumpOnEnabledOn
        '
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.Name = "OpcControlsRadioButtonTurnPumpOnEnabledOn"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.TabIndex = 17
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOn.Text = "Enabled On"
        '
        'OpcControlsRadioButtonTurnPumpOnEnabledOff
        '
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.Name = "OpcControlsRadioButtonTurnPumpOnEnabledOff"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.TabIndex = 18
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.Text = "Enabled Off"
        Me.OpcControlsRadioButtonTurnPumpOnEnabledOff.VisibleOPCSystemsOnTrue = False
        '
        'GroupBoxText
        '
        Me.GroupBoxText.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOnText)
        Me.GroupBoxText.Controls.Add(Me.OpcControlsRadioButtonTurnPumpOffText)
        Me.GroupBoxText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxText.Location = New System.Drawing.Point(216, 208)
        Me.GroupBoxText.Name = "GroupBoxText"
        Me.GroupBoxText.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxText.TabIndex = 23
        Me.GroupBoxText.TabStop = False
        Me.GroupBoxText.Text = "Text"
        '
        'OpcControlsRadioButtonTurnPumpOnText
        '
        Me.OpcControlsRadioButtonTurnPumpOnText.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnText.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOnText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOnText.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButtonTurnPumpOnText.Name = "OpcControlsRadioButtonTurnPumpOnText"
        Me.OpcControlsRadioButtonTurnPumpOnText.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOnText.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnText.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOnText.TabIndex = 9
        Me.OpcControlsRadioButtonTurnPumpOnText.Text = "?"
        Me.OpcControlsRadioButtonTurnPumpOnText.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOnText.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsRadioButtonTurnPumpOnText.TextOPCSystemsFormatBooleanFalse = "Pump Is Off"
        Me.OpcControlsRadioButtonTurnPumpOnText.TextOPCSystemsFormatBooleanTrue = "Pump Is On"
        '
        'OpcControlsRadioButtonTurnPumpOffText
        '
        Me.OpcControlsRadioButtonTurnPumpOffText.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffText.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffText.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOffText.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsRadioButtonTurnPumpOffText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButtonTurnPumpOffText.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButtonTurnPumpOffText.Name = "OpcControlsRadioButtonTurnPumpOffText"
        Me.OpcControlsRadioButtonTurnPumpOffText.SetValueOPCSystems = True
        Me.OpcControlsRadioButtonTurnPumpOffText.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffText.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButtonTurnPumpOffText.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButtonTurnPumpOffText.TabIndex = 10
        Me.OpcControlsRadioButtonTurnPumpOffText.Text = "?"
        Me.OpcControlsRadioButtonTurnPumpOffText.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButtonTurnPumpOffText.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsRadioButtonTurnPumpOffText.TextOPCSystemsFormatBooleanFalse = "Pump Is Off"
        Me.OpcControlsRadioButtonTurnPumpOffText.TextOPCSystemsFormatBooleanTrue = "Pump Is On"
        Me.OpcControlsRadioButtonTurnPumpOffText.VisibleOPCSystemsOnTrue = False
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
        'GroupBoxTimeStamp
        '
        Me.GroupBoxTimeStamp.Controls.Add(Me.OpcControlsRadioButton1)
        Me.GroupBoxTimeStamp.Controls.Add(Me.OpcControlsRadioButton2)
        Me.GroupBoxTimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTimeStamp.Location = New System.Drawing.Point(408, 208)
        Me.GroupBoxTimeStamp.Name = "GroupBoxTimeStamp"
        Me.GroupBoxTimeStamp.Size = New System.Drawing.Size(184, 96)
        Me.GroupBoxTimeStamp.TabIndex = 24
        Me.GroupBoxTimeStamp.TabStop = False
        Me.GroupBoxTimeStamp.Text = "TimeStamp"
        '
        'OpcControlsRadioButton1
        '
        Me.OpcControlsRadioButton1.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton1.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButton1.Location = New System.Drawing.Point(8, 24)
        Me.OpcControlsRadioButton1.Name = "OpcControlsRadioButton1"
        Me.OpcControlsRadioButton1.SetValueOPCSystems = True
        Me.OpcControlsRadioButton1.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton1.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButton1.TabIndex = 11
        Me.OpcControlsRadioButton1.Text = "?"
        Me.OpcControlsRadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsRadioButton1.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsRadioButton1.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsRadioButton1.TextOPCSystemsFormatBooleanFalse = "Pump Is Off"
        Me.OpcControlsRadioButton1.TextOPCSystemsFormatBooleanTrue = "Pump Is On"
        '
        'OpcControlsRadioButton2
        '
        Me.OpcControlsRadioButton2.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton2.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsRadioButton2.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsRadioButton2.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsRadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRadioButton2.Location = New System.Drawing.Point(8, 56)
        Me.OpcControlsRadioButton2.Name = "OpcControlsRadioButton2"
        Me.OpcControlsRadioButton2.SetValueOPCSystems = True
        Me.OpcControlsRadioButton2.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsRadioButton2.SetValueOPCSystemsDiscreteValueChecked = False
        Me.OpcControlsRadioButton2.Size = New System.Drawing.Size(160, 32)
        Me.OpcControlsRadioButton2.TabIndex = 12
        Me.OpcControlsRadioButton2.Text = "?"
        Me.OpcControlsRadioButton2.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsRadioButton2.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsRadioButton2.TextOPCSystemsFormatBooleanFalse = "Pump Is Off"
        Me.OpcControlsRadioButton2.TextOPCSystemsFormatBooleanTrue = "Pump Is On"
        Me.OpcControlsRadioButton2.TextShowTimeStamp = True
        Me.OpcControlsRadioButton2.TextShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsRadioButton2.VisibleOPCSystemsOnTrue = False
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
        'FormRadioButtons
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.GroupBoxTimeStamp)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.GroupBoxText)
        Me.Controls.Add(Me.GroupBoxEnabled)
        Me.Controls.Add(Me.GroupBoxVisible)
        Me.Controls.Add(Me.GroupBoxImage)
        Me.Controls.Add(Me.GroupBoxBothColors)
        Me.Controls.Add(Me.GroupBoxBackColor)
        Me.Controls.Add(Me.GroupBoxOnOff)
        Me.Controls.Add(Me.GroupBoxForeColor)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRadioButtons"
        Me.Text = "RadioButtons"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBoxOnOff.ResumeLayout(False)
        Me.GroupBoxForeColor.ResumeLayout(False)
        Me.GroupBoxBackColor.ResumeLayout(False)
        Me.GroupBoxBothColors.ResumeLayout(False)
        Me.GroupBoxImage.ResumeLayout(False)
        Me.GroupBoxVisible.ResumeLayout(False)
        Me.GroupBoxEnabled.ResumeLayout(False)
        Me.GroupBoxText.ResumeLayout(False)
        Me.GroupBoxTimeStamp.ResumeLayout(False)
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpcControlsRadioButtonTurnPumpOn As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOff As OPCControls.OPCControlsRadioButton
    Friend WithEvents GroupBoxOnOff As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxForeColor As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnForeColor As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOffForeColor As OPCControls.OPCControlsRadioButton
    Friend WithEvents GroupBoxBackColor As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxBothColors As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButton5 As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButton6 As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnBackColor As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOffBackColor As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnBothColors As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOffBothColors As OPCControls.OPCControlsRadioButton
    Friend WithEvents GroupBoxImage As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnImage As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOffImage As OPCControls.OPCControlsRadioButton
    Friend WithEvents ImageListPump32 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBoxVisible As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnVisibleOn As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnVisibleOff As OPCControls.OPCControlsRadioButton
    Friend WithEvents GroupBoxEnabled As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnEnabledOn As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnEnabledOff As OPCControls.OPCControlsRadioButton
    Friend WithEvents GroupBoxText As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButtonTurnPumpOnText As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButtonTurnPumpOffText As OPCControls.OPCControlsRadioButton
    Friend WithEvents ImageListButton As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents GroupBoxTimeStamp As System.Windows.Forms.GroupBox
    Friend WithEvents OpcControlsRadioButton1 As OPCControls.OPCControlsRadioButton
    Friend WithEvents OpcControlsRadioButton2 As OPCControls.OPCControlsRadioButton
    Friend WithEvents PictureBoxOPCControls As System.Windows.Forms.PictureBox
End Class
