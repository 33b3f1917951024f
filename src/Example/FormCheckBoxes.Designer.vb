<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCheckBoxes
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCheckBoxes))
        Me.ImageListOPCSys = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListPump32 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsCheckBoxForeColor = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxBackColor = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxBothColors = New OPCControls.OPCControlsCheckBox()
        Me.ImageListPump64 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsCheckBoxTextAndImage = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxPumpImage = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxVisibleOn = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxVisibleOff = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxEnabledOn = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxEnabledOff = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxSetFloat = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxSetFloat2 = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxResizeHorizontal = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxResizeVertical = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxResizeBoth = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxMoveHorizontal = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxMoveVertical = New OPCControls.OPCControlsCheckBox()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OpcControlsCheckBoxTextPump = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxTextRamp2 = New OPCControls.OPCControlsCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.OpcControlsCheckBoxTextRamp2TimeStamp = New OPCControls.OPCControlsCheckBox()
        Me.OpcControlsCheckBoxTextPumpTimeStamp = New OPCControls.OPCControlsCheckBox()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'ImageListPump32
        '
        Me.ImageListPump32.ImageStream = CType(resources.GetObject("ImageListPump32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump32.Images.SetKeyName(0, "")
        Me.ImageListPump32.Images.SetKeyName(1, "")
        Me.ImageListPump32.Images.SetKeyName(2, "")
        '
        'OpcControlsCheckBoxForeColor
        '
        Me.OpcControlsCheckBoxForeColor.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxForeColor.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsCheckBoxForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsCheckBoxForeColor.Location = New System.Drawing.Point(192, 48)
        Me.OpcControlsCheckBoxForeColor.Name = "OpcControlsCheckBoxForeColor"
        Me.OpcControlsCheckBoxForeColor.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxForeColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxForeColor.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxForeColor.TabIndex = 1
        Me.OpcControlsCheckBoxForeColor.Text = "?"
        Me.OpcControlsCheckBoxForeColor.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxForeColor.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxForeColor.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxBackColor
        '
        Me.OpcControlsCheckBoxBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBackColor.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBackColor.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxBackColor.Location = New System.Drawing.Point(352, 48)
        Me.OpcControlsCheckBoxBackColor.Name = "OpcControlsCheckBoxBackColor"
        Me.OpcControlsCheckBoxBackColor.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxBackColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBackColor.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxBackColor.TabIndex = 2
        Me.OpcControlsCheckBoxBackColor.Text = "?"
        Me.OpcControlsCheckBoxBackColor.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBackColor.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxBackColor.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxBothColors
        '
        Me.OpcControlsCheckBoxBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBothColors.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBothColors.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsCheckBoxBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsCheckBoxBothColors.Location = New System.Drawing.Point(512, 48)
        Me.OpcControlsCheckBoxBothColors.Name = "OpcControlsCheckBoxBothColors"
        Me.OpcControlsCheckBoxBothColors.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxBothColors.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBothColors.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxBothColors.TabIndex = 3
        Me.OpcControlsCheckBoxBothColors.Text = "?"
        Me.OpcControlsCheckBoxBothColors.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxBothColors.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxBothColors.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'ImageListPump64
        '
        Me.ImageListPump64.ImageStream = CType(resources.GetObject("ImageListPump64.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump64.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump64.Images.SetKeyName(0, "")
        Me.ImageListPump64.Images.SetKeyName(1, "")
        Me.ImageListPump64.Images.SetKeyName(2, "")
        '
        'OpcControlsCheckBoxTextAndImage
        '
        Me.OpcControlsCheckBoxTextAndImage.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextAndImage.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxTextAndImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxTextAndImage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpcControlsCheckBoxTextAndImage.ImageIndex = 2
        Me.OpcControlsCheckBoxTextAndImage.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextAndImage.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsCheckBoxTextAndImage.ImageList = Me.ImageListPump32
        Me.OpcControlsCheckBoxTextAndImage.Location = New System.Drawing.Point(352, 120)
        Me.OpcControlsCheckBoxTextAndImage.Name = "OpcControlsCheckBoxTextAndImage"
        Me.OpcControlsCheckBoxTextAndImage.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxTextAndImage.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextAndImage.Size = New System.Drawing.Size(144, 40)
        Me.OpcControlsCheckBoxTextAndImage.TabIndex = 8
        Me.OpcControlsCheckBoxTextAndImage.Text = "?"
        Me.OpcControlsCheckBoxTextAndImage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsCheckBoxTextAndImage.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextAndImage.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxTextAndImage.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxPumpImage
        '
        Me.OpcControlsCheckBoxPumpImage.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxPumpImage.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxPumpImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxPumpImage.ImageIndex = 2
        Me.OpcControlsCheckBoxPumpImage.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxPumpImage.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsCheckBoxPumpImage.ImageList = Me.ImageListPump64
        Me.OpcControlsCheckBoxPumpImage.Location = New System.Drawing.Point(352, 160)
        Me.OpcControlsCheckBoxPumpImage.Name = "OpcControlsCheckBoxPumpImage"
        Me.OpcControlsCheckBoxPumpImage.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxPumpImage.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxPumpImage.Size = New System.Drawing.Size(144, 72)
        Me.OpcControlsCheckBoxPumpImage.TabIndex = 9
        Me.OpcControlsCheckBoxPumpImage.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxPumpImage.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxVisibleOn
        '
        Me.OpcControlsCheckBoxVisibleOn.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxVisibleOn.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxVisibleOn.Location = New System.Drawing.Point(32, 128)
        Me.OpcControlsCheckBoxVisibleOn.Name = "OpcControlsCheckBoxVisibleOn"
        Me.OpcControlsCheckBoxVisibleOn.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxVisibleOn.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxVisibleOn.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxVisibleOn.TabIndex = 4
        Me.OpcControlsCheckBoxVisibleOn.Text = "Visible On"
        Me.OpcControlsCheckBoxVisibleOn.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxVisibleOn.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsCheckBoxVisibleOff
        '
        Me.OpcControlsCheckBoxVisibleOff.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxVisibleOff.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxVisibleOff.Location = New System.Drawing.Point(32, 160)
        Me.OpcControlsCheckBoxVisibleOff.Name = "OpcControlsCheckBoxVisibleOff"
        Me.OpcControlsCheckBoxVisibleOff.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxVisibleOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxVisibleOff.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxVisibleOff.TabIndex = 5
        Me.OpcControlsCheckBoxVisibleOff.Text = "Visible Off"
        Me.OpcControlsCheckBoxVisibleOff.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxVisibleOff.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsCheckBoxEnabledOn
        '
        Me.OpcControlsCheckBoxEnabledOn.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxEnabledOn.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxEnabledOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxEnabledOn.Location = New System.Drawing.Point(192, 128)
        Me.OpcControlsCheckBoxEnabledOn.Name = "OpcControlsCheckBoxEnabledOn"
        Me.OpcControlsCheckBoxEnabledOn.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxEnabledOn.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxEnabledOn.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxEnabledOn.TabIndex = 6
        Me.OpcControlsCheckBoxEnabledOn.Text = "Enabled On"
        Me.OpcControlsCheckBoxEnabledOn.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxEnabledOn.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxEnabledOff
        '
        Me.OpcControlsCheckBoxEnabledOff.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxEnabledOff.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsCheckBoxEnabledOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxEnabledOff.Location = New System.Drawing.Point(192, 160)
        Me.OpcControlsCheckBoxEnabledOff.Name = "OpcControlsCheckBoxEnabledOff"
        Me.OpcControlsCheckBoxEnabledOff.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxEnabledOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxEnabledOff.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxEnabledOff.TabIndex = 7
        Me.OpcControlsCheckBoxEnabledOff.Text = "Enabled Off"
        Me.OpcControlsCheckBoxEnabledOff.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxEnabledOff.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxSetFloat
        '
        Me.OpcControlsCheckBoxSetFloat.CheckedOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsCheckBoxSetFloat.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxSetFloat.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxSetFloat.Location = New System.Drawing.Point(32, 328)
        Me.OpcControlsCheckBoxSetFloat.Name = "OpcControlsCheckBoxSetFloat"
        Me.OpcControlsCheckBoxSetFloat.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxSetFloat.SetValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsCheckBoxSetFloat.SetValueOPCSystemsDataType = OPCControls.OPCControlsCheckBox.DataTypeTypes.DataFloat
        Me.OpcControlsCheckBoxSetFloat.SetValueOPCSystemsFloatValueChecked = 100.0R
        Me.OpcControlsCheckBoxSetFloat.Size = New System.Drawing.Size(224, 57)
        Me.OpcControlsCheckBoxSetFloat.TabIndex = 14
        Me.OpcControlsCheckBoxSetFloat.Text = "Write 100 Checked, Write 0 UnChecked"
        Me.OpcControlsCheckBoxSetFloat.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxSetFloat.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxSetFloat2
        '
        Me.OpcControlsCheckBoxSetFloat2.CheckedOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsCheckBoxSetFloat2.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxSetFloat2.CheckedOPCSystemsOnTrue = False
        Me.OpcControlsCheckBoxSetFloat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxSetFloat2.Location = New System.Drawing.Point(352, 344)
        Me.OpcControlsCheckBoxSetFloat2.Name = "OpcControlsCheckBoxSetFloat2"
        Me.OpcControlsCheckBoxSetFloat2.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxSetFloat2.SetValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsCheckBoxSetFloat2.SetValueOPCSystemsDataType = OPCControls.OPCControlsCheckBox.DataTypeTypes.DataFloat
        Me.OpcControlsCheckBoxSetFloat2.SetValueOPCSystemsFloatValueUnChecked = 100.0R
        Me.OpcControlsCheckBoxSetFloat2.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxSetFloat2.TabIndex = 15
        Me.OpcControlsCheckBoxSetFloat2.Text = "?"
        Me.OpcControlsCheckBoxSetFloat2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsCheckBoxSetFloat2.TextOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsCheckBoxSetFloat2.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxSetFloat2.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxResizeHorizontal
        '
        Me.OpcControlsCheckBoxResizeHorizontal.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsCheckBoxResizeHorizontal.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeHorizontal.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeHorizontal.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxResizeHorizontal.ForeColor = System.Drawing.Color.White
        Me.OpcControlsCheckBoxResizeHorizontal.Location = New System.Drawing.Point(32, 408)
        Me.OpcControlsCheckBoxResizeHorizontal.Name = "OpcControlsCheckBoxResizeHorizontal"
        Me.OpcControlsCheckBoxResizeHorizontal.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxResizeHorizontal.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeHorizontal.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsCheckBoxResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsCheckBoxResizeHorizontal.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsCheckBoxResizeHorizontal.TabIndex = 16
        Me.OpcControlsCheckBoxResizeHorizontal.Text = "Resize H"
        Me.OpcControlsCheckBoxResizeHorizontal.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxResizeHorizontal.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxResizeHorizontal.UseVisualStyleBackColor = False
        '
        'OpcControlsCheckBoxResizeVertical
        '
        Me.OpcControlsCheckBoxResizeVertical.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsCheckBoxResizeVertical.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeVertical.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeVertical.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxResizeVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxResizeVertical.ForeColor = System.Drawing.Color.White
        Me.OpcControlsCheckBoxResizeVertical.Location = New System.Drawing.Point(192, 408)
        Me.OpcControlsCheckBoxResizeVertical.Name = "OpcControlsCheckBoxResizeVertical"
        Me.OpcControlsCheckBoxResizeVertical.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxResizeVertical.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeVertical.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxResizeVertical.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsCheckBoxResizeVertical.Size_Height_OPCSystemsBadQualityHeight = 24
        Me.OpcControlsCheckBoxResizeVertical.Size_Height_OPCSystemsGain = 0.24R
        Me.OpcControlsCheckBoxResizeVertical.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsCheckBoxResizeVertical.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsCheckBoxResizeVertical.TabIndex = 17
        Me.OpcControlsCheckBoxResizeVertical.Text = "Resize V"
        Me.OpcControlsCheckBoxResizeVertical.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxResizeVertical.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxResizeVertical.UseVisualStyleBackColor = False
        '
        'OpcControlsCheckBoxResizeBoth
        '
        Me.OpcControlsCheckBoxResizeBoth.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsCheckBoxResizeBoth.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeBoth.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeBoth.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxResizeBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxResizeBoth.ForeColor = System.Drawing.Color.White
        Me.OpcControlsCheckBoxResizeBoth.Location = New System.Drawing.Point(352, 408)
        Me.OpcControlsCheckBoxResizeBoth.Name = "OpcControlsCheckBoxResizeBoth"
        Me.OpcControlsCheckBoxResizeBoth.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxResizeBoth.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxResizeBoth.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxResizeBoth.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsCheckBoxResizeBoth.Size_Height_OPCSystemsBadQualityHeight = 24
        Me.OpcControlsCheckBoxResizeBoth.Size_Height_OPCSystemsGain = 0.24R
        Me.OpcControlsCheckBoxResizeBoth.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsCheckBoxResizeBoth.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsCheckBoxResizeBoth.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsCheckBoxResizeBoth.TabIndex = 18
        Me.OpcControlsCheckBoxResizeBoth.Text = "Resize Both"
        Me.OpcControlsCheckBoxResizeBoth.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxResizeBoth.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxResizeBoth.UseVisualStyleBackColor = False
        '
        'OpcControlsCheckBoxMoveHorizontal
        '
        Me.OpcControlsCheckBoxMoveHorizontal.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveHorizontal.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveHorizontal.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxMoveHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxMoveHorizontal.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveHorizontal.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsCheckBoxMoveHorizontal.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsCheckBoxMoveHorizontal.Location = New System.Drawing.Point(32, 472)
        Me.OpcControlsCheckBoxMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsCheckBoxMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsCheckBoxMoveHorizontal.Location_X_OPCSystemsGain = 6.32R
        Me.OpcControlsCheckBoxMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsCheckBoxMoveHorizontal.Name = "OpcControlsCheckBoxMoveHorizontal"
        Me.OpcControlsCheckBoxMoveHorizontal.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxMoveHorizontal.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveHorizontal.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxMoveHorizontal.TabIndex = 19
        Me.OpcControlsCheckBoxMoveHorizontal.Text = "?"
        Me.OpcControlsCheckBoxMoveHorizontal.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveHorizontal.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxMoveHorizontal.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxMoveVertical
        '
        Me.OpcControlsCheckBoxMoveVertical.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveVertical.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveVertical.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxMoveVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxMoveVertical.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveVertical.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsCheckBoxMoveVertical.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsCheckBoxMoveVertical.Location = New System.Drawing.Point(664, 184)
        Me.OpcControlsCheckBoxMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsCheckBoxMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 184
        Me.OpcControlsCheckBoxMoveVertical.Location_Y_OPCSystemsGain = 2.88R
        Me.OpcControlsCheckBoxMoveVertical.Location_Y_OPCSystemsOffset = 184
        Me.OpcControlsCheckBoxMoveVertical.Name = "OpcControlsCheckBoxMoveVertical"
        Me.OpcControlsCheckBoxMoveVertical.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxMoveVertical.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveVertical.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxMoveVertical.TabIndex = 20
        Me.OpcControlsCheckBoxMoveVertical.Text = "?"
        Me.OpcControlsCheckBoxMoveVertical.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxMoveVertical.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxMoveVertical.TextOPCSystemsFormatBooleanTrue = "Pump On"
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(192, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "ForeColor"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(352, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "BackColor"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(512, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Both Colors"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Visible"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(192, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Enabled"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(352, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "ImageIndex"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 312)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Set Value"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(32, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Text"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(192, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Time Stamp"
        '
        'OpcControlsCheckBoxTextPump
        '
        Me.OpcControlsCheckBoxTextPump.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextPump.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxTextPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxTextPump.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsCheckBoxTextPump.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsCheckBoxTextPump.Location = New System.Drawing.Point(32, 248)
        Me.OpcControlsCheckBoxTextPump.Name = "OpcControlsCheckBoxTextPump"
        Me.OpcControlsCheckBoxTextPump.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxTextPump.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextPump.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxTextPump.TabIndex = 10
        Me.OpcControlsCheckBoxTextPump.Text = "?"
        Me.OpcControlsCheckBoxTextPump.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextPump.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxTextPump.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsCheckBoxTextRamp2
        '
        Me.OpcControlsCheckBoxTextRamp2.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextRamp2.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxTextRamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxTextRamp2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsCheckBoxTextRamp2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsCheckBoxTextRamp2.Location = New System.Drawing.Point(32, 280)
        Me.OpcControlsCheckBoxTextRamp2.Name = "OpcControlsCheckBoxTextRamp2"
        Me.OpcControlsCheckBoxTextRamp2.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxTextRamp2.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextRamp2.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxTextRamp2.TabIndex = 11
        Me.OpcControlsCheckBoxTextRamp2.Text = "?"
        Me.OpcControlsCheckBoxTextRamp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsCheckBoxTextRamp2.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsCheckBoxTextRamp2.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxTextRamp2.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Size"
        '
        'OpcControlsCheckBoxTextRamp2TimeStamp
        '
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.Location = New System.Drawing.Point(200, 280)
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.Name = "OpcControlsCheckBoxTextRamp2TimeStamp"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.TabIndex = 13
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.Text = "?"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.TextShowTimeStamp = True
        Me.OpcControlsCheckBoxTextRamp2TimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'OpcControlsCheckBoxTextPumpTimeStamp
        '
        Me.OpcControlsCheckBoxTextPumpTimeStamp.CheckedOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.CheckedOPCSystemsBadQualityChecked = False
        Me.OpcControlsCheckBoxTextPumpTimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsCheckBoxTextPumpTimeStamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsCheckBoxTextPumpTimeStamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsCheckBoxTextPumpTimeStamp.Location = New System.Drawing.Point(200, 248)
        Me.OpcControlsCheckBoxTextPumpTimeStamp.Name = "OpcControlsCheckBoxTextPumpTimeStamp"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.SetValueOPCSystems = True
        Me.OpcControlsCheckBoxTextPumpTimeStamp.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.Size = New System.Drawing.Size(144, 24)
        Me.OpcControlsCheckBoxTextPumpTimeStamp.TabIndex = 12
        Me.OpcControlsCheckBoxTextPumpTimeStamp.Text = "?"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsCheckBoxTextPumpTimeStamp.TextShowTimeStamp = True
        Me.OpcControlsCheckBoxTextPumpTimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'PictureBoxOPCControls
        '
        Me.PictureBoxOPCControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCControls.Image = CType(resources.GetObject("PictureBoxOPCControls.Image"), System.Drawing.Image)
        Me.PictureBoxOPCControls.Location = New System.Drawing.Point(632, 0)
        Me.PictureBoxOPCControls.Name = "PictureBoxOPCControls"
        Me.PictureBoxOPCControls.Size = New System.Drawing.Size(160, 152)
        Me.PictureBoxOPCControls.TabIndex = 50
        Me.PictureBoxOPCControls.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(664, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 16)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Location Y"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(32, 448)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Location X"
        '
        'FormCheckBoxes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsCheckBoxTextRamp2TimeStamp)
        Me.Controls.Add(Me.OpcControlsCheckBoxTextPumpTimeStamp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.OpcControlsCheckBoxTextRamp2)
        Me.Controls.Add(Me.OpcControlsCheckBoxTextPump)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsCheckBoxMoveVertical)
        Me.Controls.Add(Me.OpcControlsCheckBoxMoveHorizontal)
        Me.Controls.Add(Me.OpcControlsCheckBoxResizeBoth)
        Me.Controls.Add(Me.OpcControlsCheckBoxResizeVertical)
        Me.Controls.Add(Me.OpcControlsCheckBoxResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsCheckBoxSetFloat2)
        Me.Controls.Add(Me.OpcControlsCheckBoxSetFloat)
        Me.Controls.Add(Me.OpcControlsCheckBoxEnabledOff)
        Me.Controls.Add(Me.OpcControlsCheckBoxEnabledOn)
        Me.Controls.Add(Me.OpcControlsCheckBoxVisibleOff)
        Me.Controls.Add(Me.OpcControlsCheckBoxVisibleOn)
        Me.Controls.Add(Me.OpcControlsCheckBoxPumpImage)
        Me.Controls.Add(Me.OpcControlsCheckBoxTextAndImage)
        Me.Controls.Add(Me.OpcControlsCheckBoxBothColors)
        Me.Controls.Add(Me.OpcControlsCheckBoxBackColor)
        Me.Controls.Add(Me.OpcControlsCheckBoxForeColor)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormCheckBoxes"
        Me.Text = "CheckBoxes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend ImageListOPCSys As System.Windows.Forms.ImageList
    Friend ImageListPump32 As System.Windows.Forms.ImageList
    Friend OpcControlsCheckBoxForeColor As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxBackColor As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxBothColors As OPCControls.OPCControlsCheckBox
    Friend ImageListPump64 As System.Windows.Forms.ImageList
    Friend OpcControlsCheckBoxTextAndImage As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxPumpImage As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxVisibleOn As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxVisibleOff As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxEnabledOn As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxEnabledOff As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxResizeHorizontal As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxResizeVertical As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxResizeBoth As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxSetFloat As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxSetFloat2 As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxMoveHorizontal As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxMoveVertical As OPCControls.OPCControlsCheckBox
    Friend ImageListButton As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend Label1 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend Label6 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label
    Friend Label8 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend OpcControlsCheckBoxTextPump As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxTextRamp2 As OPCControls.OPCControlsCheckBox
    Friend Label10 As System.Windows.Forms.Label
    Friend OpcControlsCheckBoxTextPumpTimeStamp As OPCControls.OPCControlsCheckBox
    Friend OpcControlsCheckBoxTextRamp2TimeStamp As OPCControls.OPCControlsCheckBox
    Friend PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend Label11 As System.Windows.Forms.Label
    Friend Label12 As System.Windows.Forms.Label
End Class
