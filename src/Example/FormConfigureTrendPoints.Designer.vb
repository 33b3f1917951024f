Partial Class FormConfigureTrendPoints
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As _
       System.ComponentModel.IContainer

    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents LabelReferenceGroup As System.Windows.Forms.Label
    Friend WithEvents TextBoxReferenceGroup As System.Windows.Forms.TextBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGetTrendPointParameterNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetTrendPointParameterNames As System.Windows.Forms.Button
    Friend WithEvents ComboBoxGetTrendPointTagNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetTrendPointTagNames As System.Windows.Forms.Button
    Friend WithEvents ComboBoxGetTrendPointGroupNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetTrendPointGroupNames As System.Windows.Forms.Button
    Friend WithEvents LabelTag As System.Windows.Forms.Label
    Friend WithEvents TextBoxTag As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGetDataLoggingNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetDataLoggingNames As System.Windows.Forms.Button
    Friend WithEvents LabelDataLoggingGroup As System.Windows.Forms.Label
    Friend WithEvents TextBoxDataLoggingGroup As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGetHistoryTagNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetHistoryTagNames As System.Windows.Forms.Button
	Friend WithEvents ButtonGetAllTrendPointTagNames As System.Windows.Forms.Button
    Friend WithEvents PictureBoxOPCSystemsComponent As PictureBox
#End Region

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigureTrendPoints))
        Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox()
        Me.LabelReferenceGroup = New System.Windows.Forms.Label()
        Me.TextBoxReferenceGroup = New System.Windows.Forms.TextBox()
        Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button()
        Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxGetTrendPointParameterNames = New System.Windows.Forms.ComboBox()
        Me.ButtonGetTrendPointParameterNames = New System.Windows.Forms.Button()
        Me.ComboBoxGetTrendPointTagNames = New System.Windows.Forms.ComboBox()
        Me.ButtonGetTrendPointTagNames = New System.Windows.Forms.Button()
        Me.ComboBoxGetTrendPointGroupNames = New System.Windows.Forms.ComboBox()
        Me.ButtonGetTrendPointGroupNames = New System.Windows.Forms.Button()
        Me.LabelTag = New System.Windows.Forms.Label()
        Me.TextBoxTag = New System.Windows.Forms.TextBox()
        Me.ComboBoxGetHistoryTagNames = New System.Windows.Forms.ComboBox()
        Me.ButtonGetHistoryTagNames = New System.Windows.Forms.Button()
        Me.ComboBoxGetDataLoggingNames = New System.Windows.Forms.ComboBox()
        Me.ButtonGetDataLoggingNames = New System.Windows.Forms.Button()
        Me.LabelDataLoggingGroup = New System.Windows.Forms.Label()
        Me.TextBoxDataLoggingGroup = New System.Windows.Forms.TextBox()
        Me.PictureBoxOPCSystemsComponent = New System.Windows.Forms.PictureBox()
        Me.ButtonGetAllTrendPointTagNames = New System.Windows.Forms.Button()
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.LabelReferenceGroup.Location = New System.Drawing.Point(24, 104)
        Me.LabelReferenceGroup.Name = "LabelReferenceGroup"
        Me.LabelReferenceGroup.Size = New System.Drawing.Size(128, 24)
        Me.LabelReferenceGroup.TabIndex = 19
        Me.LabelReferenceGroup.Text = "Reference Group(s)"
        Me.LabelReferenceGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Network Node"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBoxGetTrendPointParameterNames
        '
        Me.ComboBoxGetTrendPointParameterNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetTrendPointParameterNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetTrendPointParameterNames.Location = New System.Drawing.Point(224, 267)
        Me.ComboBoxGetTrendPointParameterNames.MaxDropDownItems = 20
        Me.ComboBoxGetTrendPointParameterNames.Name = "ComboBoxGetTrendPointParameterNames"
        Me.ComboBoxGetTrendPointParameterNames.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetTrendPointParameterNames.TabIndex = 10
        Me.ComboBoxGetTrendPointParameterNames.TabStop = False
        '
        'ButtonGetTrendPointParameterNames
        '
        Me.ButtonGetTrendPointParameterNames.Location = New System.Drawing.Point(16, 267)
        Me.ButtonGetTrendPointParameterNames.Name = "ButtonGetTrendPointParameterNames"
        Me.ButtonGetTrendPointParameterNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetTrendPointParameterNames.TabIndex = 9
        Me.ButtonGetTrendPointParameterNames.Text = "GetTrendPointParameterNames"
        '
        'ComboBoxGetTrendPointTagNames
        '
        Me.ComboBoxGetTrendPointTagNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetTrendPointTagNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetTrendPointTagNames.Location = New System.Drawing.Point(224, 200)
        Me.ComboBoxGetTrendPointTagNames.MaxDropDownItems = 20
        Me.ComboBoxGetTrendPointTagNames.Name = "ComboBoxGetTrendPointTagNames"
        Me.ComboBoxGetTrendPointTagNames.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetTrendPointTagNames.TabIndex = 8
        Me.ComboBoxGetTrendPointTagNames.TabStop = False
        '
        'ButtonGetTrendPointTagNames
        '
        Me.ButtonGetTrendPointTagNames.Location = New System.Drawing.Point(16, 200)
        Me.ButtonGetTrendPointTagNames.Name = "ButtonGetTrendPointTagNames"
        Me.ButtonGetTrendPointTagNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetTrendPointTagNames.TabIndex = 7
        Me.ButtonGetTrendPointTagNames.Text = "GetTrendPointTagNames"
        '
        'ComboBoxGetTrendPointGroupNames
        '
        Me.ComboBoxGetTrendPointGroupNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetTrendPointGroupNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetTrendPointGroupNames.Location = New System.Drawing.Point(224, 168)
        Me.ComboBoxGetTrendPointGroupNames.MaxDropDownItems = 20
        Me.ComboBoxGetTrendPointGroupNames.Name = "ComboBoxGetTrendPointGroupNames"
        Me.ComboBoxGetTrendPointGroupNames.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetTrendPointGroupNames.TabIndex = 6
        Me.ComboBoxGetTrendPointGroupNames.TabStop = False
        '
        'ButtonGetTrendPointGroupNames
        '
        Me.ButtonGetTrendPointGroupNames.Location = New System.Drawing.Point(16, 168)
        Me.ButtonGetTrendPointGroupNames.Name = "ButtonGetTrendPointGroupNames"
        Me.ButtonGetTrendPointGroupNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetTrendPointGroupNames.TabIndex = 5
        Me.ButtonGetTrendPointGroupNames.Text = "GetTrendPointGroupNames"
        '
        'LabelTag
        '
        Me.LabelTag.Location = New System.Drawing.Point(24, 136)
        Me.LabelTag.Name = "LabelTag"
        Me.LabelTag.Size = New System.Drawing.Size(72, 24)
        Me.LabelTag.TabIndex = 27
        Me.LabelTag.Text = "Tag Name"
        Me.LabelTag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxTag
        '
        Me.TextBoxTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTag.Location = New System.Drawing.Point(224, 136)
        Me.TextBoxTag.Name = "TextBoxTag"
        Me.TextBoxTag.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxTag.TabIndex = 4
        Me.TextBoxTag.Text = "Ramp"
        '
        'ComboBoxGetHistoryTagNames
        '
        Me.ComboBoxGetHistoryTagNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetHistoryTagNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetHistoryTagNames.Location = New System.Drawing.Point(224, 387)
        Me.ComboBoxGetHistoryTagNames.MaxDropDownItems = 20
        Me.ComboBoxGetHistoryTagNames.Name = "ComboBoxGetHistoryTagNames"
        Me.ComboBoxGetHistoryTagNames.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetHistoryTagNames.TabIndex = 29
        Me.ComboBoxGetHistoryTagNames.TabStop = False
        '
        'ButtonGetHistoryTagNames
        '
        Me.ButtonGetHistoryTagNames.Location = New System.Drawing.Point(16, 387)
        Me.ButtonGetHistoryTagNames.Name = "ButtonGetHistoryTagNames"
        Me.ButtonGetHistoryTagNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetHistoryTagNames.TabIndex = 28
        Me.ButtonGetHistoryTagNames.Text = "GetHistoryTagNames"
        '
        'ComboBoxGetDataLoggingNames
        '
        Me.ComboBoxGetDataLoggingNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGetDataLoggingNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGetDataLoggingNames.Location = New System.Drawing.Point(224, 323)
        Me.ComboBoxGetDataLoggingNames.MaxDropDownItems = 20
        Me.ComboBoxGetDataLoggingNames.Name = "ComboBoxGetDataLoggingNames"
        Me.ComboBoxGetDataLoggingNames.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxGetDataLoggingNames.TabIndex = 67
        Me.ComboBoxGetDataLoggingNames.TabStop = False
        '
        'ButtonGetDataLoggingNames
        '
        Me.ButtonGetDataLoggingNames.Location = New System.Drawing.Point(16, 323)
        Me.ButtonGetDataLoggingNames.Name = "ButtonGetDataLoggingNames"
        Me.ButtonGetDataLoggingNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetDataLoggingNames.TabIndex = 66
        Me.ButtonGetDataLoggingNames.Text = "GetDataLoggingNames"
        '
        'LabelDataLoggingGroup
        '
        Me.LabelDataLoggingGroup.Location = New System.Drawing.Point(80, 355)
        Me.LabelDataLoggingGroup.Name = "LabelDataLoggingGroup"
        Me.LabelDataLoggingGroup.Size = New System.Drawing.Size(128, 24)
        Me.LabelDataLoggingGroup.TabIndex = 69
        Me.LabelDataLoggingGroup.Text = "Data Logging Group"
        Me.LabelDataLoggingGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxDataLoggingGroup
        '
        Me.TextBoxDataLoggingGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDataLoggingGroup.Location = New System.Drawing.Point(224, 355)
        Me.TextBoxDataLoggingGroup.Name = "TextBoxDataLoggingGroup"
        Me.TextBoxDataLoggingGroup.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxDataLoggingGroup.TabIndex = 68
        Me.TextBoxDataLoggingGroup.Text = "NewGroup"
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
        'ButtonGetAllTrendPointTagNames
        '
        Me.ButtonGetAllTrendPointTagNames.Location = New System.Drawing.Point(16, 230)
        Me.ButtonGetAllTrendPointTagNames.Name = "ButtonGetAllTrendPointTagNames"
        Me.ButtonGetAllTrendPointTagNames.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetAllTrendPointTagNames.TabIndex = 7
        Me.ButtonGetAllTrendPointTagNames.Text = "GetAllTrendPointTagNames"
        '
        'FormConfigureTrendPoints
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ButtonGetAllTrendPointTagNames)
        Me.Controls.Add(Me.PictureBoxOPCSystemsComponent)
        Me.Controls.Add(Me.ComboBoxGetDataLoggingNames)
        Me.Controls.Add(Me.ButtonGetDataLoggingNames)
        Me.Controls.Add(Me.LabelDataLoggingGroup)
        Me.Controls.Add(Me.TextBoxDataLoggingGroup)
        Me.Controls.Add(Me.ComboBoxGetHistoryTagNames)
        Me.Controls.Add(Me.ButtonGetHistoryTagNames)
        Me.Controls.Add(Me.LabelTag)
        Me.Controls.Add(Me.TextBoxTag)
        Me.Controls.Add(Me.ComboBoxGetTrendPointGroupNames)
        Me.Controls.Add(Me.ButtonGetTrendPointGroupNames)
        Me.Controls.Add(Me.ComboBoxGetTrendPointParameterNames)
        Me.Controls.Add(Me.ButtonGetTrendPointParameterNames)
        Me.Controls.Add(Me.ComboBoxGetTrendPointTagNames)
        Me.Controls.Add(Me.ButtonGetTrendPointTagNames)
        Me.Controls.Add(Me.ComboBoxNetworkNodes)
        Me.Controls.Add(Me.LabelReferenceGroup)
        Me.Controls.Add(Me.TextBoxReferenceGroup)
        Me.Controls.Add(Me.ButtonGetNetworkNodes)
        Me.Controls.Add(Me.TextBoxNetworkNode)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormConfigureTrendPoints"
        Me.Text = "Configure Trend Points"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
