<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormAlarm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAlarm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxRampHiHi = New OPCControls.OPCControlsTextBox()
        Me.OpcControlsTextBoxRampHi = New OPCControls.OPCControlsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxRampLo = New OPCControls.OPCControlsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxRampLoLo = New OPCControls.OPCControlsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxSineLoLo = New OPCControls.OPCControlsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxSineLo = New OPCControls.OPCControlsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxSineHi = New OPCControls.OPCControlsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OpcControlsTextBoxSineHiHi = New OPCControls.OPCControlsTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonAddAlarmProgrammatically = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxCustomAlarmMessage = New System.Windows.Forms.TextBox()
        Me.CheckBoxCustomAlarmActive = New System.Windows.Forms.CheckBox()
        Me.OpcAlarmControl1 = New OPCAlarmControl.OPCAlarmControl()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(8, 466)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ramp High High Limit"
        '
        'OpcControlsTextBoxRampHiHi
        '
        Me.OpcControlsTextBoxRampHiHi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxRampHiHi.Location = New System.Drawing.Point(136, 464)
        Me.OpcControlsTextBoxRampHiHi.Name = "OpcControlsTextBoxRampHiHi"
        Me.OpcControlsTextBoxRampHiHi.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxRampHiHi.TabIndex = 3
        Me.OpcControlsTextBoxRampHiHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxRampHiHi.TextOPCSystems_Tag = "Ramp.HighHighAlarmLimit"
        '
        'OpcControlsTextBoxRampHi
        '
        Me.OpcControlsTextBoxRampHi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxRampHi.Location = New System.Drawing.Point(136, 488)
        Me.OpcControlsTextBoxRampHi.Name = "OpcControlsTextBoxRampHi"
        Me.OpcControlsTextBoxRampHi.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxRampHi.TabIndex = 5
        Me.OpcControlsTextBoxRampHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxRampHi.TextOPCSystems_Tag = "Ramp.HighAlarmLimit"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(8, 490)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ramp High Limit"
        '
        'OpcControlsTextBoxRampLo
        '
        Me.OpcControlsTextBoxRampLo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxRampLo.Location = New System.Drawing.Point(136, 512)
        Me.OpcControlsTextBoxRampLo.Name = "OpcControlsTextBoxRampLo"
        Me.OpcControlsTextBoxRampLo.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxRampLo.TabIndex = 7
        Me.OpcControlsTextBoxRampLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxRampLo.TextOPCSystems_Tag = "Ramp.LowAlarmLimit"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(8, 514)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Ramp Low Limit"
        '
        'OpcControlsTextBoxRampLoLo
        '
        Me.OpcControlsTextBoxRampLoLo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxRampLoLo.Location = New System.Drawing.Point(136, 536)
        Me.OpcControlsTextBoxRampLoLo.Name = "OpcControlsTextBoxRampLoLo"
        Me.OpcControlsTextBoxRampLoLo.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxRampLoLo.TabIndex = 9
        Me.OpcControlsTextBoxRampLoLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxRampLoLo.TextOPCSystems_Tag = "Ramp.LowLowAlarmLimit"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(8, 538)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Ramp Low Low Limit"
        '
        'OpcControlsTextBoxSineLoLo
        '
        Me.OpcControlsTextBoxSineLoLo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxSineLoLo.Location = New System.Drawing.Point(320, 536)
        Me.OpcControlsTextBoxSineLoLo.Name = "OpcControlsTextBoxSineLoLo"
        Me.OpcControlsTextBoxSineLoLo.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxSineLoLo.TabIndex = 17
        Me.OpcControlsTextBoxSineLoLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxSineLoLo.TextOPCSystems_Tag = "Sine.LowLowAlarmLimit"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(192, 536)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Sine Low Low Limit"
        '
        'OpcControlsTextBoxSineLo
        '
        Me.OpcControlsTextBoxSineLo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxSineLo.Location = New System.Drawing.Point(320, 512)
        Me.OpcControlsTextBoxSineLo.Name = "OpcControlsTextBoxSineLo"
        Me.OpcControlsTextBoxSineLo.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxSineLo.TabIndex = 15
        Me.OpcControlsTextBoxSineLo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxSineLo.TextOPCSystems_Tag = "Sine.LowAlarmLimit"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(192, 512)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Sine Low Limit"
        '
        'OpcControlsTextBoxSineHi
        '
        Me.OpcControlsTextBoxSineHi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxSineHi.Location = New System.Drawing.Point(320, 488)
        Me.OpcControlsTextBoxSineHi.Name = "OpcControlsTextBoxSineHi"
        Me.OpcControlsTextBoxSineHi.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxSineHi.TabIndex = 13
        Me.OpcControlsTextBoxSineHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxSineHi.TextOPCSystems_Tag = "Sine.HighAlarmLimit"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.Location = New System.Drawing.Point(192, 488)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Sine High Limit"
        '
        'OpcControlsTextBoxSineHiHi
        '
        Me.OpcControlsTextBoxSineHiHi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpcControlsTextBoxSineHiHi.Location = New System.Drawing.Point(320, 464)
        Me.OpcControlsTextBoxSineHiHi.Name = "OpcControlsTextBoxSineHiHi"
        Me.OpcControlsTextBoxSineHiHi.Size = New System.Drawing.Size(48, 20)
        Me.OpcControlsTextBoxSineHiHi.TabIndex = 11
        Me.OpcControlsTextBoxSineHiHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OpcControlsTextBoxSineHiHi.TextOPCSystems_Tag = "Sine.HighHighAlarmLimit"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Location = New System.Drawing.Point(192, 464)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Sine High High Limit"
        '
        'ButtonAddAlarmProgrammatically
        '
        Me.ButtonAddAlarmProgrammatically.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddAlarmProgrammatically.Location = New System.Drawing.Point(387, 492)
        Me.ButtonAddAlarmProgrammatically.Name = "ButtonAddAlarmProgrammatically"
        Me.ButtonAddAlarmProgrammatically.Size = New System.Drawing.Size(112, 42)
        Me.ButtonAddAlarmProgrammatically.TabIndex = 50
        Me.ButtonAddAlarmProgrammatically.Text = "Add Alarm Programmatically"
        Me.ButtonAddAlarmProgrammatically.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(384, 469)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Custom Message to Add:"
        '
        'TextBoxCustomAlarmMessage
        '
        Me.TextBoxCustomAlarmMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCustomAlarmMessage.Location = New System.Drawing.Point(521, 466)
        Me.TextBoxCustomAlarmMessage.Name = "TextBoxCustomAlarmMessage"
        Me.TextBoxCustomAlarmMessage.Size = New System.Drawing.Size(259, 20)
        Me.TextBoxCustomAlarmMessage.TabIndex = 52
        Me.TextBoxCustomAlarmMessage.Text = "Custom Alarm Message from .NET App"
        '
        'CheckBoxCustomAlarmActive
        '
        Me.CheckBoxCustomAlarmActive.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxCustomAlarmActive.AutoSize = True
        Me.CheckBoxCustomAlarmActive.Checked = True
        Me.CheckBoxCustomAlarmActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCustomAlarmActive.Location = New System.Drawing.Point(505, 492)
        Me.CheckBoxCustomAlarmActive.Name = "CheckBoxCustomAlarmActive"
        Me.CheckBoxCustomAlarmActive.Size = New System.Drawing.Size(131, 17)
        Me.CheckBoxCustomAlarmActive.TabIndex = 53
        Me.CheckBoxCustomAlarmActive.Text = "Alarm Adding is Active"
        Me.CheckBoxCustomAlarmActive.UseVisualStyleBackColor = True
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
        Me.OpcAlarmControl1.AlarmColors.ColorType = OPCAlarmControl.ClassAlarmColors.AlarmColorTypes.Plant_Default_Colors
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
        Me.OpcAlarmControl1.AlarmColumns.AlarmValueVisible = False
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
        Me.OpcAlarmControl1.AlarmColumns.SortColumn1 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.Alarm_Date_And_Time
        Me.OpcAlarmControl1.AlarmColumns.SortColumn1Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.Descending
        Me.OpcAlarmControl1.AlarmColumns.SortColumn2 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.Alarm_ID
        Me.OpcAlarmControl1.AlarmColumns.SortColumn2Order = OPCAlarmControl.ClassAlarmColumns.SortOrderTypes.Descending
        Me.OpcAlarmControl1.AlarmColumns.SortColumn3 = OPCAlarmControl.ClassAlarmColumns.SortColumnTypes.Alarm_ID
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
        Me.OpcAlarmControl1.AlarmFilter.IncludeTagEvents = True
        Me.OpcAlarmControl1.AlarmFilter.MaximumPriority = CType(1000000, Long)
        Me.OpcAlarmControl1.AlarmFilter.MinimumPriority = 0
        Me.OpcAlarmControl1.AlarmFilter.WPFAlarmFilterGroups = CType(resources.GetObject("resource.WPFAlarmFilterGroups"), System.Collections.Generic.List(Of OPCAlarmControl.ClassAlarmFilterGroup))
        Me.OpcAlarmControl1.AlarmFonts.ActiveAckedFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.NotActiveAckedFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.NotActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpcAlarmControl1.AlarmFonts.OperatorEventFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmFonts.TagEventFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OpcAlarmControl1.AlarmGrouping = True
        Me.OpcAlarmControl1.AlarmGroupingColumns = Nothing
        Me.OpcAlarmControl1.AlarmNetworkNodes = New String() {"localhost"}
        Me.OpcAlarmControl1.AlarmRows.DisableAlarmAckOnDoubleClick = False
        Me.OpcAlarmControl1.AlarmRows.MaximumNumberOfRows = 0
        Me.OpcAlarmControl1.AlarmRows.RowHeight = 20
        Me.OpcAlarmControl1.AlarmSounds.SoundType = OPCAlarmControl.ClassAlarmSounds.AlarmSoundTypes.One_Time_State_Change_Sound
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
        Me.OpcAlarmControl1.AlarmToolbar.Position = OPCAlarmControl.ToolbarPositionTypes.Right
        Me.OpcAlarmControl1.AlarmToolbar.Size = OPCAlarmControl.ToolbarSizeTypes.Small
        Me.OpcAlarmControl1.AlarmToolbar.StartRuntimeButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.StopRuntimeButtonVisible = True
        Me.OpcAlarmControl1.AlarmToolbar.Visible = True
        Me.OpcAlarmControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpcAlarmControl1.AutoRuntime = True
        Me.OpcAlarmControl1.ConfigurationFile = Nothing
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryEnable = False
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryFields = New OPCAlarmControl.ClassCustomHistoryField(-1) {}
        Me.OpcAlarmControl1.CustomHistorySelect.CustomHistoryIncludeDateTime = True
        Me.OpcAlarmControl1.Location = New System.Drawing.Point(0, 0)
        Me.OpcAlarmControl1.LogTransactions = False
        Me.OpcAlarmControl1.LogTransactionsPath = "C:\AlarmControl.txt"
        Me.OpcAlarmControl1.ModifyMode = False
        Me.OpcAlarmControl1.Name = "OpcAlarmControl1"
        Me.OpcAlarmControl1.Runtime = False
        Me.OpcAlarmControl1.Size = New System.Drawing.Size(790, 458)
        Me.OpcAlarmControl1.TabIndex = 54
        Me.OpcAlarmControl1.WatchDogRate = CType(5, Long)
        Me.OpcAlarmControl1.WPFAlarmNetworkNodes = CType(resources.GetObject("OpcAlarmControl1.WPFAlarmNetworkNodes"), System.Collections.Generic.List(Of OPCAlarmControl.ClassAlarmNetworkNode))
        '
        'FormAlarm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.OpcAlarmControl1)
        Me.Controls.Add(Me.CheckBoxCustomAlarmActive)
        Me.Controls.Add(Me.TextBoxCustomAlarmMessage)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ButtonAddAlarmProgrammatically)
        Me.Controls.Add(Me.OpcControlsTextBoxSineLoLo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.OpcControlsTextBoxSineLo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.OpcControlsTextBoxSineHi)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.OpcControlsTextBoxSineHiHi)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.OpcControlsTextBoxRampLoLo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.OpcControlsTextBoxRampLo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.OpcControlsTextBoxRampHi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.OpcControlsTextBoxRampHiHi)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormAlarm"
        Me.Text = "Alarms"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
        AddHandler Me.ButtonAddAlarmProgrammatically.Click, AddressOf Me.ButtonAddAlarmProgrammatically_Click

    End Sub

    Friend Label1 As Windows.Forms.Label
    Friend OpcControlsTextBoxRampHiHi As OPCControls.OPCControlsTextBox
    Friend OpcControlsTextBoxRampHi As OPCControls.OPCControlsTextBox
    Friend Label2 As Windows.Forms.Label
    Friend OpcControlsTextBoxRampLo As OPCControls.OPCControlsTextBox
    Friend Label3 As Windows.Forms.Label
    Friend OpcControlsTextBoxRampLoLo As OPCControls.OPCControlsTextBox
    Friend Label4 As Windows.Forms.Label
    Friend OpcControlsTextBoxSineLoLo As OPCControls.OPCControlsTextBox
    Friend Label5 As Windows.Forms.Label
    Friend OpcControlsTextBoxSineLo As OPCControls.OPCControlsTextBox
    Friend Label6 As Windows.Forms.Label
    Friend OpcControlsTextBoxSineHi As OPCControls.OPCControlsTextBox
    Friend Label7 As Windows.Forms.Label
    Friend OpcControlsTextBoxSineHiHi As OPCControls.OPCControlsTextBox
    Friend Label8 As Windows.Forms.Label
    Friend ButtonAddAlarmProgrammatically As Windows.Forms.Button
    Friend Label9 As Windows.Forms.Label
    Friend TextBoxCustomAlarmMessage As Windows.Forms.TextBox
    Friend OpcAlarmControl1 As OPCAlarmControl.OPCAlarmControl
    Friend CheckBoxCustomAlarmActive As Windows.Forms.CheckBox
End Class
