<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWriteValues
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonSyncWriteTags As System.Windows.Forms.Button
    Friend WithEvents OpcControlsLabelPump As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelWriteOPCOutput As OPCControls.OPCControlsLabel
    Friend WithEvents OpcControlsLabelWriteString As OPCControls.OPCControlsLabel
    Friend WithEvents ButtonSyncWriteTagsWithConfirmation As System.Windows.Forms.Button
    Friend WithEvents OpcControlsLabel1 As OPCControls.OPCControlsLabel
    Friend WithEvents ButtonWriteOPCItems As System.Windows.Forms.Button
    Friend WithEvents ButtonWriteOPCItemsWithoutResults As System.Windows.Forms.Button
    Friend WithEvents OpcSystemsData As OPCSystemsDataConnector.OPCSystemsData
    Friend WithEvents OpcControlsLabel2 As OPCControls.OPCControlsLabel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormWriteValues))
        Me.ButtonTurnPumpOn = New System.Windows.Forms.Button()
        Me.ButtonTurnPumpOff = New System.Windows.Forms.Button()
        Me.TextBoxValue = New System.Windows.Forms.TextBox()
        Me.ButtonWriteValue = New System.Windows.Forms.Button()
        Me.PictureBoxOPCControls = New System.Windows.Forms.PictureBox()
        Me.ButtonSyncWriteTags = New System.Windows.Forms.Button()
        Me.OpcControlsLabelPump = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelWriteOPCOutput = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabelWriteString = New OPCControls.OPCControlsLabel()
        Me.ButtonSyncWriteTagsWithConfirmation = New System.Windows.Forms.Button()
        Me.OpcControlsLabel1 = New OPCControls.OPCControlsLabel()
        Me.OpcControlsLabel2 = New OPCControls.OPCControlsLabel()
        Me.ButtonWriteOPCItems = New System.Windows.Forms.Button()
        Me.ButtonWriteOPCItemsWithoutResults = New System.Windows.Forms.Button()
        Me.OpcSystemsData = New OPCSystemsDataConnector.OPCSystemsData(Me.components)
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonTurnPumpOn
        '
        Me.ButtonTurnPumpOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTurnPumpOn.Location = New System.Drawing.Point(16, 40)
        Me.ButtonTurnPumpOn.Name = "ButtonTurnPumpOn"
        Me.ButtonTurnPumpOn.Size = New System.Drawing.Size(160, 72)
        Me.ButtonTurnPumpOn.TabIndex = 0
        Me.ButtonTurnPumpOn.Text = "Turn Pump On"
        '
        'ButtonTurnPumpOff
        '
        Me.ButtonTurnPumpOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTurnPumpOff.Location = New System.Drawing.Point(192, 40)
        Me.ButtonTurnPumpOff.Name = "ButtonTurnPumpOff"
        Me.ButtonTurnPumpOff.Size = New System.Drawing.Size(160, 72)
        Me.ButtonTurnPumpOff.TabIndex = 1
        Me.ButtonTurnPumpOff.Text = "Turn Pump Off"
        '
        'TextBoxValue
        '
        Me.TextBoxValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValue.Location = New System.Drawing.Point(16, 128)
        Me.TextBoxValue.Name = "TextBoxValue"
        Me.TextBoxValue.Size = New System.Drawing.Size(160, 22)
        Me.TextBoxValue.TabIndex = 2
        Me.TextBoxValue.Text = "50.0"
        Me.TextBoxValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonWriteValue
        '
        Me.ButtonWriteValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWriteValue.Location = New System.Drawing.Point(16, 160)
        Me.ButtonWriteValue.Name = "ButtonWriteValue"
        Me.ButtonWriteValue.Size = New System.Drawing.Size(160, 40)
        Me.ButtonWriteValue.TabIndex = 3
        Me.ButtonWriteValue.Text = "Write Value"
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
        'ButtonSyncWriteTags
        '
        Me.ButtonSyncWriteTags.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSyncWriteTags.Location = New System.Drawing.Point(16, 222)
        Me.ButtonSyncWriteTags.Name = "ButtonSyncWriteTags"
        Me.ButtonSyncWriteTags.Size = New System.Drawing.Size(160, 40)
        Me.ButtonSyncWriteTags.TabIndex = 48
        Me.ButtonSyncWriteTags.Text = "Sync Write"
        '
        'OpcControlsLabelPump
        '
        Me.OpcControlsLabelPump.AutoSize = True
        Me.OpcControlsLabelPump.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPump.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelPump.Location = New System.Drawing.Point(192, 194)
        Me.OpcControlsLabelPump.Name = "OpcControlsLabelPump"
        Me.OpcControlsLabelPump.Size = New System.Drawing.Size(87, 20)
        Me.OpcControlsLabelPump.TabIndex = 49
        Me.OpcControlsLabelPump.Text = "Pump is ?"
        Me.OpcControlsLabelPump.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabelPump.TextOPCSystemsBadQualityText = "Pump is ?"
        Me.OpcControlsLabelPump.TextOPCSystemsFormatBooleanFalse = "Pump is Off"
        Me.OpcControlsLabelPump.TextOPCSystemsFormatBooleanTrue = "Pump is On"
        '
        'OpcControlsLabelWriteOPCOutput
        '
        Me.OpcControlsLabelWriteOPCOutput.AutoSize = True
        Me.OpcControlsLabelWriteOPCOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelWriteOPCOutput.Location = New System.Drawing.Point(192, 222)
        Me.OpcControlsLabelWriteOPCOutput.Name = "OpcControlsLabelWriteOPCOutput"
        Me.OpcControlsLabelWriteOPCOutput.Size = New System.Drawing.Size(185, 20)
        Me.OpcControlsLabelWriteOPCOutput.TabIndex = 50
        Me.OpcControlsLabelWriteOPCOutput.Text = "Write OPC Output is ?"
        Me.OpcControlsLabelWriteOPCOutput.TextOPCSystems_Tag = "Write OPC Output.Value"
        Me.OpcControlsLabelWriteOPCOutput.TextOPCSystemsFormatFloat = "Write OPC Output is 0.0"
        '
        'OpcControlsLabelWriteString
        '
        Me.OpcControlsLabelWriteString.AutoSize = True
        Me.OpcControlsLabelWriteString.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabelWriteString.Location = New System.Drawing.Point(192, 250)
        Me.OpcControlsLabelWriteString.Name = "OpcControlsLabelWriteString"
        Me.OpcControlsLabelWriteString.Size = New System.Drawing.Size(137, 20)
        Me.OpcControlsLabelWriteString.TabIndex = 51
        Me.OpcControlsLabelWriteString.Text = "Write String is ?"
        Me.OpcControlsLabelWriteString.TextOPCSystems_Tag = "Write String.Value"
        '
        'ButtonSyncWriteTagsWithConfirmation
        '
        Me.ButtonSyncWriteTagsWithConfirmation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSyncWriteTagsWithConfirmation.Location = New System.Drawing.Point(15, 295)
        Me.ButtonSyncWriteTagsWithConfirmation.Name = "ButtonSyncWriteTagsWithConfirmation"
        Me.ButtonSyncWriteTagsWithConfirmation.Size = New System.Drawing.Size(292, 40)
        Me.ButtonSyncWriteTagsWithConfirmation.TabIndex = 52
        Me.ButtonSyncWriteTagsWithConfirmation.Text = "Sync Write with Confirmation"
        '
        'OpcControlsLabel1
        '
        Me.OpcControlsLabel1.AutoSize = True
        Me.OpcControlsLabel1.BackColorOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel1.Location = New System.Drawing.Point(378, 66)
        Me.OpcControlsLabel1.Name = "OpcControlsLabel1"
        Me.OpcControlsLabel1.Size = New System.Drawing.Size(104, 20)
        Me.OpcControlsLabel1.TabIndex = 53
        Me.OpcControlsLabel1.Text = "Pump  ????"
        Me.OpcControlsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpcControlsLabel1.TextOPCSystems_Tag = "Pump.Value"
        Me.OpcControlsLabel1.TextOPCSystemsFormatBooleanFalse = "Pump is Off"
        Me.OpcControlsLabel1.TextOPCSystemsFormatBooleanTrue = "Pump is On"
        '
        'OpcControlsLabel2
        '
        Me.OpcControlsLabel2.AutoSize = True
        Me.OpcControlsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpcControlsLabel2.Location = New System.Drawing.Point(195, 128)
        Me.OpcControlsLabel2.Name = "OpcControlsLabel2"
        Me.OpcControlsLabel2.Size = New System.Drawing.Size(49, 20)
        Me.OpcControlsLabel2.TabIndex = 54
        Me.OpcControlsLabel2.Text = "????"
        Me.OpcControlsLabel2.TextOPCSystems_Tag = "Write OPC Output.Value"
        '
        'ButtonWriteOPCItems
        '
        Me.ButtonWriteOPCItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWriteOPCItems.Location = New System.Drawing.Point(16, 354)
        Me.ButtonWriteOPCItems.Name = "ButtonWriteOPCItems"
        Me.ButtonWriteOPCItems.Size = New System.Drawing.Size(292, 40)
        Me.ButtonWriteOPCItems.TabIndex = 55
        Me.ButtonWriteOPCItems.Text = "Write OPC Items"
        '
        'ButtonWriteOPCItemsWithoutResults
        '
        Me.ButtonWriteOPCItemsWithoutResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWriteOPCItemsWithoutResults.Location = New System.Drawing.Point(16, 412)
        Me.ButtonWriteOPCItemsWithoutResults.Name = "ButtonWriteOPCItemsWithoutResults"
        Me.ButtonWriteOPCItemsWithoutResults.Size = New System.Drawing.Size(292, 40)
        Me.ButtonWriteOPCItemsWithoutResults.TabIndex = 56
        Me.ButtonWriteOPCItemsWithoutResults.Text = "Write OPC Items Without Results"
        '
        'FormWriteValues
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ButtonWriteOPCItemsWithoutResults)
        Me.Controls.Add(Me.ButtonWriteOPCItems)
        Me.Controls.Add(Me.OpcControlsLabel2)
        Me.Controls.Add(Me.OpcControlsLabel1)
        Me.Controls.Add(Me.ButtonSyncWriteTagsWithConfirmation)
        Me.Controls.Add(Me.OpcControlsLabelWriteString)
        Me.Controls.Add(Me.OpcControlsLabelWriteOPCOutput)
        Me.Controls.Add(Me.OpcControlsLabelPump)
        Me.Controls.Add(Me.ButtonSyncWriteTags)
        Me.Controls.Add(Me.PictureBoxOPCControls)
        Me.Controls.Add(Me.ButtonWriteValue)
        Me.Controls.Add(Me.TextBoxValue)
        Me.Controls.Add(Me.ButtonTurnPumpOff)
        Me.Controls.Add(Me.ButtonTurnPumpOn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormWriteValues"
        Me.Text = "Write Values"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonTurnPumpOn As Button
    Friend WithEvents ButtonTurnPumpOff As Button
    Friend WithEvents ButtonWriteValue As Button
    Friend WithEvents TextBoxValue As TextBox
    Friend WithEvents PictureBoxOPCControls As PictureBox
End Class
