<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigureSecurity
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigureSecurity))
		Me.PictureBoxOPCSystemsComponent = New System.Windows.Forms.PictureBox()
		Me.ButtonLoadSecurityConfiguration = New System.Windows.Forms.Button()
		Me.ButtonSaveSecurityConfiguration = New System.Windows.Forms.Button()
		Me.LabelFilePath = New System.Windows.Forms.Label()
		Me.TextBoxFilePath = New System.Windows.Forms.TextBox()
		Me.LabelSetSecurity_Parameter_ValueResult = New System.Windows.Forms.Label()
		Me.ButtonSetSecurity_Parameter_Value = New System.Windows.Forms.Button()
		Me.LabelValueToSet = New System.Windows.Forms.Label()
		Me.TextBoxValueToSet = New System.Windows.Forms.TextBox()
		Me.ComboBoxGetSecurity_Parameter_Values = New System.Windows.Forms.ComboBox()
		Me.ButtonGetSecurity_Parameter_Values = New System.Windows.Forms.Button()
		Me.LabelGetSecurity_Parameter_ValueResult = New System.Windows.Forms.Label()
		Me.ButtonGetSecurity_Parameter_Value = New System.Windows.Forms.Button()
		Me.LabelParameter = New System.Windows.Forms.Label()
		Me.TextBoxParameter = New System.Windows.Forms.TextBox()
		Me.ComboBoxGetSecurityParameterStrings = New System.Windows.Forms.ComboBox()
		Me.ButtonGetSecurityParameterStrings = New System.Windows.Forms.Button()
		Me.ComboBoxGetSecurityGroupNames = New System.Windows.Forms.ComboBox()
		Me.ButtonGetSecurityGroupNames = New System.Windows.Forms.Button()
		Me.LabelRemoveSecurityGroupResult = New System.Windows.Forms.Label()
		Me.ButtonRemoveSecurityGroup = New System.Windows.Forms.Button()
		Me.LabelAddSecurityGroupResult = New System.Windows.Forms.Label()
		Me.LabelSecurityGroup = New System.Windows.Forms.Label()
		Me.TextBoxSecurityGroup = New System.Windows.Forms.TextBox()
		Me.ButtonAddSecurityGroup = New System.Windows.Forms.Button()
		Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox()
		Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button()
		Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.LabelSetSecurityUser_Parameter_ValueResult = New System.Windows.Forms.Label()
		Me.ButtonSetSecurityUser_Parameter_Value = New System.Windows.Forms.Button()
		Me.LabelUserValueToSet = New System.Windows.Forms.Label()
		Me.TextBoxUserValueToSet = New System.Windows.Forms.TextBox()
		Me.ComboBoxGetSecurityUser_Parameter_Values = New System.Windows.Forms.ComboBox()
		Me.ButtonGetSecurityUser_Parameter_Values = New System.Windows.Forms.Button()
		Me.LabelGetSecurityUser_Parameter_ValueResult = New System.Windows.Forms.Label()
		Me.ButtonGetSecurityUser_Parameter_Value = New System.Windows.Forms.Button()
		Me.LabelUserParameter = New System.Windows.Forms.Label()
		Me.TextBoxUserParameter = New System.Windows.Forms.TextBox()
		Me.ComboBoxGetSecurityUserParameterStrings = New System.Windows.Forms.ComboBox()
		Me.ButtonGetSecurityUserParameterStrings = New System.Windows.Forms.Button()
		Me.ComboBoxGetSecurityUserNames = New System.Windows.Forms.ComboBox()
		Me.ButtonGetSecurityUserNames = New System.Windows.Forms.Button()
		Me.LabelRemoveSecurityUserResult = New System.Windows.Forms.Label()
		Me.ButtonRemoveSecurityUser = New System.Windows.Forms.Button()
		Me.LabelAddSecurityUserResult = New System.Windows.Forms.Label()
		Me.LabelSecurityUser = New System.Windows.Forms.Label()
		Me.TextBoxSecurityUserName = New System.Windows.Forms.TextBox()
		Me.ButtonAddSecurityUser = New System.Windows.Forms.Button()
		CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout
		'
		'PictureBoxOPCSystemsComponent
		'
		Me.PictureBoxOPCSystemsComponent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.PictureBoxOPCSystemsComponent.BackColor = System.Drawing.SystemColors.Control
		Me.PictureBoxOPCSystemsComponent.Image = CType(resources.GetObject("PictureBoxOPCSystemsComponent.Image"),System.Drawing.Image)
		Me.PictureBoxOPCSystemsComponent.Location = New System.Drawing.Point(715, 4)
		Me.PictureBoxOPCSystemsComponent.Name = "PictureBoxOPCSystemsComponent"
		Me.PictureBoxOPCSystemsComponent.Size = New System.Drawing.Size(40, 32)
		Me.PictureBoxOPCSystemsComponent.TabIndex = 145
		Me.PictureBoxOPCSystemsComponent.TabStop = false
		'
		'ButtonLoadSecurityConfiguration
		'
		Me.ButtonLoadSecurityConfiguration.Location = New System.Drawing.Point(16, 819)
		Me.ButtonLoadSecurityConfiguration.Name = "ButtonLoadSecurityConfiguration"
		Me.ButtonLoadSecurityConfiguration.Size = New System.Drawing.Size(200, 24)
		Me.ButtonLoadSecurityConfiguration.TabIndex = 135
		Me.ButtonLoadSecurityConfiguration.Text = "LoadSecurityConfiguration"
		'
		'ButtonSaveSecurityConfiguration
		'
		Me.ButtonSaveSecurityConfiguration.Location = New System.Drawing.Point(16, 787)
		Me.ButtonSaveSecurityConfiguration.Name = "ButtonSaveSecurityConfiguration"
		Me.ButtonSaveSecurityConfiguration.Size = New System.Drawing.Size(200, 24)
		Me.ButtonSaveSecurityConfiguration.TabIndex = 134
		Me.ButtonSaveSecurityConfiguration.Text = "SaveSecurityConfiguration"
		'
		'LabelFilePath
		'
		Me.LabelFilePath.Location = New System.Drawing.Point(80, 758)
		Me.LabelFilePath.Name = "LabelFilePath"
		Me.LabelFilePath.Size = New System.Drawing.Size(128, 24)
		Me.LabelFilePath.TabIndex = 144
		Me.LabelFilePath.Text = "File Path"
		Me.LabelFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxFilePath
		'
		Me.TextBoxFilePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxFilePath.Location = New System.Drawing.Point(224, 758)
		Me.TextBoxFilePath.Name = "TextBoxFilePath"
		Me.TextBoxFilePath.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxFilePath.TabIndex = 133
		Me.TextBoxFilePath.Text = "C:\Configuration.Security"
		'
		'LabelSetSecurity_Parameter_ValueResult
		'
		Me.LabelSetSecurity_Parameter_ValueResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelSetSecurity_Parameter_ValueResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSetSecurity_Parameter_ValueResult.Location = New System.Drawing.Point(224, 386)
		Me.LabelSetSecurity_Parameter_ValueResult.Name = "LabelSetSecurity_Parameter_ValueResult"
		Me.LabelSetSecurity_Parameter_ValueResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelSetSecurity_Parameter_ValueResult.TabIndex = 143
		Me.LabelSetSecurity_Parameter_ValueResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ButtonSetSecurity_Parameter_Value
		'
		Me.ButtonSetSecurity_Parameter_Value.Location = New System.Drawing.Point(16, 386)
		Me.ButtonSetSecurity_Parameter_Value.Name = "ButtonSetSecurity_Parameter_Value"
		Me.ButtonSetSecurity_Parameter_Value.Size = New System.Drawing.Size(200, 24)
		Me.ButtonSetSecurity_Parameter_Value.TabIndex = 132
		Me.ButtonSetSecurity_Parameter_Value.Text = "SetSecurity_Parameter_Value"
		'
		'LabelValueToSet
		'
		Me.LabelValueToSet.Location = New System.Drawing.Point(80, 362)
		Me.LabelValueToSet.Name = "LabelValueToSet"
		Me.LabelValueToSet.Size = New System.Drawing.Size(128, 24)
		Me.LabelValueToSet.TabIndex = 142
		Me.LabelValueToSet.Text = "Value To Set"
		Me.LabelValueToSet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxValueToSet
		'
		Me.TextBoxValueToSet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxValueToSet.Location = New System.Drawing.Point(224, 362)
		Me.TextBoxValueToSet.Name = "TextBoxValueToSet"
		Me.TextBoxValueToSet.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxValueToSet.TabIndex = 131
		'
		'ComboBoxGetSecurity_Parameter_Values
		'
		Me.ComboBoxGetSecurity_Parameter_Values.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxGetSecurity_Parameter_Values.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxGetSecurity_Parameter_Values.Location = New System.Drawing.Point(224, 330)
		Me.ComboBoxGetSecurity_Parameter_Values.MaxDropDownItems = 20
		Me.ComboBoxGetSecurity_Parameter_Values.Name = "ComboBoxGetSecurity_Parameter_Values"
		Me.ComboBoxGetSecurity_Parameter_Values.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxGetSecurity_Parameter_Values.TabIndex = 130
		Me.ComboBoxGetSecurity_Parameter_Values.TabStop = false
		'
		'ButtonGetSecurity_Parameter_Values
		'
		Me.ButtonGetSecurity_Parameter_Values.Location = New System.Drawing.Point(16, 330)
		Me.ButtonGetSecurity_Parameter_Values.Name = "ButtonGetSecurity_Parameter_Values"
		Me.ButtonGetSecurity_Parameter_Values.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurity_Parameter_Values.TabIndex = 129
		Me.ButtonGetSecurity_Parameter_Values.Text = "GetSecurity_Parameter_Values"
		'
		'LabelGetSecurity_Parameter_ValueResult
		'
		Me.LabelGetSecurity_Parameter_ValueResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelGetSecurity_Parameter_ValueResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelGetSecurity_Parameter_ValueResult.Location = New System.Drawing.Point(224, 298)
		Me.LabelGetSecurity_Parameter_ValueResult.Name = "LabelGetSecurity_Parameter_ValueResult"
		Me.LabelGetSecurity_Parameter_ValueResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelGetSecurity_Parameter_ValueResult.TabIndex = 141
		Me.LabelGetSecurity_Parameter_ValueResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ButtonGetSecurity_Parameter_Value
		'
		Me.ButtonGetSecurity_Parameter_Value.Location = New System.Drawing.Point(16, 298)
		Me.ButtonGetSecurity_Parameter_Value.Name = "ButtonGetSecurity_Parameter_Value"
		Me.ButtonGetSecurity_Parameter_Value.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurity_Parameter_Value.TabIndex = 128
		Me.ButtonGetSecurity_Parameter_Value.Text = "GetSecurity_Parameter_Value"
		'
		'LabelParameter
		'
		Me.LabelParameter.Location = New System.Drawing.Point(80, 266)
		Me.LabelParameter.Name = "LabelParameter"
		Me.LabelParameter.Size = New System.Drawing.Size(128, 24)
		Me.LabelParameter.TabIndex = 140
		Me.LabelParameter.Text = "Parameter"
		Me.LabelParameter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxParameter
		'
		Me.TextBoxParameter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxParameter.Location = New System.Drawing.Point(224, 266)
		Me.TextBoxParameter.Name = "TextBoxParameter"
		Me.TextBoxParameter.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxParameter.TabIndex = 127
		Me.TextBoxParameter.Text = "GroupName"
		'
		'ComboBoxGetSecurityParameterStrings
		'
		Me.ComboBoxGetSecurityParameterStrings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxGetSecurityParameterStrings.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxGetSecurityParameterStrings.Location = New System.Drawing.Point(224, 242)
		Me.ComboBoxGetSecurityParameterStrings.MaxDropDownItems = 20
		Me.ComboBoxGetSecurityParameterStrings.Name = "ComboBoxGetSecurityParameterStrings"
		Me.ComboBoxGetSecurityParameterStrings.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxGetSecurityParameterStrings.TabIndex = 126
		Me.ComboBoxGetSecurityParameterStrings.TabStop = false
		'
		'ButtonGetSecurityParameterStrings
		'
		Me.ButtonGetSecurityParameterStrings.Location = New System.Drawing.Point(16, 242)
		Me.ButtonGetSecurityParameterStrings.Name = "ButtonGetSecurityParameterStrings"
		Me.ButtonGetSecurityParameterStrings.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurityParameterStrings.TabIndex = 125
		Me.ButtonGetSecurityParameterStrings.Text = "GetSecurityParameterStrings"
		'
		'ComboBoxGetSecurityGroupNames
		'
		Me.ComboBoxGetSecurityGroupNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxGetSecurityGroupNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxGetSecurityGroupNames.Location = New System.Drawing.Point(224, 114)
		Me.ComboBoxGetSecurityGroupNames.MaxDropDownItems = 20
		Me.ComboBoxGetSecurityGroupNames.Name = "ComboBoxGetSecurityGroupNames"
		Me.ComboBoxGetSecurityGroupNames.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxGetSecurityGroupNames.TabIndex = 121
		Me.ComboBoxGetSecurityGroupNames.TabStop = false
		'
		'ButtonGetSecurityGroupNames
		'
		Me.ButtonGetSecurityGroupNames.Location = New System.Drawing.Point(16, 114)
		Me.ButtonGetSecurityGroupNames.Name = "ButtonGetSecurityGroupNames"
		Me.ButtonGetSecurityGroupNames.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurityGroupNames.TabIndex = 120
		Me.ButtonGetSecurityGroupNames.Text = "GetSecurityGroupNames"
		'
		'LabelRemoveSecurityGroupResult
		'
		Me.LabelRemoveSecurityGroupResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelRemoveSecurityGroupResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelRemoveSecurityGroupResult.Location = New System.Drawing.Point(224, 210)
		Me.LabelRemoveSecurityGroupResult.Name = "LabelRemoveSecurityGroupResult"
		Me.LabelRemoveSecurityGroupResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelRemoveSecurityGroupResult.TabIndex = 139
		Me.LabelRemoveSecurityGroupResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ButtonRemoveSecurityGroup
		'
		Me.ButtonRemoveSecurityGroup.Location = New System.Drawing.Point(16, 210)
		Me.ButtonRemoveSecurityGroup.Name = "ButtonRemoveSecurityGroup"
		Me.ButtonRemoveSecurityGroup.Size = New System.Drawing.Size(200, 24)
		Me.ButtonRemoveSecurityGroup.TabIndex = 124
		Me.ButtonRemoveSecurityGroup.Text = "RemoveSecurityGroup"
		'
		'LabelAddSecurityGroupResult
		'
		Me.LabelAddSecurityGroupResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelAddSecurityGroupResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelAddSecurityGroupResult.Location = New System.Drawing.Point(224, 178)
		Me.LabelAddSecurityGroupResult.Name = "LabelAddSecurityGroupResult"
		Me.LabelAddSecurityGroupResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelAddSecurityGroupResult.TabIndex = 138
		Me.LabelAddSecurityGroupResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LabelSecurityGroup
		'
		Me.LabelSecurityGroup.Location = New System.Drawing.Point(80, 146)
		Me.LabelSecurityGroup.Name = "LabelSecurityGroup"
		Me.LabelSecurityGroup.Size = New System.Drawing.Size(128, 24)
		Me.LabelSecurityGroup.TabIndex = 137
		Me.LabelSecurityGroup.Text = "Security Group"
		Me.LabelSecurityGroup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxSecurityGroup
		'
		Me.TextBoxSecurityGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxSecurityGroup.Location = New System.Drawing.Point(224, 146)
		Me.TextBoxSecurityGroup.Name = "TextBoxSecurityGroup"
		Me.TextBoxSecurityGroup.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxSecurityGroup.TabIndex = 122
		Me.TextBoxSecurityGroup.Text = "NewGroup"
		'
		'ButtonAddSecurityGroup
		'
		Me.ButtonAddSecurityGroup.Location = New System.Drawing.Point(16, 178)
		Me.ButtonAddSecurityGroup.Name = "ButtonAddSecurityGroup"
		Me.ButtonAddSecurityGroup.Size = New System.Drawing.Size(200, 24)
		Me.ButtonAddSecurityGroup.TabIndex = 123
		Me.ButtonAddSecurityGroup.Text = "AddSecurityGroup"
		'
		'ComboBoxNetworkNodes
		'
		Me.ComboBoxNetworkNodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxNetworkNodes.Items.AddRange(New Object() {"localhost"})
		Me.ComboBoxNetworkNodes.Location = New System.Drawing.Point(224, 42)
		Me.ComboBoxNetworkNodes.MaxDropDownItems = 20
		Me.ComboBoxNetworkNodes.Name = "ComboBoxNetworkNodes"
		Me.ComboBoxNetworkNodes.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxNetworkNodes.TabIndex = 118
		'
		'ButtonGetNetworkNodes
		'
		Me.ButtonGetNetworkNodes.Location = New System.Drawing.Point(16, 42)
		Me.ButtonGetNetworkNodes.Name = "ButtonGetNetworkNodes"
		Me.ButtonGetNetworkNodes.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetNetworkNodes.TabIndex = 117
		Me.ButtonGetNetworkNodes.Text = "GetNetworkNodes"
		'
		'TextBoxNetworkNode
		'
		Me.TextBoxNetworkNode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxNetworkNode.Location = New System.Drawing.Point(224, 74)
		Me.TextBoxNetworkNode.Name = "TextBoxNetworkNode"
		Me.TextBoxNetworkNode.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxNetworkNode.TabIndex = 119
		Me.TextBoxNetworkNode.Text = "localhost"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(80, 74)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(128, 24)
		Me.Label2.TabIndex = 136
		Me.Label2.Text = "Network Node"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LabelSetSecurityUser_Parameter_ValueResult
		'
		Me.LabelSetSecurityUser_Parameter_ValueResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelSetSecurityUser_Parameter_ValueResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelSetSecurityUser_Parameter_ValueResult.Location = New System.Drawing.Point(224, 710)
		Me.LabelSetSecurityUser_Parameter_ValueResult.Name = "LabelSetSecurityUser_Parameter_ValueResult"
		Me.LabelSetSecurityUser_Parameter_ValueResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelSetSecurityUser_Parameter_ValueResult.TabIndex = 165
		Me.LabelSetSecurityUser_Parameter_ValueResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ButtonSetSecurityUser_Parameter_Value
		'
		Me.ButtonSetSecurityUser_Parameter_Value.Location = New System.Drawing.Point(16, 710)
		Me.ButtonSetSecurityUser_Parameter_Value.Name = "ButtonSetSecurityUser_Parameter_Value"
		Me.ButtonSetSecurityUser_Parameter_Value.Size = New System.Drawing.Size(200, 24)
		Me.ButtonSetSecurityUser_Parameter_Value.TabIndex = 158
		Me.ButtonSetSecurityUser_Parameter_Value.Text = "SetSecurityUser_Parameter_Value"
		'
		'LabelUserValueToSet
		'
		Me.LabelUserValueToSet.Location = New System.Drawing.Point(80, 686)
		Me.LabelUserValueToSet.Name = "LabelUserValueToSet"
		Me.LabelUserValueToSet.Size = New System.Drawing.Size(128, 24)
		Me.LabelUserValueToSet.TabIndex = 164
		Me.LabelUserValueToSet.Text = "Value To Set"
		Me.LabelUserValueToSet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxUserValueToSet
		'
		Me.TextBoxUserValueToSet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxUserValueToSet.Location = New System.Drawing.Point(224, 686)
		Me.TextBoxUserValueToSet.Name = "TextBoxUserValueToSet"
		Me.TextBoxUserValueToSet.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxUserValueToSet.TabIndex = 157
		'
		'ComboBoxGetSecurityUser_Parameter_Values
		'
		Me.ComboBoxGetSecurityUser_Parameter_Values.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxGetSecurityUser_Parameter_Values.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxGetSecurityUser_Parameter_Values.Location = New System.Drawing.Point(224, 654)
		Me.ComboBoxGetSecurityUser_Parameter_Values.MaxDropDownItems = 20
		Me.ComboBoxGetSecurityUser_Parameter_Values.Name = "ComboBoxGetSecurityUser_Parameter_Values"
		Me.ComboBoxGetSecurityUser_Parameter_Values.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxGetSecurityUser_Parameter_Values.TabIndex = 156
		Me.ComboBoxGetSecurityUser_Parameter_Values.TabStop = false
		'
		'ButtonGetSecurityUser_Parameter_Values
		'
		Me.ButtonGetSecurityUser_Parameter_Values.Location = New System.Drawing.Point(16, 654)
		Me.ButtonGetSecurityUser_Parameter_Values.Name = "ButtonGetSecurityUser_Parameter_Values"
		Me.ButtonGetSecurityUser_Parameter_Values.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurityUser_Parameter_Values.TabIndex = 155
		Me.ButtonGetSecurityUser_Parameter_Values.Text = "GetSecurityUser_Parameter_Values"
		'
		'LabelGetSecurityUser_Parameter_ValueResult
		'
		Me.LabelGetSecurityUser_Parameter_ValueResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelGetSecurityUser_Parameter_ValueResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelGetSecurityUser_Parameter_ValueResult.Location = New System.Drawing.Point(224, 622)
		Me.LabelGetSecurityUser_Parameter_ValueResult.Name = "LabelGetSecurityUser_Parameter_ValueResult"
		Me.LabelGetSecurityUser_Parameter_ValueResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelGetSecurityUser_Parameter_ValueResult.TabIndex = 163
		Me.LabelGetSecurityUser_Parameter_ValueResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ButtonGetSecurityUser_Parameter_Value
		'
		Me.ButtonGetSecurityUser_Parameter_Value.Location = New System.Drawing.Point(16, 622)
		Me.ButtonGetSecurityUser_Parameter_Value.Name = "ButtonGetSecurityUser_Parameter_Value"
		Me.ButtonGetSecurityUser_Parameter_Value.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurityUser_Parameter_Value.TabIndex = 154
		Me.ButtonGetSecurityUser_Parameter_Value.Text = "GetSecurityUser_Parameter_Value"
		'
		'LabelUserParameter
		'
		Me.LabelUserParameter.Location = New System.Drawing.Point(80, 590)
		Me.LabelUserParameter.Name = "LabelUserParameter"
		Me.LabelUserParameter.Size = New System.Drawing.Size(128, 24)
		Me.LabelUserParameter.TabIndex = 162
		Me.LabelUserParameter.Text = "Parameter"
		Me.LabelUserParameter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxUserParameter
		'
		Me.TextBoxUserParameter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxUserParameter.Location = New System.Drawing.Point(224, 590)
		Me.TextBoxUserParameter.Name = "TextBoxUserParameter"
		Me.TextBoxUserParameter.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxUserParameter.TabIndex = 153
		Me.TextBoxUserParameter.Text = "UserName"
		'
		'ComboBoxGetSecurityUserParameterStrings
		'
		Me.ComboBoxGetSecurityUserParameterStrings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxGetSecurityUserParameterStrings.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxGetSecurityUserParameterStrings.Location = New System.Drawing.Point(224, 566)
		Me.ComboBoxGetSecurityUserParameterStrings.MaxDropDownItems = 20
		Me.ComboBoxGetSecurityUserParameterStrings.Name = "ComboBoxGetSecurityUserParameterStrings"
		Me.ComboBoxGetSecurityUserParameterStrings.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxGetSecurityUserParameterStrings.TabIndex = 152
		Me.ComboBoxGetSecurityUserParameterStrings.TabStop = false
		'
		'ButtonGetSecurityUserParameterStrings
		'
		Me.ButtonGetSecurityUserParameterStrings.Location = New System.Drawing.Point(16, 566)
		Me.ButtonGetSecurityUserParameterStrings.Name = "ButtonGetSecurityUserParameterStrings"
		Me.ButtonGetSecurityUserParameterStrings.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurityUserParameterStrings.TabIndex = 151
		Me.ButtonGetSecurityUserParameterStrings.Text = "GetSecurityUserParameterStrings"
		'
		'ComboBoxGetSecurityUserNames
		'
		Me.ComboBoxGetSecurityUserNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.ComboBoxGetSecurityUserNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxGetSecurityUserNames.Location = New System.Drawing.Point(224, 438)
		Me.ComboBoxGetSecurityUserNames.MaxDropDownItems = 20
		Me.ComboBoxGetSecurityUserNames.Name = "ComboBoxGetSecurityUserNames"
		Me.ComboBoxGetSecurityUserNames.Size = New System.Drawing.Size(521, 21)
		Me.ComboBoxGetSecurityUserNames.TabIndex = 147
		Me.ComboBoxGetSecurityUserNames.TabStop = false
		'
		'ButtonGetSecurityUserNames
		'
		Me.ButtonGetSecurityUserNames.Location = New System.Drawing.Point(16, 438)
		Me.ButtonGetSecurityUserNames.Name = "ButtonGetSecurityUserNames"
		Me.ButtonGetSecurityUserNames.Size = New System.Drawing.Size(200, 24)
		Me.ButtonGetSecurityUserNames.TabIndex = 146
		Me.ButtonGetSecurityUserNames.Text = "GetSecurityUserNames"
		'
		'LabelRemoveSecurityUserResult
		'
		Me.LabelRemoveSecurityUserResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelRemoveSecurityUserResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelRemoveSecurityUserResult.Location = New System.Drawing.Point(224, 534)
		Me.LabelRemoveSecurityUserResult.Name = "LabelRemoveSecurityUserResult"
		Me.LabelRemoveSecurityUserResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelRemoveSecurityUserResult.TabIndex = 161
		Me.LabelRemoveSecurityUserResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ButtonRemoveSecurityUser
		'
		Me.ButtonRemoveSecurityUser.Location = New System.Drawing.Point(16, 534)
		Me.ButtonRemoveSecurityUser.Name = "ButtonRemoveSecurityUser"
		Me.ButtonRemoveSecurityUser.Size = New System.Drawing.Size(200, 24)
		Me.ButtonRemoveSecurityUser.TabIndex = 150
		Me.ButtonRemoveSecurityUser.Text = "RemoveSecurityUser"
		'
		'LabelAddSecurityUserResult
		'
		Me.LabelAddSecurityUserResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.LabelAddSecurityUserResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LabelAddSecurityUserResult.Location = New System.Drawing.Point(224, 502)
		Me.LabelAddSecurityUserResult.Name = "LabelAddSecurityUserResult"
		Me.LabelAddSecurityUserResult.Size = New System.Drawing.Size(521, 24)
		Me.LabelAddSecurityUserResult.TabIndex = 160
		Me.LabelAddSecurityUserResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'LabelSecurityUser
		'
		Me.LabelSecurityUser.Location = New System.Drawing.Point(80, 470)
		Me.LabelSecurityUser.Name = "LabelSecurityUser"
		Me.LabelSecurityUser.Size = New System.Drawing.Size(128, 24)
		Me.LabelSecurityUser.TabIndex = 159
		Me.LabelSecurityUser.Text = "Security User"
		Me.LabelSecurityUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextBoxSecurityUserName
		'
		Me.TextBoxSecurityUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TextBoxSecurityUserName.Location = New System.Drawing.Point(224, 470)
		Me.TextBoxSecurityUserName.Name = "TextBoxSecurityUserName"
		Me.TextBoxSecurityUserName.Size = New System.Drawing.Size(521, 20)
		Me.TextBoxSecurityUserName.TabIndex = 148
		Me.TextBoxSecurityUserName.Text = "NewUser"
		'
		'ButtonAddSecurityUser
		'
		Me.ButtonAddSecurityUser.Location = New System.Drawing.Point(16, 502)
		Me.ButtonAddSecurityUser.Name = "ButtonAddSecurityUser"
		Me.ButtonAddSecurityUser.Size = New System.Drawing.Size(200, 24)
		Me.ButtonAddSecurityUser.TabIndex = 149
		Me.ButtonAddSecurityUser.Text = "AddSecurityUser"
		'
		'FormConfigureSecurity
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
		Me.AutoScroll = true
		Me.ClientSize = New System.Drawing.Size(792, 566)
		Me.Controls.Add(Me.LabelSetSecurityUser_Parameter_ValueResult)
		Me.Controls.Add(Me.ButtonSetSecurityUser_Parameter_Value)
		Me.Controls.Add(Me.LabelUserValueToSet)
		Me.Controls.Add(Me.TextBoxUserValueToSet)
		Me.Controls.Add(Me.ComboBoxGetSecurityUser_Parameter_Values)
		Me.Controls.Add(Me.ButtonGetSecurityUser_Parameter_Values)
		Me.Controls.Add(Me.LabelGetSecurityUser_Parameter_ValueResult)
		Me.Controls.Add(Me.ButtonGetSecurityUser_Parameter_Value)
		Me.Controls.Add(Me.LabelUserParameter)
		Me.Controls.Add(Me.TextBoxUserParameter)
		Me.Controls.Add(Me.ComboBoxGetSecurityUserParameterStrings)
		Me.Controls.Add(Me.ButtonGetSecurityUserParameterStrings)
		Me.Controls.Add(Me.ComboBoxGetSecurityUserNames)
		Me.Controls.Add(Me.ButtonGetSecurityUserNames)
		Me.Controls.Add(Me.LabelRemoveSecurityUserResult)
		Me.Controls.Add(Me.ButtonRemoveSecurityUser)
		Me.Controls.Add(Me.LabelAddSecurityUserResult)
		Me.Controls.Add(Me.LabelSecurityUser)
		Me.Controls.Add(Me.TextBoxSecurityUserName)
		Me.Controls.Add(Me.ButtonAddSecurityUser)
		Me.Controls.Add(Me.PictureBoxOPCSystemsComponent)
		Me.Controls.Add(Me.ButtonLoadSecurityConfiguration)
		Me.Controls.Add(Me.ButtonSaveSecurityConfiguration)
		Me.Controls.Add(Me.LabelFilePath)
		Me.Controls.Add(Me.TextBoxFilePath)
		Me.Controls.Add(Me.LabelSetSecurity_Parameter_ValueResult)
		Me.Controls.Add(Me.ButtonSetSecurity_Parameter_Value)
		Me.Controls.Add(Me.LabelValueToSet)
		Me.Controls.Add(Me.TextBoxValueToSet)
		Me.Controls.Add(Me.ComboBoxGetSecurity_Parameter_Values)
		Me.Controls.Add(Me.ButtonGetSecurity_Parameter_Values)
		Me.Controls.Add(Me.LabelGetSecurity_Parameter_ValueResult)
		Me.Controls.Add(Me.ButtonGetSecurity_Parameter_Value)
		Me.Controls.Add(Me.LabelParameter)
		Me.Controls.Add(Me.TextBoxParameter)
		Me.Controls.Add(Me.ComboBoxGetSecurityParameterStrings)
		Me.Controls.Add(Me.ButtonGetSecurityParameterStrings)
		Me.Controls.Add(Me.ComboBoxGetSecurityGroupNames)
		Me.Controls.Add(Me.ButtonGetSecurityGroupNames)
		Me.Controls.Add(Me.LabelRemoveSecurityGroupResult)
		Me.Controls.Add(Me.ButtonRemoveSecurityGroup)
		Me.Controls.Add(Me.LabelAddSecurityGroupResult)
		Me.Controls.Add(Me.LabelSecurityGroup)
		Me.Controls.Add(Me.TextBoxSecurityGroup)
		Me.Controls.Add(Me.ButtonAddSecurityGroup)
		Me.Controls.Add(Me.ComboBoxNetworkNodes)
		Me.Controls.Add(Me.ButtonGetNetworkNodes)
		Me.Controls.Add(Me.TextBoxNetworkNode)
		Me.Controls.Add(Me.Label2)
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.Name = "FormConfigureSecurity"
		Me.Text = "Configure Security"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
    Friend WithEvents PictureBoxOPCSystemsComponent As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonLoadSecurityConfiguration As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveSecurityConfiguration As System.Windows.Forms.Button
    Friend WithEvents LabelFilePath As System.Windows.Forms.Label
    Friend WithEvents TextBoxFilePath As System.Windows.Forms.TextBox
    Friend WithEvents LabelSetSecurity_Parameter_ValueResult As System.Windows.Forms.Label
    Friend WithEvents ButtonSetSecurity_Parameter_Value As System.Windows.Forms.Button
    Friend WithEvents LabelValueToSet As System.Windows.Forms.Label
    Friend WithEvents TextBoxValueToSet As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGetSecurity_Parameter_Values As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetSecurity_Parameter_Values As System.Windows.Forms.Button
    Friend WithEvents LabelGetSecurity_Parameter_ValueResult As System.Windows.Forms.Label
    Friend WithEvents ButtonGetSecurity_Parameter_Value As System.Windows.Forms.Button
    Friend WithEvents LabelParameter As System.Windows.Forms.Label
    Friend WithEvents TextBoxParameter As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGetSecurityParameterStrings As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetSecurityParameterStrings As System.Windows.Forms.Button
    Friend WithEvents ComboBoxGetSecurityGroupNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetSecurityGroupNames As System.Windows.Forms.Button
    Friend WithEvents LabelRemoveSecurityGroupResult As System.Windows.Forms.Label
    Friend WithEvents ButtonRemoveSecurityGroup As System.Windows.Forms.Button
    Friend WithEvents LabelAddSecurityGroupResult As System.Windows.Forms.Label
    Friend WithEvents LabelSecurityGroup As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecurityGroup As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAddSecurityGroup As System.Windows.Forms.Button
    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelSetSecurityUser_Parameter_ValueResult As System.Windows.Forms.Label
    Friend WithEvents ButtonSetSecurityUser_Parameter_Value As System.Windows.Forms.Button
    Friend WithEvents LabelUserValueToSet As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserValueToSet As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGetSecurityUser_Parameter_Values As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetSecurityUser_Parameter_Values As System.Windows.Forms.Button
    Friend WithEvents LabelGetSecurityUser_Parameter_ValueResult As System.Windows.Forms.Label
    Friend WithEvents ButtonGetSecurityUser_Parameter_Value As System.Windows.Forms.Button
    Friend WithEvents LabelUserParameter As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserParameter As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGetSecurityUserParameterStrings As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetSecurityUserParameterStrings As System.Windows.Forms.Button
    Friend WithEvents ComboBoxGetSecurityUserNames As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetSecurityUserNames As System.Windows.Forms.Button
    Friend WithEvents LabelRemoveSecurityUserResult As System.Windows.Forms.Label
    Friend WithEvents ButtonRemoveSecurityUser As System.Windows.Forms.Button
    Friend WithEvents LabelAddSecurityUserResult As System.Windows.Forms.Label
    Friend WithEvents LabelSecurityUser As System.Windows.Forms.Label
    Friend WithEvents TextBoxSecurityUserName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAddSecurityUser As System.Windows.Forms.Button
End Class
