<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigureOPC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigureOPC))
        Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox()
        Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button()
        Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBoxOPCItems = New System.Windows.Forms.ListBox()
        Me.ButtonGetOPCItems = New System.Windows.Forms.Button()
        Me.TextBoxReferencePath = New System.Windows.Forms.TextBox()
        Me.LabelReferencePath = New System.Windows.Forms.Label()
        Me.ListBoxOPCBranches = New System.Windows.Forms.ListBox()
        Me.ButtonGetOPCBranches = New System.Windows.Forms.Button()
        Me.TextBoxOPCServer = New System.Windows.Forms.TextBox()
        Me.LabelOPCServer = New System.Windows.Forms.Label()
        Me.ListBoxListOfOPCServers = New System.Windows.Forms.ListBox()
        Me.ButtonGetListOfOPCServers = New System.Windows.Forms.Button()
        Me.PictureBoxOPCSystemsComponent = New System.Windows.Forms.PictureBox()
        Me.ButtonGetOPCItemProperties = New System.Windows.Forms.Button()
        Me.CheckBoxDataType = New System.Windows.Forms.CheckBox()
        Me.CheckBoxScanRate = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDescription = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEnumeratedValue = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUnits = New System.Windows.Forms.CheckBox()
        Me.TextBoxOPCItem = New System.Windows.Forms.TextBox()
        Me.TextBoxDataType = New System.Windows.Forms.TextBox()
        Me.TextBoxScanRate = New System.Windows.Forms.TextBox()
        Me.TextBoxDescription = New System.Windows.Forms.TextBox()
        Me.TextBoxEnumeratedValues = New System.Windows.Forms.TextBox()
        Me.TextBoxEnumeratedValue = New System.Windows.Forms.TextBox()
        Me.TextBoxUnits = New System.Windows.Forms.TextBox()
        Me.ListBoxOPCBranchesWithDisplayName = New System.Windows.Forms.ListBox()
        Me.ButtonGetOPCBranchesWithDisplayNames = New System.Windows.Forms.Button()
        Me.ListBoxAllOPCItems = New System.Windows.Forms.ListBox()
        Me.ButtonGetOPCItemsAll = New System.Windows.Forms.Button()
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBoxNetworkNodes
        '
        Me.ComboBoxNetworkNodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNetworkNodes.Items.AddRange(New Object() {"localhost"})
        Me.ComboBoxNetworkNodes.Location = New System.Drawing.Point(152, 32)
        Me.ComboBoxNetworkNodes.MaxDropDownItems = 20
        Me.ComboBoxNetworkNodes.Name = "ComboBoxNetworkNodes"
        Me.ComboBoxNetworkNodes.Size = New System.Drawing.Size(643, 21)
        Me.ComboBoxNetworkNodes.TabIndex = 1
        '
        'ButtonGetNetworkNodes
        '
        Me.ButtonGetNetworkNodes.Location = New System.Drawing.Point(4, 32)
        Me.ButtonGetNetworkNodes.Name = "ButtonGetNetworkNodes"
        Me.ButtonGetNetworkNodes.Size = New System.Drawing.Size(142, 24)
        Me.ButtonGetNetworkNodes.TabIndex = 0
        Me.ButtonGetNetworkNodes.Text = "GetNetworkNodes"
        '
        'TextBoxNetworkNode
        '
        Me.TextBoxNetworkNode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNetworkNode.Location = New System.Drawing.Point(152, 56)
        Me.TextBoxNetworkNode.Name = "TextBoxNetworkNode"
        Me.TextBoxNetworkNode.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxNetworkNode.TabIndex = 2
        Me.TextBoxNetworkNode.Text = "localhost"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Network Node"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBoxOPCItems
        '
        Me.ListBoxOPCItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxOPCItems.Location = New System.Drawing.Point(152, 566)
        Me.ListBoxOPCItems.Name = "ListBoxOPCItems"
        Me.ListBoxOPCItems.Size = New System.Drawing.Size(643, 134)
        Me.ListBoxOPCItems.TabIndex = 10
        '
        'ButtonGetOPCItems
        '
        Me.ButtonGetOPCItems.Location = New System.Drawing.Point(4, 566)
        Me.ButtonGetOPCItems.Name = "ButtonGetOPCItems"
        Me.ButtonGetOPCItems.Size = New System.Drawing.Size(142, 24)
        Me.ButtonGetOPCItems.TabIndex = 9
        Me.ButtonGetOPCItems.Text = "GetOPCItems"
        '
        'TextBoxReferencePath
        '
        Me.TextBoxReferencePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxReferencePath.Location = New System.Drawing.Point(152, 256)
        Me.TextBoxReferencePath.Name = "TextBoxReferencePath"
        Me.TextBoxReferencePath.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxReferencePath.TabIndex = 6
        '
        'LabelReferencePath
        '
        Me.LabelReferencePath.Location = New System.Drawing.Point(40, 256)
        Me.LabelReferencePath.Name = "LabelReferencePath"
        Me.LabelReferencePath.Size = New System.Drawing.Size(104, 24)
        Me.LabelReferencePath.TabIndex = 28
        Me.LabelReferencePath.Text = "Reference Path"
        Me.LabelReferencePath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBoxOPCBranches
        '
        Me.ListBoxOPCBranches.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxOPCBranches.Location = New System.Drawing.Point(152, 280)
        Me.ListBoxOPCBranches.Name = "ListBoxOPCBranches"
        Me.ListBoxOPCBranches.Size = New System.Drawing.Size(643, 134)
        Me.ListBoxOPCBranches.Sorted = True
        Me.ListBoxOPCBranches.TabIndex = 8
        '
        'ButtonGetOPCBranches
        '
        Me.ButtonGetOPCBranches.Location = New System.Drawing.Point(4, 280)
        Me.ButtonGetOPCBranches.Name = "ButtonGetOPCBranches"
        Me.ButtonGetOPCBranches.Size = New System.Drawing.Size(142, 24)
        Me.ButtonGetOPCBranches.TabIndex = 7
        Me.ButtonGetOPCBranches.Text = "GetOPCBranches"
        '
        'TextBoxOPCServer
        '
        Me.TextBoxOPCServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxOPCServer.Location = New System.Drawing.Point(152, 232)
        Me.TextBoxOPCServer.Name = "TextBoxOPCServer"
        Me.TextBoxOPCServer.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxOPCServer.TabIndex = 5
        Me.TextBoxOPCServer.Text = "OPCSystems.NET"
        '
        'LabelOPCServer
        '
        Me.LabelOPCServer.Location = New System.Drawing.Point(40, 232)
        Me.LabelOPCServer.Name = "LabelOPCServer"
        Me.LabelOPCServer.Size = New System.Drawing.Size(104, 24)
        Me.LabelOPCServer.TabIndex = 27
        Me.LabelOPCServer.Text = "OPC Server"
        Me.LabelOPCServer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBoxListOfOPCServers
        '
        Me.ListBoxListOfOPCServers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxListOfOPCServers.Location = New System.Drawing.Point(152, 88)
        Me.ListBoxListOfOPCServers.Name = "ListBoxListOfOPCServers"
        Me.ListBoxListOfOPCServers.Size = New System.Drawing.Size(643, 134)
        Me.ListBoxListOfOPCServers.Sorted = True
        Me.ListBoxListOfOPCServers.TabIndex = 4
        '
        'ButtonGetListOfOPCServers
        '
        Me.ButtonGetListOfOPCServers.Location = New System.Drawing.Point(4, 88)
        Me.ButtonGetListOfOPCServers.Name = "ButtonGetListOfOPCServers"
        Me.ButtonGetListOfOPCServers.Size = New System.Drawing.Size(142, 24)
        Me.ButtonGetListOfOPCServers.TabIndex = 3
        Me.ButtonGetListOfOPCServers.Text = "GetListOfOPCServers"
        '
        'PictureBoxOPCSystemsComponent
        '
        Me.PictureBoxOPCSystemsComponent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCSystemsComponent.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBoxOPCSystemsComponent.Image = CType(resources.GetObject("PictureBoxOPCSystemsComponent.Image"), System.Drawing.Image)
        Me.PictureBoxOPCSystemsComponent.Location = New System.Drawing.Point(755, 0)
        Me.PictureBoxOPCSystemsComponent.Name = "PictureBoxOPCSystemsComponent"
        Me.PictureBoxOPCSystemsComponent.Size = New System.Drawing.Size(40, 32)
        Me.PictureBoxOPCSystemsComponent.TabIndex = 116
        Me.PictureBoxOPCSystemsComponent.TabStop = False
        '
        'ButtonGetOPCItemProperties
        '
        Me.ButtonGetOPCItemProperties.Location = New System.Drawing.Point(4, 843)
        Me.ButtonGetOPCItemProperties.Name = "ButtonGetOPCItemProperties"
        Me.ButtonGetOPCItemProperties.Size = New System.Drawing.Size(142, 24)
        Me.ButtonGetOPCItemProperties.TabIndex = 117
        Me.ButtonGetOPCItemProperties.Text = "GetOPCItemProperties"
        '
        'CheckBoxDataType
        '
        Me.CheckBoxDataType.AutoSize = True
        Me.CheckBoxDataType.Checked = True
        Me.CheckBoxDataType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDataType.Location = New System.Drawing.Point(11, 875)
        Me.CheckBoxDataType.Name = "CheckBoxDataType"
        Me.CheckBoxDataType.Size = New System.Drawing.Size(76, 17)
        Me.CheckBoxDataType.TabIndex = 118
        Me.CheckBoxDataType.Text = "Data Type"
        Me.CheckBoxDataType.UseVisualStyleBackColor = True
        '
        'CheckBoxScanRate
        '
        Me.CheckBoxScanRate.AutoSize = True
        Me.CheckBoxScanRate.Checked = True
        Me.CheckBoxScanRate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxScanRate.Location = New System.Drawing.Point(11, 900)
        Me.CheckBoxScanRate.Name = "CheckBoxScanRate"
        Me.CheckBoxScanRate.Size = New System.Drawing.Size(74, 17)
        Me.CheckBoxScanRate.TabIndex = 119
        Me.CheckBoxScanRate.Text = "ScanRate"
        Me.CheckBoxScanRate.UseVisualStyleBackColor = True
        '
        'CheckBoxDescription
        '
        Me.CheckBoxDescription.AutoSize = True
        Me.CheckBoxDescription.Checked = True
        Me.CheckBoxDescription.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDescription.Location = New System.Drawing.Point(11, 925)
        Me.CheckBoxDescription.Name = "CheckBoxDescription"
        Me.CheckBoxDescription.Size = New System.Drawing.Size(79, 17)
        Me.CheckBoxDescription.TabIndex = 120
        Me.CheckBoxDescription.Text = "Description"
        Me.CheckBoxDescription.UseVisualStyleBackColor = True
        '
        'CheckBoxEnumeratedValue
        '
        Me.CheckBoxEnumeratedValue.AutoSize = True
        Me.CheckBoxEnumeratedValue.Checked = True
        Me.CheckBoxEnumeratedValue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxEnumeratedValue.Location = New System.Drawing.Point(11, 975)
        Me.CheckBoxEnumeratedValue.Name = "CheckBoxEnumeratedValue"
        Me.CheckBoxEnumeratedValue.Size = New System.Drawing.Size(113, 17)
        Me.CheckBoxEnumeratedValue.TabIndex = 122
        Me.CheckBoxEnumeratedValue.Text = "Enumerated Value"
        Me.CheckBoxEnumeratedValue.UseVisualStyleBackColor = True
        '
        'CheckBoxUnits
        '
        Me.CheckBoxUnits.AutoSize = True
        Me.CheckBoxUnits.Checked = True
        Me.CheckBoxUnits.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUnits.Location = New System.Drawing.Point(11, 950)
        Me.CheckBoxUnits.Name = "CheckBoxUnits"
        Me.CheckBoxUnits.Size = New System.Drawing.Size(50, 17)
        Me.CheckBoxUnits.TabIndex = 121
        Me.CheckBoxUnits.Text = "Units"
        Me.CheckBoxUnits.UseVisualStyleBackColor = True
        '
        'TextBoxOPCItem
        '
        Me.TextBoxOPCItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxOPCItem.Location = New System.Drawing.Point(152, 845)
        Me.TextBoxOPCItem.Name = "TextBoxOPCItem"
        Me.TextBoxOPCItem.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxOPCItem.TabIndex = 123
        '
        'TextBoxDataType
        '
        Me.TextBoxDataType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDataType.Location = New System.Drawing.Point(152, 873)
        Me.TextBoxDataType.Name = "TextBoxDataType"
        Me.TextBoxDataType.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxDataType.TabIndex = 124
        '
        'TextBoxScanRate
        '
        Me.TextBoxScanRate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxScanRate.Location = New System.Drawing.Point(152, 898)
        Me.TextBoxScanRate.Name = "TextBoxScanRate"
        Me.TextBoxScanRate.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxScanRate.TabIndex = 125
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDescription.Location = New System.Drawing.Point(152, 923)
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxDescription.TabIndex = 126
        '
        'TextBoxEnumeratedValues
        '
        Me.TextBoxEnumeratedValues.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEnumeratedValues.Location = New System.Drawing.Point(152, 998)
        Me.TextBoxEnumeratedValues.Name = "TextBoxEnumeratedValues"
        Me.TextBoxEnumeratedValues.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxEnumeratedValues.TabIndex = 129
        '
        'TextBoxEnumeratedValue
        '
        Me.TextBoxEnumeratedValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEnumeratedValue.Location = New System.Drawing.Point(152, 972)
        Me.TextBoxEnumeratedValue.Name = "TextBoxEnumeratedValue"
        Me.TextBoxEnumeratedValue.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxEnumeratedValue.TabIndex = 128
        '
        'TextBoxUnits
        '
        Me.TextBoxUnits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxUnits.Location = New System.Drawing.Point(152, 948)
        Me.TextBoxUnits.Name = "TextBoxUnits"
        Me.TextBoxUnits.Size = New System.Drawing.Size(643, 20)
        Me.TextBoxUnits.TabIndex = 127
        '
        'ListBoxOPCBranchesWithDisplayName
        '
        Me.ListBoxOPCBranchesWithDisplayName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxOPCBranchesWithDisplayName.Location = New System.Drawing.Point(152, 422)
        Me.ListBoxOPCBranchesWithDisplayName.Name = "ListBoxOPCBranchesWithDisplayName"
        Me.ListBoxOPCBranchesWithDisplayName.Size = New System.Drawing.Size(643, 134)
        Me.ListBoxOPCBranchesWithDisplayName.Sorted = True
        Me.ListBoxOPCBranchesWithDisplayName.TabIndex = 131
        '
        'ButtonGetOPCBranchesWithDisplayNames
        '
        Me.ButtonGetOPCBranchesWithDisplayNames.Location = New System.Drawing.Point(4, 422)
        Me.ButtonGetOPCBranchesWithDisplayNames.Name = "ButtonGetOPCBranchesWithDisplayNames"
        Me.ButtonGetOPCBranchesWithDisplayNames.Size = New System.Drawing.Size(142, 41)
        Me.ButtonGetOPCBranchesWithDisplayNames.TabIndex = 130
        Me.ButtonGetOPCBranchesWithDisplayNames.Text = "GetOPCBranches WithDisplayNames"
        '
        'ListBoxAllOPCItems
        '
        Me.ListBoxAllOPCItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxAllOPCItems.Location = New System.Drawing.Point(152, 706)
        Me.ListBoxAllOPCItems.Name = "ListBoxAllOPCItems"
        Me.ListBoxAllOPCItems.Size = New System.Drawing.Size(643, 134)
        Me.ListBoxAllOPCItems.TabIndex = 133
        '
        'ButtonGetOPCItemsAll
        '
        Me.ButtonGetOPCItemsAll.Location = New System.Drawing.Point(4, 706)
        Me.ButtonGetOPCItemsAll.Name = "ButtonGetOPCItemsAll"
        Me.ButtonGetOPCItemsAll.Size = New System.Drawing.Size(142, 24)
        Me.ButtonGetOPCItemsAll.TabIndex = 132
        Me.ButtonGetOPCItemsAll.Text = "GetOPCItemsAll"
        '
        'FormConfigureOPC
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(825, 753)
        Me.Controls.Add(Me.ListBoxAllOPCItems)
        Me.Controls.Add(Me.ButtonGetOPCItemsAll)
        Me.Controls.Add(Me.ListBoxOPCBranchesWithDisplayName)
        Me.Controls.Add(Me.ButtonGetOPCBranchesWithDisplayNames)
        Me.Controls.Add(Me.TextBoxEnumeratedValues)
        Me.Controls.Add(Me.TextBoxEnumeratedValue)
        Me.Controls.Add(Me.TextBoxUnits)
        Me.Controls.Add(Me.TextBoxDescription)
        Me.Controls.Add(Me.TextBoxScanRate)
        Me.Controls.Add(Me.TextBoxDataType)
        Me.Controls.Add(Me.TextBoxOPCItem)
        Me.Controls.Add(Me.CheckBoxEnumeratedValue)
        Me.Controls.Add(Me.CheckBoxUnits)
        Me.Controls.Add(Me.CheckBoxDescription)
        Me.Controls.Add(Me.CheckBoxScanRate)
        Me.Controls.Add(Me.CheckBoxDataType)
        Me.Controls.Add(Me.ButtonGetOPCItemProperties)
        Me.Controls.Add(Me.PictureBoxOPCSystemsComponent)
        Me.Controls.Add(Me.ListBoxOPCItems)
        Me.Controls.Add(Me.ButtonGetOPCItems)
        Me.Controls.Add(Me.TextBoxReferencePath)
        Me.Controls.Add(Me.LabelReferencePath)
        Me.Controls.Add(Me.ListBoxOPCBranches)
        Me.Controls.Add(Me.ButtonGetOPCBranches)
        Me.Controls.Add(Me.TextBoxOPCServer)
        Me.Controls.Add(Me.LabelOPCServer)
        Me.Controls.Add(Me.ListBoxListOfOPCServers)
        Me.Controls.Add(Me.ButtonGetListOfOPCServers)
        Me.Controls.Add(Me.ComboBoxNetworkNodes)
        Me.Controls.Add(Me.ButtonGetNetworkNodes)
        Me.Controls.Add(Me.TextBoxNetworkNode)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormConfigureOPC"
        Me.Text = "Configure OPC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBoxOPCItems As System.Windows.Forms.ListBox
    Friend WithEvents ButtonGetOPCItems As System.Windows.Forms.Button
    Friend WithEvents TextBoxReferencePath As System.Windows.Forms.TextBox
    Friend WithEvents LabelReferencePath As System.Windows.Forms.Label
    Friend WithEvents ListBoxOPCBranches As System.Windows.Forms.ListBox
    Friend WithEvents ButtonGetOPCBranches As System.Windows.Forms.Button
    Friend WithEvents TextBoxOPCServer As System.Windows.Forms.TextBox
    Friend WithEvents LabelOPCServer As System.Windows.Forms.Label
    Friend WithEvents ListBoxListOfOPCServers As System.Windows.Forms.ListBox
    Friend WithEvents ButtonGetListOfOPCServers As System.Windows.Forms.Button
    Friend WithEvents ButtonGetOPCItemProperties As System.Windows.Forms.Button
    Friend WithEvents CheckBoxDataType As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxScanRate As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDescription As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEnumeratedValue As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUnits As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxOPCItem As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDataType As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxScanRate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEnumeratedValues As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEnumeratedValue As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUnits As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxOPCBranchesWithDisplayName As System.Windows.Forms.ListBox
    Friend WithEvents ButtonGetOPCBranchesWithDisplayNames As System.Windows.Forms.Button
    Friend WithEvents ListBoxAllOPCItems As System.Windows.Forms.ListBox
    Friend WithEvents ButtonGetOPCItemsAll As System.Windows.Forms.Button
    Friend WithEvents PictureBoxOPCSystemsComponent As System.Windows.Forms.PictureBox

End Class
