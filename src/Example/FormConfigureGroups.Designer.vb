Partial Class FormConfigureGroups
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents ComboBoxGetGroupNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetGroupNames As System.Windows.Forms.Button
    Friend WithEvents LabelNewGroupName As System.Windows.Forms.Label
    Friend WithEvents TextBoxNewGroupName As System.Windows.Forms.TextBox
    Friend WithEvents LabelRenameGroupResult As System.Windows.Forms.Label
    Friend WithEvents ButtonRenameGroup As System.Windows.Forms.Button
    Friend WithEvents LabelGroup As System.Windows.Forms.Label
    Friend WithEvents TextBoxGroup As System.Windows.Forms.TextBox
    Friend WithEvents LabelRemoveGroupResult As System.Windows.Forms.Label
    Friend WithEvents ButtonRemoveGroup As System.Windows.Forms.Button
    Friend WithEvents LabelAddGroupResult As System.Windows.Forms.Label
    Friend WithEvents ButtonAddGroup As System.Windows.Forms.Button
    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents LabelReferenceGroup As System.Windows.Forms.Label
    Friend WithEvents TextBoxReferenceGroup As System.Windows.Forms.TextBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGetAllAlarmGroups As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetAllAlarmGroups As System.Windows.Forms.Button
    Friend WithEvents PictureBoxOPCSystemsComponent As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigureGroups))
        Me.ComboBoxGetGroupNames = New System.Windows.Forms.ComboBox()
        Me.ButtonGetGroupNames = New System.Windows.Forms.Button()
        Me.LabelNewGroupName = New System.Windows.Forms.Label()
        Me.TextBoxNewGroupName = New System.Windows.Forms.TextBox()
        Me.LabelRenameGroupResult = New System.Windows.Forms.Label()
        Me.ButtonRenameGroup = New System.Windows.Forms.Button()
        Me.LabelGroup = New System.Windows.Forms.Label()
        Me.TextBoxGroup = New System.Windows.Forms.TextBox()
        Me.LabelRemoveGroupResult = New System.Windows.Forms.Label()
        Me.ButtonRemoveGroup = New System.Windows.Forms.Button()
        Me.LabelAddGroupResult = New System.Windows.Forms.Label()
        Me.ButtonAddGroup = New System.Windows.Forms.Button()
        Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox()
        Me.LabelReferenceGroup = New System.Windows.Forms.Label()
        Me.TextBoxReferenceGroup = New System.Windows.Forms.TextBox()
        Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button()
        Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxGetAllAlarmGroups = New System.Windows.Forms.ComboBox()
        Me.ButtonGetAllAlarmGroups = New System.Windows.Forms.Button()
        Me.PictureBoxOPCSystemsComponent = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBoxGetGroupNames
        '
        Me.ComboBoxGetGroupNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetGroupNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetGroupNames.Location = New System.Drawing.Point(224, 136)
        Me.ComboBoxGetGroupNames.MaxDropDownItems = 20
        Me.ComboBoxGetGroupNames.Name = "ComboBoxGetGroupNames"
        Me.ComboBoxGetGroupNames.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetGroupNames.TabIndex = 5
        Me.ComboBoxGetGroupNames.TabStop = False
        '
        'ButtonGetGroupNames
        '
        Me.ButtonGetGroupNames.Location = New System.Drawing.Point(16, 136)
        Me.ButtonGetGroupNames.Name = "ButtonGetGroupNames"
        Me.ButtonGetGroupNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetGroupNames.TabIndex = 4
        Me.ButtonGetGroupNames.Text = "GetGroupNames"
        '
        'LabelNewGroupName
        '
        Me.LabelNewGroupName.Location = New System.Drawing.Point(80, 264)
        Me.LabelNewGroupName.Name = "LabelNewGroupName"
        Me.LabelNewGroupName.Size = New System.Drawing.Size(128, 24)
        Me.LabelNewGroupName.TabIndex = 49
        Me.LabelNewGroupName.Text = "New Group Name"
        Me.LabelNewGroupName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxNewGroupName
        '
        Me.TextBoxNewGroupName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNewGroupName.Location = New System.Drawing.Point(224, 264)
        Me.TextBoxNewGroupName.Name = "TextBoxNewGroupName"
        Me.TextBoxNewGroupName.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxNewGroupName.TabIndex = 9
        Me.TextBoxNewGroupName.Text = "NewGroupName"
        '
        'LabelRenameGroupResult
        '
        Me.LabelRenameGroupResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRenameGroupResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRenameGroupResult.Location = New System.Drawing.Point(224, 288)
        Me.LabelRenameGroupResult.Name = "LabelRenameGroupResult"
        Me.LabelRenameGroupResult.Size = New System.Drawing.Size(552, 24)
        Me.LabelRenameGroupResult.TabIndex = 48
        Me.LabelRenameGroupResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRenameGroup
        '
        Me.ButtonRenameGroup.Location = New System.Drawing.Point(16, 288)
        Me.ButtonRenameGroup.Name = "ButtonRenameGroup"
        Me.ButtonRenameGroup.Size = New System.Drawing.Size(192, 24)
        Me.ButtonRenameGroup.TabIndex = 10
        Me.ButtonRenameGroup.Text = "RenameGroup"
        '
        'LabelGroup
        '
        Me.LabelGroup.Location = New System.Drawing.Point(80, 168)
        Me.LabelGroup.Name = "LabelGroup"
        Me.LabelGroup.Size = New System.Drawing.Size(128, 24)
        Me.LabelGroup.TabIndex = 47
        Me.LabelGroup.Text = "Group"
        Me.LabelGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxGroup
        '
        Me.TextBoxGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxGroup.Location = New System.Drawing.Point(224, 168)
        Me.TextBoxGroup.Name = "TextBoxGroup"
        Me.TextBoxGroup.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxGroup.TabIndex = 6
        Me.TextBoxGroup.Text = "NewGroup"
        '
        'LabelRemoveGroupResult
        '
        Me.LabelRemoveGroupResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelRemoveGroupResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRemoveGroupResult.Location = New System.Drawing.Point(224, 232)
        Me.LabelRemoveGroupResult.Name = "LabelRemoveGroupResult"
        Me.LabelRemoveGroupResult.Size = New System.Drawing.Size(552, 24)
        Me.LabelRemoveGroupResult.TabIndex = 46
        Me.LabelRemoveGroupResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonRemoveGroup
        '
        Me.ButtonRemoveGroup.Location = New System.Drawing.Point(16, 232)
        Me.ButtonRemoveGroup.Name = "ButtonRemoveGroup"
        Me.ButtonRemoveGroup.Size = New System.Drawing.Size(192, 24)
        Me.ButtonRemoveGroup.TabIndex = 8
        Me.ButtonRemoveGroup.Text = "RemoveGroup"
        '
        'LabelAddGroupResult
        '
        Me.LabelAddGroupResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAddGroupResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelAddGroupResult.Location = New System.Drawing.Point(224, 200)
        Me.LabelAddGroupResult.Name = "LabelAddGroupResult"
        Me.LabelAddGroupResult.Size = New System.Drawing.Size(552, 24)
        Me.LabelAddGroupResult.TabIndex = 45
        Me.LabelAddGroupResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAddGroup
        '
        Me.ButtonAddGroup.Location = New System.Drawing.Point(16, 200)
        Me.ButtonAddGroup.Name = "ButtonAddGroup"
        Me.ButtonAddGroup.Size = New System.Drawing.Size(192, 24)
        Me.ButtonAddGroup.TabIndex = 7
        Me.ButtonAddGroup.Text = "AddGroup"
        '
        'ComboBoxNetworkNodes
        '
        Me.ComboBoxNetworkNodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNetworkNodes.Items.AddRange(New Object() {"localhost"})
        Me.ComboBoxNetworkNodes.Location = New System.Drawing.Point(224, 40)
        Me.ComboBoxNetworkNodes.MaxDropDownItems = 20
        Me.ComboBoxNetworkNodes.Name = "ComboBoxNetworkNodes"
        Me.ComboBoxNetworkNodes.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxNetworkNodes.TabIndex = 1
        '
        'LabelReferenceGroup
        '
        Me.LabelReferenceGroup.Location = New System.Drawing.Point(80, 104)
        Me.LabelReferenceGroup.Name = "LabelReferenceGroup"
        Me.LabelReferenceGroup.Size = New System.Drawing.Size(128, 24)
        Me.LabelReferenceGroup.TabIndex = 44
        Me.LabelReferenceGroup.Text = "Reference Group(s)"
        Me.LabelReferenceGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxReferenceGroup
        '
        Me.TextBoxReferenceGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxReferenceGroup.Location = New System.Drawing.Point(224, 104)
        Me.TextBoxReferenceGroup.Name = "TextBoxReferenceGroup"
        Me.TextBoxReferenceGroup.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxReferenceGroup.TabIndex = 3
        '
        'ButtonGetNetworkNodes
        '
        Me.ButtonGetNetworkNodes.Location = New System.Drawing.Point(16, 40)
        Me.ButtonGetNetworkNodes.Name = "ButtonGetNetworkNodes"
        Me.ButtonGetNetworkNodes.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetNetworkNodes.TabIndex = 0
        Me.ButtonGetNetworkNodes.Text = "GetNetworkNodes"
        '
        'TextBoxNetworkNode
        '
        Me.TextBoxNetworkNode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNetworkNode.Location = New System.Drawing.Point(224, 72)
        Me.TextBoxNetworkNode.Name = "TextBoxNetworkNode"
        Me.TextBoxNetworkNode.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxNetworkNode.TabIndex = 2
        Me.TextBoxNetworkNode.Text = "localhost"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(80, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Network Node"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxGetAllAlarmGroups
        '
        Me.ComboBoxGetAllAlarmGroups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetAllAlarmGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetAllAlarmGroups.Location = New System.Drawing.Point(224, 360)
        Me.ComboBoxGetAllAlarmGroups.MaxDropDownItems = 20
        Me.ComboBoxGetAllAlarmGroups.Name = "ComboBoxGetAllAlarmGroups"
        Me.ComboBoxGetAllAlarmGroups.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetAllAlarmGroups.TabIndex = 12
        Me.ComboBoxGetAllAlarmGroups.TabStop = False
        '
        'ButtonGetAllAlarmGroups
        '
        Me.ButtonGetAllAlarmGroups.Location = New System.Drawing.Point(16, 360)
        Me.ButtonGetAllAlarmGroups.Name = "ButtonGetAllAlarmGroups"
        Me.ButtonGetAllAlarmGroups.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetAllAlarmGroups.TabIndex = 11
        Me.ButtonGetAllAlarmGroups.Text = "GetAllAlarmGroups"
        '
        'PictureBoxOPCSystemsComponent
        '
        Me.PictureBoxOPCSystemsComponent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCSystemsComponent.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBoxOPCSystemsComponent.Image = CType(resources.GetObject("PictureBoxOPCSystemsComponent.Image"), System.Drawing.Image)
        Me.PictureBoxOPCSystemsComponent.Location = New System.Drawing.Point(752, 0)
        Me.PictureBoxOPCSystemsComponent.Name = "PictureBoxOPCSystemsComponent"
        Me.PictureBoxOPCSystemsComponent.Size = New System.Drawing.Size(40, 32)
        Me.PictureBoxOPCSystemsComponent.TabIndex = 116
        Me.PictureBoxOPCSystemsComponent.TabStop = False
        '
        'FormConfigureGroups
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.PictureBoxOPCSystemsComponent)
        Me.Controls.Add(Me.ComboBoxGetAllAlarmGroups)
        Me.Controls.Add(Me.ButtonGetAllAlarmGroups)
        Me.Controls.Add(Me.ComboBoxGetGroupNames)
        Me.Controls.Add(Me.ButtonGetGroupNames)
        Me.Controls.Add(Me.LabelNewGroupName)
        Me.Controls.Add(Me.TextBoxNewGroupName)
        Me.Controls.Add(Me.LabelRenameGroupResult)
        Me.Controls.Add(Me.ButtonRenameGroup)
        Me.Controls.Add(Me.LabelGroup)
        Me.Controls.Add(Me.TextBoxGroup)
        Me.Controls.Add(Me.LabelRemoveGroupResult)
        Me.Controls.Add(Me.ButtonRemoveGroup)
        Me.Controls.Add(Me.LabelAddGroupResult)
        Me.Controls.Add(Me.ButtonAddGroup)
        Me.Controls.Add(Me.ComboBoxNetworkNodes)
        Me.Controls.Add(Me.LabelReferenceGroup)
        Me.Controls.Add(Me.TextBoxReferenceGroup)
        Me.Controls.Add(Me.ButtonGetNetworkNodes)
        Me.Controls.Add(Me.TextBoxNetworkNode)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormConfigureGroups"
        Me.Text = "Configure Groups"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
