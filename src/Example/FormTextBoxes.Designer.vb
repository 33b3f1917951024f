<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTextBoxes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTextBoxes))
        Me.OpcControlsTextBoxForeColor = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox2 = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxBothColors = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxVisibleOn = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxVisibleOff = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxEnabledOn = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxEnabledOff = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxSetPumpValue = New OPCControls.OPCControlsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxSetOutputValue = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxSetPumpOnOff = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox3 = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxResizeHorizontal = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox4 = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxResizeBoth = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox5 = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox6 = New OPCControls.OPCControlsTextBox()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxText = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox1 = New OPCControls.OPCControlsTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBox7 = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBox8 = New OPCControls.OPCControlsTextBox()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.OpcControlsTextBoxSetOutputValueLimitRange = New OPCControls.OPCControlsTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsTextBoxForeColor
        '
        Me.OpcControlsTextBoxForeColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsTextBoxForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsTextBoxForeColor.Location = New System.Drawing.Point(184, 48)
        Me.OpcControlsTextBoxForeColor.Name = "OpcControlsTextBoxForeColor"
        Me.OpcControlsTextBoxForeColor.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxForeColor.TabIndex = 1
        Me.OpcControlsTextBoxForeColor.Text = "ForeColor"
        Me.OpcControlsTextBoxForeColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBox2
        '
        Me.OpcControlsTextBox2.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox2.Location = New System.Drawing.Point(336, 48)
        Me.OpcControlsTextBox2.Name = "OpcControlsTextBox2"
        Me.OpcControlsTextBox2.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox2.TabIndex = 2
        Me.OpcControlsTextBox2.Text = "BackColor"
        Me.OpcControlsTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBoxBothColors
        '
        Me.OpcControlsTextBoxBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxBothColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsTextBoxBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsTextBoxBothColors.Location = New System.Drawing.Point(488, 48)
        Me.OpcControlsTextBoxBothColors.Name = "OpcControlsTextBoxBothColors"
        Me.OpcControlsTextBoxBothColors.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxBothColors.TabIndex = 3
        Me.OpcControlsTextBoxBothColors.Text = "Both Colors"
        Me.OpcControlsTextBoxBothColors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBoxVisibleOn
        '
        Me.OpcControlsTextBoxVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxVisibleOn.Location = New System.Drawing.Point(32, 144)
        Me.OpcControlsTextBoxVisibleOn.Name = "OpcControlsTextBoxVisibleOn"
        Me.OpcControlsTextBoxVisibleOn.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxVisibleOn.TabIndex = 5
        Me.OpcControlsTextBoxVisibleOn.Text = "Visible On"
        Me.OpcControlsTextBoxVisibleOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBoxVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsTextBoxVisibleOff
        '
        Me.OpcControlsTextBoxVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxVisibleOff.Location = New System.Drawing.Point(32, 184)
        Me.OpcControlsTextBoxVisibleOff.Name = "OpcControlsTextBoxVisibleOff"
        Me.OpcControlsTextBoxVisibleOff.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxVisibleOff.TabIndex = 6
        Me.OpcControlsTextBoxVisibleOff.Text = "Visible Off"
        Me.OpcControlsTextBoxVisibleOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBoxVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsTextBoxEnabledOn
        '
        Me.OpcControlsTextBoxEnabledOn.Enabled = False
        Me.OpcControlsTextBoxEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxEnabledOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxEnabledOn.Location = New System.Drawing.Point(184, 144)
        Me.OpcControlsTextBoxEnabledOn.Name = "OpcControlsTextBoxEnabledOn"
        Me.OpcControlsTextBoxEnabledOn.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxEnabledOn.TabIndex = 7
        Me.OpcControlsTextBoxEnabledOn.Text = "Enabled On"
        Me.OpcControlsTextBoxEnabledOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBoxEnabledOff
        '
        Me.OpcControlsTextBoxEnabledOff.Enabled = False
        Me.OpcControlsTextBoxEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsTextBoxEnabledOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxEnabledOff.Location = New System.Drawing.Point(184, 184)
        Me.OpcControlsTextBoxEnabledOff.Name = "OpcControlsTextBoxEnabledOff"
        Me.OpcControlsTextBoxEnabledOff.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxEnabledOff.TabIndex = 8
        Me.OpcControlsTextBoxEnabledOff.Text = "Enabled Off"
        Me.OpcControlsTextBoxEnabledOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBoxSetPumpValue
        '
        Me.OpcControlsTextBoxSetPumpValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxSetPumpValue.Location = New System.Drawing.Point(184, 264)
        Me.OpcControlsTextBoxSetPumpValue.Name = "OpcControlsTextBoxSetPumpValue"
        Me.OpcControlsTextBoxSetPumpValue.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxSetPumpValue.TabIndex = 9
        Me.OpcControlsTextBoxSetPumpValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBoxSetPumpValue.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxSetPumpValue.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsTextBoxSetPumpValue.TextOPCSystemsFormatBooleanFalse = "Off"
        Me.OpcControlsTextBoxSetPumpValue.TextOPCSystemsFormatBooleanTrue = "On"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 24)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Enter On or 1 to Turn Pump On.  Enter Off or 0 to Turn Pump Off."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Enter Number"
        '
        'OpcControlsTextBoxSetOutputValue
        '
        Me.OpcControlsTextBoxSetOutputValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxSetOutputValue.Location = New System.Drawing.Point(184, 304)
        Me.OpcControlsTextBoxSetOutputValue.Name = "OpcControlsTextBoxSetOutputValue"
        Me.OpcControlsTextBoxSetOutputValue.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxSetOutputValue.TabIndex = 11
        Me.OpcControlsTextBoxSetOutputValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxSetOutputValue.TextOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsTextBoxSetOutputValue.TextOPCSystemsFormatBooleanFalse = "Off"
        Me.OpcControlsTextBoxSetOutputValue.TextOPCSystemsFormatBooleanTrue = "On"
        '
        'OpcControlsTextBoxSetPumpOnOff
        '
        Me.OpcControlsTextBoxSetPumpOnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxSetPumpOnOff.Location = New System.Drawing.Point(336, 264)
        Me.OpcControlsTextBoxSetPumpOnOff.Name = "OpcControlsTextBoxSetPumpOnOff"
        Me.OpcControlsTextBoxSetPumpOnOff.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxSetPumpOnOff.TabIndex = 10
        Me.OpcControlsTextBoxSetPumpOnOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBoxSetPumpOnOff.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBoxSetPumpOnOff.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsTextBoxSetPumpOnOff.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsTextBoxSetPumpOnOff.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsTextBox3
        '
        Me.OpcControlsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox3.Location = New System.Drawing.Point(336, 304)
        Me.OpcControlsTextBox3.Name = "OpcControlsTextBox3"
        Me.OpcControlsTextBox3.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox3.TabIndex = 12
        Me.OpcControlsTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBox3.TextOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsTextBox3.TextOPCSystemsFormatBooleanFalse = "Off"
        Me.OpcControlsTextBox3.TextOPCSystemsFormatBooleanTrue = "On"
        '
        'OpcControlsTextBoxResizeHorizontal
        '
        Me.OpcControlsTextBoxResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxResizeHorizontal.Location = New System.Drawing.Point(32, 412)
        Me.OpcControlsTextBoxResizeHorizontal.Name = "OpcControlsTextBoxResizeHorizontal"
        Me.OpcControlsTextBoxResizeHorizontal.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxResizeHorizontal.Size_Height_OPCSystemsBadQualityHeight = 31
        Me.OpcControlsTextBoxResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsTextBoxResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsTextBoxResizeHorizontal.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsTextBoxResizeHorizontal.TabIndex = 13
        Me.OpcControlsTextBoxResizeHorizontal.Text = "Resize H"
        Me.OpcControlsTextBoxResizeHorizontal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBox4
        '
        Me.OpcControlsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox4.Location = New System.Drawing.Point(184, 412)
        Me.OpcControlsTextBox4.Name = "OpcControlsTextBox4"
        Me.OpcControlsTextBox4.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox4.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsTextBox4.Size_Height_OPCSystemsBadQualityHeight = 31
        Me.OpcControlsTextBox4.Size_Height_OPCSystemsGain = 0.31R
        Me.OpcControlsTextBox4.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsTextBox4.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsTextBox4.TabIndex = 14
        Me.OpcControlsTextBox4.Text = "Resize H"
        Me.OpcControlsTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBoxResizeBoth
        '
        Me.OpcControlsTextBoxResizeBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxResizeBoth.Location = New System.Drawing.Point(336, 412)
        Me.OpcControlsTextBoxResizeBoth.Name = "OpcControlsTextBoxResizeBoth"
        Me.OpcControlsTextBoxResizeBoth.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxResizeBoth.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsTextBoxResizeBoth.Size_Height_OPCSystemsBadQualityHeight = 31
        Me.OpcControlsTextBoxResizeBoth.Size_Height_OPCSystemsGain = 0.31R
        Me.OpcControlsTextBoxResizeBoth.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsTextBoxResizeBoth.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsTextBoxResizeBoth.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsTextBoxResizeBoth.TabIndex = 15
        Me.OpcControlsTextBoxResizeBoth.Text = "Resize Both"
        Me.OpcControlsTextBoxResizeBoth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpcControlsTextBox5
        '
        Me.OpcControlsTextBox5.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox5.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox5.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsTextBox5.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsTextBox5.Location = New System.Drawing.Point(32, 504)
        Me.OpcControlsTextBox5.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsTextBox5.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsTextBox5.Location_X_OPCSystemsGain = 6.08R
        Me.OpcControlsTextBox5.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsTextBox5.Name = "OpcControlsTextBox5"
        Me.OpcControlsTextBox5.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox5.TabIndex = 16
        Me.OpcControlsTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBox5.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox5.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsTextBox5.TextOPCSystemsFormatBooleanFalse = "Off"
        Me.OpcControlsTextBox5.TextOPCSystemsFormatBooleanTrue = "On"
        '
        'OpcControlsTextBox6
        '
        Me.OpcControlsTextBox6.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox6.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox6.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsTextBox6.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsTextBox6.Location = New System.Drawing.Point(640, 184)
        Me.OpcControlsTextBox6.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsTextBox6.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsTextBox6.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsTextBox6.Location_Y_OPCSystemsBadQualityPosition = 184
        Me.OpcControlsTextBox6.Location_Y_OPCSystemsGain = 3.2R
        Me.OpcControlsTextBox6.Location_Y_OPCSystemsOffset = 184
        Me.OpcControlsTextBox6.Name = "OpcControlsTextBox6"
        Me.OpcControlsTextBox6.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox6.TabIndex = 4
        Me.OpcControlsTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBox6.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox6.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsTextBox6.TextOPCSystemsFormatBooleanFalse = "Off"
        Me.OpcControlsTextBox6.TextOPCSystemsFormatBooleanTrue = "On"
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
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(184, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "ForeColor"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(336, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 16)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "BackColor"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(488, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Both Colors"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Visible"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(184, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Enabled"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Set Value"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(640, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Location Y"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 480)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Location X"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Size"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(336, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Text"
        '
        'OpcControlsTextBoxText
        '
        Me.OpcControlsTextBoxText.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxText.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsTextBoxText.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsTextBoxText.Location = New System.Drawing.Point(336, 144)
        Me.OpcControlsTextBoxText.Name = "OpcControlsTextBoxText"
        Me.OpcControlsTextBoxText.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxText.TabIndex = 56
        Me.OpcControlsTextBoxText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxText.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsTextBoxText.TextOPCSystemsDisableUpdateWithFocus = False
        Me.OpcControlsTextBoxText.TextOPCSystemsSendValueOnEnter = False
        '
        'OpcControlsTextBox1
        '
        Me.OpcControlsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox1.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsTextBox1.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsTextBox1.Location = New System.Drawing.Point(488, 144)
        Me.OpcControlsTextBox1.Name = "OpcControlsTextBox1"
        Me.OpcControlsTextBox1.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox1.TabIndex = 57
        Me.OpcControlsTextBox1.TagShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsTextBox1.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsTextBox1.TextOPCSystemsDisableUpdateWithFocus = False
        Me.OpcControlsTextBox1.TextOPCSystemsSendValueOnEnter = False
        Me.OpcControlsTextBox1.TextShowTimeStamp = True
        Me.OpcControlsTextBox1.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(488, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 16)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Time Stamp"
        '
        'OpcControlsTextBox7
        '
        Me.OpcControlsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox7.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsTextBox7.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsTextBox7.Location = New System.Drawing.Point(336, 184)
        Me.OpcControlsTextBox7.Name = "OpcControlsTextBox7"
        Me.OpcControlsTextBox7.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox7.TabIndex = 59
        Me.OpcControlsTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpcControlsTextBox7.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox7.TextOPCSystemsDisableUpdateWithFocus = False
        Me.OpcControlsTextBox7.TextOPCSystemsFormatBooleanFalse = "Pump Is Off"
        Me.OpcControlsTextBox7.TextOPCSystemsFormatBooleanTrue = "Pump Is On"
        Me.OpcControlsTextBox7.TextOPCSystemsSendValueOnEnter = False
        '
        'OpcControlsTextBox8
        '
        Me.OpcControlsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBox8.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsTextBox8.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsTextBox8.Location = New System.Drawing.Point(488, 184)
        Me.OpcControlsTextBox8.Name = "OpcControlsTextBox8"
        Me.OpcControlsTextBox8.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBox8.TabIndex = 60
        Me.OpcControlsTextBox8.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsTextBox8.TextOPCSystemsDisableUpdateWithFocus = False
        Me.OpcControlsTextBox8.TextOPCSystemsFormatBooleanFalse = "Pump Is Off"
        Me.OpcControlsTextBox8.TextOPCSystemsFormatBooleanTrue = "Pump Is On"
        Me.OpcControlsTextBox8.TextOPCSystemsSendValueOnEnter = False
        Me.OpcControlsTextBox8.TextShowTimeStamp = True
        Me.OpcControlsTextBox8.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'PictureBoxOPCControls
        '
        Me.PictureBoxOPCControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCControls.Image = CType(resources.GetObject("PictureBoxOPCControls.Image"), System.Drawing.Image)
        Me.PictureBoxOPCControls.Location = New System.Drawing.Point(632, 0)
        Me.PictureBoxOPCControls.Name = "PictureBoxOPCControls"
        Me.PictureBoxOPCControls.Size = New System.Drawing.Size(160, 152)
        Me.PictureBoxOPCControls.TabIndex = 61
        Me.PictureBoxOPCControls.TabStop = False
        '
        'OpcControlsTextBoxSetOutputValueLimitRange
        '
        Me.OpcControlsTextBoxSetOutputValueLimitRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsTextBoxSetOutputValueLimitRange.Location = New System.Drawing.Point(486, 304)
        Me.OpcControlsTextBoxSetOutputValueLimitRange.Name = "OpcControlsTextBoxSetOutputValueLimitRange"
        Me.OpcControlsTextBoxSetOutputValueLimitRange.Size = New System.Drawing.Size(144, 31)
        Me.OpcControlsTextBoxSetOutputValueLimitRange.TabIndex = 62
        Me.OpcControlsTextBoxSetOutputValueLimitRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxSetOutputValueLimitRange.TextOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsTextBoxSetOutputValueLimitRange.TextOPCSystemsFormatBooleanFalse = "Off"
        Me.OpcControlsTextBoxSetOutputValueLimitRange.TextOPCSystemsFormatBooleanTrue = "On"
        Me.OpcControlsTextBoxSetOutputValueLimitRange.TextOPCSystemsSendValueRangeEnable = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(488, 287)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 16)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Limit data entry to range"
        '
        'FormTextBoxes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.OpcControlsTextBoxSetOutputValueLimitRange)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsTextBox8)
        Me.Controls.Add(Me.OpcControlsTextBox7)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.OpcControlsTextBox1)
        Me.Controls.Add(Me.OpcControlsTextBoxText)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsTextBox6)
        Me.Controls.Add(Me.OpcControlsTextBox5)
        Me.Controls.Add(Me.OpcControlsTextBoxResizeBoth)
        Me.Controls.Add(Me.OpcControlsTextBox4)
        Me.Controls.Add(Me.OpcControlsTextBoxResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsTextBox3)
        Me.Controls.Add(Me.OpcControlsTextBoxSetPumpOnOff)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.OpcControlsTextBoxSetOutputValue)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OpcControlsTextBoxSetPumpValue)
        Me.Controls.Add(Me.OpcControlsTextBoxEnabledOff)
        Me.Controls.Add(Me.OpcControlsTextBoxEnabledOn)
        Me.Controls.Add(Me.OpcControlsTextBoxVisibleOff)
        Me.Controls.Add(Me.OpcControlsTextBoxVisibleOn)
        Me.Controls.Add(Me.OpcControlsTextBoxBothColors)
        Me.Controls.Add(Me.OpcControlsTextBox2)
        Me.Controls.Add(Me.OpcControlsTextBoxForeColor)
        Me.Controls.Add(Me.Label11)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTextBoxes"
        Me.Text = "TextBoxes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend OpcControlsTextBoxForeColor As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox2 As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxBothColors As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxVisibleOn As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxVisibleOff As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxEnabledOn As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxEnabledOff As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxSetPumpValue As OPCControls.OPCControlsTextBox
    Friend Label1 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend OpcControlsTextBoxSetOutputValue As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxSetPumpOnOff As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox3 As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxResizeHorizontal As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox4 As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxResizeBoth As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox5 As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox6 As OPCControls.OPCControlsTextBox
    Friend ImageListButton As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend Label3 As System.Windows.Forms.Label
    Friend Label11 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend Label6 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label
    Friend Label8 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend Label10 As System.Windows.Forms.Label
    Friend Label12 As System.Windows.Forms.Label
    Friend OpcControlsTextBoxText As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox1 As OPCControls.OPCControlsTextBox
    Friend Label13 As System.Windows.Forms.Label
    Friend OpcControlsTextBox7 As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBox8 As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxSetOutputValueLimitRange As OPCControls.OPCControlsTextBox
    Friend Label14 As Windows.Forms.Label
    Friend PictureBoxOPCControls As Windows.Forms.PictureBox
End Class
