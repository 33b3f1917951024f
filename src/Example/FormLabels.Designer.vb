<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLabels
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLabels))
        Me.OpcControlsLabelForeColor = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelBackColor = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelBothColors = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelRamp = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelRamp2 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsRandom2 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsSine2 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelEnabledOn = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel1 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelPump = New OPCControls.OPCControlsLabel()
        Me.ImageListPump32 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListOPCSys = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListPump64 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabelOPCSysImage = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelPumpImage = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelResizeHorizontal = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel2 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel3 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel4 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel5 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel6 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel7 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel8 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel9 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel10 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel11 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel12 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel13 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel14 = New OPCControls.OPCControlsLabel()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.OpcControlsLabelVisibleOff = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelVisibleOn = New OPCControls.OPCControlsLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.OpcControlsSine2TimeStamp = New OPCControls.OPCControlsLabel()
        Me.OpcControlsRandom2TimeStamp = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelRamp2TimeStamp = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelRampTimeStamp = New OPCControls.OPCControlsLabel()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsLabelForeColor
        '
        Me.OpcControlsLabelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelForeColor.Location = New System.Drawing.Point(184, 40)
        Me.OpcControlsLabelForeColor.Name = "OpcControlsLabelForeColor"
        Me.OpcControlsLabelForeColor.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelForeColor.TabIndex = 4
        Me.OpcControlsLabelForeColor.Text = "ForeColor"
        Me.OpcControlsLabelForeColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsLabelBackColor
        '
        Me.OpcControlsLabelBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelBackColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelBackColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelBackColor.Location = New System.Drawing.Point(336, 40)
        Me.OpcControlsLabelBackColor.Name = "OpcControlsLabelBackColor"
        Me.OpcControlsLabelBackColor.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelBackColor.TabIndex = 5
        Me.OpcControlsLabelBackColor.Text = "BackColor"
        Me.OpcControlsLabelBackColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsLabelBothColors
        '
        Me.OpcControlsLabelBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelBothColors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsLabelBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsLabelBothColors.Location = New System.Drawing.Point(488, 40)
        Me.OpcControlsLabelBothColors.Name = "OpcControlsLabelBothColors"
        Me.OpcControlsLabelBothColors.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelBothColors.TabIndex = 6
        Me.OpcControlsLabelBothColors.Text = "Both Colors"
        Me.OpcControlsLabelBothColors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsLabelRamp
        '
        Me.OpcControlsLabelRamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelRamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelRamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelRamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelRamp.Location = New System.Drawing.Point(32, 216)
        Me.OpcControlsLabelRamp.Name = "OpcControlsLabelRamp"
        Me.OpcControlsLabelRamp.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelRamp.TabIndex = 9
        Me.OpcControlsLabelRamp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelRamp.TextOPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabelRamp.TextOPCSystemsFormatFloat = "0"
        Me.OpcControlsLabelRamp.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelRamp2
        '
        Me.OpcControlsLabelRamp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelRamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelRamp2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelRamp2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelRamp2.Location = New System.Drawing.Point(184, 216)
        Me.OpcControlsLabelRamp2.Name = "OpcControlsLabelRamp2"
        Me.OpcControlsLabelRamp2.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelRamp2.TabIndex = 10
        Me.OpcControlsLabelRamp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabelRamp2.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabelRamp2.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsRandom2
        '
        Me.OpcControlsRandom2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsRandom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRandom2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsRandom2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsRandom2.Location = New System.Drawing.Point(336, 216)
        Me.OpcControlsRandom2.Name = "OpcControlsRandom2"
        Me.OpcControlsRandom2.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsRandom2.TabIndex = 11
        Me.OpcControlsRandom2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsRandom2.TextOPCSystems_Tag = "Random2.Value"
        Me.OpcControlsRandom2.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsSine2
        '
        Me.OpcControlsSine2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsSine2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsSine2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsSine2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsSine2.Location = New System.Drawing.Point(488, 216)
        Me.OpcControlsSine2.Name = "OpcControlsSine2"
        Me.OpcControlsSine2.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsSine2.TabIndex = 13
        Me.OpcControlsSine2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsSine2.TextOPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsSine2.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelEnabledOn
        '
        Me.OpcControlsLabelEnabledOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelEnabledOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelEnabledOn.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelEnabledOn.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelEnabledOn.Location = New System.Drawing.Point(184, 112)
        Me.OpcControlsLabelEnabledOn.Name = "OpcControlsLabelEnabledOn"
        Me.OpcControlsLabelEnabledOn.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelEnabledOn.TabIndex = 14
        Me.OpcControlsLabelEnabledOn.Text = "Enabled On"
        Me.OpcControlsLabelEnabledOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelEnabledOn.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel1
        '
        Me.OpcControlsLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel1.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabel1.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel1.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel1.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel1.Location = New System.Drawing.Point(184, 152)
        Me.OpcControlsLabel1.Name = "OpcControlsLabel1"
        Me.OpcControlsLabel1.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabel1.TabIndex = 15
        Me.OpcControlsLabel1.Text = "Enabled Off"
        Me.OpcControlsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel1.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelPump
        '
        Me.OpcControlsLabelPump.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelPump.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelPump.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelPump.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OpcControlsLabelPump.ImageIndex = 2
        Me.OpcControlsLabelPump.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPump.ImageList = Me.ImageListPump32
        Me.OpcControlsLabelPump.Location = New System.Drawing.Point(336, 112)
        Me.OpcControlsLabelPump.Name = "OpcControlsLabelPump"
        Me.OpcControlsLabelPump.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelPump.TabIndex = 16
        Me.OpcControlsLabelPump.Text = "?"
        Me.OpcControlsLabelPump.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabelPump.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPump.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsLabelPump.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsLabelPump.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsLabelPump.VisibleOPCSystemsBadQualityVisible = False
        '
        'ImageListPump32
        '
        Me.ImageListPump32.ImageStream = CType(resources.GetObject("ImageListPump32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump32.Images.SetKeyName(0, "")
        Me.ImageListPump32.Images.SetKeyName(1, "")
        Me.ImageListPump32.Images.SetKeyName(2, "")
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
        'ImageListPump64
        '
        Me.ImageListPump64.ImageStream = CType(resources.GetObject("ImageListPump64.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump64.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump64.Images.SetKeyName(0, "")
        Me.ImageListPump64.Images.SetKeyName(1, "")
        Me.ImageListPump64.Images.SetKeyName(2, "")
        '
        'OpcControlsLabelOPCSysImage
        '
        Me.OpcControlsLabelOPCSysImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelOPCSysImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelOPCSysImage.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelOPCSysImage.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelOPCSysImage.ImageIndex = 2
        Me.OpcControlsLabelOPCSysImage.ImageIndexOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabelOPCSysImage.ImageIndexOPCSystemsBadQualityIndex = 0
        Me.OpcControlsLabelOPCSysImage.ImageIndexOPCSystemsGain = 30.0R
        Me.OpcControlsLabelOPCSysImage.ImageList = Me.ImageListOPCSys
        Me.OpcControlsLabelOPCSysImage.Location = New System.Drawing.Point(488, 112)
        Me.OpcControlsLabelOPCSysImage.Name = "OpcControlsLabelOPCSysImage"
        Me.OpcControlsLabelOPCSysImage.Size = New System.Drawing.Size(144, 88)
        Me.OpcControlsLabelOPCSysImage.TabIndex = 17
        Me.OpcControlsLabelOPCSysImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelOPCSysImage.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsLabelOPCSysImage.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsLabelOPCSysImage.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsLabelOPCSysImage.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelPumpImage
        '
        Me.OpcControlsLabelPumpImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelPumpImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelPumpImage.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelPumpImage.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelPumpImage.ImageIndex = 2
        Me.OpcControlsLabelPumpImage.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPumpImage.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPumpImage.ImageList = Me.ImageListPump64
        Me.OpcControlsLabelPumpImage.Location = New System.Drawing.Point(336, 144)
        Me.OpcControlsLabelPumpImage.Name = "OpcControlsLabelPumpImage"
        Me.OpcControlsLabelPumpImage.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsLabelPumpImage.TabIndex = 18
        Me.OpcControlsLabelPumpImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelPumpImage.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsLabelPumpImage.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsLabelPumpImage.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsLabelPumpImage.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelResizeHorizontal
        '
        Me.OpcControlsLabelResizeHorizontal.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabelResizeHorizontal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelResizeHorizontal.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelResizeHorizontal.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelResizeHorizontal.Location = New System.Drawing.Point(488, 296)
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystemsBadQualityPosition = 488.0R
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystemsOffset = 560.0R
        Me.OpcControlsLabelResizeHorizontal.Name = "OpcControlsLabelResizeHorizontal"
        Me.OpcControlsLabelResizeHorizontal.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabelResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 144.0R
        Me.OpcControlsLabelResizeHorizontal.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabelResizeHorizontal.TabIndex = 19
        Me.OpcControlsLabelResizeHorizontal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelResizeHorizontal.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel2
        '
        Me.OpcControlsLabel2.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel2.Location = New System.Drawing.Point(184, 296)
        Me.OpcControlsLabel2.Name = "OpcControlsLabel2"
        Me.OpcControlsLabel2.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabel2.Size_Width_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel2.Size_Width_OPCSystemsBadQualityWidth = 144.0R
        Me.OpcControlsLabel2.Size_Width_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel2.TabIndex = 20
        Me.OpcControlsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel2.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel3
        '
        Me.OpcControlsLabel3.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel3.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel3.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel3.Location = New System.Drawing.Point(32, 296)
        Me.OpcControlsLabel3.Name = "OpcControlsLabel3"
        Me.OpcControlsLabel3.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabel3.Size_Width_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel3.Size_Width_OPCSystemsBadQualityWidth = 144.0R
        Me.OpcControlsLabel3.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel3.TabIndex = 22
        Me.OpcControlsLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel3.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel4
        '
        Me.OpcControlsLabel4.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel4.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel4.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel4.Location = New System.Drawing.Point(32, 336)
        Me.OpcControlsLabel4.Location_Y_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel4.Location_Y_OPCSystemsBadQualityPosition = 336.0R
        Me.OpcControlsLabel4.Location_Y_OPCSystemsGain = -1.44R
        Me.OpcControlsLabel4.Location_Y_OPCSystemsOffset = 480.0R
        Me.OpcControlsLabel4.Name = "OpcControlsLabel4"
        Me.OpcControlsLabel4.Size = New System.Drawing.Size(32, 144)
        Me.OpcControlsLabel4.Size_Height_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel4.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel4.Size_Height_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel4.Size_Width_OPCSystemsBadQualityWidth = 32.0R
        Me.OpcControlsLabel4.TabIndex = 21
        Me.OpcControlsLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel4.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel5
        '
        Me.OpcControlsLabel5.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel5.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel5.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel5.Location = New System.Drawing.Point(336, 296)
        Me.OpcControlsLabel5.Location_X_OPCSystems_Tag = "Random2.Value"
        Me.OpcControlsLabel5.Location_X_OPCSystemsBadQualityPosition = 336.0R
        Me.OpcControlsLabel5.Location_X_OPCSystemsGain = -144.0R
        Me.OpcControlsLabel5.Location_X_OPCSystemsOffset = 480.0R
        Me.OpcControlsLabel5.Name = "OpcControlsLabel5"
        Me.OpcControlsLabel5.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabel5.Size_Width_OPCSystems_Tag = "Random2.Value"
        Me.OpcControlsLabel5.Size_Width_OPCSystemsBadQualityWidth = 144.0R
        Me.OpcControlsLabel5.Size_Width_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel5.TabIndex = 23
        Me.OpcControlsLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel5.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel6
        '
        Me.OpcControlsLabel6.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel6.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel6.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel6.Location = New System.Drawing.Point(184, 336)
        Me.OpcControlsLabel6.Location_Y_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel6.Location_Y_OPCSystemsBadQualityPosition = 336.0R
        Me.OpcControlsLabel6.Location_Y_OPCSystemsGain = -144.0R
        Me.OpcControlsLabel6.Location_Y_OPCSystemsOffset = 480.0R
        Me.OpcControlsLabel6.Name = "OpcControlsLabel6"
        Me.OpcControlsLabel6.Size = New System.Drawing.Size(32, 144)
        Me.OpcControlsLabel6.Size_Height_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel6.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel6.Size_Height_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel6.Size_Width_OPCSystemsBadQualityWidth = 32.0R
        Me.OpcControlsLabel6.TabIndex = 24
        Me.OpcControlsLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel6.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel7
        '
        Me.OpcControlsLabel7.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel7.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel7.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel7.Location = New System.Drawing.Point(336, 336)
        Me.OpcControlsLabel7.Name = "OpcControlsLabel7"
        Me.OpcControlsLabel7.Size = New System.Drawing.Size(32, 144)
        Me.OpcControlsLabel7.Size_Height_OPCSystems_Tag = "Random2.Value"
        Me.OpcControlsLabel7.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel7.Size_Height_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel7.Size_Width_OPCSystemsBadQualityWidth = 32.0R
        Me.OpcControlsLabel7.TabIndex = 25
        Me.OpcControlsLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel7.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel8
        '
        Me.OpcControlsLabel8.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel8.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel8.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel8.Location = New System.Drawing.Point(488, 336)
        Me.OpcControlsLabel8.Name = "OpcControlsLabel8"
        Me.OpcControlsLabel8.Size = New System.Drawing.Size(32, 144)
        Me.OpcControlsLabel8.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabel8.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel8.Size_Height_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel8.Size_Width_OPCSystemsBadQualityWidth = 32.0R
        Me.OpcControlsLabel8.TabIndex = 26
        Me.OpcControlsLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel8.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel9
        '
        Me.OpcControlsLabel9.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel9.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel9.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel9.Location = New System.Drawing.Point(72, 336)
        Me.OpcControlsLabel9.Location_X_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel9.Location_X_OPCSystemsBadQualityPosition = 72.0R
        Me.OpcControlsLabel9.Location_X_OPCSystemsGain = -0.52R
        Me.OpcControlsLabel9.Location_X_OPCSystemsOffset = 124.0R
        Me.OpcControlsLabel9.Location_Y_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel9.Location_Y_OPCSystemsBadQualityPosition = 336.0R
        Me.OpcControlsLabel9.Location_Y_OPCSystemsGain = -0.72R
        Me.OpcControlsLabel9.Location_Y_OPCSystemsOffset = 408.0R
        Me.OpcControlsLabel9.Name = "OpcControlsLabel9"
        Me.OpcControlsLabel9.Size = New System.Drawing.Size(104, 144)
        Me.OpcControlsLabel9.Size_Height_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel9.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel9.Size_Height_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel9.Size_Width_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabel9.Size_Width_OPCSystemsBadQualityWidth = 104.0R
        Me.OpcControlsLabel9.Size_Width_OPCSystemsGain = 1.04R
        Me.OpcControlsLabel9.TabIndex = 27
        Me.OpcControlsLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel9.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel10
        '
        Me.OpcControlsLabel10.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel10.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel10.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel10.Location = New System.Drawing.Point(224, 336)
        Me.OpcControlsLabel10.Location_X_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel10.Location_X_OPCSystemsBadQualityPosition = 224.0R
        Me.OpcControlsLabel10.Location_X_OPCSystemsGain = -104.0R
        Me.OpcControlsLabel10.Location_X_OPCSystemsOffset = 328.0R
        Me.OpcControlsLabel10.Location_Y_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel10.Location_Y_OPCSystemsBadQualityPosition = 336.0R
        Me.OpcControlsLabel10.Location_Y_OPCSystemsGain = -144.0R
        Me.OpcControlsLabel10.Location_Y_OPCSystemsOffset = 480.0R
        Me.OpcControlsLabel10.Name = "OpcControlsLabel10"
        Me.OpcControlsLabel10.Size = New System.Drawing.Size(104, 144)
        Me.OpcControlsLabel10.Size_Height_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel10.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel10.Size_Height_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel10.Size_Width_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel10.Size_Width_OPCSystemsBadQualityWidth = 104.0R
        Me.OpcControlsLabel10.Size_Width_OPCSystemsGain = 104.0R
        Me.OpcControlsLabel10.TabIndex = 28
        Me.OpcControlsLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel10.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel11
        '
        Me.OpcControlsLabel11.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel11.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel11.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel11.Location = New System.Drawing.Point(376, 336)
        Me.OpcControlsLabel11.Name = "OpcControlsLabel11"
        Me.OpcControlsLabel11.Size = New System.Drawing.Size(104, 144)
        Me.OpcControlsLabel11.Size_Height_OPCSystems_Tag = "Random2.Value"
        Me.OpcControlsLabel11.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel11.Size_Height_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel11.Size_Width_OPCSystems_Tag = "Random2.Value"
        Me.OpcControlsLabel11.Size_Width_OPCSystemsBadQualityWidth = 104.0R
        Me.OpcControlsLabel11.Size_Width_OPCSystemsGain = 104.0R
        Me.OpcControlsLabel11.TabIndex = 29
        Me.OpcControlsLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel11.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel12
        '
        Me.OpcControlsLabel12.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel12.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel12.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel12.Location = New System.Drawing.Point(528, 336)
        Me.OpcControlsLabel12.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabel12.Location_X_OPCSystemsBadQualityPosition = 528.0R
        Me.OpcControlsLabel12.Location_X_OPCSystemsGain = -1.04R
        Me.OpcControlsLabel12.Location_X_OPCSystemsOffset = 632.0R
        Me.OpcControlsLabel12.Name = "OpcControlsLabel12"
        Me.OpcControlsLabel12.Size = New System.Drawing.Size(104, 144)
        Me.OpcControlsLabel12.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabel12.Size_Height_OPCSystemsBadQualityHeight = 144.0R
        Me.OpcControlsLabel12.Size_Height_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel12.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabel12.Size_Width_OPCSystemsBadQualityWidth = 104.0R
        Me.OpcControlsLabel12.Size_Width_OPCSystemsGain = 1.04R
        Me.OpcControlsLabel12.TabIndex = 30
        Me.OpcControlsLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel12.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel13
        '
        Me.OpcControlsLabel13.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel13.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel13.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel13.Location = New System.Drawing.Point(32, 512)
        Me.OpcControlsLabel13.Location_X_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel13.Location_X_OPCSystemsBadQualityPosition = 32.0R
        Me.OpcControlsLabel13.Location_X_OPCSystemsGain = 704.0R
        Me.OpcControlsLabel13.Location_X_OPCSystemsOffset = 32.0R
        Me.OpcControlsLabel13.Name = "OpcControlsLabel13"
        Me.OpcControlsLabel13.Size = New System.Drawing.Size(32, 32)
        Me.OpcControlsLabel13.Size_Width_OPCSystemsBadQualityWidth = 144.0R
        Me.OpcControlsLabel13.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel13.TabIndex = 31
        Me.OpcControlsLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel13.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel14
        '
        Me.OpcControlsLabel14.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel14.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel14.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel14.Location = New System.Drawing.Point(752, 176)
        Me.OpcControlsLabel14.Location_X_OPCSystemsBadQualityPosition = 32.0R
        Me.OpcControlsLabel14.Location_X_OPCSystemsOffset = 32.0R
        Me.OpcControlsLabel14.Location_Y_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel14.Location_Y_OPCSystemsBadQualityPosition = 176.0R
        Me.OpcControlsLabel14.Location_Y_OPCSystemsGain = 336.0R
        Me.OpcControlsLabel14.Location_Y_OPCSystemsOffset = 176.0R
        Me.OpcControlsLabel14.Name = "OpcControlsLabel14"
        Me.OpcControlsLabel14.Size = New System.Drawing.Size(32, 32)
        Me.OpcControlsLabel14.Size_Width_OPCSystemsBadQualityWidth = 144.0R
        Me.OpcControlsLabel14.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel14.TabIndex = 32
        Me.OpcControlsLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel14.VisibleOPCSystemsBadQualityVisible = False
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
        'OpcControlsLabelVisibleOff
        '
        Me.OpcControlsLabelVisibleOff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelVisibleOff.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelVisibleOff.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelVisibleOff.Location = New System.Drawing.Point(32, 152)
        Me.OpcControlsLabelVisibleOff.Name = "OpcControlsLabelVisibleOff"
        Me.OpcControlsLabelVisibleOff.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelVisibleOff.TabIndex = 33
        Me.OpcControlsLabelVisibleOff.Text = "Visible Off"
        Me.OpcControlsLabelVisibleOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelVisibleOff.VisibleOPCSystemsBadQualityVisible = False
        Me.OpcControlsLabelVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsLabelVisibleOn
        '
        Me.OpcControlsLabelVisibleOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelVisibleOn.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelVisibleOn.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelVisibleOn.Location = New System.Drawing.Point(32, 112)
        Me.OpcControlsLabelVisibleOn.Name = "OpcControlsLabelVisibleOn"
        Me.OpcControlsLabelVisibleOn.Size = New System.Drawing.Size(144, 32)
        Me.OpcControlsLabelVisibleOn.TabIndex = 34
        Me.OpcControlsLabelVisibleOn.Text = "Visible On"
        Me.OpcControlsLabelVisibleOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelVisibleOn.VisibleOPCSystemsBadQualityVisible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(184, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "ForeColor"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(336, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "BackColor"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(488, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Both Colors"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Visible"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(184, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Enabled"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Text"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(336, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "ImageIndex"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(648, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Location Y"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 496)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Location X"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 280)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Size"
        '
        'PictureBoxOPCControls
        '
        Me.PictureBoxOPCControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCControls.Image = CType(resources.GetObject("PictureBoxOPCControls.Image"), System.Drawing.Image)
        Me.PictureBoxOPCControls.Location = New System.Drawing.Point(632, 0)
        Me.PictureBoxOPCControls.Name = "PictureBoxOPCControls"
        Me.PictureBoxOPCControls.Size = New System.Drawing.Size(160, 152)
        Me.PictureBoxOPCControls.TabIndex = 46
        Me.PictureBoxOPCControls.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(32, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 16)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Time Stamp"
        '
        'OpcControlsSine2TimeStamp
        '
        Me.OpcControlsSine2TimeStamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsSine2TimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsSine2TimeStamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsSine2TimeStamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsSine2TimeStamp.Location = New System.Drawing.Point(488, 264)
        Me.OpcControlsSine2TimeStamp.Name = "OpcControlsSine2TimeStamp"
        Me.OpcControlsSine2TimeStamp.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsSine2TimeStamp.TabIndex = 50
        Me.OpcControlsSine2TimeStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsSine2TimeStamp.TextOPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsSine2TimeStamp.TextShowTimeStamp = True
        Me.OpcControlsSine2TimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsSine2TimeStamp.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsRandom2TimeStamp
        '
        Me.OpcControlsRandom2TimeStamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsRandom2TimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsRandom2TimeStamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsRandom2TimeStamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsRandom2TimeStamp.Location = New System.Drawing.Point(336, 264)
        Me.OpcControlsRandom2TimeStamp.Name = "OpcControlsRandom2TimeStamp"
        Me.OpcControlsRandom2TimeStamp.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsRandom2TimeStamp.TabIndex = 49
        Me.OpcControlsRandom2TimeStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsRandom2TimeStamp.TextOPCSystems_Tag = "Random2.Value"
        Me.OpcControlsRandom2TimeStamp.TextShowTimeStamp = True
        Me.OpcControlsRandom2TimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsRandom2TimeStamp.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelRamp2TimeStamp
        '
        Me.OpcControlsLabelRamp2TimeStamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelRamp2TimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelRamp2TimeStamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelRamp2TimeStamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelRamp2TimeStamp.Location = New System.Drawing.Point(184, 264)
        Me.OpcControlsLabelRamp2TimeStamp.Name = "OpcControlsLabelRamp2TimeStamp"
        Me.OpcControlsLabelRamp2TimeStamp.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabelRamp2TimeStamp.TabIndex = 48
        Me.OpcControlsLabelRamp2TimeStamp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabelRamp2TimeStamp.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabelRamp2TimeStamp.TextShowTimeStamp = True
        Me.OpcControlsLabelRamp2TimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsLabelRamp2TimeStamp.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabelRampTimeStamp
        '
        Me.OpcControlsLabelRampTimeStamp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelRampTimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelRampTimeStamp.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelRampTimeStamp.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelRampTimeStamp.Location = New System.Drawing.Point(32, 264)
        Me.OpcControlsLabelRampTimeStamp.Name = "OpcControlsLabelRampTimeStamp"
        Me.OpcControlsLabelRampTimeStamp.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabelRampTimeStamp.TabIndex = 47
        Me.OpcControlsLabelRampTimeStamp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelRampTimeStamp.TextOPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabelRampTimeStamp.TextOPCSystemsFormatFloat = "0"
        Me.OpcControlsLabelRampTimeStamp.TextShowTimeStamp = True
        Me.OpcControlsLabelRampTimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsLabelRampTimeStamp.VisibleOPCSystemsBadQualityVisible = False
        '
        'FormLabels
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.OpcControlsSine2TimeStamp)
        Me.Controls.Add(Me.OpcControlsRandom2TimeStamp)
        Me.Controls.Add(Me.OpcControlsLabelRamp2TimeStamp)
        Me.Controls.Add(Me.OpcControlsLabelRampTimeStamp)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OpcControlsLabelVisibleOn)
        Me.Controls.Add(Me.OpcControlsLabelVisibleOff)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsLabel14)
        Me.Controls.Add(Me.OpcControlsLabel13)
        Me.Controls.Add(Me.OpcControlsLabel12)
        Me.Controls.Add(Me.OpcControlsLabel11)
        Me.Controls.Add(Me.OpcControlsLabel10)
        Me.Controls.Add(Me.OpcControlsLabel9)
        Me.Controls.Add(Me.OpcControlsLabel8)
        Me.Controls.Add(Me.OpcControlsLabel7)
        Me.Controls.Add(Me.OpcControlsLabel6)
        Me.Controls.Add(Me.OpcControlsLabel5)
        Me.Controls.Add(Me.OpcControlsLabel3)
        Me.Controls.Add(Me.OpcControlsLabel4)
        Me.Controls.Add(Me.OpcControlsLabel2)
        Me.Controls.Add(Me.OpcControlsLabelResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsLabelPumpImage)
        Me.Controls.Add(Me.OpcControlsLabelOPCSysImage)
        Me.Controls.Add(Me.OpcControlsLabelPump)
        Me.Controls.Add(Me.OpcControlsLabel1)
        Me.Controls.Add(Me.OpcControlsLabelEnabledOn)
        Me.Controls.Add(Me.OpcControlsSine2)
        Me.Controls.Add(Me.OpcControlsRandom2)
        Me.Controls.Add(Me.OpcControlsLabelRamp2)
        Me.Controls.Add(Me.OpcControlsLabelRamp)
        Me.Controls.Add(Me.OpcControlsLabelBothColors)
        Me.Controls.Add(Me.OpcControlsLabelBackColor)
        Me.Controls.Add(Me.OpcControlsLabelForeColor)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormLabels"
        Me.Text = "Labels"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpcControlsLabelForeColor As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelBackColor As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelBothColors As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelEnabledOn As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel1 As OPCControls.OPCControlsLabel
    Friend WithEvents ImageListPump32 As System.Windows.Forms.ImageList
    Friend WithEvents ImageListOPCSys As System.Windows.Forms.ImageList
    Friend WithEvents ImageListPump64 As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsLabelRamp As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelRamp2 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsRandom2 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsSine2 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelPump As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelOPCSysImage As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelPumpImage As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelResizeHorizontal As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel2 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel3 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel4 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel5 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel6 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel7 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel8 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel9 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel10 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel11 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel12 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel13 As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel14 As OPCControls.OPCControlsLabel
    Friend WithEvents ImageListButton As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsLabelVisibleOff As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelVisibleOn As OPCControls.OPCControlsLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OpcControlsSine2TimeStamp As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsRandom2TimeStamp As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelRamp2TimeStamp As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelRampTimeStamp As OPCControls.OPCControlsLabel

End Class
