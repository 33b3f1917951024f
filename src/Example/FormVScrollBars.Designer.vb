<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormVScrollBars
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormVScrollBars))
        Me.OpcControlsVScrollBarMoveHorizontal = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarVisibleOn = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarVisibleOff = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarEnabledOn = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarEnabledOff = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarResizeHorizontal = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarResizeVertical = New OPCControls.OPCControlsVScrollBar()
        Me.OpcControlsVScrollBarMoveVertical = New OPCControls.OPCControlsVScrollBar()
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpcControlsVScrollBarMoveHorizontal
        '
        Me.OpcControlsVScrollBarMoveHorizontal.LargeChange = 1
        Me.OpcControlsVScrollBarMoveHorizontal.Location = New System.Drawing.Point(32, 344)
        Me.OpcControlsVScrollBarMoveHorizontal.Location_X_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsVScrollBarMoveHorizontal.Location_X_OPCSystemsBadQualityPosition = 32
        Me.OpcControlsVScrollBarMoveHorizontal.Location_X_OPCSystemsGain = 6.96R
        Me.OpcControlsVScrollBarMoveHorizontal.Location_X_OPCSystemsOffset = 32
        Me.OpcControlsVScrollBarMoveHorizontal.Name = "OpcControlsVScrollBarMoveHorizontal"
        Me.OpcControlsVScrollBarMoveHorizontal.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarMoveHorizontal.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarMoveHorizontal.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarMoveHorizontal.TabIndex = 2
        Me.OpcControlsVScrollBarMoveHorizontal.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarMoveHorizontal.ValueOPCSystemsSetValue = True
        '
        'OpcControlsVScrollBarVisibleOn
        '
        Me.OpcControlsVScrollBarVisibleOn.LargeChange = 1
        Me.OpcControlsVScrollBarVisibleOn.Location = New System.Drawing.Point(32, 112)
        Me.OpcControlsVScrollBarVisibleOn.Name = "OpcControlsVScrollBarVisibleOn"
        Me.OpcControlsVScrollBarVisibleOn.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarVisibleOn.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarVisibleOn.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarVisibleOn.TabIndex = 5
        Me.OpcControlsVScrollBarVisibleOn.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarVisibleOn.ValueOPCSystemsSetValue = True
        Me.OpcControlsVScrollBarVisibleOn.VisibleOPCSystems_Tag = "Pump.Value"
        '
        'OpcControlsVScrollBarVisibleOff
        '
        Me.OpcControlsVScrollBarVisibleOff.LargeChange = 1
        Me.OpcControlsVScrollBarVisibleOff.Location = New System.Drawing.Point(80, 112)
        Me.OpcControlsVScrollBarVisibleOff.Name = "OpcControlsVScrollBarVisibleOff"
        Me.OpcControlsVScrollBarVisibleOff.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarVisibleOff.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarVisibleOff.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarVisibleOff.TabIndex = 6
        Me.OpcControlsVScrollBarVisibleOff.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarVisibleOff.ValueOPCSystemsSetValue = True
        Me.OpcControlsVScrollBarVisibleOff.VisibleOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsVScrollBarVisibleOff.VisibleOPCSystemsOnTrue = False
        '
        'OpcControlsVScrollBarEnabledOn
        '
        Me.OpcControlsVScrollBarEnabledOn.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsVScrollBarEnabledOn.LargeChange = 1
        Me.OpcControlsVScrollBarEnabledOn.Location = New System.Drawing.Point(176, 112)
        Me.OpcControlsVScrollBarEnabledOn.Name = "OpcControlsVScrollBarEnabledOn"
        Me.OpcControlsVScrollBarEnabledOn.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarEnabledOn.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarEnabledOn.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarEnabledOn.TabIndex = 7
        Me.OpcControlsVScrollBarEnabledOn.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarEnabledOn.ValueOPCSystemsSetValue = True
        '
        'OpcControlsVScrollBarEnabledOff
        '
        Me.OpcControlsVScrollBarEnabledOff.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsVScrollBarEnabledOff.EnabledOPCSystemsOnTrue = False
        Me.OpcControlsVScrollBarEnabledOff.LargeChange = 1
        Me.OpcControlsVScrollBarEnabledOff.Location = New System.Drawing.Point(224, 112)
        Me.OpcControlsVScrollBarEnabledOff.Name = "OpcControlsVScrollBarEnabledOff"
        Me.OpcControlsVScrollBarEnabledOff.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarEnabledOff.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarEnabledOff.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarEnabledOff.TabIndex = 8
        Me.OpcControlsVScrollBarEnabledOff.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarEnabledOff.ValueOPCSystemsSetValue = True
        '
        'OpcControlsVScrollBarResizeHorizontal
        '
        Me.OpcControlsVScrollBarResizeHorizontal.LargeChange = 1
        Me.OpcControlsVScrollBarResizeHorizontal.Location = New System.Drawing.Point(320, 112)
        Me.OpcControlsVScrollBarResizeHorizontal.Name = "OpcControlsVScrollBarResizeHorizontal"
        Me.OpcControlsVScrollBarResizeHorizontal.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarResizeHorizontal.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarResizeHorizontal.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsVScrollBarResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 32
        Me.OpcControlsVScrollBarResizeHorizontal.Size_Width_OPCSystemsGain = 0.32R
        Me.OpcControlsVScrollBarResizeHorizontal.TabIndex = 9
        Me.OpcControlsVScrollBarResizeHorizontal.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarResizeHorizontal.ValueOPCSystemsSetValue = True
        '
        'OpcControlsVScrollBarResizeVertical
        '
        Me.OpcControlsVScrollBarResizeVertical.LargeChange = 1
        Me.OpcControlsVScrollBarResizeVertical.Location = New System.Drawing.Point(368, 112)
        Me.OpcControlsVScrollBarResizeVertical.Name = "OpcControlsVScrollBarResizeVertical"
        Me.OpcControlsVScrollBarResizeVertical.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarResizeVertical.Size_Height_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsVScrollBarResizeVertical.Size_Height_OPCSystemsBadQualityHeight = 208
        Me.OpcControlsVScrollBarResizeVertical.Size_Height_OPCSystemsGain = 2.08R
        Me.OpcControlsVScrollBarResizeVertical.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarResizeVertical.TabIndex = 10
        Me.OpcControlsVScrollBarResizeVertical.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarResizeVertical.ValueOPCSystemsSetValue = True
        '
        'OpcControlsVScrollBarMoveVertical
        '
        Me.OpcControlsVScrollBarMoveVertical.LargeChange = 1
        Me.OpcControlsVScrollBarMoveVertical.Location = New System.Drawing.Point(584, 16)
        Me.OpcControlsVScrollBarMoveVertical.Location_Y_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsVScrollBarMoveVertical.Location_Y_OPCSystemsBadQualityPosition = 16
        Me.OpcControlsVScrollBarMoveVertical.Location_Y_OPCSystemsGain = 3.2R
        Me.OpcControlsVScrollBarMoveVertical.Location_Y_OPCSystemsOffset = 16
        Me.OpcControlsVScrollBarMoveVertical.Name = "OpcControlsVScrollBarMoveVertical"
        Me.OpcControlsVScrollBarMoveVertical.Size = New System.Drawing.Size(32, 208)
        Me.OpcControlsVScrollBarMoveVertical.Size_Height_OPCSystemsBadQualityHeight = 16
        Me.OpcControlsVScrollBarMoveVertical.Size_Width_OPCSystemsBadQualityWidth = 100
        Me.OpcControlsVScrollBarMoveVertical.TabIndex = 11
        Me.OpcControlsVScrollBarMoveVertical.ValueOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsVScrollBarMoveVertical.ValueOPCSystemsSetValue = True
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
        Me.PictureBoxOPCControls.TabIndex = 48
        Me.PictureBoxOPCControls.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Visible"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Enabled"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(320, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Size"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 328)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Location X"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(528, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Location Y"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FormVScrollBars
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Controls.Add(Me.OpcControlsVScrollBarMoveVertical)
        Me.Controls.Add(Me.OpcControlsVScrollBarResizeVertical)
        Me.Controls.Add(Me.OpcControlsVScrollBarResizeHorizontal)
        Me.Controls.Add(Me.OpcControlsVScrollBarEnabledOff)
        Me.Controls.Add(Me.OpcControlsVScrollBarEnabledOn)
        Me.Controls.Add(Me.OpcControlsVScrollBarVisibleOff)
        Me.Controls.Add(Me.OpcControlsVScrollBarVisibleOn)
        Me.Controls.Add(Me.OpcControlsVScrollBarMoveHorizontal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormVScrollBars"
        Me.Text = "VScrollBars"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpcControlsVScrollBarMoveHorizontal As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarVisibleOn As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarVisibleOff As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarEnabledOn As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarEnabledOff As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarResizeHorizontal As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarResizeVertical As OPCControls.OPCControlsVScrollBar
    Friend WithEvents OpcControlsVScrollBarMoveVertical As OPCControls.OPCControlsVScrollBar
    Friend WithEvents ImageListButton As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend WithEvents PictureBoxOPCControls As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
