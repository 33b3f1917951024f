<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGauge
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGauge))
        Me.ImageListPump32 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListButton = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonPumpToggle = New OPCControls.OPCControlsButton()
        Me.OpcGaugeStraight2 = New OPCGauge.OPCGaugeStraight()
        Me.OpcGaugeStraight1 = New OPCGauge.OPCGaugeStraight()
        Me.OpcGaugeRound2 = New OPCGauge.OPCGaugeRound()
        Me.OpcGaugeRound1 = New OPCGauge.OPCGaugeRound()
        Me.SuspendLayout()
        '
        'ImageListPump32
        '
        Me.ImageListPump32.ImageStream = CType(resources.GetObject("ImageListPump32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump32.Images.SetKeyName(0, "")
        Me.ImageListPump32.Images.SetKeyName(1, "")
        Me.ImageListPump32.Images.SetKeyName(2, "")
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
        Me.OpcControlsButtonPumpToggle.Location = New System.Drawing.Point(12, 5)
        Me.OpcControlsButtonPumpToggle.Name = "OpcControlsButtonPumpToggle"
        Me.OpcControlsButtonPumpToggle.SetValueOPCSystems = True
        Me.OpcControlsButtonPumpToggle.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPumpToggle.Size = New System.Drawing.Size(144, 56)
        Me.OpcControlsButtonPumpToggle.TabIndex = 1
        Me.OpcControlsButtonPumpToggle.Text = "?"
        Me.OpcControlsButtonPumpToggle.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonPumpToggle.TextOPCSystemsBadQualityText = "?"
        Me.OpcControlsButtonPumpToggle.TextOPCSystemsFormatBooleanFalse = "Turn Pump On"
        Me.OpcControlsButtonPumpToggle.TextOPCSystemsFormatBooleanTrue = "Turn Pump Off"
        '
        'OpcGaugeStraight2
        '
        Me.OpcGaugeStraight2.Axis1 = CType(resources.GetObject("OpcGaugeStraight2.Axis1"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight2.Axis2 = CType(resources.GetObject("OpcGaugeStraight2.Axis2"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight2.Axis3 = CType(resources.GetObject("OpcGaugeStraight2.Axis3"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight2.Axis4 = CType(resources.GetObject("OpcGaugeStraight2.Axis4"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight2.BackColor = System.Drawing.Color.Transparent
        Me.OpcGaugeStraight2.Location = New System.Drawing.Point(12, 372)
        Me.OpcGaugeStraight2.Name = "OpcGaugeStraight2"
        Me.OpcGaugeStraight2.Orientation = OPCGauge.OPCGaugeStraight.OrientationTypes.Horizontal
        Me.OpcGaugeStraight2.Size = New System.Drawing.Size(599, 149)
        Me.OpcGaugeStraight2.TabIndex = 12
        '
        'OpcGaugeStraight1
        '
        Me.OpcGaugeStraight1.Axis1 = CType(resources.GetObject("OpcGaugeStraight1.Axis1"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight1.Axis2 = CType(resources.GetObject("OpcGaugeStraight1.Axis2"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight1.Axis3 = CType(resources.GetObject("OpcGaugeStraight1.Axis3"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight1.Axis4 = CType(resources.GetObject("OpcGaugeStraight1.Axis4"), OPCGauge.ClassStraightAxisParameters)
        Me.OpcGaugeStraight1.BackColor = System.Drawing.Color.Transparent
        Me.OpcGaugeStraight1.BackColor_Tag = "Pump.Value"
        Me.OpcGaugeStraight1.Location = New System.Drawing.Point(618, 6)
        Me.OpcGaugeStraight1.Name = "OpcGaugeStraight1"
        Me.OpcGaugeStraight1.Size = New System.Drawing.Size(162, 516)
        Me.OpcGaugeStraight1.TabIndex = 11
        '
        'OpcGaugeRound2
        '
        Me.OpcGaugeRound2.Axis1 = CType(resources.GetObject("OpcGaugeRound2.Axis1"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound2.Axis2 = CType(resources.GetObject("OpcGaugeRound2.Axis2"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound2.Axis3 = CType(resources.GetObject("OpcGaugeRound2.Axis3"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound2.Axis4 = CType(resources.GetObject("OpcGaugeRound2.Axis4"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound2.BackColor = System.Drawing.Color.Transparent
        Me.OpcGaugeRound2.Location = New System.Drawing.Point(312, 66)
        Me.OpcGaugeRound2.Name = "OpcGaugeRound2"
        Me.OpcGaugeRound2.Size = New System.Drawing.Size(300, 300)
        Me.OpcGaugeRound2.TabIndex = 10
        '
        'OpcGaugeRound1
        '
        Me.OpcGaugeRound1.Axis1 = CType(resources.GetObject("OpcGaugeRound1.Axis1"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound1.Axis2 = CType(resources.GetObject("OpcGaugeRound1.Axis2"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound1.Axis3 = CType(resources.GetObject("OpcGaugeRound1.Axis3"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound1.Axis4 = CType(resources.GetObject("OpcGaugeRound1.Axis4"), OPCGauge.ClassAxisParameters)
        Me.OpcGaugeRound1.BackColor = System.Drawing.Color.Transparent
        Me.OpcGaugeRound1.BackColor_Tag = "Pump.Value"
        Me.OpcGaugeRound1.Location = New System.Drawing.Point(12, 66)
        Me.OpcGaugeRound1.Name = "OpcGaugeRound1"
        Me.OpcGaugeRound1.Size = New System.Drawing.Size(300, 300)
        Me.OpcGaugeRound1.TabIndex = 9
        '
        'FormGauge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.OpcGaugeStraight2)
        Me.Controls.Add(Me.OpcGaugeStraight1)
        Me.Controls.Add(Me.OpcGaugeRound2)
        Me.Controls.Add(Me.OpcGaugeRound1)
        Me.Controls.Add(Me.OpcControlsButtonPumpToggle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormGauge"
        Me.ShowInTaskbar = False
        Me.Text = "Gauges"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend ImageListPump32 As System.Windows.Forms.ImageList
    Friend ImageListButton As System.Windows.Forms.ImageList
    Friend OpcControlsButtonPumpToggle As OPCControls.OPCControlsButton
    Friend OpcGaugeStraight2 As OPCGauge.OPCGaugeStraight
    Friend OpcGaugeStraight1 As OPCGauge.OPCGaugeStraight
    Friend OpcGaugeRound2 As OPCGauge.OPCGaugeRound
    Friend OpcGaugeRound1 As OPCGauge.OPCGaugeRound
End Class
