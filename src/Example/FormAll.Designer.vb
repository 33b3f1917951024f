Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAll
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAll))
        Dim OpcTrendControl1ClassPen4 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Ramp.Value", "localhost", "Ramp", "", 100.0R, 0.0R, 1.0R, 0.0R, 1, OPCTrendControl.ClassPen.LineStyleTypes.Dot, 10.0R, OPCTrendControl.ClassPen.LineBorderStyleTypes.None, 2, System.Drawing.Color.Blue, 1, System.Drawing.Color.Blue, OPCTrendControl.ClassPen.MarkerStyleTypes.None, 2.0R, System.Drawing.Color.Black, System.Drawing.Color.Red, False, True, "0", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.None, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.PenData, Nothing, 0.0!, 0.0!, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.Pen, False, False, False, False, 0.0R, 0.0R, 0.0R, 0.0R, Nothing, Nothing, False)
        Dim OpcTrendControl1ClassPen3 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Sine.Value", "localhost", "Sine", "", 1.0R, -1.0R, 1.0R, 0.0R, 2, OPCTrendControl.ClassPen.LineStyleTypes.Dash, 10.0R, OPCTrendControl.ClassPen.LineBorderStyleTypes.None, 2, System.Drawing.Color.Red, 1, System.Drawing.Color.Red, OPCTrendControl.ClassPen.MarkerStyleTypes.None, 2.0R, System.Drawing.Color.Black, System.Drawing.Color.Red, False, True, "0.00", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.None, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.PenData, Nothing, 0.0!, 0.0!, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.Pen, False, False, False, False, 0.0R, 0.0R, 0.0R, 0.0R, Nothing, Nothing, False)
        Dim OpcTrendControl1ClassPen2 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Random.Value", "localhost", "Random", "", 100.0R, 0.0R, 1.0R, 0.0R, 3, OPCTrendControl.ClassPen.LineStyleTypes.Solid, 10.0R, OPCTrendControl.ClassPen.LineBorderStyleTypes.None, 2, System.Drawing.Color.Green, 1, System.Drawing.Color.Green, OPCTrendControl.ClassPen.MarkerStyleTypes.Diamond, 20.0R, System.Drawing.Color.Black, System.Drawing.Color.Green, False, True, "0", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.None, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.PenData, Nothing, 0.0!, 0.0!, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.Pen, False, False, False, False, 0.0R, 0.0R, 0.0R, 0.0R, Nothing, Nothing, False)
        Dim OpcTrendControl1ClassPen1 As OPCTrendControl.ClassPen = New OPCTrendControl.ClassPen("Write Float.Value", "localhost", "", "", 100.0R, 0.0R, 1.0R, 0.0R, 4, OPCTrendControl.ClassPen.LineStyleTypes.DashDot, 10.0R, OPCTrendControl.ClassPen.LineBorderStyleTypes.None, 2, System.Drawing.Color.Orange, 1, System.Drawing.Color.Orange, OPCTrendControl.ClassPen.MarkerStyleTypes.None, 2.0R, System.Drawing.Color.Black, System.Drawing.Color.Red, False, True, "0.00", "", OPCTrendControl.ClassPen.TypeOfStatProcessTypes.None, 1, False, False, False, OPCTrendControl.ClassPen.PenLineTypes.PenData, Nothing, 0.0!, 0.0!, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, 0.0R, System.Drawing.Color.Empty, System.Drawing.Color.Empty, False, False, False, False, OPCTrendControl.ClassPen.LimitColorTypes.Pen, False, False, False, False, 0.0R, 0.0R, 0.0R, 0.0R, Nothing, Nothing, False)
        Me.OpcControlsTrackBar1 = New OPCControls.OPCControlsTrackBar()
        Me.ImageListPump32 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpcControlsButtonImageIndex = New OPCControls.OPCControlsButton()
        Me.OpcControlsTextBoxWriteFloat = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsPictureBoxEnabledPump = New OPCControls.OPCControlsPictureBox()
        Me.OpcControlsLabelResizeHorizontal = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel1 = New OPCControls.OPCControlsLabel()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.OpcTrendControl1 = New OPCTrendControl.OPCTrendControl()
        Me.OpcAlarmControl1 = New OPCAlarmControl.OPCAlarmControl()
        CType(Me.OpcControlsTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcControlsPictureBoxEnabledPump, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpcControlsTrackBar1
        '
        Me.OpcControlsTrackBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTrackBar1.Location = New System.Drawing.Point(752, 48)
        Me.OpcControlsTrackBar1.Maximum = 100
        Me.OpcControlsTrackBar1.Name = "OpcControlsTrackBar1"
        Me.OpcControlsTrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.OpcControlsTrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpcControlsTrackBar1.Size = New System.Drawing.Size(45, 336)
        Me.OpcControlsTrackBar1.TabIndex = 2
        Me.OpcControlsTrackBar1.TickFrequency = 10
        Me.OpcControlsTrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.OpcControlsTrackBar1.ValueOPCSystems_Tag = "Write Float.Value"
        Me.OpcControlsTrackBar1.ValueOPCSystemsContinuousWrite = True
        Me.OpcControlsTrackBar1.ValueOPCSystemsSetValue = True
        '
        'ImageListPump32
        '
        Me.ImageListPump32.ImageStream = CType(resources.GetObject("ImageListPump32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPump32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPump32.Images.SetKeyName(0, "")
        Me.ImageListPump32.Images.SetKeyName(1, "")
        Me.ImageListPump32.Images.SetKeyName(2, "")
        '
        'OpcControlsButtonImageIndex
        '
        Me.OpcControlsButtonImageIndex.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsButtonImageIndex.BackColor = System.Drawing.SystemColors.Control
        Me.OpcControlsButtonImageIndex.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonImageIndex.BackColorOPCSystemsFalse = System.Drawing.Color.Coral
        Me.OpcControlsButtonImageIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsButtonImageIndex.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsButtonImageIndex.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsButtonImageIndex.ImageIndex = 2
        Me.OpcControlsButtonImageIndex.ImageIndexOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonImageIndex.ImageIndexOPCSystemsBadQualityIndex = 2
        Me.OpcControlsButtonImageIndex.ImageList = Me.ImageListPump32
        Me.OpcControlsButtonImageIndex.Location = New System.Drawing.Point(8, 0)
        Me.OpcControlsButtonImageIndex.Name = "OpcControlsButtonImageIndex"
        Me.OpcControlsButtonImageIndex.SetValueOPCSystems = True
        Me.OpcControlsButtonImageIndex.SetValueOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsButtonImageIndex.Size = New System.Drawing.Size(80, 48)
        Me.OpcControlsButtonImageIndex.TabIndex = 3
        Me.OpcControlsButtonImageIndex.UseVisualStyleBackColor = False
        '
        'OpcControlsTextBoxWriteFloat
        '
        Me.OpcControlsTextBoxWriteFloat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxWriteFloat.Location = New System.Drawing.Point(704, 384)
        Me.OpcControlsTextBoxWriteFloat.Name = "OpcControlsTextBoxWriteFloat"
        Me.OpcControlsTextBoxWriteFloat.Size = New System.Drawing.Size(80, 20)
        Me.OpcControlsTextBoxWriteFloat.TabIndex = 5
        Me.OpcControlsTextBoxWriteFloat.TextOPCSystems_Tag = "Write Float.Value"
        '
        'OpcControlsPictureBoxEnabledPump
        '
        Me.OpcControlsPictureBoxEnabledPump.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsPictureBoxEnabledPump.EnabledOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsPictureBoxEnabledPump.Image = CType(resources.GetObject("OpcControlsPictureBoxEnabledPump.Image"), System.Drawing.Image)
        Me.OpcControlsPictureBoxEnabledPump.Location = New System.Drawing.Point(96, 0)
        Me.OpcControlsPictureBoxEnabledPump.Name = "OpcControlsPictureBoxEnabledPump"
        Me.OpcControlsPictureBoxEnabledPump.Size = New System.Drawing.Size(45, 40)
        Me.OpcControlsPictureBoxEnabledPump.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OpcControlsPictureBoxEnabledPump.TabIndex = 22
        Me.OpcControlsPictureBoxEnabledPump.TabStop = False
        '
        'OpcControlsLabelResizeHorizontal
        '
        Me.OpcControlsLabelResizeHorizontal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabelResizeHorizontal.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabelResizeHorizontal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabelResizeHorizontal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelResizeHorizontal.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabelResizeHorizontal.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabelResizeHorizontal.Location = New System.Drawing.Point(320, 0)
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystemsBadQualityPosition = 488
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabelResizeHorizontal.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsLabelResizeHorizontal.Name = "OpcControlsLabelResizeHorizontal"
        Me.OpcControlsLabelResizeHorizontal.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabelResizeHorizontal.Size_Width_OPCSystems_Tag = "Ramp.Value"
        Me.OpcControlsLabelResizeHorizontal.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsLabelResizeHorizontal.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabelResizeHorizontal.TabIndex = 23
        Me.OpcControlsLabelResizeHorizontal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabelResizeHorizontal.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel1
        '
        Me.OpcControlsLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel1.BackColor = System.Drawing.Color.Red
        Me.OpcControlsLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel1.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel1.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel1.Location = New System.Drawing.Point(320, 16)
        Me.OpcControlsLabel1.Location_X_OPCSystemsBadQualityPosition = 488
        Me.OpcControlsLabel1.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabel1.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsLabel1.Name = "OpcControlsLabel1"
        Me.OpcControlsLabel1.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabel1.Size_Width_OPCSystems_Tag = "Sine.Value"
        Me.OpcControlsLabel1.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsLabel1.Size_Width_OPCSystemsGain = 72.0R
        Me.OpcControlsLabel1.Size_Width_OPCSystemsOffset = 72
        Me.OpcControlsLabel1.TabIndex = 24
        Me.OpcControlsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel1.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel2
        '
        Me.OpcControlsLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel2.BackColor = System.Drawing.Color.Green
        Me.OpcControlsLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel2.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel2.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel2.Location = New System.Drawing.Point(320, 32)
        Me.OpcControlsLabel2.Location_X_OPCSystemsBadQualityPosition = 488
        Me.OpcControlsLabel2.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabel2.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsLabel2.Name = "OpcControlsLabel2"
        Me.OpcControlsLabel2.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabel2.Size_Width_OPCSystems_Tag = "Random.Value"
        Me.OpcControlsLabel2.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsLabel2.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel2.TabIndex = 25
        Me.OpcControlsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel2.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel3
        '
        Me.OpcControlsLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel3.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel3.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabel3.Location = New System.Drawing.Point(248, 0)
        Me.OpcControlsLabel3.Name = "OpcControlsLabel3"
        Me.OpcControlsLabel3.Size = New System.Drawing.Size(72, 16)
        Me.OpcControlsLabel3.TabIndex = 26
        Me.OpcControlsLabel3.Text = "?????"
        Me.OpcControlsLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabel3.TextOPCSystems_Tag = "Ramp.Value"
        '
        'OpcControlsLabel4
        '
        Me.OpcControlsLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel4.BackColor = System.Drawing.Color.Red
        Me.OpcControlsLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel4.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabel4.Location = New System.Drawing.Point(248, 16)
        Me.OpcControlsLabel4.Name = "OpcControlsLabel4"
        Me.OpcControlsLabel4.Size = New System.Drawing.Size(72, 16)
        Me.OpcControlsLabel4.TabIndex = 27
        Me.OpcControlsLabel4.Text = "?????"
        Me.OpcControlsLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabel4.TextOPCSystems_Tag = "Sine.Value"
        '
        'OpcControlsLabel5
        '
        Me.OpcControlsLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel5.BackColor = System.Drawing.Color.Green
        Me.OpcControlsLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel5.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabel5.Location = New System.Drawing.Point(248, 32)
        Me.OpcControlsLabel5.Name = "OpcControlsLabel5"
        Me.OpcControlsLabel5.Size = New System.Drawing.Size(72, 16)
        Me.OpcControlsLabel5.TabIndex = 28
        Me.OpcControlsLabel5.Text = "?????"
        Me.OpcControlsLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabel5.TextOPCSystems_Tag = "Random.Value"
        '
        'OpcControlsLabel6
        '
        Me.OpcControlsLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel6.BackColor = System.Drawing.Color.Green
        Me.OpcControlsLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel6.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabel6.Location = New System.Drawing.Point(472, 32)
        Me.OpcControlsLabel6.Name = "OpcControlsLabel6"
        Me.OpcControlsLabel6.Size = New System.Drawing.Size(72, 16)
        Me.OpcControlsLabel6.TabIndex = 31
        Me.OpcControlsLabel6.Text = "?????"
        Me.OpcControlsLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabel6.TextOPCSystems_Tag = "Random2.Value"
        '
        'OpcControlsLabel7
        '
        Me.OpcControlsLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel7.BackColor = System.Drawing.Color.Red
        Me.OpcControlsLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel7.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabel7.Location = New System.Drawing.Point(472, 16)
        Me.OpcControlsLabel7.Name = "OpcControlsLabel7"
        Me.OpcControlsLabel7.Size = New System.Drawing.Size(72, 16)
        Me.OpcControlsLabel7.TabIndex = 30
        Me.OpcControlsLabel7.Text = "?????"
        Me.OpcControlsLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabel7.TextOPCSystems_Tag = "Sine2.Value"
        '
        'OpcControlsLabel8
        '
        Me.OpcControlsLabel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel8.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel8.ForeColor = System.Drawing.Color.White
        Me.OpcControlsLabel8.Location = New System.Drawing.Point(472, 0)
        Me.OpcControlsLabel8.Name = "OpcControlsLabel8"
        Me.OpcControlsLabel8.Size = New System.Drawing.Size(72, 16)
        Me.OpcControlsLabel8.TabIndex = 29
        Me.OpcControlsLabel8.Text = "?????"
        Me.OpcControlsLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OpcControlsLabel8.TextOPCSystems_Tag = "Ramp2.Value"
        '
        'OpcControlsLabel9
        '
        Me.OpcControlsLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel9.BackColor = System.Drawing.Color.Green
        Me.OpcControlsLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel9.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel9.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel9.Location = New System.Drawing.Point(544, 32)
        Me.OpcControlsLabel9.Location_X_OPCSystemsBadQualityPosition = 488
        Me.OpcControlsLabel9.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabel9.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsLabel9.Name = "OpcControlsLabel9"
        Me.OpcControlsLabel9.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabel9.Size_Width_OPCSystems_Tag = "Random2.Value"
        Me.OpcControlsLabel9.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsLabel9.Size_Width_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel9.TabIndex = 34
        Me.OpcControlsLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel9.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel10
        '
        Me.OpcControlsLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel10.BackColor = System.Drawing.Color.Red
        Me.OpcControlsLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel10.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel10.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel10.Location = New System.Drawing.Point(544, 16)
        Me.OpcControlsLabel10.Location_X_OPCSystemsBadQualityPosition = 488
        Me.OpcControlsLabel10.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabel10.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsLabel10.Name = "OpcControlsLabel10"
        Me.OpcControlsLabel10.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabel10.Size_Width_OPCSystems_Tag = "Sine2.Value"
        Me.OpcControlsLabel10.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsLabel10.Size_Width_OPCSystemsGain = 1.44R
        Me.OpcControlsLabel10.TabIndex = 33
        Me.OpcControlsLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel10.VisibleOPCSystemsBadQualityVisible = False
        '
        'OpcControlsLabel11
        '
        Me.OpcControlsLabel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsLabel11.BackColor = System.Drawing.Color.Blue
        Me.OpcControlsLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpcControlsLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel11.ForeColorOPCSystemsFalse = System.Drawing.Color.Red
        Me.OpcControlsLabel11.ForeColorOPCSystemsTrue = System.Drawing.Color.Lime
        Me.OpcControlsLabel11.Location = New System.Drawing.Point(544, 0)
        Me.OpcControlsLabel11.Location_X_OPCSystemsBadQualityPosition = 488
        Me.OpcControlsLabel11.Location_X_OPCSystemsGain = -0.72R
        Me.OpcControlsLabel11.Location_X_OPCSystemsOffset = 560
        Me.OpcControlsLabel11.Name = "OpcControlsLabel11"
        Me.OpcControlsLabel11.Size = New System.Drawing.Size(144, 16)
        Me.OpcControlsLabel11.Size_Width_OPCSystems_Tag = "Ramp2.Value"
        Me.OpcControlsLabel11.Size_Width_OPCSystemsBadQualityWidth = 144
        Me.OpcControlsLabel11.Size_Width_OPCSystemsGain = 144.0R
        Me.OpcControlsLabel11.TabIndex = 32
        Me.OpcControlsLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel11.VisibleOPCSystemsBadQualityVisible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel3)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel4)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel5)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel6)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel7)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel11)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel10)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel9)
        Me.Panel1.Controls.Add(Me.OpcControlsButtonImageIndex)
        Me.Panel1.Controls.Add(Me.OpcControlsPictureBoxEnabledPump)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel8)
        Me.Panel1.Controls.Add(Me.OpcControlsLabelResizeHorizontal)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel1)
        Me.Panel1.Controls.Add(Me.OpcControlsLabel2)
        Me.Panel1.Location = New System.Drawing.Point(0, 376)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(696, 48)
        Me.Panel1.TabIndex = 35
        '
        'OpcTrendControl1
        '
        Me.OpcTrendControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcTrendControl1.AutoRuntime = True
        Me.OpcTrendControl1.ChartMargins.Bottom = 40
        Me.OpcTrendControl1.ChartMargins.HeaderPositionForAutoAdjust = OPCTrendControl.HeaderPositionMarginTypes.Top
        Me.OpcTrendControl1.ChartMargins.Left = 40
        Me.OpcTrendControl1.ChartMargins.MarginColor = System.Drawing.Color.White
        Me.OpcTrendControl1.ChartRates.SampleRate = 1.0R
        Me.OpcTrendControl1.ChartRates.TimeFrame = 60.0R
        Me.OpcTrendControl1.ChartRates.UpdateRate = 1.0R
        Me.OpcTrendControl1.ChartType.PolarBeginAngle = 90.0!
        Me.OpcTrendControl1.ConfigurationFile = Nothing
        Me.OpcTrendControl1.CustomHistorySelect.CustomHistoryEnable = False
        Me.OpcTrendControl1.CustomHistorySelect.CustomHistoryFields = New OPCTrendControl.ClassCustomHistoryField(-1) {}
        Me.OpcTrendControl1.CustomHistorySelect.CustomHistoryIncludeDateTime = True
        Me.OpcTrendControl1.CustomHistorySelect.ReturnAllData = False
        Me.OpcTrendControl1.DataGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.OpcTrendControl1.DataGrid.Visible = False
        Me.OpcTrendControl1.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.OpcTrendControl1.Header.Text = Nothing
        Me.OpcTrendControl1.Header.TextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Legend.BackPlaneColor = System.Drawing.Color.White
        Me.OpcTrendControl1.Legend.DataCursor1FillColor = System.Drawing.Color.Blue
        Me.OpcTrendControl1.Legend.DataCursor1LegendBackPlaneColor = System.Drawing.Color.Blue
        Me.OpcTrendControl1.Legend.DataCursor1LineColor = System.Drawing.Color.Blue
        Me.OpcTrendControl1.Legend.DataCursor2FillColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Legend.DataCursor2LegendBackPlaneColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Legend.DataCursor2LineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Legend.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.OpcTrendControl1.Legend.Position = OPCTrendControl.LegendPositionTypes.Right
        Me.OpcTrendControl1.Legend.RowsAndColumns = OPCTrendControl.LegendRowsAndColumnsTypes.OnePerRow
        Me.OpcTrendControl1.Legend.TextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Limits.FlashColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Limits.FlashTextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Limits.FlashTextFont = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.OpcTrendControl1.Limits.FlashTextPositionOffset = 60.0!
        Me.OpcTrendControl1.Limits.FlashType = OPCTrendControl.ClassChartLimits.FlashTypes.None
        Me.OpcTrendControl1.Limits.HighLimitFillColor = System.Drawing.Color.Yellow
        Me.OpcTrendControl1.Limits.HighLimitLineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Limits.HighLimitLineStyle = OPCTrendControl.LineStyleTypes.Solid
        Me.OpcTrendControl1.Limits.HighLimitLineStyleFactor = 1
        Me.OpcTrendControl1.Limits.HighLimitLineWidth = 1
        Me.OpcTrendControl1.Limits.HighLimitType = OPCTrendControl.LinePlaneTypes.Line
        Me.OpcTrendControl1.Limits.HighLimitValue = 80.0R
        Me.OpcTrendControl1.Limits.HighLimitVisible = False
        Me.OpcTrendControl1.Limits.LowLimitFillColor = System.Drawing.Color.Yellow
        Me.OpcTrendControl1.Limits.LowLimitLineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.Limits.LowLimitLineStyle = OPCTrendControl.LineStyleTypes.Solid
        Me.OpcTrendControl1.Limits.LowLimitLineStyleFactor = 1
        Me.OpcTrendControl1.Limits.LowLimitLineWidth = 1
        Me.OpcTrendControl1.Limits.LowLimitType = OPCTrendControl.LinePlaneTypes.Line
        Me.OpcTrendControl1.Limits.LowLimitValue = 20.0R
        Me.OpcTrendControl1.Limits.LowLimitVisible = False
        Me.OpcTrendControl1.Location = New System.Drawing.Point(0, 0)
        Me.OpcTrendControl1.LogTransactions = False
        Me.OpcTrendControl1.LogTransactionsPath = "C:\TrendControl.txt"
        Me.OpcTrendControl1.MissingDataAppearance.FillColor = System.Drawing.Color.LightGray
        Me.OpcTrendControl1.MissingDataAppearance.LineColor = System.Drawing.Color.Red
        Me.OpcTrendControl1.MissingDataAppearance.LineStyle = OPCTrendControl.LineStyleTypes.Dash
        Me.OpcTrendControl1.MissingDataAppearance.LineStyleFactor = 3
        Me.OpcTrendControl1.MissingDataAppearance.LineWidth = 1
        Me.OpcTrendControl1.MissingDataAppearance.Type = OPCTrendControl.MissingDataAppearanceTypes.Line
        Me.OpcTrendControl1.MissingDataAppearance.Values = OPCTrendControl.MissingDataValueTypes.NaN
        Me.OpcTrendControl1.ModifyMode = False
        Me.OpcTrendControl1.MultiLineMode = OPCTrendControl.MultiLineModeTypes.Overlay
        Me.OpcTrendControl1.Name = "OpcTrendControl1"
        Me.OpcTrendControl1.Pens = New OPCTrendControl.ClassPen() {OpcTrendControl1ClassPen4, OpcTrendControl1ClassPen3, OpcTrendControl1ClassPen2, OpcTrendControl1ClassPen1}
        Me.OpcTrendControl1.RenderMode3D = False
        Me.OpcTrendControl1.Runtime = False
        Me.OpcTrendControl1.Size = New System.Drawing.Size(752, 376)
        Me.OpcTrendControl1.TabIndex = 36
        Me.OpcTrendControl1.Toolbar.CloseButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataCursor2ButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataCursorButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataGridButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataUnZoomButtonTooltip = "Data Unzoom"
        Me.OpcTrendControl1.Toolbar.DataUnZoomButtonVisible = True
        Me.OpcTrendControl1.Toolbar.DataViewPosition = OPCTrendControl.ToolbarPositionTypes.TopLeft
        Me.OpcTrendControl1.Toolbar.DataViewToolbarVisible = True
        Me.OpcTrendControl1.Toolbar.DataZoomButtonVisible = True
        Me.OpcTrendControl1.Toolbar.EditButtonVisible = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonChartType = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonDataGrid = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonHeader = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonLegend = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonLimits = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonMargins = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonMissingAppearance = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonPens = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonToolbar = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonUpdateRates = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonView = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonWalls = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonXAxis = True
        Me.OpcTrendControl1.Toolbar.EnableEditButtonYAxis = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenu = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuDataCursor = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuDataCursor2 = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuDataGrid = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuFreeze = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuHistory = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuLoadData = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuLogIn = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuLogOff = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChart = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartDataGrid = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartHeader = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartLegend = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartLimits = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartMargins = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartMissingAppearance = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartPens = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartToolbar = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartType = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartUpdateRates = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartView = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartWalls = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartXAxis = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuModifyChartYAxis = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuPropertiesHelp = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuSaveData = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuToolbar = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuToolbarHelp = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuUnFreeze = True
        Me.OpcTrendControl1.Toolbar.EnableRuntimeMenuZoom = True
        Me.OpcTrendControl1.Toolbar.HistoryButtonVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarBackButtonVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarForwardButtonVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarVisible = True
        Me.OpcTrendControl1.Toolbar.HistoryToolbarVisibleAtRuntime = False
        Me.OpcTrendControl1.Toolbar.LoadDataButtonVisible = True
        Me.OpcTrendControl1.Toolbar.LogInButtonVisible = True
        Me.OpcTrendControl1.Toolbar.LogOffButtonVisible = True
        Me.OpcTrendControl1.Toolbar.Position = OPCTrendControl.ToolbarPositionTypes.TopLeft
        Me.OpcTrendControl1.Toolbar.PrintButtonVisible = True
        Me.OpcTrendControl1.Toolbar.PrintShowDialog = False
        Me.OpcTrendControl1.Toolbar.SaveDataButtonVisible = True
        Me.OpcTrendControl1.Toolbar.Size = OPCTrendControl.ToolbarSizeTypes.Large
        Me.OpcTrendControl1.Toolbar.StartRuntimeButtonVisible = True
        Me.OpcTrendControl1.Toolbar.StopRuntimeButtonVisible = True
        Me.OpcTrendControl1.Toolbar.View2DButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewLightingButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewMoveButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewOrthogonalButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewPerspectiveButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewRotateButtonVisible = True
        Me.OpcTrendControl1.Toolbar.ViewZoomButtonVisible = True
        Me.OpcTrendControl1.Toolbar.Visible = True
        Me.OpcTrendControl1.Views.Lighting = OPCTrendControl.LightingTypes.None
        Me.OpcTrendControl1.Views.PerspectiveDepth = 20.0R
        Me.OpcTrendControl1.Views.PerspectiveView = OPCTrendControl.PerspectiveViewTypes.Front
        Me.OpcTrendControl1.Views.ViewAxisDepthNumbers = False
        Me.OpcTrendControl1.Walls.BackWallColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.Walls.FloorColor = System.Drawing.Color.DimGray
        Me.OpcTrendControl1.Walls.FloorVisible = True
        Me.OpcTrendControl1.Walls.FrontWallColor = System.Drawing.Color.White
        Me.OpcTrendControl1.Walls.LeftWallColor = System.Drawing.Color.DimGray
        Me.OpcTrendControl1.Walls.LeftWallVisible = True
        Me.OpcTrendControl1.Walls.RightWallColor = System.Drawing.Color.White
        Me.OpcTrendControl1.WatchDogRate = 10
        Me.OpcTrendControl1.XAxis.AxisType = OPCTrendControl.ClassXAxis.AxisTypes.RollingDateTime
        Me.OpcTrendControl1.XAxis.AxisXYPlotRangeHigh = 100.0R
        Me.OpcTrendControl1.XAxis.AxisXYPlotRangeLow = 0.0R
        Me.OpcTrendControl1.XAxis.DateTimeFormat = "HH:mm:ss"
        Me.OpcTrendControl1.XAxis.DateTimeHistorySelectionFormat = "MM/dd/yyyy HH:mm:ss"
        Me.OpcTrendControl1.XAxis.GridMajorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.XAxis.GridMajorStyle = OPCTrendControl.LineStyleTypes.Solid
        Me.OpcTrendControl1.XAxis.GridMajorStyleFactor = 1
        Me.OpcTrendControl1.XAxis.GridMajorVisible = True
        Me.OpcTrendControl1.XAxis.GridMajorWidth = 1
        Me.OpcTrendControl1.XAxis.GridMinorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.XAxis.GridMinorStyle = OPCTrendControl.LineStyleTypes.Dot
        Me.OpcTrendControl1.XAxis.GridMinorStyleFactor = 2
        Me.OpcTrendControl1.XAxis.GridMinorVisible = True
        Me.OpcTrendControl1.XAxis.GridMinorWidth = 1
        Me.OpcTrendControl1.XAxis.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcTrendControl1.XAxis.LabelLineColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.XAxis.LabelMajorTicks = 2
        Me.OpcTrendControl1.XAxis.LabelSubTicks = 3
        Me.OpcTrendControl1.XAxis.LabelTextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.XAxis.Visible = True
        Me.OpcTrendControl1.YAxis.BandColor = System.Drawing.Color.SkyBlue
        Me.OpcTrendControl1.YAxis.BandHighLimit = 60.0R
        Me.OpcTrendControl1.YAxis.BandLowLimit = 40.0R
        Me.OpcTrendControl1.YAxis.BandVisible = False
        Me.OpcTrendControl1.YAxis.GridMajorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.YAxis.GridMajorStyle = OPCTrendControl.LineStyleTypes.Solid
        Me.OpcTrendControl1.YAxis.GridMajorStyleFactor = 1
        Me.OpcTrendControl1.YAxis.GridMajorVisible = True
        Me.OpcTrendControl1.YAxis.GridMajorWidth = 1
        Me.OpcTrendControl1.YAxis.GridMinorColor = System.Drawing.Color.Gray
        Me.OpcTrendControl1.YAxis.GridMinorStyle = OPCTrendControl.LineStyleTypes.Dot
        Me.OpcTrendControl1.YAxis.GridMinorStyleFactor = 2
        Me.OpcTrendControl1.YAxis.GridMinorVisible = True
        Me.OpcTrendControl1.YAxis.GridMinorWidth = 1
        Me.OpcTrendControl1.YAxis.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcTrendControl1.YAxis.LabelLineColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.YAxis.LabelMajorTicks = 5
        Me.OpcTrendControl1.YAxis.LabelSubTicks = 1
        Me.OpcTrendControl1.YAxis.LabelTextColor = System.Drawing.Color.Black
        Me.OpcTrendControl1.YAxis.RangeHigh = 100.0R
        Me.OpcTrendControl1.YAxis.RangeLabelPenNumber = 0
        Me.OpcTrendControl1.YAxis.RangeLow = 0.0R
        Me.OpcTrendControl1.YAxis.ScaleMode = OPCTrendControl.YAxisScaleModeTypes.Fixed
        Me.OpcTrendControl1.YAxis.ScaleRangeRound = False
        Me.OpcTrendControl1.YAxis.ScaleType = OPCTrendControl.ScaleTypes.Linear
        Me.OpcTrendControl1.YAxis.StackedChartMarginPct = 5.0R
        Me.OpcTrendControl1.YAxis.StackedChartMode = OPCTrendControl.StackedChartModeTypes.NotStacked
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode01 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode02 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode03 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode04 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode05 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode06 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode07 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode08 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode09 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode10 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode11 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode12 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode13 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode14 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode15 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode16 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode17 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode18 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode19 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode20 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode21 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode22 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode23 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode24 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode25 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode26 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode27 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode28 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode29 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.StackedChartScaleMode30 = OPCTrendControl.YAxisStackedScaleModeTypes.Individual
        Me.OpcTrendControl1.YAxis.ValueFormat = "0.00"
        Me.OpcTrendControl1.YAxis.Visible = True
        '
        'OpcAlarmControl1
        '
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedDigitalBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedDigitalForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedHighBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedHighForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedHighHighBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedHighHighForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedLowBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedLowForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedLowLowBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedLowLowForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange00BackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange00ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange01BackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange01ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange02BackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange02ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange03BackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange03ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange04BackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedPriorityRange04ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedROCBackColor = System.Drawing.Color.Yellow
        Me.OpcAlarmControl1.AlarmColors.ActiveAckedROCForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.ActiveBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveDigitalBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveDigitalForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActiveForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActiveHighBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveHighForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActiveHighHighBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveHighHighForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActiveLowBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveLowForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActiveLowLowBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveLowLowForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange00BackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange00ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange01BackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange01ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange02BackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange02ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange03BackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange03ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange04BackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActivePriorityRange04ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ActiveROCBackColor = System.Drawing.Color.Red
        Me.OpcAlarmControl1.AlarmColors.ActiveROCForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.BackgroundColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.ColorType = OPCAlarmControl.ClassAlarmColors.AlarmColorTypes.ColorByState
        Me.OpcAlarmControl1.AlarmColors.GroupingBackColor = System.Drawing.Color.RoyalBlue
        Me.OpcAlarmControl1.AlarmColors.GroupingText = "Drag column headers here to create groups"
        Me.OpcAlarmControl1.AlarmColors.HeadingBackColor = System.Drawing.Color.LightGray
        Me.OpcAlarmControl1.AlarmColors.HeadingForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedDigitalBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedDigitalForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedHighBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedHighForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedHighHighBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedHighHighForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedLowBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedLowForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedLowLowBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedLowLowForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange00BackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange00ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange01BackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange01ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange02BackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange02ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange03BackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange03ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange04BackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedPriorityRange04ForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedROCBackColor = System.Drawing.Color.Green
        Me.OpcAlarmControl1.AlarmColors.NotActiveAckedROCForeColor = System.Drawing.Color.Black
        Me.OpcAlarmControl1.AlarmColors.NotActiveBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveDigitalBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveDigitalForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActiveForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActiveHighBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveHighForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActiveHighHighBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveHighHighForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActiveLowBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveLowForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActiveLowLowBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveLowLowForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange00BackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange00ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange01BackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange01ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange02BackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange02ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange03BackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange03ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange04BackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActivePriorityRange04ForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.NotActiveROCBackColor = System.Drawing.Color.Purple
        Me.OpcAlarmControl1.AlarmColors.NotActiveROCForeColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventBackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange00BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange00ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange01BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange01ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange02BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange02ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange03BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange03ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange04BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.OperatorEventPriorityRange04ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventBackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange00BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange00ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange01BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange01ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange02BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange02ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange03BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange03ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange04BackColor = System.Drawing.Color.White
        Me.OpcAlarmControl1.AlarmColors.TagEventPriorityRange04ForeColor = System.Drawing.Color.Blue
        Me.OpcAlarmControl1.AlarmColumns.AckedDateTimeVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AckedDateTimeWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.AckedUserVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AckedUserWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.AckedVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AckedWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.ActiveVisible = True
        Me.OpcAlarmControl1.AlarmColumns.ActiveWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.AlarmDateTimeVisible = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmDateTimeWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.AlarmIDIncludeNetworkNode = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmIDVisible = False
        Me.OpcAlarmControl1.AlarmColumns.AlarmIDWidth = 300
        Me.OpcAlarmControl1.AlarmColumns.AlarmLimitText = "Alarm Limit"
        Me.OpcAlarmControl1.AlarmColumns.AlarmLimitVisible = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmLimitWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.AlarmValueVisible = True
        Me.OpcAlarmControl1.AlarmColumns.AlarmValueWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.ClearedDateTimeVisible = False
        Me.OpcAlarmControl1.AlarmColumns.ClearedDateTimeWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.ClearedValueVisible = False
        Me.OpcAlarmControl1.AlarmColumns.ClearedValueWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.CommentVisible = True
        Me.OpcAlarmControl1.AlarmColumns.CommentWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.DateTimeFormat = "MM/dd/yyyy HH:mm:ss"
        Me.OpcAlarmControl1.AlarmColumns.DateTimeHistorySelectionFormat = "MM/dd/yyyy HH:mm:ss"
        Me.OpcAlarmControl1.AlarmColumns.DocumentVisible = False
        Me.OpcAlarmControl1.AlarmColumns.DocumentWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.DurationVisible = False
        Me.OpcAlarmControl1.AlarmColumns.DurationWidth = 160
        Me.OpcAlarmControl1.AlarmColumns.GroupVisible = True
        Me.OpcAlarmControl1.AlarmColumns.GroupWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.NetworkNodeVisible = False
        Me.OpcAlarmControl1.AlarmColumns.NetworkNodeWidth = 100
        Me.OpcAlarmControl1.AlarmColumns.PriorityVisible = True
        Me.OpcAlarmControl1.AlarmColumns.PriorityWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.SortColumn1 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.DateTime
        Me.OpcAlarmControl1.AlarmColumns.SortColumn1Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.Descending
        Me.OpcAlarmControl1.AlarmColumns.SortColumn2 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.None
        Me.OpcAlarmControl1.AlarmColumns.SortColumn2Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.Descending
        Me.OpcAlarmControl1.AlarmColumns.SortColumn3 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.None
        Me.OpcAlarmControl1.AlarmColumns.SortColumn3Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.Descending
        Me.OpcAlarmControl1.AlarmColumns.TextVisible = True
        Me.OpcAlarmControl1.AlarmColumns.TextWidth = 300
        Me.OpcAlarmControl1.AlarmColumns.TimeDelayVisible = False
        Me.OpcAlarmControl1.AlarmColumns.TimeDelayWidth = 70
        Me.OpcAlarmControl1.AlarmColumns.TypeVisible = True
        Me.OpcAlarmControl1.AlarmColumns.TypeWidth = 80
        Me.OpcAlarmControl1.AlarmFilter.AlarmActive = True
        Me.OpcAlarmControl1.AlarmFilter.AlarmActiveAcked = True
        Me.OpcAlarmControl1.AlarmFilter.AlarmNotActive = True
        Me.OpcAlarmControl1.AlarmFilter.AlarmNotActiveAcked = False
        Me.OpcAlarmControl1.AlarmFilter.Groups = New String(-1) {}
        Me.OpcAlarmControl1.AlarmFilter.IncludeDigital = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeHigh = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeHighHigh = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeLow = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeLowLow = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeOPC = False
        Me.OpcAlarmControl1.AlarmFilter.IncludeOperatorEvents = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeROC = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeSystem = True
        Me.OpcAlarmControl1.AlarmFilter.IncludeTagClient = False
        Me.OpcAlarmControl1.AlarmFilter.IncludeTagEvents = False
        Me.OpcAlarmControl1.AlarmFilter.MaximumPriority = 1000000
        Me.OpcAlarmControl1.AlarmFilter.MinimumPriority = 0
        Me.OpcAlarmControl1.AlarmFilter.WPFAlarmFilterGroups = CType(resources.GetObject("resource.WPFAlarmFilterGroups"), System.Collections.Generic.List(Of OPCAlarmControl.ClassAlarmFilterGroup))
        Me.OpcAlarmControl1.AlarmFonts.ActiveAckedFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.NotActiveAckedFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.NotActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.OperatorEventFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.TagEventFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmGrouping = False
        Me.OpcAlarmControl1.AlarmGroupingColumns = Nothing
        Me.OpcAlarmControl1.AlarmNetworkNodes = New String() {"localhost"}
        Me.OpcAlarmControl1.AlarmRows.DisableAlarmAckOnDoubleClick = False
        Me.OpcAlarmControl1.AlarmRows.MaximumNumberOfRows = 0
        Me.OpcAlarmControl1.AlarmRows.RowHeight = 20
        Me.OpcAlarmControl1.AlarmSounds.SoundType = OPCAlarmControl.ClassAlarmSounds.AlarmSoundTypes.None
        Me.OpcAlarmControl1.AlarmToolbar.AckAllButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.AckButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.CloseButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.DeleteButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.EditButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.EnableRuntimeMenu = True
        Me.OpcAlarmControl1.AlarmToolbar.GroupingButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.HistoryButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.LogInButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.LogOffButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.Position = OPCAlarmControl.ToolbarPositionTypes.BottomRight
        Me.OpcAlarmControl1.AlarmToolbar.Size = OPCAlarmControl.ToolbarSizeTypes.Large
        Me.OpcAlarmControl1.AlarmToolbar.StartRuntimeButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.StopRuntimeButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.Visible = True
        Me.OpcAlarmControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcAlarmControl1.AutoRuntime = True
        Me.OpcAlarmControl1.ConfigurationFile = Nothing
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryEnable = False
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryFields = New OPCAlarmControl.ClassCustomHistoryField(-1) {}
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryIncludeDateTime = True
        Me.OpcAlarmControl1.Location = New System.Drawing.Point(0, 427)
        Me.OpcAlarmControl1.LogTransactions = False
        Me.OpcAlarmControl1.LogTransactionsPath = "C:\AlarmControl.txt"
        Me.OpcAlarmControl1.ModifyMode = False
        Me.OpcAlarmControl1.Name = "OpcAlarmControl1"
        Me.OpcAlarmControl1.Runtime = False
        Me.OpcAlarmControl1.Size = New System.Drawing.Size(796, 142)
        Me.OpcAlarmControl1.TabIndex = 37
        Me.OpcAlarmControl1.WatchDogRate = 5
        Me.OpcAlarmControl1.WPFAlarmNetworkNodes = CType(resources.GetObject("OpcAlarmControl1.WPFAlarmNetworkNodes"), System.Collections.Generic.List(Of OPCAlarmControl.ClassAlarmNetworkNode))
        '
        'FormAll
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.OpcAlarmControl1)
        Me.Controls.Add(Me.OpcTrendControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.OpcControlsTrackBar1)
        Me.Controls.Add(Me.OpcControlsTextBoxWriteFloat)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormAll"
        Me.Text = "All"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.OpcControlsTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcControlsPictureBoxEnabledPump, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpcControlsTrackBar1 As OPCControls.OPCControlsTrackBar
    Friend WithEvents ImageListPump32 As System.Windows.Forms.ImageList
    Friend WithEvents OpcControlsButtonImageIndex As OPCControls.OPCControlsButton
    Friend WithEvents OpcControlsTextBoxWriteFloat As OPCControls.OPCControlsTextBox
    Friend WithEvents OpcControlsPictureBoxEnabledPump As OPCControls.OPCControlsPictureBox
    Friend WithEvents OpcControlsLabelResizeHorizontal As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabel1 As OPCControls.OPCControlsLabel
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
    Friend WithEvents OpcTrendControl1 As OPCTrendControl.OPCTrendControl
    Friend WithEvents OpcAlarmControl1 As OPCAlarmControl.OPCAlarmControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
