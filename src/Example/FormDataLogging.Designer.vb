<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDataLogging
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDataLogging))
        Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox()
        Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button()
        Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox()
        Me.LabelNetworkNode = New System.Windows.Forms.Label()
        Me.LabelStep1 = New System.Windows.Forms.Label()
        Me.LabelTagCSVImportResult = New System.Windows.Forms.Label()
        Me.LabelSetupDataLoggingResult = New System.Windows.Forms.Label()
        Me.LabelStep2 = New System.Windows.Forms.Label()
        Me.LabelProvider = New System.Windows.Forms.Label()
        Me.ComboBoxProvider = New System.Windows.Forms.ComboBox()
        Me.CheckBoxLogToDB = New System.Windows.Forms.CheckBox()
        Me.LabelDBServer = New System.Windows.Forms.Label()
        Me.TextBoxDBServer = New System.Windows.Forms.TextBox()
        Me.TextBoxDatabase = New System.Windows.Forms.TextBox()
        Me.LabelDatabase = New System.Windows.Forms.Label()
        Me.TextBoxTable = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxUseWindowsAuthentication = New System.Windows.Forms.CheckBox()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.LabelPassword = New System.Windows.Forms.Label()
        Me.TextBoxUserName = New System.Windows.Forms.TextBox()
        Me.LabelUserName = New System.Windows.Forms.Label()
        Me.TextBoxCSVPath = New System.Windows.Forms.TextBox()
        Me.LabelCSVDirectory = New System.Windows.Forms.Label()
        Me.CheckBoxLogToCSV = New System.Windows.Forms.CheckBox()
        Me.TextBoxCSVFile = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelStep3 = New System.Windows.Forms.Label()
        Me.OpcControlsData1 = New OPCControls.OPCControlsData(Me.components)
        Me.ButtonViewVideo = New System.Windows.Forms.Button()
        Me.ButtonAddValues = New System.Windows.Forms.Button()
        Me.ButtonSetupDataLogging = New System.Windows.Forms.Button()
        Me.ButtonAddTags = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxNetworkNodes
        '
        Me.ComboBoxNetworkNodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNetworkNodes.Items.AddRange(New Object() {"localhost"})
        Me.ComboBoxNetworkNodes.Location = New System.Drawing.Point(158, 8)
        Me.ComboBoxNetworkNodes.MaxDropDownItems = 20
        Me.ComboBoxNetworkNodes.Name = "ComboBoxNetworkNodes"
        Me.ComboBoxNetworkNodes.Size = New System.Drawing.Size(621, 21)
        Me.ComboBoxNetworkNodes.TabIndex = 1
        '
        'ButtonGetNetworkNodes
        '
        Me.ButtonGetNetworkNodes.Location = New System.Drawing.Point(19, 6)
        Me.ButtonGetNetworkNodes.Name = "ButtonGetNetworkNodes"
        Me.ButtonGetNetworkNodes.Size = New System.Drawing.Size(133, 24)
        Me.ButtonGetNetworkNodes.TabIndex = 0
        Me.ButtonGetNetworkNodes.Text = "GetNetworkNodes"
        '
        'TextBoxNetworkNode
        '
        Me.TextBoxNetworkNode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNetworkNode.Location = New System.Drawing.Point(158, 40)
        Me.TextBoxNetworkNode.Name = "TextBoxNetworkNode"
        Me.TextBoxNetworkNode.Size = New System.Drawing.Size(621, 20)
        Me.TextBoxNetworkNode.TabIndex = 2
        Me.TextBoxNetworkNode.Text = "localhost"
        '
        'LabelNetworkNode
        '
        Me.LabelNetworkNode.Location = New System.Drawing.Point(24, 38)
        Me.LabelNetworkNode.Name = "LabelNetworkNode"
        Me.LabelNetworkNode.Size = New System.Drawing.Size(128, 24)
        Me.LabelNetworkNode.TabIndex = 16
        Me.LabelNetworkNode.Text = "Network Node"
        Me.LabelNetworkNode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelStep1
        '
        Me.LabelStep1.Location = New System.Drawing.Point(5, 78)
        Me.LabelStep1.Name = "LabelStep1"
        Me.LabelStep1.Size = New System.Drawing.Size(147, 24)
        Me.LabelStep1.TabIndex = 17
        Me.LabelStep1.Text = "Step 1: Add Tags"
        Me.LabelStep1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTagCSVImportResult
        '
        Me.LabelTagCSVImportResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTagCSVImportResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTagCSVImportResult.Location = New System.Drawing.Point(364, 78)
        Me.LabelTagCSVImportResult.Name = "LabelTagCSVImportResult"
        Me.LabelTagCSVImportResult.Size = New System.Drawing.Size(415, 24)
        Me.LabelTagCSVImportResult.TabIndex = 22
        Me.LabelTagCSVImportResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSetupDataLoggingResult
        '
        Me.LabelSetupDataLoggingResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelSetupDataLoggingResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSetupDataLoggingResult.Location = New System.Drawing.Point(364, 380)
        Me.LabelSetupDataLoggingResult.Name = "LabelSetupDataLoggingResult"
        Me.LabelSetupDataLoggingResult.Size = New System.Drawing.Size(415, 24)
        Me.LabelSetupDataLoggingResult.TabIndex = 25
        Me.LabelSetupDataLoggingResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelStep2
        '
        Me.LabelStep2.Location = New System.Drawing.Point(5, 127)
        Me.LabelStep2.Name = "LabelStep2"
        Me.LabelStep2.Size = New System.Drawing.Size(147, 24)
        Me.LabelStep2.TabIndex = 23
        Me.LabelStep2.Text = "Step 2: Setup Data Logging"
        Me.LabelStep2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelProvider
        '
        Me.LabelProvider.Location = New System.Drawing.Point(273, 127)
        Me.LabelProvider.Name = "LabelProvider"
        Me.LabelProvider.Size = New System.Drawing.Size(85, 24)
        Me.LabelProvider.TabIndex = 26
        Me.LabelProvider.Text = "Provider:"
        Me.LabelProvider.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxProvider
        '
        Me.ComboBoxProvider.Items.AddRange(New Object() {"SQLServer", "Oracle", "Access", "mySQL"})
        Me.ComboBoxProvider.Location = New System.Drawing.Point(364, 129)
        Me.ComboBoxProvider.MaxDropDownItems = 5
        Me.ComboBoxProvider.Name = "ComboBoxProvider"
        Me.ComboBoxProvider.Size = New System.Drawing.Size(213, 21)
        Me.ComboBoxProvider.TabIndex = 27
        '
        'CheckBoxLogToDB
        '
        Me.CheckBoxLogToDB.AutoSize = True
        Me.CheckBoxLogToDB.Checked = True
        Me.CheckBoxLogToDB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLogToDB.Location = New System.Drawing.Point(158, 131)
        Me.CheckBoxLogToDB.Name = "CheckBoxLogToDB"
        Me.CheckBoxLogToDB.Size = New System.Drawing.Size(109, 17)
        Me.CheckBoxLogToDB.TabIndex = 4
        Me.CheckBoxLogToDB.Text = "Log To Database"
        Me.CheckBoxLogToDB.UseVisualStyleBackColor = True
        '
        'LabelDBServer
        '
        Me.LabelDBServer.Location = New System.Drawing.Point(273, 151)
        Me.LabelDBServer.Name = "LabelDBServer"
        Me.LabelDBServer.Size = New System.Drawing.Size(85, 24)
        Me.LabelDBServer.TabIndex = 29
        Me.LabelDBServer.Text = "Server:"
        Me.LabelDBServer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxDBServer
        '
        Me.TextBoxDBServer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDBServer.Location = New System.Drawing.Point(364, 153)
        Me.TextBoxDBServer.Name = "TextBoxDBServer"
        Me.TextBoxDBServer.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxDBServer.TabIndex = 6
        '
        'TextBoxDatabase
        '
        Me.TextBoxDatabase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDatabase.Location = New System.Drawing.Point(364, 176)
        Me.TextBoxDatabase.Name = "TextBoxDatabase"
        Me.TextBoxDatabase.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxDatabase.TabIndex = 7
        Me.TextBoxDatabase.Text = "DataLogExample"
        '
        'LabelDatabase
        '
        Me.LabelDatabase.Location = New System.Drawing.Point(273, 174)
        Me.LabelDatabase.Name = "LabelDatabase"
        Me.LabelDatabase.Size = New System.Drawing.Size(85, 24)
        Me.LabelDatabase.TabIndex = 33
        Me.LabelDatabase.Text = "Database:"
        Me.LabelDatabase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTable
        '
        Me.TextBoxTable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTable.Location = New System.Drawing.Point(364, 199)
        Me.TextBoxTable.Name = "TextBoxTable"
        Me.TextBoxTable.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxTable.TabIndex = 8
        Me.TextBoxTable.Text = "HighSpeed"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(273, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 24)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Table:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBoxUseWindowsAuthentication
        '
        Me.CheckBoxUseWindowsAuthentication.AutoSize = True
        Me.CheckBoxUseWindowsAuthentication.Checked = True
        Me.CheckBoxUseWindowsAuthentication.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxUseWindowsAuthentication.Location = New System.Drawing.Point(364, 225)
        Me.CheckBoxUseWindowsAuthentication.Name = "CheckBoxUseWindowsAuthentication"
        Me.CheckBoxUseWindowsAuthentication.Size = New System.Drawing.Size(163, 17)
        Me.CheckBoxUseWindowsAuthentication.TabIndex = 9
        Me.CheckBoxUseWindowsAuthentication.Text = "Use Windows Authentication"
        Me.CheckBoxUseWindowsAuthentication.UseVisualStyleBackColor = True
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.AcceptsTab = True
        Me.TextBoxPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPassword.Enabled = False
        Me.TextBoxPassword.Location = New System.Drawing.Point(364, 268)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPassword.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxPassword.TabIndex = 11
        '
        'LabelPassword
        '
        Me.LabelPassword.Location = New System.Drawing.Point(273, 266)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(85, 24)
        Me.LabelPassword.TabIndex = 40
        Me.LabelPassword.Text = "Password:"
        Me.LabelPassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxUserName
        '
        Me.TextBoxUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxUserName.Enabled = False
        Me.TextBoxUserName.Location = New System.Drawing.Point(364, 245)
        Me.TextBoxUserName.Name = "TextBoxUserName"
        Me.TextBoxUserName.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxUserName.TabIndex = 10
        '
        'LabelUserName
        '
        Me.LabelUserName.Location = New System.Drawing.Point(273, 243)
        Me.LabelUserName.Name = "LabelUserName"
        Me.LabelUserName.Size = New System.Drawing.Size(85, 24)
        Me.LabelUserName.TabIndex = 38
        Me.LabelUserName.Text = "UserName:"
        Me.LabelUserName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxCSVPath
        '
        Me.TextBoxCSVPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCSVPath.Location = New System.Drawing.Point(364, 324)
        Me.TextBoxCSVPath.Name = "TextBoxCSVPath"
        Me.TextBoxCSVPath.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxCSVPath.TabIndex = 13
        Me.TextBoxCSVPath.Text = "C:\DataLogExample\"
        '
        'LabelCSVDirectory
        '
        Me.LabelCSVDirectory.Location = New System.Drawing.Point(273, 322)
        Me.LabelCSVDirectory.Name = "LabelCSVDirectory"
        Me.LabelCSVDirectory.Size = New System.Drawing.Size(85, 24)
        Me.LabelCSVDirectory.TabIndex = 43
        Me.LabelCSVDirectory.Text = "Directory:"
        Me.LabelCSVDirectory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBoxLogToCSV
        '
        Me.CheckBoxLogToCSV.AutoSize = True
        Me.CheckBoxLogToCSV.Checked = True
        Me.CheckBoxLogToCSV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLogToCSV.Location = New System.Drawing.Point(158, 302)
        Me.CheckBoxLogToCSV.Name = "CheckBoxLogToCSV"
        Me.CheckBoxLogToCSV.Size = New System.Drawing.Size(84, 17)
        Me.CheckBoxLogToCSV.TabIndex = 12
        Me.CheckBoxLogToCSV.Text = "Log To CSV"
        Me.CheckBoxLogToCSV.UseVisualStyleBackColor = True
        '
        'TextBoxCSVFile
        '
        Me.TextBoxCSVFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCSVFile.Location = New System.Drawing.Point(364, 349)
        Me.TextBoxCSVFile.Name = "TextBoxCSVFile"
        Me.TextBoxCSVFile.Size = New System.Drawing.Size(415, 20)
        Me.TextBoxCSVFile.TabIndex = 14
        Me.TextBoxCSVFile.Text = "HighSpeed"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(273, 347)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 24)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "File:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelStep3
        '
        Me.LabelStep3.Location = New System.Drawing.Point(5, 437)
        Me.LabelStep3.Name = "LabelStep3"
        Me.LabelStep3.Size = New System.Drawing.Size(147, 24)
        Me.LabelStep3.TabIndex = 47
        Me.LabelStep3.Text = "Step 3: Add Values"
        Me.LabelStep3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonViewVideo
        '
        Me.ButtonViewVideo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonViewVideo.Image = Global.Example.Properties.Resources.play
        Me.ButtonViewVideo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonViewVideo.Location = New System.Drawing.Point(579, 490)
        Me.ButtonViewVideo.Name = "ButtonViewVideo"
        Me.ButtonViewVideo.Size = New System.Drawing.Size(200, 64)
        Me.ButtonViewVideo.TabIndex = 48
        Me.ButtonViewVideo.Text = "View Video"
        '
        'ButtonAddValues
        '
        Me.ButtonAddValues.Image = Global.Example.Properties.Resources.db_download
        Me.ButtonAddValues.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAddValues.Location = New System.Drawing.Point(158, 437)
        Me.ButtonAddValues.Name = "ButtonAddValues"
        Me.ButtonAddValues.Size = New System.Drawing.Size(200, 24)
        Me.ButtonAddValues.TabIndex = 16
        Me.ButtonAddValues.Text = "Add Values"
        '
        'ButtonSetupDataLogging
        '
        Me.ButtonSetupDataLogging.Image = Global.Example.Properties.Resources.DB
        Me.ButtonSetupDataLogging.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSetupDataLogging.Location = New System.Drawing.Point(158, 380)
        Me.ButtonSetupDataLogging.Name = "ButtonSetupDataLogging"
        Me.ButtonSetupDataLogging.Size = New System.Drawing.Size(200, 24)
        Me.ButtonSetupDataLogging.TabIndex = 15
        Me.ButtonSetupDataLogging.Text = "Setup Data Logging"
        '
        'ButtonAddTags
        '
        Me.ButtonAddTags.Image = Global.Example.Properties.Resources.folder
        Me.ButtonAddTags.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAddTags.Location = New System.Drawing.Point(158, 78)
        Me.ButtonAddTags.Name = "ButtonAddTags"
        Me.ButtonAddTags.Size = New System.Drawing.Size(200, 24)
        Me.ButtonAddTags.TabIndex = 3
        Me.ButtonAddTags.Text = "Add Tags"
        '
        'FormDataLogging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ButtonViewVideo)
        Me.Controls.Add(Me.ButtonAddValues)
        Me.Controls.Add(Me.LabelStep3)
        Me.Controls.Add(Me.TextBoxCSVFile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxCSVPath)
        Me.Controls.Add(Me.LabelCSVDirectory)
        Me.Controls.Add(Me.CheckBoxLogToCSV)
        Me.Controls.Add(Me.TextBoxPassword)
        Me.Controls.Add(Me.LabelPassword)
        Me.Controls.Add(Me.TextBoxUserName)
        Me.Controls.Add(Me.LabelUserName)
        Me.Controls.Add(Me.CheckBoxUseWindowsAuthentication)
        Me.Controls.Add(Me.TextBoxTable)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxDatabase)
        Me.Controls.Add(Me.LabelDatabase)
        Me.Controls.Add(Me.TextBoxDBServer)
        Me.Controls.Add(Me.LabelDBServer)
        Me.Controls.Add(Me.CheckBoxLogToDB)
        Me.Controls.Add(Me.ComboBoxProvider)
        Me.Controls.Add(Me.LabelProvider)
        Me.Controls.Add(Me.LabelSetupDataLoggingResult)
        Me.Controls.Add(Me.ButtonSetupDataLogging)
        Me.Controls.Add(Me.LabelStep2)
        Me.Controls.Add(Me.LabelTagCSVImportResult)
        Me.Controls.Add(Me.ButtonAddTags)
        Me.Controls.Add(Me.LabelStep1)
        Me.Controls.Add(Me.ComboBoxNetworkNodes)
        Me.Controls.Add(Me.ButtonGetNetworkNodes)
        Me.Controls.Add(Me.TextBoxNetworkNode)
        Me.Controls.Add(Me.LabelNetworkNode)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDataLogging"
        Me.Text = "Data Logging"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents LabelNetworkNode As System.Windows.Forms.Label
    Friend WithEvents LabelStep1 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddTags As System.Windows.Forms.Button
    Friend WithEvents LabelTagCSVImportResult As System.Windows.Forms.Label
    Friend WithEvents LabelSetupDataLoggingResult As System.Windows.Forms.Label
    Friend WithEvents ButtonSetupDataLogging As System.Windows.Forms.Button
    Friend WithEvents LabelStep2 As System.Windows.Forms.Label
    Friend WithEvents LabelProvider As System.Windows.Forms.Label
    Friend WithEvents ComboBoxProvider As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxLogToDB As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDBServer As System.Windows.Forms.Label
    Friend WithEvents TextBoxDBServer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDatabase As System.Windows.Forms.TextBox
    Friend WithEvents LabelDatabase As System.Windows.Forms.Label
    Friend WithEvents TextBoxTable As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxUseWindowsAuthentication As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents LabelPassword As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserName As System.Windows.Forms.TextBox
    Friend WithEvents LabelUserName As System.Windows.Forms.Label
    Friend WithEvents TextBoxCSVPath As System.Windows.Forms.TextBox
    Friend WithEvents LabelCSVDirectory As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLogToCSV As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCSVFile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddValues As System.Windows.Forms.Button
    Friend WithEvents LabelStep3 As System.Windows.Forms.Label
    Friend WithEvents OpcControlsData1 As OPCControls.OPCControlsData
    Friend WithEvents ButtonViewVideo As System.Windows.Forms.Button
End Class
