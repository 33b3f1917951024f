<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigureSystemErrors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigureSystemErrors))
        Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox()
        Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button()
        Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonGetSystemErrors = New System.Windows.Forms.Button()
        Me.ComboBoxSystemType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxGroup = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxCategory = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxPreviousMessages = New System.Windows.Forms.ComboBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxNetworkNodes
        '
        Me.ComboBoxNetworkNodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNetworkNodes.Items.AddRange(New Object() {"localhost"})
        Me.ComboBoxNetworkNodes.Location = New System.Drawing.Point(220, 12)
        Me.ComboBoxNetworkNodes.MaxDropDownItems = 20
        Me.ComboBoxNetworkNodes.Name = "ComboBoxNetworkNodes"
        Me.ComboBoxNetworkNodes.Size = New System.Drawing.Size(552, 21)
        Me.ComboBoxNetworkNodes.TabIndex = 44
        '
        'ButtonGetNetworkNodes
        '
        Me.ButtonGetNetworkNodes.Location = New System.Drawing.Point(12, 12)
        Me.ButtonGetNetworkNodes.Name = "ButtonGetNetworkNodes"
        Me.ButtonGetNetworkNodes.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetNetworkNodes.TabIndex = 43
        Me.ButtonGetNetworkNodes.Text = "GetNetworkNodes"
        '
        'TextBoxNetworkNode
        '
        Me.TextBoxNetworkNode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNetworkNode.Location = New System.Drawing.Point(220, 44)
        Me.TextBoxNetworkNode.Name = "TextBoxNetworkNode"
        Me.TextBoxNetworkNode.Size = New System.Drawing.Size(552, 20)
        Me.TextBoxNetworkNode.TabIndex = 45
        Me.TextBoxNetworkNode.Text = "localhost"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(76, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Network Node"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonGetSystemErrors
        '
        Me.ButtonGetSystemErrors.Location = New System.Drawing.Point(12, 86)
        Me.ButtonGetSystemErrors.Name = "ButtonGetSystemErrors"
        Me.ButtonGetSystemErrors.Size = New System.Drawing.Size(192, 24)
        Me.ButtonGetSystemErrors.TabIndex = 47
        Me.ButtonGetSystemErrors.Text = "GetSystemErrors"
        '
        'ComboBoxSystemType
        '
        Me.ComboBoxSystemType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxSystemType.Location = New System.Drawing.Point(117, 125)
        Me.ComboBoxSystemType.MaxDropDownItems = 20
        Me.ComboBoxSystemType.Name = "ComboBoxSystemType"
        Me.ComboBoxSystemType.Size = New System.Drawing.Size(655, 21)
        Me.ComboBoxSystemType.TabIndex = 48
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "System Type"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Group"
        '
        'ComboBoxGroup
        '
        Me.ComboBoxGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGroup.Location = New System.Drawing.Point(117, 152)
        Me.ComboBoxGroup.MaxDropDownItems = 20
        Me.ComboBoxGroup.Name = "ComboBoxGroup"
        Me.ComboBoxGroup.Size = New System.Drawing.Size(655, 21)
        Me.ComboBoxGroup.TabIndex = 50
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Category"
        '
        'ComboBoxCategory
        '
        Me.ComboBoxCategory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxCategory.Location = New System.Drawing.Point(117, 179)
        Me.ComboBoxCategory.MaxDropDownItems = 20
        Me.ComboBoxCategory.Name = "ComboBoxCategory"
        Me.ComboBoxCategory.Size = New System.Drawing.Size(655, 21)
        Me.ComboBoxCategory.TabIndex = 52
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Previous Messages"
        '
        'ComboBoxPreviousMessages
        '
        Me.ComboBoxPreviousMessages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxPreviousMessages.Items.AddRange(New Object() {"localhost"})
        Me.ComboBoxPreviousMessages.Location = New System.Drawing.Point(117, 206)
        Me.ComboBoxPreviousMessages.MaxDropDownItems = 20
        Me.ComboBoxPreviousMessages.Name = "ComboBoxPreviousMessages"
        Me.ComboBoxPreviousMessages.Size = New System.Drawing.Size(655, 21)
        Me.ComboBoxPreviousMessages.TabIndex = 54
        '
        'ButtonReset
        '
        Me.ButtonReset.Location = New System.Drawing.Point(220, 86)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(192, 24)
        Me.ButtonReset.TabIndex = 56
        Me.ButtonReset.Text = "Reset"
        '
        'FormConfigureSystemErrors
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBoxPreviousMessages)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxCategory)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxGroup)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxSystemType)
        Me.Controls.Add(Me.ButtonGetSystemErrors)
        Me.Controls.Add(Me.ComboBoxNetworkNodes)
        Me.Controls.Add(Me.ButtonGetNetworkNodes)
        Me.Controls.Add(Me.TextBoxNetworkNode)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormConfigureSystemErrors"
        Me.Text = "Configure System Errors"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonGetSystemErrors As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSystemType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPreviousMessages As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
End Class
