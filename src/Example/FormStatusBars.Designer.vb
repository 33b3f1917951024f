<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class FormStatusBars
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStatusBars))
        Me.OpcControlsStatusBarPump = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarVisibleOn = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarVisibleOff = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarEnabledOn = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarEnabledOff = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarRamp2 = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarResizeHorizontal = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBar2 = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarResizeBoth = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarMoveHorizontal = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarMoveVertical = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarDocked = New OPCControls.OPCControlsStatusBar()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OpcControlsStatusBarRamp2TimeStamp = New OPCControls.OPCControlsStatusBar()
        Me.OpcControlsStatusBarPumpTimeStamp = New OPCControls.OPCControlsStatusBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsStatusBarPump
        '
        Me.OpcControlsStatusBarPump.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarPump.Location = New System.Drawing.Point(336, 120)
        Me.OpcControlsStatusBarPump.Name = "OpcControlsStatusBarPump"
        Me.OpcControlsStatusBarPump.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarPump.TabIndex = 0
        Me.OpcControlsStatusBarPump.Text = "?"
        Me.OpcControlsStatusBarPump.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsStatusBarPump.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsStatusBarPump.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarPump.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarVisibleOn
        '
        Me.OpcControlsStatusBarVisibleOn.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarVisibleOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarVisibleOn.Location = New System.Drawing.Point(32, 120)
        Me.OpcControlsStatusBarVisibleOn.Name = "OpcControlsStatusBarVisibleOn"
        Me.OpcControlsStatusBarVisibleOn.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarVisibleOn.TabIndex = 14
        Me.OpcControlsStatusBarVisibleOn.Text = "Visible On"
        Me.OpcControlsStatusBarVisibleOn.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarVisibleOn.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsStatusBarVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsStatusBarVisibleOff
        '
        Me.OpcControlsStatusBarVisibleOff.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarVisibleOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarVisibleOff.Location = New System.Drawing.Point(32, 192)
        Me.OpcControlsStatusBarVisibleOff.Name = "OpcControlsStatusBarVisibleOff"
        Me.OpcControlsStatusBarVisibleOff.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarVisibleOff.TabIndex = 15
        Me.OpcControlsStatusBarVisibleOff.Text = "Visible Off"
        Me.OpcControlsStatusBarVisibleOff.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarVisibleOff.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsStatusBarVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsStatusBarVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsStatusBarEnabledOn
        '
        Me.OpcControlsStatusBarEnabledOn.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsStatusBarEnabledOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarEnabledOn.Location = New System.Drawing.Point(184, 120)
        Me.OpcControlsStatusBarEnabledOn.Name = "OpcControlsStatusBarEnabledOn"
        Me.OpcControlsStatusBarEnabledOn.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarEnabledOn.TabIndex = 16
        Me.OpcControlsStatusBarEnabledOn.Text = "Enabled On"
        Me.OpcControlsStatusBarEnabledOn.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarEnabledOn.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarEnabledOff
        '
        Me.OpcControlsStatusBarEnabledOff.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsStatusBarEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsStatusBarEnabledOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarEnabledOff.Location = New System.Drawing.Point(184, 192)
        Me.OpcControlsStatusBarEnabledOff.Name = "OpcControlsStatusBarEnabledOff"
        Me.OpcControlsStatusBarEnabledOff.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarEnabledOff.TabIndex = 17
        Me.OpcControlsStatusBarEnabledOff.Text = "Enabled Off"
        Me.OpcControlsStatusBarEnabledOff.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarEnabledOff.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarRamp2
        '
        Me.OpcControlsStatusBarRamp2.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarRamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarRamp2.Location = New System.Drawing.Point(336, 192)
        Me.OpcControlsStatusBarRamp2.Name = "OpcControlsStatusBarRamp2"
        Me.OpcControlsStatusBarRamp2.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarRamp2.TabIndex = 18
        Me.OpcControlsStatusBarRamp2.Text = "?"
        Me.OpcControlsStatusBarRamp2.TextOPCSystems_Tag = "Ramp2.Value"
        '
        'OpcControlsStatusBarResizeHorizontal
        '
        Me.OpcControlsStatusBarResizeHorizontal.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarResizeHorizontal.Location = New System.Drawing.Point(32, 296)
        Me.OpcControlsStatusBarResizeHorizontal.Name = "OpcControlsStatusBarResizeHorizontal"
        Me.OpcControlsStatusBarResizeHorizontal.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsStatusBarResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 136
        Me.OpcControlsStatusBarResizeHorizontal.Size_Width_OPCSystemsGain = 1.36R
        Me.OpcControlsStatusBarResizeHorizontal.TabIndex = 21
        Me.OpcControlsStatusBarResizeHorizontal.Text = "Resize H"
        Me.OpcControlsStatusBarResizeHorizontal.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarResizeHorizontal.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBar2
        '
        Me.OpcControlsStatusBar2.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBar2.Location = New System.Drawing.Point(184, 296)
        Me.OpcControlsStatusBar2.Name = "OpcControlsStatusBar2"
        Me.OpcControlsStatusBar2.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBar2.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsStatusBar2.Size_Height_OPCSystemsBadQualityHeight = 72
        Me.OpcControlsStatusBar2.Size_Height_OPCSystemsGain = 0.72R
        Me.OpcControlsStatusBar2.TabIndex = 22
        Me.OpcControlsStatusBar2.Text = "Resize V"
        Me.OpcControlsStatusBar2.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBar2.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarResizeBoth
        '
        Me.OpcControlsStatusBarResizeBoth.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarResizeBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarResizeBoth.Location = New System.Drawing.Point(336, 296)
        Me.OpcControlsStatusBarResizeBoth.Name = "OpcControlsStatusBarResizeBoth"
        Me.OpcControlsStatusBarResizeBoth.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarResizeBoth.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsStatusBarResizeBoth.Size_Height_OPCSystemsBadQualityHeight = 72
        Me.OpcControlsStatusBarResizeBoth.Size_Height_OPCSystemsGain = 0.72R
        Me.OpcControlsStatusBarResizeBoth.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsStatusBarResizeBoth.Size_Width_OPCSystemsBadQualityWidth = 136
        Me.OpcControlsStatusBarResizeBoth.Size_Width_OPCSystemsGain = 1.36R
        Me.OpcControlsStatusBarResizeBoth.TabIndex = 23
        Me.OpcControlsStatusBarResizeBoth.Text = "Resize Both"
        Me.OpcControlsStatusBarResizeBoth.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarResizeBoth.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarMoveHorizontal
        '
        Me.OpcControlsStatusBarMoveHorizontal.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarMoveHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarMoveHorizontal.Location = New System.Drawing.Point(32, 408)
        Me.OpcControlsStatusBarMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsStatusBarMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsStatusBarMoveHorizontal.Location_X_OPCSystemsGain = 6.08R
        Me.OpcControlsStatusBarMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsStatusBarMoveHorizontal.Name = "OpcControlsStatusBarMoveHorizontal"
        Me.OpcControlsStatusBarMoveHorizontal.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarMoveHorizontal.TabIndex = 24
        Me.OpcControlsStatusBarMoveHorizontal.Text = "Move H"
        Me.OpcControlsStatusBarMoveHorizontal.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarMoveHorizontal.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarMoveVertical
        '
        Me.OpcControlsStatusBarMoveVertical.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarMoveVertical.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarMoveVertical.Location = New System.Drawing.Point(648, 176)
        Me.OpcControlsStatusBarMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsStatusBarMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 176
        Me.OpcControlsStatusBarMoveVertical.Location_Y_OPCSystemsGain = 2.32R
        Me.OpcControlsStatusBarMoveVertical.Location_Y_OPCSystemsOffset = 176
        Me.OpcControlsStatusBarMoveVertical.Name = "OpcControlsStatusBarMoveVertical"
        Me.OpcControlsStatusBarMoveVertical.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarMoveVertical.TabIndex = 25
        Me.OpcControlsStatusBarMoveVertical.Text = "Move V"
        Me.OpcControlsStatusBarMoveVertical.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarMoveVertical.TextOPCSystemsFormatBooleanTrue = "Pump On"
        '
        'OpcControlsStatusBarDocked
        '
        Me.OpcControlsStatusBarDocked.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarDocked.Location = New System.Drawing.Point(0, 526)
        Me.OpcControlsStatusBarDocked.Name = "OpcControlsStatusBarDocked"
        Me.OpcControlsStatusBarDocked.Size = New System.Drawing.Size(792, 40)
        Me.OpcControlsStatusBarDocked.TabIndex = 26
        Me.OpcControlsStatusBarDocked.Text = "?"
        Me.OpcControlsStatusBarDocked.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsStatusBarDocked.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsStatusBarDocked.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarDocked.TextOPCSystemsFormatBooleanTrue = "Pump On"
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
        Me.PictureBoxOPCControls.TabIndex = 50
        Me.PictureBoxOPCControls.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(648, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Location Y"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Visible"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(184, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Enabled"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Size"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(336, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 16)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Text"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(488, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Time Stamp"
        '
        'OpcControlsStatusBarRamp2TimeStamp
        '
        Me.OpcControlsStatusBarRamp2TimeStamp.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarRamp2TimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarRamp2TimeStamp.Location = New System.Drawing.Point(488, 192)
        Me.OpcControlsStatusBarRamp2TimeStamp.Name = "OpcControlsStatusBarRamp2TimeStamp"
        Me.OpcControlsStatusBarRamp2TimeStamp.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarRamp2TimeStamp.TabIndex = 64
        Me.OpcControlsStatusBarRamp2TimeStamp.TagShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsStatusBarRamp2TimeStamp.Text = "?"
        Me.OpcControlsStatusBarRamp2TimeStamp.TextOPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsStatusBarRamp2TimeStamp.TextShowTimeStamp = True
        Me.OpcControlsStatusBarRamp2TimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'OpcControlsStatusBarPumpTimeStamp
        '
        Me.OpcControlsStatusBarPumpTimeStamp.Dock = System.Windows.Forms.DockStyle.None
        Me.OpcControlsStatusBarPumpTimeStamp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsStatusBarPumpTimeStamp.Location = New System.Drawing.Point(488, 120)
        Me.OpcControlsStatusBarPumpTimeStamp.Name = "OpcControlsStatusBarPumpTimeStamp"
        Me.OpcControlsStatusBarPumpTimeStamp.Size = New System.Drawing.Size(136, 72)
        Me.OpcControlsStatusBarPumpTimeStamp.TabIndex = 63
        Me.OpcControlsStatusBarPumpTimeStamp.TagShowTimeStampFormat = "HH:mm:ss.fff"
        Me.OpcControlsStatusBarPumpTimeStamp.Text = "?"
        Me.OpcControlsStatusBarPumpTimeStamp.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsStatusBarPumpTimeStamp.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsStatusBarPumpTimeStamp.TextOPCSystemsFormatBooleanFalse = "Pump Off"
        Me.OpcControlsStatusBarPumpTimeStamp.TextOPCSystemsFormatBooleanTrue = "Pump On"
        Me.OpcControlsStatusBarPumpTimeStamp.TextShowTimeStamp = True
        Me.OpcControlsStatusBarPumpTimeStamp.TextShowTimeStampFormat = "HH:mm:ss.fff"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 384)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 16)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Location X"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 504)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 16)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "Text"
        '
        'FormStatusBars
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.OpcControlsStatusBarRamp2TimeStamp)
        Me.Controls.Add(Me.OpcControlsStatusBarPumpTimeStamp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsStatusBarDocked)
        Me.Controls.Add(Me.OpcControlsStatusBarMoveVertical)
        Me.Controls.Add(Me.OpcControlsStatusBarMoveHorizontal)
        Me.Controls.Add(Me.OpcControlsStatusBarResizeBoth)
        Me.Controls.Add(Me.OpcControlsStatusBar2)
        Me.Controls.Add(Me.OpcControlsStatusBarResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsStatusBarRamp2)
        Me.Controls.Add(Me.OpcControlsStatusBarEnabledOff)
        Me.Controls.Add(Me.OpcControlsStatusBarEnabledOn)
        Me.Controls.Add(Me.OpcControlsStatusBarVisibleOff)
        Me.Controls.Add(Me.OpcControlsStatusBarVisibleOn)
        Me.Controls.Add(Me.OpcControlsStatusBarPump)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStatusBars"
        Me.ShowInTaskbar = False
        Me.Text = "StatusBars"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend OpcControlsStatusBarPump As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarVisibleOn As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarVisibleOff As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarEnabledOn As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarEnabledOff As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarRamp2 As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarResizeHorizontal As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBar2 As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarResizeBoth As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarMoveHorizontal As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarMoveVertical As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarDocked As OPCControls.OPCControlsStatusBar
    Friend ImageListButton As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend Label9 As System.Windows.Forms.Label
    Friend Label1 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend OpcControlsStatusBarRamp2TimeStamp As OPCControls.OPCControlsStatusBar
    Friend OpcControlsStatusBarPumpTimeStamp As OPCControls.OPCControlsStatusBar
    Friend Label6 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label

End Class
