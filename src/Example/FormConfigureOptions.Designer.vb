<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigureOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigureOptions))
        Me.ComboBoxNetworkNodes = New System.Windows.Forms.ComboBox
        Me.ButtonGetNetworkNodes = New System.Windows.Forms.Button
        Me.TextBoxNetworkNode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBoxOPCSystemsComponent = New System.Windows.Forms.PictureBox
        Me.ButtonLoadOptions = New System.Windows.Forms.Button
        Me.ButtonSaveOptions = New System.Windows.Forms.Button
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBoxNetworkNodes
        '
        Me.ComboBoxNetworkNodes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxNetworkNodes.Items.AddRange(New Object() {"localhost"})
        Me.ComboBoxNetworkNodes.Location = New System.Drawing.Point(148, 39)
        Me.ComboBoxNetworkNodes.MaxDropDownItems = 20
        Me.ComboBoxNetworkNodes.Name = "ComboBoxNetworkNodes"
        Me.ComboBoxNetworkNodes.Size = New System.Drawing.Size(955, 21)
        Me.ComboBoxNetworkNodes.TabIndex = 1
        '
        'ButtonGetNetworkNodes
        '
        Me.ButtonGetNetworkNodes.Location = New System.Drawing.Point(12, 39)
        Me.ButtonGetNetworkNodes.Name = "ButtonGetNetworkNodes"
        Me.ButtonGetNetworkNodes.Size = New System.Drawing.Size(128, 24)
        Me.ButtonGetNetworkNodes.TabIndex = 0
        Me.ButtonGetNetworkNodes.Text = "GetNetworkNodes"
        '
        'TextBoxNetworkNode
        '
        Me.TextBoxNetworkNode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNetworkNode.Location = New System.Drawing.Point(148, 66)
        Me.TextBoxNetworkNode.Name = "TextBoxNetworkNode"
        Me.TextBoxNetworkNode.Size = New System.Drawing.Size(955, 20)
        Me.TextBoxNetworkNode.TabIndex = 2
        Me.TextBoxNetworkNode.Text = "localhost"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(36, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Network Node"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxOPCSystemsComponent
        '
        Me.PictureBoxOPCSystemsComponent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxOPCSystemsComponent.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBoxOPCSystemsComponent.Image = CType(resources.GetObject("PictureBoxOPCSystemsComponent.Image"), System.Drawing.Image)
        Me.PictureBoxOPCSystemsComponent.Location = New System.Drawing.Point(1063, 3)
        Me.PictureBoxOPCSystemsComponent.Name = "PictureBoxOPCSystemsComponent"
        Me.PictureBoxOPCSystemsComponent.Size = New System.Drawing.Size(40, 32)
        Me.PictureBoxOPCSystemsComponent.TabIndex = 116
        Me.PictureBoxOPCSystemsComponent.TabStop = False
        '
        'ButtonLoadOptions
        '
        Me.ButtonLoadOptions.Image = CType(Global.Example.Properties.Resources.open_16, System.Drawing.Image)
        Me.ButtonLoadOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonLoadOptions.Location = New System.Drawing.Point(148, 94)
        Me.ButtonLoadOptions.Name = "ButtonLoadOptions"
        Me.ButtonLoadOptions.Size = New System.Drawing.Size(128, 24)
        Me.ButtonLoadOptions.TabIndex = 46
        Me.ButtonLoadOptions.Text = "Load Options"
        '
        'ButtonSaveOptions
        '
        Me.ButtonSaveOptions.Image = CType(Global.Example.Properties.Resources.save_alt, System.Drawing.Image)
        Me.ButtonSaveOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSaveOptions.Location = New System.Drawing.Point(14, 94)
        Me.ButtonSaveOptions.Name = "ButtonSaveOptions"
        Me.ButtonSaveOptions.Size = New System.Drawing.Size(128, 24)
        Me.ButtonSaveOptions.TabIndex = 45
        Me.ButtonSaveOptions.Text = "Save Options"
        '
        'FormConfigureOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1149, 981)
        Me.Controls.Add(Me.PictureBoxOPCSystemsComponent)
        Me.Controls.Add(Me.ButtonLoadOptions)
        Me.Controls.Add(Me.ButtonSaveOptions)
        Me.Controls.Add(Me.ComboBoxNetworkNodes)
        Me.Controls.Add(Me.ButtonGetNetworkNodes)
        Me.Controls.Add(Me.TextBoxNetworkNode)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormConfigureOptions"
        Me.Text = "Configure Options"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxOPCSystemsComponent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxNetworkNodes As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonGetNetworkNodes As System.Windows.Forms.Button
    Friend WithEvents TextBoxNetworkNode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonSaveOptions As System.Windows.Forms.Button
    Friend WithEvents ButtonLoadOptions As System.Windows.Forms.Button
    Friend WithEvents PictureBoxOPCSystemsComponent As System.Windows.Forms.PictureBox
End Class
