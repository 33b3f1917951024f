<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReadValues
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReadValues))
        Me.ButtonAddTags = New System.Windows.Forms.Button()
        Me.ButtonRemoveTags = New System.Windows.Forms.Button()
        Me.ButtonAddRamp2 = New System.Windows.Forms.Button()
        Me.ButtonRemveRamp2 = New System.Windows.Forms.Button()
        Me.ButtonRemoveRandom2 = New System.Windows.Forms.Button()
        Me.ButtonAddRandom2 = New System.Windows.Forms.Button()
        Me.ButtonRemoveSine2 = New System.Windows.Forms.Button()
        Me.ButtonAddSine2 = New System.Windows.Forms.Button()
        Me.TextBoxValues = New System.Windows.Forms.TextBox()
        Me.TimerToProcessValues = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonSyncRead = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonReadOPCItems = New System.Windows.Forms.Button()
        Me.OpcSystemsData = New OPCSystemsDataConnector.OPCSystemsData(Me.components)
        Me.SuspendLayout()
        '
        'ButtonAddTags
        '
        Me.ButtonAddTags.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddTags.Location = New System.Drawing.Point(15, 24)
        Me.ButtonAddTags.Name = "ButtonAddTags"
        Me.ButtonAddTags.Size = New System.Drawing.Size(269, 40)
        Me.ButtonAddTags.TabIndex = 1
        Me.ButtonAddTags.Text = "Add Ramp, Random, and Sine"
        Me.ButtonAddTags.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRemoveTags
        '
        Me.ButtonRemoveTags.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemoveTags.Location = New System.Drawing.Point(15, 66)
        Me.ButtonRemoveTags.Name = "ButtonRemoveTags"
        Me.ButtonRemoveTags.Size = New System.Drawing.Size(269, 40)
        Me.ButtonRemoveTags.TabIndex = 2
        Me.ButtonRemoveTags.Text = "Remove Ramp, Random, and Sine"
        Me.ButtonRemoveTags.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAddRamp2
        '
        Me.ButtonAddRamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddRamp2.Location = New System.Drawing.Point(15, 115)
        Me.ButtonAddRamp2.Name = "ButtonAddRamp2"
        Me.ButtonAddRamp2.Size = New System.Drawing.Size(269, 40)
        Me.ButtonAddRamp2.TabIndex = 3
        Me.ButtonAddRamp2.Text = "Add Ramp2"
        Me.ButtonAddRamp2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRemveRamp2
        '
        Me.ButtonRemveRamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemveRamp2.Location = New System.Drawing.Point(15, 156)
        Me.ButtonRemveRamp2.Name = "ButtonRemveRamp2"
        Me.ButtonRemveRamp2.Size = New System.Drawing.Size(269, 40)
        Me.ButtonRemveRamp2.TabIndex = 4
        Me.ButtonRemveRamp2.Text = "Remove Ramp2"
        Me.ButtonRemveRamp2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRemoveRandom2
        '
        Me.ButtonRemoveRandom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemoveRandom2.Location = New System.Drawing.Point(15, 249)
        Me.ButtonRemoveRandom2.Name = "ButtonRemoveRandom2"
        Me.ButtonRemoveRandom2.Size = New System.Drawing.Size(269, 40)
        Me.ButtonRemoveRandom2.TabIndex = 6
        Me.ButtonRemoveRandom2.Text = "Remove Random2"
        Me.ButtonRemoveRandom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAddRandom2
        '
        Me.ButtonAddRandom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddRandom2.Location = New System.Drawing.Point(15, 207)
        Me.ButtonAddRandom2.Name = "ButtonAddRandom2"
        Me.ButtonAddRandom2.Size = New System.Drawing.Size(269, 40)
        Me.ButtonAddRandom2.TabIndex = 5
        Me.ButtonAddRandom2.Text = "Add Random2"
        Me.ButtonAddRandom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRemoveSine2
        '
        Me.ButtonRemoveSine2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemoveSine2.Location = New System.Drawing.Point(15, 341)
        Me.ButtonRemoveSine2.Name = "ButtonRemoveSine2"
        Me.ButtonRemoveSine2.Size = New System.Drawing.Size(269, 40)
        Me.ButtonRemoveSine2.TabIndex = 8
        Me.ButtonRemoveSine2.Text = "Remove Sine2"
        Me.ButtonRemoveSine2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAddSine2
        '
        Me.ButtonAddSine2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddSine2.Location = New System.Drawing.Point(15, 299)
        Me.ButtonAddSine2.Name = "ButtonAddSine2"
        Me.ButtonAddSine2.Size = New System.Drawing.Size(269, 40)
        Me.ButtonAddSine2.TabIndex = 7
        Me.ButtonAddSine2.Text = "Add Sine2"
        Me.ButtonAddSine2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxValues
        '
        Me.TextBoxValues.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxValues.Location = New System.Drawing.Point(310, 16)
        Me.TextBoxValues.Multiline = True
        Me.TextBoxValues.Name = "TextBoxValues"
        Me.TextBoxValues.Size = New System.Drawing.Size(458, 510)
        Me.TextBoxValues.TabIndex = 9
        '
        'TimerToProcessValues
        '
        Me.TimerToProcessValues.Enabled = True
        '
        'ButtonSyncRead
        '
        Me.ButtonSyncRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSyncRead.Location = New System.Drawing.Point(15, 414)
        Me.ButtonSyncRead.Name = "ButtonSyncRead"
        Me.ButtonSyncRead.Size = New System.Drawing.Size(269, 40)
        Me.ButtonSyncRead.TabIndex = 54
        Me.ButtonSyncRead.Text = "Sync Read Tags"
        Me.ButtonSyncRead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 16)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Asynchronous  Reading"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 392)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 16)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Synchronous  Reading"
        '
        'ButtonReadOPCItems
        '
        Me.ButtonReadOPCItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReadOPCItems.Location = New System.Drawing.Point(15, 460)
        Me.ButtonReadOPCItems.Name = "ButtonReadOPCItems"
        Me.ButtonReadOPCItems.Size = New System.Drawing.Size(269, 40)
        Me.ButtonReadOPCItems.TabIndex = 57
        Me.ButtonReadOPCItems.Text = "Sync Read OPC Items"
        Me.ButtonReadOPCItems.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormReadValues
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 548)
        Me.Controls.Add(Me.ButtonReadOPCItems)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSyncRead)
        Me.Controls.Add(Me.TextBoxValues)
        Me.Controls.Add(Me.ButtonRemoveSine2)
        Me.Controls.Add(Me.ButtonAddSine2)
        Me.Controls.Add(Me.ButtonRemoveRandom2)
        Me.Controls.Add(Me.ButtonAddRandom2)
        Me.Controls.Add(Me.ButtonRemveRamp2)
        Me.Controls.Add(Me.ButtonAddRamp2)
        Me.Controls.Add(Me.ButtonRemoveTags)
        Me.Controls.Add(Me.ButtonAddTags)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormReadValues"
        Me.Text = "Read Values"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TimerToProcessValues As System.Windows.Forms.Timer
    Friend WithEvents ButtonSyncRead As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonReadOPCItems As System.Windows.Forms.Button
    Friend WithEvents OpcSystemsData As OPCSystemsDataConnector.OPCSystemsData
    Friend WithEvents ButtonAddTags As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveTags As System.Windows.Forms.Button
    Friend WithEvents ButtonAddRamp2 As System.Windows.Forms.Button
    Friend WithEvents ButtonRemveRamp2 As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveRandom2 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddRandom2 As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveSine2 As System.Windows.Forms.Button
    Friend WithEvents ButtonAddSine2 As System.Windows.Forms.Button
    Friend WithEvents TextBoxValues As System.Windows.Forms.TextBox
End Class
