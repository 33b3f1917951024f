<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSymbols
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSymbols))
        Me.ImageListValve = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonValve = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonPump = New OPCControls.OPCControlsButton()
        Me.ImageListPump = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListPumpPipe = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabelTankLevel = New OPCControls.OPCControlsLabel()
        Me.OpcControlsTrackBar1 = New OPCControls.OPCControlsTrackBar()
        Me.OpcControlsButtonMixer = New OPCControls.OPCControlsButton()
        Me.ImageListMixer = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListMotor = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonMotor = New OPCControls.OPCControlsButton()
        Me.OpcControlsButtonDrainValve = New OPCControls.OPCControlsButton()
        Me.ImageListDrainValve = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabelTankLevelImage = New OPCControls.OPCControlsLabel()
        Me.ImageListTank = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabel1 = New OPCControls.OPCControlsLabel()
        Me.LabelPipe001 = New System.Windows.Forms.Label()
        Me.OpcControlsLabelPipe002 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelPipe003 = New OPCControls.OPCControlsLabel()
        Me.ImageListPumpElbow = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabelPipe004 = New OPCControls.OPCControlsLabel()
        Me.ImageListPumpPipe02 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabelPipe005 = New OPCControls.OPCControlsLabel()
        Me.ImageListPumpElbow02 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsLabelPipe006 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelPipe007 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel2 = New OPCControls.OPCControlsLabel()
        Me.ImageListValveElbow = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        CType(Me.OpcControlsTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListValve
        '
        Me.ImageListValve.ImageStream = CType(resources.GetObject("ImageListValve.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListValve.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListValve.Images.SetKeyName(0, "")
        Me.ImageListValve.Images.SetKeyName(1, "")
        Me.ImageListValve.Images.SetKeyName(2, "")
        '
        'OpcControlsButtonValve
        '
        Me.OpcControlsButtonValve.ImageIndex = 0
        Me.OpcControlsButtonValve.ImageIndexOPCSystems_Tag = "Valve.Value"
        Me.OpcControlsButtonValve.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonValve.ImageList = Me.ImageListValve
        Me.OpcControlsButtonValve.Location = New System.Drawing.Point(528, 124)
        Me.OpcControlsButtonValve.Name = "OpcControlsButtonValve"
        Me.OpcControlsButtonValve.SetValueOPCSystems = True
        Me.OpcControlsButtonValve.SetValueOPCSystems_Tag = "Valve.Value"
        Me.OpcControlsButtonValve.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsButtonValve.TabIndex = 2
        '
        'OpcControlsButtonPump
        '
        Me.OpcControlsButtonPump.ImageIndex = 0
        Me.OpcControlsButtonPump.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPump.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonPump.ImageList = Me.ImageListPump
        Me.OpcControlsButtonPump.Location = New System.Drawing.Point(296, 376)
        Me.OpcControlsButtonPump.Name = "OpcControlsButtonPump"
        Me.OpcControlsButtonPump.SetValueOPCSystems = True
        Me.OpcControlsButtonPump.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPump.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsButtonPump.TabIndex = 3
        '
        'ImageListPump
        '
        Me.ImageListPump.ImageStream = CType(resources.GetObject("ImageListPump.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump.Images.SetKeyName(0, "")
        Me.ImageListPump.Images.SetKeyName(1, "")
        Me.ImageListPump.Images.SetKeyName(2, "")
        '
        'ImageListPumpPipe
        '
        Me.ImageListPumpPipe.ImageStream = CType(resources.GetObject("ImageListPumpPipe.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPumpPipe.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPumpPipe.Images.SetKeyName(0, "")
        Me.ImageListPumpPipe.Images.SetKeyName(1, "")
        Me.ImageListPumpPipe.Images.SetKeyName(2, "")
        '
        'OpcControlsLabelTankLevel
        '
        Me.OpcControlsLabelTankLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpcControlsLabelTankLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelTankLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelTankLevel.Location = New System.Drawing.Point(608, 392)
        Me.OpcControlsLabelTankLevel.Location_Y_OPCSystems_Tag = "Tank Level.Value"
        Me.OpcControlsLabelTankLevel.Location_Y_OPCSystemsBadQualityPosition = 392.0R
        Me.OpcControlsLabelTankLevel.Location_Y_OPCSystemsGain = -1.36R
        Me.OpcControlsLabelTankLevel.Location_Y_OPCSystemsOffset = 392.0R
        Me.OpcControlsLabelTankLevel.Name = "OpcControlsLabelTankLevel"
        Me.OpcControlsLabelTankLevel.Size = New System.Drawing.Size(128, 40)
        Me.OpcControlsLabelTankLevel.TabIndex = 4
        Me.OpcControlsLabelTankLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelTankLevel.TextOPCSystems_Tag = "Tank Level.Value"
        Me.OpcControlsLabelTankLevel.TextOPCSystemsFormatFloat = "0.0"
        '
        'OpcControlsTrackBar1
        '
        Me.OpcControlsTrackBar1.Location = New System.Drawing.Point(504, 256)
        Me.OpcControlsTrackBar1.Maximum = 100
        Me.OpcControlsTrackBar1.Name = "OpcControlsTrackBar1"
        Me.OpcControlsTrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.OpcControlsTrackBar1.Size = New System.Drawing.Size(45, 176)
        Me.OpcControlsTrackBar1.TabIndex = 5
        Me.OpcControlsTrackBar1.TickFrequency = 10
        Me.OpcControlsTrackBar1.ValueOPCSystems_Tag = "Tank Level.Value"
        Me.OpcControlsTrackBar1.ValueOPCSystemsDisableUpdateWithFocus = False
        '
        'OpcControlsButtonMixer
        '
        Me.OpcControlsButtonMixer.ImageIndex = 0
        Me.OpcControlsButtonMixer.ImageIndexOPCSystems_Tag = "Mixer.Value"
        Me.OpcControlsButtonMixer.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonMixer.ImageList = Me.ImageListMixer
        Me.OpcControlsButtonMixer.Location = New System.Drawing.Point(96, 376)
        Me.OpcControlsButtonMixer.Name = "OpcControlsButtonMixer"
        Me.OpcControlsButtonMixer.SetValueOPCSystems = True
        Me.OpcControlsButtonMixer.SetValueOPCSystems_Tag = "Mixer.Value"
        Me.OpcControlsButtonMixer.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsButtonMixer.TabIndex = 7
        '
        'ImageListMixer
        '
        Me.ImageListMixer.ImageStream = CType(resources.GetObject("ImageListMixer.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMixer.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMixer.Images.SetKeyName(0, "")
        Me.ImageListMixer.Images.SetKeyName(1, "")
        Me.ImageListMixer.Images.SetKeyName(2, "")
        '
        'ImageListMotor
        '
        Me.ImageListMotor.ImageStream = CType(resources.GetObject("ImageListMotor.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMotor.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMotor.Images.SetKeyName(0, "")
        Me.ImageListMotor.Images.SetKeyName(1, "")
        Me.ImageListMotor.Images.SetKeyName(2, "")
        '
        'OpcControlsButtonMotor
        '
        Me.OpcControlsButtonMotor.ImageIndex = 0
        Me.OpcControlsButtonMotor.ImageIndexOPCSystems_Tag = "Mixer.Value"
        Me.OpcControlsButtonMotor.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonMotor.ImageList = Me.ImageListMotor
        Me.OpcControlsButtonMotor.Location = New System.Drawing.Point(96, 480)
        Me.OpcControlsButtonMotor.Name = "OpcControlsButtonMotor"
        Me.OpcControlsButtonMotor.SetValueOPCSystems = True
        Me.OpcControlsButtonMotor.SetValueOPCSystems_Tag = "Mixer.Value"
        Me.OpcControlsButtonMotor.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsButtonMotor.TabIndex = 8
        '
        'OpcControlsButtonDrainValve
        '
        Me.OpcControlsButtonDrainValve.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsButtonDrainValve.ImageIndex = 0
        Me.OpcControlsButtonDrainValve.ImageIndexOPCSystems_Tag = "Drain Valve.Value"
        Me.OpcControlsButtonDrainValve.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonDrainValve.ImageList = Me.ImageListDrainValve
        Me.OpcControlsButtonDrainValve.Location = New System.Drawing.Point(658, 488)
        Me.OpcControlsButtonDrainValve.Name = "OpcControlsButtonDrainValve"
        Me.OpcControlsButtonDrainValve.SetValueOPCSystems = True
        Me.OpcControlsButtonDrainValve.SetValueOPCSystems_Tag = "Drain Valve.Value"
        Me.OpcControlsButtonDrainValve.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsButtonDrainValve.TabIndex = 9
        '
        'ImageListDrainValve
        '
        Me.ImageListDrainValve.ImageStream = CType(resources.GetObject("ImageListDrainValve.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListDrainValve.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListDrainValve.Images.SetKeyName(0, "")
        Me.ImageListDrainValve.Images.SetKeyName(1, "")
        Me.ImageListDrainValve.Images.SetKeyName(2, "")
        '
        'OpcControlsLabelTankLevelImage
        '
        Me.OpcControlsLabelTankLevelImage.ImageIndex = 0
        Me.OpcControlsLabelTankLevelImage.ImageIndexOPCSystems_Tag = "Tank Level.Value"
        Me.OpcControlsLabelTankLevelImage.ImageIndexOPCSystemsBadQualityIndex = 0
        Me.OpcControlsLabelTankLevelImage.ImageIndexOPCSystemsGain = 0.2R
        Me.OpcControlsLabelTankLevelImage.ImageList = Me.ImageListTank
        Me.OpcControlsLabelTankLevelImage.Location = New System.Drawing.Point(560, 224)
        Me.OpcControlsLabelTankLevelImage.Name = "OpcControlsLabelTankLevelImage"
        Me.OpcControlsLabelTankLevelImage.Size = New System.Drawing.Size(216, 256)
        Me.OpcControlsLabelTankLevelImage.TabIndex = 10
        '
        'ImageListTank
        '
        Me.ImageListTank.ImageStream = CType(resources.GetObject("ImageListTank.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTank.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTank.Images.SetKeyName(0, "")
        Me.ImageListTank.Images.SetKeyName(1, "")
        Me.ImageListTank.Images.SetKeyName(2, "")
        Me.ImageListTank.Images.SetKeyName(3, "")
        Me.ImageListTank.Images.SetKeyName(4, "")
        Me.ImageListTank.Images.SetKeyName(5, "")
        Me.ImageListTank.Images.SetKeyName(6, "")
        Me.ImageListTank.Images.SetKeyName(7, "")
        Me.ImageListTank.Images.SetKeyName(8, "")
        Me.ImageListTank.Images.SetKeyName(9, "")
        Me.ImageListTank.Images.SetKeyName(10, "")
        Me.ImageListTank.Images.SetKeyName(11, "")
        Me.ImageListTank.Images.SetKeyName(12, "")
        Me.ImageListTank.Images.SetKeyName(13, "")
        Me.ImageListTank.Images.SetKeyName(14, "")
        Me.ImageListTank.Images.SetKeyName(15, "")
        Me.ImageListTank.Images.SetKeyName(16, "")
        Me.ImageListTank.Images.SetKeyName(17, "")
        Me.ImageListTank.Images.SetKeyName(18, "")
        Me.ImageListTank.Images.SetKeyName(19, "")
        Me.ImageListTank.Images.SetKeyName(20, "")
        '
        'OpcControlsLabel1
        '
        Me.OpcControlsLabel1.ImageIndex = 0
        Me.OpcControlsLabel1.ImageIndexOPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabel1.ImageIndexOPCSystemsBadQualityIndex = 0
        Me.OpcControlsLabel1.ImageIndexOPCSystemsGain = 0.2R
        Me.OpcControlsLabel1.ImageList = Me.ImageListTank
        Me.OpcControlsLabel1.Location = New System.Drawing.Point(16, 224)
        Me.OpcControlsLabel1.Name = "OpcControlsLabel1"
        Me.OpcControlsLabel1.Size = New System.Drawing.Size(216, 256)
        Me.OpcControlsLabel1.TabIndex = 11
        '
        'LabelPipe001
        '
        Me.LabelPipe001.Image = CType(resources.GetObject("LabelPipe001.Image"), System.Drawing.Image)
        Me.LabelPipe001.Location = New System.Drawing.Point(232, 392)
        Me.LabelPipe001.Name = "LabelPipe001"
        Me.LabelPipe001.Size = New System.Drawing.Size(64, 32)
        Me.LabelPipe001.TabIndex = 12
        '
        'OpcControlsLabelPipe002
        '
        Me.OpcControlsLabelPipe002.ImageIndex = 0
        Me.OpcControlsLabelPipe002.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPipe002.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPipe002.ImageList = Me.ImageListPumpPipe
        Me.OpcControlsLabelPipe002.Location = New System.Drawing.Point(360, 372)
        Me.OpcControlsLabelPipe002.Name = "OpcControlsLabelPipe002"
        Me.OpcControlsLabelPipe002.Size = New System.Drawing.Size(56, 32)
        Me.OpcControlsLabelPipe002.TabIndex = 13
        '
        'OpcControlsLabelPipe003
        '
        Me.OpcControlsLabelPipe003.ImageIndex = 0
        Me.OpcControlsLabelPipe003.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPipe003.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPipe003.ImageList = Me.ImageListPumpElbow
        Me.OpcControlsLabelPipe003.Location = New System.Drawing.Point(392, 336)
        Me.OpcControlsLabelPipe003.Name = "OpcControlsLabelPipe003"
        Me.OpcControlsLabelPipe003.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsLabelPipe003.TabIndex = 14
        '
        'ImageListPumpElbow
        '
        Me.ImageListPumpElbow.ImageStream = CType(resources.GetObject("ImageListPumpElbow.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPumpElbow.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPumpElbow.Images.SetKeyName(0, "")
        Me.ImageListPumpElbow.Images.SetKeyName(1, "")
        Me.ImageListPumpElbow.Images.SetKeyName(2, "")
        '
        'OpcControlsLabelPipe004
        '
        Me.OpcControlsLabelPipe004.ImageIndex = 0
        Me.OpcControlsLabelPipe004.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPipe004.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPipe004.ImageList = Me.ImageListPumpPipe02
        Me.OpcControlsLabelPipe004.Location = New System.Drawing.Point(420, 200)
        Me.OpcControlsLabelPipe004.Name = "OpcControlsLabelPipe004"
        Me.OpcControlsLabelPipe004.Size = New System.Drawing.Size(48, 160)
        Me.OpcControlsLabelPipe004.TabIndex = 15
        '
        'ImageListPumpPipe02
        '
        Me.ImageListPumpPipe02.ImageStream = CType(resources.GetObject("ImageListPumpPipe02.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPumpPipe02.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPumpPipe02.Images.SetKeyName(0, "")
        Me.ImageListPumpPipe02.Images.SetKeyName(1, "")
        Me.ImageListPumpPipe02.Images.SetKeyName(2, "")
        '
        'OpcControlsLabelPipe005
        '
        Me.OpcControlsLabelPipe005.ImageIndex = 0
        Me.OpcControlsLabelPipe005.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPipe005.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPipe005.ImageList = Me.ImageListPumpElbow02
        Me.OpcControlsLabelPipe005.Location = New System.Drawing.Point(432, 160)
        Me.OpcControlsLabelPipe005.Name = "OpcControlsLabelPipe005"
        Me.OpcControlsLabelPipe005.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsLabelPipe005.TabIndex = 16
        '
        'ImageListPumpElbow02
        '
        Me.ImageListPumpElbow02.ImageStream = CType(resources.GetObject("ImageListPumpElbow02.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPumpElbow02.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPumpElbow02.Images.SetKeyName(0, "")
        Me.ImageListPumpElbow02.Images.SetKeyName(1, "")
        Me.ImageListPumpElbow02.Images.SetKeyName(2, "")
        '
        'OpcControlsLabelPipe006
        '
        Me.OpcControlsLabelPipe006.ImageIndex = 0
        Me.OpcControlsLabelPipe006.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPipe006.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPipe006.ImageList = Me.ImageListPumpPipe
        Me.OpcControlsLabelPipe006.Location = New System.Drawing.Point(472, 156)
        Me.OpcControlsLabelPipe006.Name = "OpcControlsLabelPipe006"
        Me.OpcControlsLabelPipe006.Size = New System.Drawing.Size(56, 32)
        Me.OpcControlsLabelPipe006.TabIndex = 17
        '
        'OpcControlsLabelPipe007
        '
        Me.OpcControlsLabelPipe007.ImageIndex = 0
        Me.OpcControlsLabelPipe007.ImageIndexOPCSystems_Tag = "Pump And Valve.Value"
        Me.OpcControlsLabelPipe007.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabelPipe007.ImageList = Me.ImageListPumpPipe
        Me.OpcControlsLabelPipe007.Location = New System.Drawing.Point(594, 156)
        Me.OpcControlsLabelPipe007.Name = "OpcControlsLabelPipe007"
        Me.OpcControlsLabelPipe007.Size = New System.Drawing.Size(56, 32)
        Me.OpcControlsLabelPipe007.TabIndex = 18
        '
        'OpcControlsLabel2
        '
        Me.OpcControlsLabel2.ImageIndex = 0
        Me.OpcControlsLabel2.ImageIndexOPCSystems_Tag = "Pump And Valve.Value"
        Me.OpcControlsLabel2.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsLabel2.ImageList = Me.ImageListValveElbow
        Me.OpcControlsLabel2.Location = New System.Drawing.Point(624, 160)
        Me.OpcControlsLabel2.Name = "OpcControlsLabel2"
        Me.OpcControlsLabel2.Size = New System.Drawing.Size(64, 64)
        Me.OpcControlsLabel2.TabIndex = 19
        '
        'ImageListValveElbow
        '
        Me.ImageListValveElbow.ImageStream = CType(resources.GetObject("ImageListValveElbow.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListValveElbow.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListValveElbow.Images.SetKeyName(0, "")
        Me.ImageListValveElbow.Images.SetKeyName(1, "")
        Me.ImageListValveElbow.Images.SetKeyName(2, "")
        '
        'Label1
        '
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(640, 464)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 32)
        Me.Label1.TabIndex = 20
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
        'FormSymbols
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonDrainValve)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OpcControlsLabelPipe007)
        Me.Controls.Add(Me.OpcControlsLabel2)
        Me.Controls.Add(Me.OpcControlsLabelPipe006)
        Me.Controls.Add(Me.OpcControlsLabelPipe004)
        Me.Controls.Add(Me.OpcControlsLabelPipe002)
        Me.Controls.Add(Me.LabelPipe001)
        Me.Controls.Add(Me.OpcControlsButtonMixer)
        Me.Controls.Add(Me.OpcControlsLabel1)
        Me.Controls.Add(Me.OpcControlsButtonMotor)
        Me.Controls.Add(Me.OpcControlsLabelTankLevel)
        Me.Controls.Add(Me.OpcControlsTrackBar1)
        Me.Controls.Add(Me.OpcControlsButtonPump)
        Me.Controls.Add(Me.OpcControlsButtonValve)
        Me.Controls.Add(Me.OpcControlsLabelTankLevelImage)
        Me.Controls.Add(Me.OpcControlsLabelPipe003)
        Me.Controls.Add(Me.OpcControlsLabelPipe005)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSymbols"
        Me.Text = "Symbols"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.OpcControlsTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend ImageListValve As System.Windows.Forms.ImageList
    Friend OpcControlsButtonValve As OPCControls.OPCControlsButton
    Friend OpcControlsButtonPump As OPCControls.OPCControlsButton
    Friend ImageListPump As System.Windows.Forms.ImageList
    Friend ImageListPumpPipe As System.Windows.Forms.ImageList
    Friend OpcControlsLabelTankLevel As OPCControls.OPCControlsLabel
    Friend OpcControlsTrackBar1 As OPCControls.OPCControlsTrackBar
    Friend OpcControlsButtonMixer As OPCControls.OPCControlsButton
    Friend ImageListMixer As System.Windows.Forms.ImageList
    Friend ImageListMotor As System.Windows.Forms.ImageList
    Friend OpcControlsButtonMotor As OPCControls.OPCControlsButton
    Friend OpcControlsButtonDrainValve As OPCControls.OPCControlsButton
    Friend ImageListDrainValve As System.Windows.Forms.ImageList
    Friend OpcControlsLabelTankLevelImage As OPCControls.OPCControlsLabel
    Friend ImageListTank As System.Windows.Forms.ImageList
    Friend OpcControlsLabel1 As OPCControls.OPCControlsLabel
    Friend LabelPipe001 As System.Windows.Forms.Label
    Friend OpcControlsLabelPipe002 As OPCControls.OPCControlsLabel
    Friend OpcControlsLabelPipe003 As OPCControls.OPCControlsLabel
    Friend ImageListPumpElbow As System.Windows.Forms.ImageList
    Friend OpcControlsLabelPipe004 As OPCControls.OPCControlsLabel
    Friend ImageListPumpPipe02 As System.Windows.Forms.ImageList
    Friend OpcControlsLabelPipe005 As OPCControls.OPCControlsLabel
    Friend ImageListPumpElbow02 As System.Windows.Forms.ImageList
    Friend OpcControlsLabelPipe006 As OPCControls.OPCControlsLabel
    Friend OpcControlsLabelPipe007 As OPCControls.OPCControlsLabel
    Friend OpcControlsLabel2 As OPCControls.OPCControlsLabel
    Friend ImageListValveElbow As System.Windows.Forms.ImageList
    Friend Label1 As System.Windows.Forms.Label
    Friend PictureBoxOPCControls As System.Windows.Forms.PictureBox
End Class
