<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHScrollBars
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHScrollBars))
        Me.OpcControlsHScrollBarVisibleOn = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarVisibleOff = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarEnabledOn = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarEnabledOff = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarResizeHorizontal = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarResizeVertical = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarMoveHorizontal = New OPCControls.OPCControlsHScrollBar()
        Me.OpcControlsHScrollBarMoveVertical = New OPCControls.OPCControlsHScrollBar()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsHScrollBarVisibleOn
        '
        Me.OpcControlsHScrollBarVisibleOn.LargeChange = 1
        Me.OpcControlsHScrollBarVisibleOn.Location = New System.Drawing.Point(32, 136)
        Me.OpcControlsHScrollBarVisibleOn.Name = "OpcControlsHScrollBarVisibleOn"
        Me.OpcControlsHScrollBarVisibleOn.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarVisibleOn.TabIndex = 2
        Me.OpcControlsHScrollBarVisibleOn.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarVisibleOn.ValueOPCSystemsSetValue = True
        Me.OpcControlsHScrollBarVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsHScrollBarVisibleOff
        '
        Me.OpcControlsHScrollBarVisibleOff.LargeChange = 1
        Me.OpcControlsHScrollBarVisibleOff.Location = New System.Drawing.Point(32, 184)
        Me.OpcControlsHScrollBarVisibleOff.Name = "OpcControlsHScrollBarVisibleOff"
        Me.OpcControlsHScrollBarVisibleOff.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarVisibleOff.TabIndex = 3
        Me.OpcControlsHScrollBarVisibleOff.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarVisibleOff.ValueOPCSystemsSetValue = True
        Me.OpcControlsHScrollBarVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsHScrollBarVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsHScrollBarEnabledOn
        '
        Me.OpcControlsHScrollBarEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsHScrollBarEnabledOn.LargeChange = 1
        Me.OpcControlsHScrollBarEnabledOn.Location = New System.Drawing.Point(256, 136)
        Me.OpcControlsHScrollBarEnabledOn.Name = "OpcControlsHScrollBarEnabledOn"
        Me.OpcControlsHScrollBarEnabledOn.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarEnabledOn.TabIndex = 4
        Me.OpcControlsHScrollBarEnabledOn.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarEnabledOn.ValueOPCSystemsSetValue = True
        '
        'OpcControlsHScrollBarEnabledOff
        '
        Me.OpcControlsHScrollBarEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsHScrollBarEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsHScrollBarEnabledOff.LargeChange = 1
        Me.OpcControlsHScrollBarEnabledOff.Location = New System.Drawing.Point(256, 184)
        Me.OpcControlsHScrollBarEnabledOff.Name = "OpcControlsHScrollBarEnabledOff"
        Me.OpcControlsHScrollBarEnabledOff.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarEnabledOff.TabIndex = 5
        Me.OpcControlsHScrollBarEnabledOff.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarEnabledOff.ValueOPCSystemsSetValue = True
        '
        'OpcControlsHScrollBarResizeHorizontal
        '
        Me.OpcControlsHScrollBarResizeHorizontal.LargeChange = 1
        Me.OpcControlsHScrollBarResizeHorizontal.Location = New System.Drawing.Point(32, 272)
        Me.OpcControlsHScrollBarResizeHorizontal.Name = "OpcControlsHScrollBarResizeHorizontal"
        Me.OpcControlsHScrollBarResizeHorizontal.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsHScrollBarResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 208
        Me.OpcControlsHScrollBarResizeHorizontal.Size_Width_OPCSystemsGain = 2.08R
        Me.OpcControlsHScrollBarResizeHorizontal.TabIndex = 6
        Me.OpcControlsHScrollBarResizeHorizontal.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarResizeHorizontal.ValueOPCSystemsSetValue = True
        '
        'OpcControlsHScrollBarResizeVertical
        '
        Me.OpcControlsHScrollBarResizeVertical.LargeChange = 1
        Me.OpcControlsHScrollBarResizeVertical.Location = New System.Drawing.Point(32, 320)
        Me.OpcControlsHScrollBarResizeVertical.Name = "OpcControlsHScrollBarResizeVertical"
        Me.OpcControlsHScrollBarResizeVertical.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarResizeVertical.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsHScrollBarResizeVertical.Size_Height_OPCSystemsBadQualityHeight = 40
        Me.OpcControlsHScrollBarResizeVertical.Size_Height_OPCSystemsGain = 0.4R
        Me.OpcControlsHScrollBarResizeVertical.TabIndex = 7
        Me.OpcControlsHScrollBarResizeVertical.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarResizeVertical.ValueOPCSystemsSetValue = True
        '
        'OpcControlsHScrollBarMoveHorizontal
        '
        Me.OpcControlsHScrollBarMoveHorizontal.LargeChange = 1
        Me.OpcControlsHScrollBarMoveHorizontal.Location = New System.Drawing.Point(32, 496)
        Me.OpcControlsHScrollBarMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsHScrollBarMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsHScrollBarMoveHorizontal.Location_X_OPCSystemsGain = 5.36R
        Me.OpcControlsHScrollBarMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsHScrollBarMoveHorizontal.Name = "OpcControlsHScrollBarMoveHorizontal"
        Me.OpcControlsHScrollBarMoveHorizontal.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarMoveHorizontal.TabIndex = 8
        Me.OpcControlsHScrollBarMoveHorizontal.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarMoveHorizontal.ValueOPCSystemsSetValue = True
        '
        'OpcControlsHScrollBarMoveVertical
        '
        Me.OpcControlsHScrollBarMoveVertical.LargeChange = 1
        Me.OpcControlsHScrollBarMoveVertical.Location = New System.Drawing.Point(568, 184)
        Me.OpcControlsHScrollBarMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsHScrollBarMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 184
        Me.OpcControlsHScrollBarMoveVertical.Location_Y_OPCSystemsGain = 3.12R
        Me.OpcControlsHScrollBarMoveVertical.Location_Y_OPCSystemsOffset = 184
        Me.OpcControlsHScrollBarMoveVertical.Name = "OpcControlsHScrollBarMoveVertical"
        Me.OpcControlsHScrollBarMoveVertical.Size = New System.Drawing.Size(208, 40)
        Me.OpcControlsHScrollBarMoveVertical.TabIndex = 1
        Me.OpcControlsHScrollBarMoveVertical.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsHScrollBarMoveVertical.ValueOPCSystemsSetValue = True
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
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Size"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(256, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Enabled"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Visible"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(568, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Location Y"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 480)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Location X"
        '
        'FormHScrollBars
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsHScrollBarMoveVertical)
        Me.Controls.Add(Me.OpcControlsHScrollBarMoveHorizontal)
        Me.Controls.Add(Me.OpcControlsHScrollBarResizeVertical)
        Me.Controls.Add(Me.OpcControlsHScrollBarResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsHScrollBarEnabledOff)
        Me.Controls.Add(Me.OpcControlsHScrollBarEnabledOn)
        Me.Controls.Add(Me.OpcControlsHScrollBarVisibleOff)
        Me.Controls.Add(Me.OpcControlsHScrollBarVisibleOn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormHScrollBars"
        Me.Text = "HScrollBars"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpcControlsHScrollBarVisibleOn As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarVisibleOff As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarEnabledOn As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarEnabledOff As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarResizeHorizontal As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarResizeVertical As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarMoveHorizontal As OPCControls.OPCControlsHScrollBar
    Friend WithEvents OpcControlsHScrollBarMoveVertical As OPCControls.OPCControlsHScrollBar
    Friend WithEvents ImageListButton As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
