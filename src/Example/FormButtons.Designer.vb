<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormButtons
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormButtons))
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonWrite50 = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonWrite100 = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonWrite0 = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonWriteString = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonWriteText = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonWriteStringValue = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonResizeMedium = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonResizeLarge = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonResizeHorizontal = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonForeColor = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonBackColor = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonBothColors = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonVisibleOn = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonVisibleOff = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonMoveHorizontal = New OPCControls.OPCControlsButton()
        Me.OpcControlsButton1 = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonImageIndex = New OPCControls.OPCControlsButton()
        Me.ImageListPump32 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonEnableOff = New OPCControls.OPCControlsButton()
        Me.OpcControlsButton2 = New OPCControls.OPCControlsButton()
        Me.ImageListOPCSys = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButton4 = New OPCControls.OPCControlsButton()
        Me.ImageListPump64 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OpcControlsButton3 = New OPCControls.OPCControlsButton()
        Me.OpcControlsButton5 = New OPCControls.OPCControlsButton()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'ImageListButton
        '
        Me.ImageListButton.ImageStream = CType(resources.GetObject("ImageListButton.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButton.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButton.Images.SetKeyName(0, "")
        Me.ImageListButton.Images.SetKeyName(1, "")
        Me.ImageListButton.Images.SetKeyName(2, "")
        Me.ImageListButton.Images.SetKeyName(3, "")
        '
        'OpcControlsButtonWrite50
        '
        Me.OpcControlsButtonWrite50.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonWrite50.Location = New System.Drawing.Point(32, 248)
        Me.OpcControlsButtonWrite50.Name = "OpcControlsButtonWrite50"
        Me.OpcControlsButtonWrite50.SetValueOPCSystems = True
        Me.OpcControlsButtonWrite50.SetValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsButtonWrite50.SetValueOPCSystemsDataType = OPCControls.OPCControlsButton.DataTypeTypes.Float
        Me.OpcControlsButtonWrite50.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.OnlyIfTrue
        Me.OpcControlsButtonWrite50.SetValueOPCSystemsFloatValue = 50.0R
        Me.OpcControlsButtonWrite50.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonWrite50.TabIndex = 12
        Me.OpcControlsButtonWrite50.Text = "Write 50"
        '
        'OpcControlsButtonWrite100
        '
        Me.OpcControlsButtonWrite100.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonWrite100.Location = New System.Drawing.Point(184, 248)
        Me.OpcControlsButtonWrite100.Name = "OpcControlsButtonWrite100"
        Me.OpcControlsButtonWrite100.SetValueOPCSystems = True
        Me.OpcControlsButtonWrite100.SetValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsButtonWrite100.SetValueOPCSystemsDataType = OPCControls.OPCControlsButton.DataTypeTypes.DisplayKeypad
        Me.OpcControlsButtonWrite100.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.OnlyIfTrue
        Me.OpcControlsButtonWrite100.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonWrite100.TabIndex = 13
        Me.OpcControlsButtonWrite100.Text = "KeyPad"
        '
        'OpcControlsButtonWrite0
        '
        Me.OpcControlsButtonWrite0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonWrite0.Location = New System.Drawing.Point(336, 248)
        Me.OpcControlsButtonWrite0.Name = "OpcControlsButtonWrite0"
        Me.OpcControlsButtonWrite0.SetValueOPCSystems = True
        Me.OpcControlsButtonWrite0.SetValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsButtonWrite0.SetValueOPCSystemsDataType = OPCControls.OPCControlsButton.DataTypeTypes.Float
        Me.OpcControlsButtonWrite0.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.OnlyIfTrue
        Me.OpcControlsButtonWrite0.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonWrite0.TabIndex = 14
        Me.OpcControlsButtonWrite0.TextOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsButtonWrite0.TextOPCSystemsFormatFloat = "Value is 0"
        '
        'OpcControlsButtonWriteString
        '
        Me.OpcControlsButtonWriteString.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonWriteString.Location = New System.Drawing.Point(32, 312)
        Me.OpcControlsButtonWriteString.Name = "OpcControlsButtonWriteString"
        Me.OpcControlsButtonWriteString.SetValueOPCSystems = True
        Me.OpcControlsButtonWriteString.SetValueOPCSystems_Tag = "Write String.Value"
        Me.OpcControlsButtonWriteString.SetValueOPCSystemsDataType = OPCControls.OPCControlsButton.DataTypeTypes.String
        Me.OpcControlsButtonWriteString.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.OnlyIfTrue
        Me.OpcControlsButtonWriteString.SetValueOPCSystemsFloatValue = 123.0R
        Me.OpcControlsButtonWriteString.SetValueOPCSystemsStringValue = "String"
        Me.OpcControlsButtonWriteString.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonWriteString.TabIndex = 15
        Me.OpcControlsButtonWriteString.Text = "Write String"
        '
        'OpcControlsButtonWriteText
        '
        Me.OpcControlsButtonWriteText.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonWriteText.Location = New System.Drawing.Point(184, 312)
        Me.OpcControlsButtonWriteText.Name = "OpcControlsButtonWriteText"
        Me.OpcControlsButtonWriteText.SetValueOPCSystems = True
        Me.OpcControlsButtonWriteText.SetValueOPCSystems_Tag = "Write String.Value"
        Me.OpcControlsButtonWriteText.SetValueOPCSystemsDataType = OPCControls.OPCControlsButton.DataTypeTypes.String
        Me.OpcControlsButtonWriteText.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.OnlyIfTrue
        Me.OpcControlsButtonWriteText.SetValueOPCSystemsFloatValue = 123.0R
        Me.OpcControlsButtonWriteText.SetValueOPCSystemsStringValue = "Text"
        Me.OpcControlsButtonWriteText.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonWriteText.TabIndex = 16
        Me.OpcControlsButtonWriteText.Text = "Write Text"
        '
        'OpcControlsButtonWriteStringValue
        '
        Me.OpcControlsButtonWriteStringValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonWriteStringValue.Location = New System.Drawing.Point(336, 312)
        Me.OpcControlsButtonWriteStringValue.Name = "OpcControlsButtonWriteStringValue"
        Me.OpcControlsButtonWriteStringValue.SetValueOPCSystems = True
        Me.OpcControlsButtonWriteStringValue.SetValueOPCSystems_Tag = "Write String.Value"
        Me.OpcControlsButtonWriteStringValue.SetValueOPCSystemsDataType = OPCControls.OPCControlsButton.DataTypeTypes.String
        Me.OpcControlsButtonWriteStringValue.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.OnlyIfTrue
        Me.OpcControlsButtonWriteStringValue.SetValueOPCSystemsFloatValue = 123.0R
        Me.OpcControlsButtonWriteStringValue.SetValueOPCSystemsStringValue = "String Value"
        Me.OpcControlsButtonWriteStringValue.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonWriteStringValue.TabIndex = 17
        Me.OpcControlsButtonWriteStringValue.TextOPCSystems_Tag = "Write String.Value"
        '
        'OpcControlsButtonResizeMedium
        '
        Me.OpcControlsButtonResizeMedium.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonResizeMedium.Location = New System.Drawing.Point(336, 392)
        Me.OpcControlsButtonResizeMedium.Name = "OpcControlsButtonResizeMedium"
        Me.OpcControlsButtonResizeMedium.SetValueOPCSystems = True
        Me.OpcControlsButtonResizeMedium.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonResizeMedium.SetValueOPCSystemsFloatValue = 100.0R
        Me.OpcControlsButtonResizeMedium.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonResizeMedium.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsButtonResizeMedium.Size_Height_OPCSystemsBadQualityHeight = 56
        Me.OpcControlsButtonResizeMedium.Size_Height_OPCSystemsGain = 0.56R
        Me.OpcControlsButtonResizeMedium.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsButtonResizeMedium.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsButtonResizeMedium.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsButtonResizeMedium.TabIndex = 20
        Me.OpcControlsButtonResizeMedium.Text = "Resize Both"
        Me.OpcControlsButtonResizeMedium.TextOPCSystemsFormatFloat = "0"
        '
        'OpcControlsButtonResizeLarge
        '
        Me.OpcControlsButtonResizeLarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonResizeLarge.Location = New System.Drawing.Point(184, 392)
        Me.OpcControlsButtonResizeLarge.Name = "OpcControlsButtonResizeLarge"
        Me.OpcControlsButtonResizeLarge.SetValueOPCSystems = True
        Me.OpcControlsButtonResizeLarge.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonResizeLarge.SetValueOPCSystemsFloatValue = 100.0R
        Me.OpcControlsButtonResizeLarge.SetValueOPCSystemsIntegerValue = 100
        Me.OpcControlsButtonResizeLarge.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonResizeLarge.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsButtonResizeLarge.Size_Height_OPCSystemsBadQualityHeight = 56
        Me.OpcControlsButtonResizeLarge.Size_Height_OPCSystemsGain = 0.56R
        Me.OpcControlsButtonResizeLarge.TabIndex = 19
        Me.OpcControlsButtonResizeLarge.Text = "Resize V"
        '
        'OpcControlsButtonResizeHorizontal
        '
        Me.OpcControlsButtonResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonResizeHorizontal.Location = New System.Drawing.Point(32, 392)
        Me.OpcControlsButtonResizeHorizontal.Name = "OpcControlsButtonResizeHorizontal"
        Me.OpcControlsButtonResizeHorizontal.SetValueOPCSystems = True
        Me.OpcControlsButtonResizeHorizontal.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonResizeHorizontal.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsButtonResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsButtonResizeHorizontal.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsButtonResizeHorizontal.TabIndex = 18
        Me.OpcControlsButtonResizeHorizontal.Text = "Resize H"
        '
        'OpcControlsButtonForeColor
        '
        Me.OpcControlsButtonForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonForeColor.Location = New System.Drawing.Point(184, 32)
        Me.OpcControlsButtonForeColor.Name = "OpcControlsButtonForeColor"
        Me.OpcControlsButtonForeColor.SetValueOPCSystems = True
        Me.OpcControlsButtonForeColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonForeColor.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonForeColor.TabIndex = 1
        Me.OpcControlsButtonForeColor.Text = "ForeColor"
        '
        'OpcControlsButtonBackColor
        '
        Me.OpcControlsButtonBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonBackColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonBackColor.Location = New System.Drawing.Point(336, 32)
        Me.OpcControlsButtonBackColor.Name = "OpcControlsButtonBackColor"
        Me.OpcControlsButtonBackColor.SetValueOPCSystems = True
        Me.OpcControlsButtonBackColor.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonBackColor.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonBackColor.TabIndex = 2
        Me.OpcControlsButtonBackColor.Text = "BackColor"
        '
        'OpcControlsButtonBothColors
        '
        Me.OpcControlsButtonBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsButtonBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsButtonBothColors.Location = New System.Drawing.Point(488, 32)
        Me.OpcControlsButtonBothColors.Name = "OpcControlsButtonBothColors"
        Me.OpcControlsButtonBothColors.SetValueOPCSystems = True
        Me.OpcControlsButtonBothColors.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonBothColors.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonBothColors.TabIndex = 3
        Me.OpcControlsButtonBothColors.Text = "Both Colors"
        '
        'OpcControlsButtonVisibleOn
        '
        Me.OpcControlsButtonVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonVisibleOn.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonVisibleOn.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonVisibleOn.Location = New System.Drawing.Point(32, 112)
        Me.OpcControlsButtonVisibleOn.Name = "OpcControlsButtonVisibleOn"
        Me.OpcControlsButtonVisibleOn.SetValueOPCSystems = True
        Me.OpcControlsButtonVisibleOn.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonVisibleOn.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonVisibleOn.TabIndex = 8
        Me.OpcControlsButtonVisibleOn.Text = "Visible On"
        Me.OpcControlsButtonVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsButtonVisibleOff
        '
        Me.OpcControlsButtonVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonVisibleOff.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonVisibleOff.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonVisibleOff.Location = New System.Drawing.Point(32, 168)
        Me.OpcControlsButtonVisibleOff.Name = "OpcControlsButtonVisibleOff"
        Me.OpcControlsButtonVisibleOff.SetValueOPCSystems = True
        Me.OpcControlsButtonVisibleOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonVisibleOff.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonVisibleOff.TabIndex = 9
        Me.OpcControlsButtonVisibleOff.Text = "Visible Off"
        Me.OpcControlsButtonVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsButtonMoveHorizontal
        '
        Me.OpcControlsButtonMoveHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonMoveHorizontal.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonMoveHorizontal.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonMoveHorizontal.Location = New System.Drawing.Point(32, 472)
        Me.OpcControlsButtonMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsButtonMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsButtonMoveHorizontal.Location_X_OPCSystemsGain = 6.08R
        Me.OpcControlsButtonMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsButtonMoveHorizontal.Name = "OpcControlsButtonMoveHorizontal"
        Me.OpcControlsButtonMoveHorizontal.SetValueOPCSystems = True
        Me.OpcControlsButtonMoveHorizontal.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonMoveHorizontal.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonMoveHorizontal.TabIndex = 21
        Me.OpcControlsButtonMoveHorizontal.Text = "Move H"
        Me.OpcControlsButtonMoveHorizontal.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsButton1
        '
        Me.OpcControlsButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButton1.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButton1.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButton1.Location = New System.Drawing.Point(640, 176)
        Me.OpcControlsButton1.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsButton1.Location_Y_OPCSystemsBadQualityPosition = 176
        Me.OpcControlsButton1.Location_Y_OPCSystemsGain = -2.96R
        Me.OpcControlsButton1.Location_Y_OPCSystemsOffset = 472
        Me.OpcControlsButton1.Name = "OpcControlsButton1"
        Me.OpcControlsButton1.SetValueOPCSystems = True
        Me.OpcControlsButton1.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton1.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButton1.TabIndex = 4
        Me.OpcControlsButton1.Text = "Move V"
        Me.OpcControlsButton1.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsButtonImageIndex
        '
        Me.OpcControlsButtonImageIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonImageIndex.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonImageIndex.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonImageIndex.ImageIndex = 2
        Me.OpcControlsButtonImageIndex.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonImageIndex.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonImageIndex.ImageList = Me.ImageListPump32
        Me.OpcControlsButtonImageIndex.Location = New System.Drawing.Point(336, 112)
        Me.OpcControlsButtonImageIndex.Name = "OpcControlsButtonImageIndex"
        Me.OpcControlsButtonImageIndex.SetValueOPCSystems = True
        Me.OpcControlsButtonImageIndex.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonImageIndex.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonImageIndex.TabIndex = 5
        '
        'ImageListPump32
        '
        Me.ImageListPump32.ImageStream = CType(resources.GetObject("ImageListPump32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump32.Images.SetKeyName(0, "")
        Me.ImageListPump32.Images.SetKeyName(1, "")
        Me.ImageListPump32.Images.SetKeyName(2, "")
        '
        'OpcControlsButtonEnableOff
        '
        Me.OpcControlsButtonEnableOff.Enabled = False
        Me.OpcControlsButtonEnableOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonEnableOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsButtonEnableOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonEnableOff.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonEnableOff.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonEnableOff.Location = New System.Drawing.Point(184, 168)
        Me.OpcControlsButtonEnableOff.Name = "OpcControlsButtonEnableOff"
        Me.OpcControlsButtonEnableOff.SetValueOPCSystems = True
        Me.OpcControlsButtonEnableOff.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonEnableOff.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonEnableOff.TabIndex = 11
        Me.OpcControlsButtonEnableOff.Text = "Enabled Off"
        '
        'OpcControlsButton2
        '
        Me.OpcControlsButton2.Enabled = False
        Me.OpcControlsButton2.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButton2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButton2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButton2.Location = New System.Drawing.Point(184, 112)
        Me.OpcControlsButton2.Name = "OpcControlsButton2"
        Me.OpcControlsButton2.SetValueOPCSystems = True
        Me.OpcControlsButton2.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton2.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButton2.TabIndex = 10
        Me.OpcControlsButton2.Text = "Enabled On"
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
        'OpcControlsButton4
        '
        Me.OpcControlsButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButton4.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButton4.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButton4.ImageIndex = 2
        Me.OpcControlsButton4.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton4.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButton4.ImageList = Me.ImageListPump64
        Me.OpcControlsButton4.Location = New System.Drawing.Point(336, 168)
        Me.OpcControlsButton4.Name = "OpcControlsButton4"
        Me.OpcControlsButton4.SetValueOPCSystems = True
        Me.OpcControlsButton4.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton4.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButton4.TabIndex = 7
        '
        'ImageListPump64
        '
        Me.ImageListPump64.ImageStream = CType(resources.GetObject("ImageListPump64.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump64.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump64.Images.SetKeyName(0, "")
        Me.ImageListPump64.Images.SetKeyName(1, "")
        Me.ImageListPump64.Images.SetKeyName(2, "")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(184, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "ForeColor"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(336, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "BackColor"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(488, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Both Colors"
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
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Visible"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(184, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Enabled"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(336, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "ImageIndex"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 376)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Size"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(32, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Set Value"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 456)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Location X"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(640, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Location Y"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(488, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "While Down"
        '
        'OpcControlsButton3
        '
        Me.OpcControlsButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButton3.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton3.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsButton3.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsButton3.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton3.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButton3.ImageList = Me.ImageListButton
        Me.OpcControlsButton3.Location = New System.Drawing.Point(488, 248)
        Me.OpcControlsButton3.Name = "OpcControlsButton3"
        Me.OpcControlsButton3.SetValueOPCSystems = True
        Me.OpcControlsButton3.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton3.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.WhileDown
        Me.OpcControlsButton3.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButton3.TabIndex = 57
        Me.OpcControlsButton3.Text = "?"
        Me.OpcControlsButton3.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton3.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsButton3.TextOPCSystemsFormatBooleanFalse = "While Down On"
        Me.OpcControlsButton3.TextOPCSystemsFormatBooleanTrue = "While Down On"
        '
        'OpcControlsButton5
        '
        Me.OpcControlsButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButton5.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton5.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsButton5.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsButton5.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton5.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButton5.ImageList = Me.ImageListButton
        Me.OpcControlsButton5.Location = New System.Drawing.Point(488, 312)
        Me.OpcControlsButton5.Name = "OpcControlsButton5"
        Me.OpcControlsButton5.SetValueOPCSystems = True
        Me.OpcControlsButton5.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton5.SetValueOPCSystemsDiscreteValue = OPCControls.OPCControlsButton.SetDiscreteTypes.WhileUp
        Me.OpcControlsButton5.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButton5.TabIndex = 58
        Me.OpcControlsButton5.Text = "?"
        Me.OpcControlsButton5.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButton5.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsButton5.TextOPCSystemsFormatBooleanFalse = "While Down Off"
        Me.OpcControlsButton5.TextOPCSystemsFormatBooleanTrue = "While Down Off"
        '
        'FormButtons
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.OpcControlsButton5)
        Me.Controls.Add(Me.OpcControlsButton3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OpcControlsButton4)
        Me.Controls.Add(Me.OpcControlsButton2)
        Me.Controls.Add(Me.OpcControlsButtonEnableOff)
        Me.Controls.Add(Me.OpcControlsButtonImageIndex)
        Me.Controls.Add(Me.OpcControlsButton1)
        Me.Controls.Add(Me.OpcControlsButtonMoveHorizontal)
        Me.Controls.Add(Me.OpcControlsButtonVisibleOff)
        Me.Controls.Add(Me.OpcControlsButtonVisibleOn)
        Me.Controls.Add(Me.OpcControlsButtonBothColors)
        Me.Controls.Add(Me.OpcControlsButtonBackColor)
        Me.Controls.Add(Me.OpcControlsButtonForeColor)
        Me.Controls.Add(Me.OpcControlsButtonResizeMedium)
        Me.Controls.Add(Me.OpcControlsButtonResizeLarge)
        Me.Controls.Add(Me.OpcControlsButtonResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsButtonWriteStringValue)
        Me.Controls.Add(Me.OpcControlsButtonWriteText)
        Me.Controls.Add(Me.OpcControlsButtonWriteString)
        Me.Controls.Add(Me.OpcControlsButtonWrite0)
        Me.Controls.Add(Me.OpcControlsButtonWrite100)
        Me.Controls.Add(Me.OpcControlsButtonWrite50)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormButtons"
        Me.Text = "Buttons"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpcControlsButtonWrite50 As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonWrite100 As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonWrite0 As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonWriteString As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonWriteText As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonWriteStringValue As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonResizeMedium As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonResizeLarge As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonForeColor As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonBackColor As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonBothColors As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonVisibleOn As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonVisibleOff As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonMoveHorizontal As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButton1 As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonResizeHorizontal As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonImageIndex As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonEnableOff As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButton2 As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents ImageListOPCSys As ImageList
    Friend WithEvents ImageListPump32 As ImageList
    Friend WithEvents OpcControlsButton4 As OPCControls.OPCControlsButton
    Friend WithEvents ImageListPump64 As ImageList
    Friend WithEvents ImageListButton As ImageList
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBoxOPCControls As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents OpcControlsButton3 As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsButton5 As OPCControls.OPCControlsButton
End Class
