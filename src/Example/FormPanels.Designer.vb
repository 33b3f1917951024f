Partial Class FormPanels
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPanels))
        Me.OpcControlsPanelBackColor = New OPCControls.OPCControlsPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelForeColor = New OPCControls.OPCControlsPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelBothColors = New OPCControls.OPCControlsPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelVisibleOn = New OPCControls.OPCControlsPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelVisibleOff = New OPCControls.OPCControlsPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelEnabledOn = New OPCControls.OPCControlsPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelEnabledOff = New OPCControls.OPCControlsPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelResizeHorizontal = New OPCControls.OPCControlsPanel()
        Me.OpcControlsPanelResizeVertical = New OPCControls.OPCControlsPanel()
        Me.OpcControlsPanelResizeBoth = New OPCControls.OPCControlsPanel()
        Me.OpcControlsPanelMoveHorizontal = New OPCControls.OPCControlsPanel()
        Me.OpcControlsPanelMoveVertical = New OPCControls.OPCControlsPanel()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OpcControlsPanelBackColor.SuspendLayout()
        Me.OpcControlsPanelForeColor.SuspendLayout()
        Me.OpcControlsPanelBothColors.SuspendLayout()
        Me.OpcControlsPanelVisibleOn.SuspendLayout()
        Me.OpcControlsPanelVisibleOff.SuspendLayout()
        Me.OpcControlsPanelEnabledOn.SuspendLayout()
        Me.OpcControlsPanelEnabledOff.SuspendLayout()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsPanelBackColor
        '
        Me.OpcControlsPanelBackColor.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelBackColor.Controls.Add(Me.Label1)
        Me.OpcControlsPanelBackColor.Location = New System.Drawing.Point(184, 32)
        Me.OpcControlsPanelBackColor.Name = "OpcControlsPanelBackColor"
        Me.OpcControlsPanelBackColor.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelBackColor.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "BackColor"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelForeColor
        '
        Me.OpcControlsPanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelForeColor.Controls.Add(Me.Label2)
        Me.OpcControlsPanelForeColor.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelForeColor.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsPanelForeColor.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsPanelForeColor.Location = New System.Drawing.Point(336, 32)
        Me.OpcControlsPanelForeColor.Name = "OpcControlsPanelForeColor"
        Me.OpcControlsPanelForeColor.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelForeColor.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "ForeColor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelBothColors
        '
        Me.OpcControlsPanelBothColors.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelBothColors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelBothColors.Controls.Add(Me.Label3)
        Me.OpcControlsPanelBothColors.ForeColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelBothColors.ForeColorOPCSystemsFalse = System.Drawing.Color.Black
        Me.OpcControlsPanelBothColors.ForeColorOPCSystemsTrue = System.Drawing.Color.White
        Me.OpcControlsPanelBothColors.Location = New System.Drawing.Point(488, 32)
        Me.OpcControlsPanelBothColors.Name = "OpcControlsPanelBothColors"
        Me.OpcControlsPanelBothColors.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelBothColors.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Both Colors"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelVisibleOn
        '
        Me.OpcControlsPanelVisibleOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelVisibleOn.Controls.Add(Me.Label4)
        Me.OpcControlsPanelVisibleOn.Location = New System.Drawing.Point(32, 136)
        Me.OpcControlsPanelVisibleOn.Name = "OpcControlsPanelVisibleOn"
        Me.OpcControlsPanelVisibleOn.Size = New System.Drawing.Size(140, 64)
        Me.OpcControlsPanelVisibleOn.TabIndex = 18
        Me.OpcControlsPanelVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Visible On"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelVisibleOff
        '
        Me.OpcControlsPanelVisibleOff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelVisibleOff.Controls.Add(Me.Label5)
        Me.OpcControlsPanelVisibleOff.Location = New System.Drawing.Point(32, 200)
        Me.OpcControlsPanelVisibleOff.Name = "OpcControlsPanelVisibleOff"
        Me.OpcControlsPanelVisibleOff.Size = New System.Drawing.Size(140, 64)
        Me.OpcControlsPanelVisibleOff.TabIndex = 19
        Me.OpcControlsPanelVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Visible Off"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelEnabledOn
        '
        Me.OpcControlsPanelEnabledOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelEnabledOn.Controls.Add(Me.Label6)
        Me.OpcControlsPanelEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelEnabledOn.Location = New System.Drawing.Point(184, 136)
        Me.OpcControlsPanelEnabledOn.Name = "OpcControlsPanelEnabledOn"
        Me.OpcControlsPanelEnabledOn.Size = New System.Drawing.Size(140, 64)
        Me.OpcControlsPanelEnabledOn.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 24)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Enabled On"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelEnabledOff
        '
        Me.OpcControlsPanelEnabledOff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelEnabledOff.Controls.Add(Me.Label7)
        Me.OpcControlsPanelEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPanelEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsPanelEnabledOff.Location = New System.Drawing.Point(184, 200)
        Me.OpcControlsPanelEnabledOff.Name = "OpcControlsPanelEnabledOff"
        Me.OpcControlsPanelEnabledOff.Size = New System.Drawing.Size(140, 64)
        Me.OpcControlsPanelEnabledOff.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Enabled Off"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcControlsPanelResizeHorizontal
        '
        Me.OpcControlsPanelResizeHorizontal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelResizeHorizontal.Location = New System.Drawing.Point(32, 296)
        Me.OpcControlsPanelResizeHorizontal.Name = "OpcControlsPanelResizeHorizontal"
        Me.OpcControlsPanelResizeHorizontal.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPanelResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 140
        Me.OpcControlsPanelResizeHorizontal.Size_Width_OPCSystemsGain = 1.4R
        Me.OpcControlsPanelResizeHorizontal.TabIndex = 22
        '
        'OpcControlsPanelResizeVertical
        '
        Me.OpcControlsPanelResizeVertical.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelResizeVertical.Location = New System.Drawing.Point(184, 296)
        Me.OpcControlsPanelResizeVertical.Name = "OpcControlsPanelResizeVertical"
        Me.OpcControlsPanelResizeVertical.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelResizeVertical.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPanelResizeVertical.Size_Height_OPCSystemsBadQualityHeight = 80
        Me.OpcControlsPanelResizeVertical.Size_Height_OPCSystemsGain = 0.8R
        Me.OpcControlsPanelResizeVertical.TabIndex = 23
        '
        'OpcControlsPanelResizeBoth
        '
        Me.OpcControlsPanelResizeBoth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelResizeBoth.Location = New System.Drawing.Point(336, 296)
        Me.OpcControlsPanelResizeBoth.Name = "OpcControlsPanelResizeBoth"
        Me.OpcControlsPanelResizeBoth.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelResizeBoth.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPanelResizeBoth.Size_Height_OPCSystemsBadQualityHeight = 80
        Me.OpcControlsPanelResizeBoth.Size_Height_OPCSystemsGain = 0.8R
        Me.OpcControlsPanelResizeBoth.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPanelResizeBoth.Size_Width_OPCSystemsBadQualityWidth = 140
        Me.OpcControlsPanelResizeBoth.Size_Width_OPCSystemsGain = 1.4R
        Me.OpcControlsPanelResizeBoth.TabIndex = 24
        '
        'OpcControlsPanelMoveHorizontal
        '
        Me.OpcControlsPanelMoveHorizontal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelMoveHorizontal.Location = New System.Drawing.Point(32, 416)
        Me.OpcControlsPanelMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPanelMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsPanelMoveHorizontal.Location_X_OPCSystemsGain = 6.08R
        Me.OpcControlsPanelMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsPanelMoveHorizontal.Name = "OpcControlsPanelMoveHorizontal"
        Me.OpcControlsPanelMoveHorizontal.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelMoveHorizontal.TabIndex = 15
        '
        'OpcControlsPanelMoveVertical
        '
        Me.OpcControlsPanelMoveVertical.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsPanelMoveVertical.Location = New System.Drawing.Point(640, 176)
        Me.OpcControlsPanelMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsPanelMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 176
        Me.OpcControlsPanelMoveVertical.Location_Y_OPCSystemsGain = 2.4R
        Me.OpcControlsPanelMoveVertical.Location_Y_OPCSystemsOffset = 176
        Me.OpcControlsPanelMoveVertical.Name = "OpcControlsPanelMoveVertical"
        Me.OpcControlsPanelMoveVertical.Size = New System.Drawing.Size(140, 80)
        Me.OpcControlsPanelMoveVertical.TabIndex = 15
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
        Me.OpcControlsButtonPumpToggle.ImageIndexOPCSystemsBadQualityIndex = CType(2, Short)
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
        Me.Label8.Location = New System.Drawing.Point(488, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Both Colors"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(336, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "ForeColor"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(184, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "BackColor"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(32, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 16)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Visible"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(184, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Enabled"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(32, 280)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 16)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Size"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(32, 400)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 16)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Location X"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(640, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 16)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Location Y"
        '
        'FormPanels
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsPanelResizeVertical)
        Me.Controls.Add(Me.OpcControlsPanelResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsPanelEnabledOff)
        Me.Controls.Add(Me.OpcControlsPanelEnabledOn)
        Me.Controls.Add(Me.OpcControlsPanelVisibleOff)
        Me.Controls.Add(Me.OpcControlsPanelVisibleOn)
        Me.Controls.Add(Me.OpcControlsPanelBothColors)
        Me.Controls.Add(Me.OpcControlsPanelForeColor)
        Me.Controls.Add(Me.OpcControlsPanelBackColor)
        Me.Controls.Add(Me.OpcControlsPanelResizeBoth)
        Me.Controls.Add(Me.OpcControlsPanelMoveHorizontal)
        Me.Controls.Add(Me.OpcControlsPanelMoveVertical)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPanels"
        Me.Text = "Panels"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.OpcControlsPanelBackColor.ResumeLayout(False)
        Me.OpcControlsPanelForeColor.ResumeLayout(False)
        Me.OpcControlsPanelBothColors.ResumeLayout(False)
        Me.OpcControlsPanelVisibleOn.ResumeLayout(False)
        Me.OpcControlsPanelVisibleOff.ResumeLayout(False)
        Me.OpcControlsPanelEnabledOn.ResumeLayout(False)
        Me.OpcControlsPanelEnabledOff.ResumeLayout(False)
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend OpcControlsPanelBackColor As OPCControls.OPCControlsPanel
    Friend Label1 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend OpcControlsPanelForeColor As OPCControls.OPCControlsPanel
    Friend OpcControlsPanelBothColors As OPCControls.OPCControlsPanel
    Friend Label3 As System.Windows.Forms.Label
    Friend OpcControlsPanelVisibleOn As OPCControls.OPCControlsPanel
    Friend Label4 As System.Windows.Forms.Label
    Friend OpcControlsPanelVisibleOff As OPCControls.OPCControlsPanel
    Friend Label5 As System.Windows.Forms.Label
    Friend OpcControlsPanelEnabledOn As OPCControls.OPCControlsPanel
    Friend Label6 As System.Windows.Forms.Label
    Friend OpcControlsPanelEnabledOff As OPCControls.OPCControlsPanel
    Friend Label7 As System.Windows.Forms.Label
    Friend OpcControlsPanelResizeHorizontal As OPCControls.OPCControlsPanel
    Friend OpcControlsPanelResizeVertical As OPCControls.OPCControlsPanel
    Friend OpcControlsPanelResizeBoth As OPCControls.OPCControlsPanel
    Friend OpcControlsPanelMoveHorizontal As OPCControls.OPCControlsPanel
    Friend OpcControlsPanelMoveVertical As OPCControls.OPCControlsPanel
    Friend ImageListButton As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend Label8 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend Label10 As System.Windows.Forms.Label
    Friend Label11 As System.Windows.Forms.Label
    Friend Label12 As System.Windows.Forms.Label
    Friend Label13 As System.Windows.Forms.Label
    Friend Label14 As System.Windows.Forms.Label
    Friend Label15 As System.Windows.Forms.Label
End Class
