''' <summary>
''' Opens each demo and configuration screen as an MDI child of this window, pushes the current
''' network node into those screens, and passes the login credentials to them. Each screen has one
''' field that holds the instance most recently created for it. Each menu handler creates its screen
''' on first use, or when the cached instance no longer has this form as MdiParent. It then applies
''' the node through that screen's SetNetworkNode helper, where one exists, and brings the screen to
''' the front. A node chosen in the network node dialog goes to ModuleNetworkNode and three alias
''' components, and SetAllFormsToNetworkNode then refreshes the caption and each open screen that
''' has a helper; the helpers act only while ModuleNetworkNode.NetworkNodeChanged is True. Login and
''' log off reach the login components, the shared component in ModuleNetworkNode, and the trend and
''' alarm controls of open windows, while stored credentials let windows opened later log in as the
''' same user.
''' </summary>
Public Class FormMain

#Region " Declarations "
    ''' <summary>
    ''' Each child window field stays Nothing until its menu item is first used, and afterwards
    ''' holds the instance most recently created for that screen. The helpers, the login handlers
    ''' and the log off handler test these fields for Nothing to decide whether a window exists to
    ''' update.
    ''' </summary>
    Private frmTanks As FormTanks
    Private frmSymbols As FormSymbols
    Private frmAll As FormAll
    Private frmTrend As FormTrend
    Private frmAlarm As FormAlarm
    Private frmGauge As FormGauge
    Private frmLabels As FormLabels
    Private frmButtons As FormButtons
    Private frmTextBoxes As FormTextBoxes
    Private frmCheckBoxes As FormCheckBoxes
    Private frmRadioButtons As FormRadioButtons
    Private frmGroupBoxes As FormGroupBoxes
    Private frmPictureBoxes As FormPictureBoxes
    Private frmPanels As FormPanels
    Private frmListBoxes As FormListBoxes
    Private frmComboBoxes As FormComboBoxes
    Private frmHScrollBars As FormHScrollBars
    Private frmVScrollBars As FormVScrollBars
    Private frmTrackBars As FormTrackBars
    Private frmStatusBars As FormStatusBars
    Private frmReadValues As FormReadValues
    Private frmWriteValues As FormWriteValues
    Private frmDataLogging As FormDataLogging
    Private frmConfigureGeneral As FormConfigureGeneral
    Private frmConfigureGroups As FormConfigureGroups
    Private frmConfigureTags As FormConfigureTags
    Private frmConfigureDriverInterfaces As FormConfigureDriverInterfaces
    Private frmConfigureTrendPoints As FormConfigureTrendPoints
    Private frmConfigureDataLogging As FormConfigureDataLogging
    Private frmConfigureAlarmLogging As FormConfigureAlarmLogging
    Private frmConfigureAlarmNotification As FormConfigureAlarmNotification
    Private frmConfigureRecipes As FormConfigureRecipes
    Private frmConfigureReports As FormConfigureReports
    Private frmConfigureSecurity As FormConfigureSecurity
    Private frmConfigureCSV As FormConfigureCSV
    Private frmConfigureOPC As FormConfigureOPC
    Private frmConfigureOptions As FormConfigureOptions
    Private frmConfigureSystemErrors As FormConfigureSystemErrors

    ''' <summary>
    ''' Name of the user from the last accepted login dialog; empty means nobody is logged in. The
    ''' All, Trend and Alarm open handlers skip LogIn while it is empty, and log off resets it to
    ''' empty.
    ''' </summary>
    Private m_CurrentUserName As String = ""
    ''' <summary>
    ''' Password paired with m_CurrentUserName. It is kept so that trend and alarm controls created
    ''' after login can be logged in with the same credentials, and it is cleared together with the
    ''' name on log off.
    ''' </summary>
    Private m_CurrentPassword As String = ""

#End Region ' Declarations

#Region " Public Functions "
    ''' <summary>
    ''' Rebuilds the caption and copies ModuleNetworkNode's current node into each open window that
    ''' has a helper. Symbols, gauges and the other control demo windows have no helper and are not
    ''' touched here. The network node menu handler calls this after its dialog closes, whatever the
    ''' result.
    ''' </summary>
    Public Sub SetAllFormsToNetworkNode()
        ' An empty or Nothing node is shown as localhost, so a blank node still gives a readable
        ' caption; any other value is appended to the caption as it stands.
        If String.IsNullOrEmpty(ModuleNetworkNode.NetworkNode) Then
            Me.Text = "OPC Systems.NET Example Connected to localhost"
        Else
            Me.Text = "OPC Systems.NET Example Connected to " + ModuleNetworkNode.NetworkNode
        End If

        ' The data logging window's helper is also called when that window is opened from its
        ' menu item.
        SetNetworkNodeTanks()
        SetNetworkNodeDataLogging()
        SetNetworkNodeAll()
        SetNetworkNodeTrend()
        SetNetworkNodeAlarm()
        SetNetworkNodeConfigureAlarmLogging()
        SetNetworkNodeConfigureAlarmNotification()
        SetNetworkNodeConfigureCSV()
        SetNetworkNodeConfigureDataLogging()
        SetNetworkNodeConfigureGeneral()
        SetNetworkNodeConfigureGroups()
        SetNetworkNodeConfigureOPC()
        SetNetworkNodeConfigureOptions()
        SetNetworkNodeConfigureSystemErrors()
        SetNetworkNodeConfigureRecipes()
        SetNetworkNodeConfigureReports()
        SetNetworkNodeConfigureSecurity()
        SetNetworkNodeConfigureTags()
        SetNetworkNodeConfigureDriverInterfaces()
        SetNetworkNodeConfigureTrendPoints()
    End Sub
#End Region ' Public Functions

#Region " Private Functions "
    ''' <summary>
    ''' All the text-box helpers below follow one rule: they do nothing when the window has never
    ''' been opened, or when ModuleNetworkNode reports no change. Otherwise the window's
    ''' TextBoxNetworkNode receives the raw NetworkNode text, which can be empty rather than
    ''' localhost.
    ''' </summary>
    Private Sub SetNetworkNodeConfigureAlarmLogging()
        If Not frmConfigureAlarmLogging Is Nothing Then
            ' This check comes after the Nothing test, so a window created while
            ' NetworkNodeChanged is False keeps whatever node text its own form gives it.
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureAlarmLogging.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureAlarmNotification()
        If Not frmConfigureAlarmNotification Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureAlarmNotification.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    ''' <summary>
    ''' The CSV window receives the raw node text in the same way, with no localhost substitution.
    ''' </summary>
    Private Sub SetNetworkNodeConfigureCSV()
        If Not frmConfigureCSV Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureCSV.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureDataLogging()
        If Not frmConfigureDataLogging Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureDataLogging.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    ''' <summary>
    ''' This helper can run twice for the same window, once from the menu handler and once from
    ''' SetAllFormsToNetworkNode. Each call writes the same text again, so repeated calls leave the
    ''' box unchanged.
    ''' </summary>
    Private Sub SetNetworkNodeDataLogging()
        If Not frmDataLogging Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmDataLogging.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureGeneral()
        If Not frmConfigureGeneral Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureGeneral.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureGroups()
        If Not frmConfigureGroups Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureGroups.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureOPC()
        If Not frmConfigureOPC Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureOPC.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureOptions()
        If Not frmConfigureOptions Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureOptions.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureSystemErrors()
        If Not frmConfigureSystemErrors Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureSystemErrors.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureRecipes()
        If Not frmConfigureRecipes Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureRecipes.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureReports()
        If Not frmConfigureReports Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureReports.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureSecurity()
        If Not frmConfigureSecurity Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureSecurity.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureTags()
        If Not frmConfigureTags Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureTags.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureDriverInterfaces()
        If Not frmConfigureDriverInterfaces Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureDriverInterfaces.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    Private Sub SetNetworkNodeConfigureTrendPoints()
        If Not frmConfigureTrendPoints Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            frmConfigureTrendPoints.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the combined window's trend pens and alarm node list from scratch on each call. A
    ''' new four-pen array is assigned to Pens, so pen settings made on the control elsewhere are
    ''' not carried over from the old array.
    ''' </summary>
    Private Sub SetNetworkNodeAll()
        If Not frmAll Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub

            Dim objTrendControlPen As OPCTrendControl.ClassPen = Nothing
            Dim objTrendControlPens() As OPCTrendControl.ClassPen = Nothing
            ' ReDim with an upper bound of 3 gives four slots, indices 0 to 3, one for each pen
            ' built below. If a pen is added, the bound and the index used for the new pen must
            ' change together.
            ReDim objTrendControlPens(3)

            ' Each tag name is NetworkPath followed by the tag text. When NetworkPath is empty,
            ' the tag is just "Ramp.Value" and the pen's second argument is "localhost"; otherwise
            ' NetworkNode is passed. Every pen below repeats this test.
            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Ramp.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Ramp.Value", ModuleNetworkNode.NetworkNode)
            End If
            ' Blue dotted line labelled Ramp. No Y axis range is set here, so this pen keeps
            ' whatever range ClassPen starts with.
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Blue
            objTrendControlPen.LineFillColor = System.Drawing.Color.Blue
            objTrendControlPen.Description = "Ramp"
            objTrendControlPen.LineStyle = OPCTrendControl.ClassPen.LineStyleTypes.Dot
            objTrendControlPens(0) = objTrendControlPen

            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Sine.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Sine.Value", ModuleNetworkNode.NetworkNode)
            End If
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Red
            objTrendControlPen.LineFillColor = System.Drawing.Color.Red
            objTrendControlPen.Description = "Sine"
            ' This pen's Y axis is fixed to the span -1 to 1, unlike the Ramp and Random pens,
            ' which leave their range unset.
            objTrendControlPen.YAxisRangeHigh = 1
            objTrendControlPen.YAxisRangeLow = -1
            objTrendControlPen.LineStyle = OPCTrendControl.ClassPen.LineStyleTypes.Dash
            objTrendControlPens(1) = objTrendControlPen

            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Random.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Random.Value", ModuleNetworkNode.NetworkNode)
            End If
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Green
            objTrendControlPen.LineFillColor = System.Drawing.Color.Green
            objTrendControlPen.Description = "Random"
            ' Random is drawn in green with diamond markers of size 20 over its line.
            objTrendControlPen.MarkerFillColor = System.Drawing.Color.Green
            objTrendControlPen.MarkerStyle = OPCTrendControl.ClassPen.MarkerStyleTypes.Diamond
            objTrendControlPen.MarkerSize = 20
            objTrendControlPens(2) = objTrendControlPen

            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                ' The fourth pen exists only in the combined window: a solid orange line for
                ' "Write Float.Value", with no Description assigned.
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Write Float.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Write Float.Value", ModuleNetworkNode.NetworkNode)
            End If
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Orange
            objTrendControlPen.LineFillColor = System.Drawing.Color.Orange
            objTrendControlPen.LineStyle = OPCTrendControl.ClassPen.LineStyleTypes.Solid
            objTrendControlPens(3) = objTrendControlPen
            ' The array is handed to the control only after all four slots are filled, so the
            ' control never receives a partly built set of pens.
            frmAll.OpcTrendControl1.Pens = objTrendControlPens

            ' Dim with an upper bound of 0 makes a one-element array. It holds "localhost" when
            ' NetworkNode is empty and the node name otherwise; for example, a node named SRV
            ' gives an array containing just "SRV".
            Dim strNetworkNodes(0) As String
            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkNode) Then
                strNetworkNodes(0) = "localhost"
            Else
                strNetworkNodes(0) = ModuleNetworkNode.NetworkNode
            End If
            frmAll.OpcAlarmControl1.AlarmNetworkNodes = strNetworkNodes
        End If
    End Sub

    ''' <summary>
    ''' Builds the same three pens as slots 0 to 2 of SetNetworkNodeAll, in a three-slot array. Keep
    ''' both methods in step when a pen's tag or style changes.
    ''' </summary>
    Private Sub SetNetworkNodeTrend()
        If Not frmTrend Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub

            Dim objTrendControlPen As OPCTrendControl.ClassPen = Nothing
            Dim objTrendControlPens() As OPCTrendControl.ClassPen = Nothing
            ' An upper bound of 2 gives three slots: Ramp, Sine and Random.
            ReDim objTrendControlPens(2)
            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Ramp.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Ramp.Value", ModuleNetworkNode.NetworkNode)
            End If
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Blue
            objTrendControlPen.LineFillColor = System.Drawing.Color.Blue
            objTrendControlPen.Description = "Ramp"
            objTrendControlPen.LineStyle = OPCTrendControl.ClassPen.LineStyleTypes.Dot
            objTrendControlPens(0) = objTrendControlPen

            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Sine.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Sine.Value", ModuleNetworkNode.NetworkNode)
            End If
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Red
            objTrendControlPen.LineFillColor = System.Drawing.Color.Red
            objTrendControlPen.Description = "Sine"
            objTrendControlPen.YAxisRangeHigh = 1
            objTrendControlPen.YAxisRangeLow = -1
            objTrendControlPen.LineStyle = OPCTrendControl.ClassPen.LineStyleTypes.Dash
            objTrendControlPens(1) = objTrendControlPen

            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkPath) Then
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Random.Value", "localhost")
            Else
                objTrendControlPen = New OPCTrendControl.ClassPen(ModuleNetworkNode.NetworkPath & "Random.Value", ModuleNetworkNode.NetworkNode)
            End If
            objTrendControlPen.LineBorderColor = System.Drawing.Color.Green
            objTrendControlPen.LineFillColor = System.Drawing.Color.Green
            objTrendControlPen.Description = "Random"
            objTrendControlPen.MarkerFillColor = System.Drawing.Color.Green
            objTrendControlPen.MarkerStyle = OPCTrendControl.ClassPen.MarkerStyleTypes.Diamond
            objTrendControlPen.MarkerSize = 20
            objTrendControlPens(2) = objTrendControlPen
            ' The trend window has no alarm control, so only its pens are replaced.
            frmTrend.OpcTrendControl1.Pens = objTrendControlPens
        End If
    End Sub

    ''' <summary>
    ''' The alarm window only changes its alarm control's node list; an empty NetworkNode becomes
    ''' "localhost", as it does in the other alarm helpers.
    ''' </summary>
    Private Sub SetNetworkNodeAlarm()
        If Not frmAlarm Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            Dim strNetworkNodes(0) As String
            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkNode) Then
                strNetworkNodes(0) = "localhost"
            Else
                strNetworkNodes(0) = ModuleNetworkNode.NetworkNode
            End If
            frmAlarm.OpcAlarmControl1.AlarmNetworkNodes = strNetworkNodes
        End If
    End Sub

    ''' <summary>
    ''' The tanks display contains an alarm control that is pointed at the node in the same way.
    ''' LoadTanksDisplay calls this helper before it sets the form's MdiParent.
    ''' </summary>
    Private Sub SetNetworkNodeTanks()
        If Not frmTanks Is Nothing Then
            If ModuleNetworkNode.NetworkNodeChanged = False Then Exit Sub
            Dim strNetworkNodes(0) As String
            If String.IsNullOrEmpty(ModuleNetworkNode.NetworkNode) Then
                strNetworkNodes(0) = "localhost"
            Else
                strNetworkNodes(0) = ModuleNetworkNode.NetworkNode
            End If
            frmTanks.OpcAlarmControl1.AlarmNetworkNodes = strNetworkNodes
        End If
    End Sub
#End Region ' Private Functions

#Region " Main Menu Click Events "
    ''' <summary>
    ''' Application.Exit closes all open forms and ends the message loop, which takes every child
    ''' window down with this one.
    ''' </summary>
    Private Sub ToolStripMenuItemExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemExit.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The open-or-focus pattern shared by the window handlers works in three steps. It creates the
    ''' window on first use, creates a replacement when the cached instance's MdiParent no longer
    ''' refers to this form, and then brings the current instance to the front.
    ''' </summary>
    Private Sub ToolStripMenuItemSymbols_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSymbols.Click
        If frmSymbols Is Nothing Then
            frmSymbols = New FormSymbols
            frmSymbols.MdiParent = Me
            frmSymbols.Show()
        End If

        ' This check also runs right after the first block creates a form; that form's MdiParent
        ' is Me, so the block is skipped. It only replaces a cached instance that has come loose
        ' from this parent.
        If frmSymbols.MdiParent IsNot Me Then
            frmSymbols = New FormSymbols
            frmSymbols.MdiParent = Me
            frmSymbols.Show()
        End If

        frmSymbols.BringToFront()
    End Sub

    ''' <summary>
    ''' Order matters here. The node is applied after MdiParent is set and before Show, and the
    ''' login runs after Show, only when the login handler has stored a user name.
    ''' </summary>
    Private Sub ToolStripMenuItemAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAll.Click
        If frmAll Is Nothing Then
            frmAll = New FormAll
            frmAll.MdiParent = Me
            SetNetworkNodeAll()
            frmAll.Show()
            ' The login handler only reaches windows that already existed when it ran, so stored
            ' credentials are replayed into the new window's trend and alarm controls.
            If String.IsNullOrEmpty(m_CurrentUserName) = False Then
                frmAll.OpcTrendControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
                frmAll.OpcAlarmControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
            End If
        End If

        ' A replacement instance goes through the same node and login steps as a first-time
        ' instance, so it ends up configured the same way.
        If frmAll.MdiParent IsNot Me Then
            frmAll = New FormAll
            frmAll.MdiParent = Me
            SetNetworkNodeAll()
            frmAll.Show()
            If String.IsNullOrEmpty(m_CurrentUserName) = False Then
                frmAll.OpcTrendControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
                frmAll.OpcAlarmControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
            End If
        End If

        frmAll.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemTrend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemTrend.Click
        If frmTrend Is Nothing Then
            frmTrend = New FormTrend
            frmTrend.MdiParent = Me
            ' The node helper only writes pens while NetworkNodeChanged is True; otherwise the new
            ' trend control keeps the pens it was created with.
            SetNetworkNodeTrend()
            frmTrend.Show()
            ' Only the trend control needs credentials in this window.
            If String.IsNullOrEmpty(m_CurrentUserName) = False Then
                frmTrend.OpcTrendControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
            End If
        End If

        If frmTrend.MdiParent IsNot Me Then
            frmTrend = New FormTrend
            frmTrend.MdiParent = Me
            SetNetworkNodeTrend()
            frmTrend.Show()
            If String.IsNullOrEmpty(m_CurrentUserName) = False Then
                frmTrend.OpcTrendControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
            End If
        End If

        frmTrend.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemAlarms_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAlarms.Click
        If frmAlarm Is Nothing Then
            frmAlarm = New FormAlarm
            frmAlarm.MdiParent = Me
            ' The node list is assigned before Show, so the alarm control has its node when it
            ' first appears.
            SetNetworkNodeAlarm()
            frmAlarm.Show()
            If String.IsNullOrEmpty(m_CurrentUserName) = False Then
                frmAlarm.OpcAlarmControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
            End If
        End If

        If frmAlarm.MdiParent IsNot Me Then
            frmAlarm = New FormAlarm
            frmAlarm.MdiParent = Me
            SetNetworkNodeAlarm()
            frmAlarm.Show()
            If String.IsNullOrEmpty(m_CurrentUserName) = False Then
                frmAlarm.OpcAlarmControl1.LogIn(m_CurrentUserName, m_CurrentPassword)
            End If
        End If

        frmAlarm.BringToFront()
    End Sub

    ''' <summary>
    ''' No node helper and no login are applied to the gauges window from this form.
    ''' </summary>
    Private Sub ToolStripMenuItemGauges_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemGauges.Click
        If frmGauge Is Nothing Then
            frmGauge = New FormGauge
            frmGauge.MdiParent = Me
            frmGauge.Show()
        End If

        If frmGauge.MdiParent IsNot Me Then
            frmGauge = New FormGauge
            frmGauge.MdiParent = Me
            frmGauge.Show()
        End If

        frmGauge.BringToFront()
    End Sub

    ''' <summary>
    ''' The control demo windows from here to write values use the plain open-or-focus pattern, with
    ''' no node or login step.
    ''' </summary>
    Private Sub ToolStripMenuItemLabels_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemLabels.Click
        If frmLabels Is Nothing Then
            frmLabels = New FormLabels
            frmLabels.MdiParent = Me
            frmLabels.Show()
        End If

        If frmLabels.MdiParent IsNot Me Then
            frmLabels = New FormLabels
            frmLabels.MdiParent = Me
            frmLabels.Show()
        End If

        frmLabels.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemButtons_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemButtons.Click
        If frmButtons Is Nothing Then
            frmButtons = New FormButtons
            frmButtons.MdiParent = Me
            frmButtons.Show()
        End If

        If frmButtons.MdiParent IsNot Me Then
            frmButtons = New FormButtons
            frmButtons.MdiParent = Me
            frmButtons.Show()
        End If

        frmButtons.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemTextBoxes_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemTextBoxes.Click
        If frmTextBoxes Is Nothing Then
            frmTextBoxes = New FormTextBoxes
            frmTextBoxes.MdiParent = Me
            frmTextBoxes.Show()
        End If

        If frmTextBoxes.MdiParent IsNot Me Then
            frmTextBoxes = New FormTextBoxes
            frmTextBoxes.MdiParent = Me
            frmTextBoxes.Show()
        End If

        frmTextBoxes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemCheckBoxes_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCheckBoxes.Click
        If frmCheckBoxes Is Nothing Then
            frmCheckBoxes = New FormCheckBoxes
            frmCheckBoxes.MdiParent = Me
            frmCheckBoxes.Show()
        End If

        If frmCheckBoxes.MdiParent IsNot Me Then
            frmCheckBoxes = New FormCheckBoxes
            frmCheckBoxes.MdiParent = Me
            frmCheckBoxes.Show()
        End If

        frmCheckBoxes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemRadioButtons_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemRadioButtons.Click
        If frmRadioButtons Is Nothing Then
            frmRadioButtons = New FormRadioButtons
            frmRadioButtons.MdiParent = Me
            frmRadioButtons.Show()
        End If

        If frmRadioButtons.MdiParent IsNot Me Then
            frmRadioButtons = New FormRadioButtons
            frmRadioButtons.MdiParent = Me
            frmRadioButtons.Show()
        End If

        frmRadioButtons.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemGroupBoxes_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemGroupBoxes.Click
        If frmGroupBoxes Is Nothing Then
            frmGroupBoxes = New FormGroupBoxes
            frmGroupBoxes.MdiParent = Me
            frmGroupBoxes.Show()
        End If

        If frmGroupBoxes.MdiParent IsNot Me Then
            frmGroupBoxes = New FormGroupBoxes
            frmGroupBoxes.MdiParent = Me
            frmGroupBoxes.Show()
        End If

        frmGroupBoxes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemPictureBoxes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemPictureBoxes.Click
        If frmPictureBoxes Is Nothing Then
            frmPictureBoxes = New FormPictureBoxes
            frmPictureBoxes.MdiParent = Me
            frmPictureBoxes.Show()
        End If

        If frmPictureBoxes.MdiParent IsNot Me Then
            frmPictureBoxes = New FormPictureBoxes
            frmPictureBoxes.MdiParent = Me
            frmPictureBoxes.Show()
        End If

        frmPictureBoxes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemPanels_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemPanels.Click
        If frmPanels Is Nothing Then
            frmPanels = New FormPanels
            frmPanels.MdiParent = Me
            frmPanels.Show()
        End If

        If frmPanels.MdiParent IsNot Me Then
            frmPanels = New FormPanels
            frmPanels.MdiParent = Me
            frmPanels.Show()
        End If

        frmPanels.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemListBoxes_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemListBoxes.Click
        If frmListBoxes Is Nothing Then
            frmListBoxes = New FormListBoxes
            frmListBoxes.MdiParent = Me
            frmListBoxes.Show()
        End If

        If frmListBoxes.MdiParent IsNot Me Then
            frmListBoxes = New FormListBoxes
            frmListBoxes.MdiParent = Me
            frmListBoxes.Show()
        End If

        frmListBoxes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemComboBoxes_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemComboBoxes.Click
        If frmComboBoxes Is Nothing Then
            frmComboBoxes = New FormComboBoxes
            frmComboBoxes.MdiParent = Me
            frmComboBoxes.Show()
        End If

        If frmComboBoxes.MdiParent IsNot Me Then
            frmComboBoxes = New FormComboBoxes
            frmComboBoxes.MdiParent = Me
            frmComboBoxes.Show()
        End If

        frmComboBoxes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemHScrollBars_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemHScrollBars.Click
        If frmHScrollBars Is Nothing Then
            frmHScrollBars = New FormHScrollBars
            frmHScrollBars.MdiParent = Me
            frmHScrollBars.Show()
        End If

        If frmHScrollBars.MdiParent IsNot Me Then
            frmHScrollBars = New FormHScrollBars
            frmHScrollBars.MdiParent = Me
            frmHScrollBars.Show()
        End If

        frmHScrollBars.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemVScrollBars_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemVScrollBars.Click
        If frmVScrollBars Is Nothing Then
            frmVScrollBars = New FormVScrollBars
            frmVScrollBars.MdiParent = Me
            frmVScrollBars.Show()
        End If

        If frmVScrollBars.MdiParent IsNot Me Then
            frmVScrollBars = New FormVScrollBars
            frmVScrollBars.MdiParent = Me
            frmVScrollBars.Show()
        End If

        frmVScrollBars.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemTrackBars_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemTrackBars.Click
        If frmTrackBars Is Nothing Then
            frmTrackBars = New FormTrackBars
            frmTrackBars.MdiParent = Me
            frmTrackBars.Show()
        End If

        If frmTrackBars.MdiParent IsNot Me Then
            frmTrackBars = New FormTrackBars
            frmTrackBars.MdiParent = Me
            frmTrackBars.Show()
        End If

        frmTrackBars.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemStatusBars_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemStatusBars.Click
        If frmStatusBars Is Nothing Then
            frmStatusBars = New FormStatusBars
            frmStatusBars.MdiParent = Me
            frmStatusBars.Show()
        End If

        If frmStatusBars.MdiParent IsNot Me Then
            frmStatusBars = New FormStatusBars
            frmStatusBars.MdiParent = Me
            frmStatusBars.Show()
        End If

        frmStatusBars.BringToFront()
    End Sub

    ''' <summary>
    ''' The read and write windows also get no node text from this form.
    ''' </summary>
    Private Sub ToolStripMenuItemReadValues_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemReadValues.Click
        If frmReadValues Is Nothing Then
            frmReadValues = New FormReadValues
            frmReadValues.MdiParent = Me
            frmReadValues.Show()
        End If

        If frmReadValues.MdiParent IsNot Me Then
            frmReadValues = New FormReadValues
            frmReadValues.MdiParent = Me
            frmReadValues.Show()
        End If

        frmReadValues.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemWriteValues_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemWriteValues.Click
        If frmWriteValues Is Nothing Then
            frmWriteValues = New FormWriteValues
            frmWriteValues.MdiParent = Me
            frmWriteValues.Show()
        End If

        If frmWriteValues.MdiParent IsNot Me Then
            frmWriteValues = New FormWriteValues
            frmWriteValues.MdiParent = Me
            frmWriteValues.Show()
        End If

        frmWriteValues.BringToFront()
    End Sub

    ''' <summary>
    ''' SetNetworkNodeDataLogging is also called from SetAllFormsToNetworkNode.
    ''' </summary>
    Private Sub ToolStripMenuItemDataLogging_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemDataLogging.Click
        ' Unlike the other demo windows, this one receives its node text through
        ' SetNetworkNodeDataLogging before Show.
        If frmDataLogging Is Nothing Then
            frmDataLogging = New FormDataLogging
            frmDataLogging.MdiParent = Me
            SetNetworkNodeDataLogging()
            frmDataLogging.Show()
        End If

        If frmDataLogging.MdiParent IsNot Me Then
            frmDataLogging = New FormDataLogging
            frmDataLogging.MdiParent = Me
            SetNetworkNodeDataLogging()
            frmDataLogging.Show()
        End If

        frmDataLogging.BringToFront()
    End Sub

    ''' <summary>
    ''' The configuration windows below all follow the same steps: create the form, set MdiParent,
    ''' copy the node text through the matching helper if the node changed, then Show and bring to
    ''' front.
    ''' </summary>
    Private Sub ToolStripMenuItemConfigureGeneral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureGeneral.Click
        If frmConfigureGeneral Is Nothing Then
            frmConfigureGeneral = New FormConfigureGeneral
            frmConfigureGeneral.MdiParent = Me
            SetNetworkNodeConfigureGeneral()
            frmConfigureGeneral.Show()
        End If

        If frmConfigureGeneral.MdiParent IsNot Me Then
            frmConfigureGeneral = New FormConfigureGeneral
            frmConfigureGeneral.MdiParent = Me
            SetNetworkNodeConfigureGeneral()
            frmConfigureGeneral.Show()
        End If

        frmConfigureGeneral.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureGroups_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureGroups.Click
        If frmConfigureGroups Is Nothing Then
            frmConfigureGroups = New FormConfigureGroups
            frmConfigureGroups.MdiParent = Me
            SetNetworkNodeConfigureGroups()
            frmConfigureGroups.Show()
        End If

        If frmConfigureGroups.MdiParent IsNot Me Then
            frmConfigureGroups = New FormConfigureGroups
            frmConfigureGroups.MdiParent = Me
            SetNetworkNodeConfigureGroups()
            frmConfigureGroups.Show()
        End If

        frmConfigureGroups.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureTags_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureTags.Click
        If frmConfigureTags Is Nothing Then
            frmConfigureTags = New FormConfigureTags
            frmConfigureTags.MdiParent = Me
            SetNetworkNodeConfigureTags()
            frmConfigureTags.Show()
        End If

        If frmConfigureTags.MdiParent IsNot Me Then
            frmConfigureTags = New FormConfigureTags
            frmConfigureTags.MdiParent = Me
            SetNetworkNodeConfigureTags()
            frmConfigureTags.Show()
        End If

        frmConfigureTags.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureTrendPoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureTrendPoints.Click
        If frmConfigureTrendPoints Is Nothing Then
            frmConfigureTrendPoints = New FormConfigureTrendPoints
            frmConfigureTrendPoints.MdiParent = Me
            SetNetworkNodeConfigureTrendPoints()
            frmConfigureTrendPoints.Show()
        End If

        If frmConfigureTrendPoints.MdiParent IsNot Me Then
            frmConfigureTrendPoints = New FormConfigureTrendPoints
            frmConfigureTrendPoints.MdiParent = Me
            SetNetworkNodeConfigureTrendPoints()
            frmConfigureTrendPoints.Show()
        End If

        frmConfigureTrendPoints.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureDataLogging_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureDataLogging.Click
        If frmConfigureDataLogging Is Nothing Then
            frmConfigureDataLogging = New FormConfigureDataLogging
            frmConfigureDataLogging.MdiParent = Me
            SetNetworkNodeConfigureDataLogging()
            frmConfigureDataLogging.Show()
        End If

        If frmConfigureDataLogging.MdiParent IsNot Me Then
            frmConfigureDataLogging = New FormConfigureDataLogging
            frmConfigureDataLogging.MdiParent = Me
            SetNetworkNodeConfigureDataLogging()
            frmConfigureDataLogging.Show()
        End If

        frmConfigureDataLogging.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureAlarmLogging_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureAlarmLogging.Click
        If frmConfigureAlarmLogging Is Nothing Then
            frmConfigureAlarmLogging = New FormConfigureAlarmLogging
            frmConfigureAlarmLogging.MdiParent = Me
            SetNetworkNodeConfigureAlarmLogging()
            frmConfigureAlarmLogging.Show()
        End If

        If frmConfigureAlarmLogging.MdiParent IsNot Me Then
            frmConfigureAlarmLogging = New FormConfigureAlarmLogging
            frmConfigureAlarmLogging.MdiParent = Me
            SetNetworkNodeConfigureAlarmLogging()
            frmConfigureAlarmLogging.Show()
        End If

        frmConfigureAlarmLogging.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemAlarmNotification_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAlarmNotification.Click
        If frmConfigureAlarmNotification Is Nothing Then
            frmConfigureAlarmNotification = New FormConfigureAlarmNotification
            frmConfigureAlarmNotification.MdiParent = Me
            SetNetworkNodeConfigureAlarmNotification()
            frmConfigureAlarmNotification.Show()
        End If

        If frmConfigureAlarmNotification.MdiParent IsNot Me Then
            frmConfigureAlarmNotification = New FormConfigureAlarmNotification
            frmConfigureAlarmNotification.MdiParent = Me
            SetNetworkNodeConfigureAlarmNotification()
            frmConfigureAlarmNotification.Show()
        End If

        frmConfigureAlarmNotification.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureRecipes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureRecipes.Click
        If frmConfigureRecipes Is Nothing Then
            frmConfigureRecipes = New FormConfigureRecipes
            frmConfigureRecipes.MdiParent = Me
            SetNetworkNodeConfigureRecipes()
            frmConfigureRecipes.Show()
        End If

        If frmConfigureRecipes.MdiParent IsNot Me Then
            frmConfigureRecipes = New FormConfigureRecipes
            frmConfigureRecipes.MdiParent = Me
            SetNetworkNodeConfigureRecipes()
            frmConfigureRecipes.Show()
        End If

        frmConfigureRecipes.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureReports_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureReports.Click
        If frmConfigureReports Is Nothing Then
            frmConfigureReports = New FormConfigureReports
            frmConfigureReports.MdiParent = Me
            SetNetworkNodeConfigureReports()
            frmConfigureReports.Show()
        End If

        If frmConfigureReports.MdiParent IsNot Me Then
            frmConfigureReports = New FormConfigureReports
            frmConfigureReports.MdiParent = Me
            SetNetworkNodeConfigureReports()
            frmConfigureReports.Show()
        End If

        frmConfigureReports.BringToFront()
    End Sub

    ''' <summary>
    ''' The handler name differs from its field, but it opens the security configuration window held
    ''' in frmConfigureSecurity.
    ''' </summary>
    Private Sub ToolStripMenuItemSecurity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSecurity.Click
        If frmConfigureSecurity Is Nothing Then
            frmConfigureSecurity = New FormConfigureSecurity
            frmConfigureSecurity.MdiParent = Me
            SetNetworkNodeConfigureSecurity()
            frmConfigureSecurity.Show()
        End If

        If frmConfigureSecurity.MdiParent IsNot Me Then
            frmConfigureSecurity = New FormConfigureSecurity
            frmConfigureSecurity.MdiParent = Me
            SetNetworkNodeConfigureSecurity()
            frmConfigureSecurity.Show()
        End If

        frmConfigureSecurity.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureCSVImportExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureCSVImportExport.Click
        If frmConfigureCSV Is Nothing Then
            frmConfigureCSV = New FormConfigureCSV
            frmConfigureCSV.MdiParent = Me
            SetNetworkNodeConfigureCSV()
            frmConfigureCSV.Show()
        End If

        If frmConfigureCSV.MdiParent IsNot Me Then
            frmConfigureCSV = New FormConfigureCSV
            frmConfigureCSV.MdiParent = Me
            SetNetworkNodeConfigureCSV()
            frmConfigureCSV.Show()
        End If

        frmConfigureCSV.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureOPC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureOPC.Click
        If frmConfigureOPC Is Nothing Then
            frmConfigureOPC = New FormConfigureOPC
            frmConfigureOPC.MdiParent = Me
            SetNetworkNodeConfigureOPC()
            frmConfigureOPC.Show()
        End If

        If frmConfigureOPC.MdiParent IsNot Me Then
            frmConfigureOPC = New FormConfigureOPC
            frmConfigureOPC.MdiParent = Me
            SetNetworkNodeConfigureOPC()
            frmConfigureOPC.Show()
        End If

        frmConfigureOPC.BringToFront()
    End Sub

    Private Sub ToolStripMenuItemConfigureOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemConfigureOptions.Click
        If frmConfigureOptions Is Nothing Then
            frmConfigureOptions = New FormConfigureOptions
            frmConfigureOptions.MdiParent = Me
            SetNetworkNodeConfigureOptions()
            frmConfigureOptions.Show()
        End If

        If frmConfigureOptions.MdiParent IsNot Me Then
            frmConfigureOptions = New FormConfigureOptions
            frmConfigureOptions.MdiParent = Me
            SetNetworkNodeConfigureOptions()
            frmConfigureOptions.Show()
        End If

        frmConfigureOptions.BringToFront()
    End Sub

    ''' <summary>
    ''' A modal dialog is prefilled with the current node. On OK, the entered text becomes the alias
    ''' for localhost in the three node components and the new node in ModuleNetworkNode.
    ''' </summary>
    Private Sub ToolStripMenuItemNetworkNode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemNetworkNode.Click
        Dim frmNetworkNode As New FormNetworkNode
        frmNetworkNode.TextBoxNetworkNode.Text = ModuleNetworkNode.NetworkNode
        ' ShowDialog(Me) blocks until the dialog closes and makes this form its owner, so
        ' DialogResult is final when it is read below.
        frmNetworkNode.ShowDialog(Me)

        If frmNetworkNode.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The entered text is registered as the alias for "localhost" on each of the three
            ' node components, so all three get the same mapping.
            OpcControlsNetworkNodes1.AddNetworkNodeAlias("localhost", frmNetworkNode.TextBoxNetworkNode.Text)
            OpcSystemsDataNetworkNodes1.AddNetworkNodeAlias("localhost", frmNetworkNode.TextBoxNetworkNode.Text)
            OpcGaugeNetworkNodes1.AddNetworkNodeAlias("localhost", frmNetworkNode.TextBoxNetworkNode.Text)
            ' The module is updated after the aliases. SetAllFormsToNetworkNode pushes changes to
            ' open windows only if ModuleNetworkNode then reports NetworkNodeChanged.
            ModuleNetworkNode.SetNetworkNode(frmNetworkNode.TextBoxNetworkNode.Text)
        End If

        ' This runs even when the dialog is cancelled: the caption is rebuilt, and the helpers act
        ' only if ModuleNetworkNode still reports a change.
        SetAllFormsToNetworkNode()
    End Sub

    ''' <summary>
    ''' Shows the login dialog and, on OK with a non-empty name, logs in each login component, the
    ''' module's shared component and the controls of open windows. It then updates the toolbar from
    ''' the current user and stores the credentials for windows opened later.
    ''' </summary>
    Private Sub ToolStripMenuItemLogIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemLogIn.Click
        Dim frmLogin As New LoginFormUser()
        Dim strResult As String = Nothing

        If frmLogin.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' An empty user name stops here, before any component sees it. The current login and
            ' the stored credentials are left as they were.
            If String.IsNullOrEmpty(frmLogin.UsernameTextBox.Text) Then
                System.Windows.Forms.MessageBox.Show("Invalid User Name", "Cannot Log In to Application", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                Exit Sub
            End If

            ' A result other than "Success" is shown in a message box but does not stop the
            ' sequence; the later components are still asked to log in.
            strResult = OpcControlsLogin1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
            If strResult <> "Success" Then
                System.Windows.Forms.MessageBox.Show(strResult, "Log In " & frmLogin.UsernameTextBox.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            End If

            strResult = OpcSystemsDataLogin1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
            If strResult <> "Success" Then
                System.Windows.Forms.MessageBox.Show(strResult, "Log In " & frmLogin.UsernameTextBox.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            End If

            ' The results of these two LogIn calls are not checked.
            OpcGaugeLogin1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
            ModuleNetworkNode.OPCSystemsComponent1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)

            ' Windows already open get the credentials now. Windows opened later get them from
            ' m_CurrentUserName in their menu handlers.
            If frmAll IsNot Nothing Then
                frmAll.OpcTrendControl1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
                frmAll.OpcAlarmControl1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
            End If
            If frmTrend IsNot Nothing Then frmTrend.OpcTrendControl1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
            If frmAlarm IsNot Nothing Then frmAlarm.OpcAlarmControl1.LogIn(frmLogin.UsernameTextBox.Text, frmLogin.PasswordTextBox.Text)
            ' Menu state follows OpcControlsLogin1.CurrentUser rather than the LogIn results. An
            ' empty current user shows Log In and hides the user box and Log Off; any other user
            ' does the reverse.
            ToolStripTextBoxCurrentUser.Text = OpcControlsLogin1.CurrentUser()
            If String.IsNullOrEmpty(OpcControlsLogin1.CurrentUser()) Then
                ToolStripTextBoxCurrentUser.Visible = False
                ToolStripMenuItemLogIn.Visible = True
                ToolStripMenuItemLogOff.Visible = False
            Else
                ToolStripTextBoxCurrentUser.Visible = True
                ToolStripMenuItemLogIn.Visible = False
                ToolStripMenuItemLogOff.Visible = True
            End If
            ' The credentials are stored even when a LogIn call reported failure, so windows
            ' opened later are logged in with the same name and password.
            m_CurrentUserName = frmLogin.UsernameTextBox.Text
            m_CurrentPassword = frmLogin.PasswordTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Logs off the same components and open windows that login reached, in the same order, then
    ''' clears the stored credentials so windows opened afterwards skip LogIn.
    ''' </summary>
    Private Sub ToolStripMenuItemLogOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemLogOff.Click
        OpcControlsLogin1.LogOff()
        OpcSystemsDataLogin1.LogOff()
        OpcGaugeLogin1.LogOff()
        ModuleNetworkNode.OPCSystemsComponent1.LogOff()
        If frmAll IsNot Nothing Then
            frmAll.OpcTrendControl1.LogOff()
            frmAll.OpcAlarmControl1.LogOff()
        End If
        If frmTrend IsNot Nothing Then frmTrend.OpcTrendControl1.LogOff()
        If frmAlarm IsNot Nothing Then frmAlarm.OpcAlarmControl1.LogOff()
        ' The user box and menus are set from CurrentUser after LogOff, using the same empty or
        ' non-empty rule as the login handler.
        ToolStripTextBoxCurrentUser.Text = OpcControlsLogin1.CurrentUser()
        m_CurrentUserName = ""
        m_CurrentPassword = ""
        If String.IsNullOrEmpty(OpcControlsLogin1.CurrentUser()) Then
            ToolStripTextBoxCurrentUser.Visible = False
            ToolStripMenuItemLogIn.Visible = True
            ToolStripMenuItemLogOff.Visible = False
        Else
            ToolStripTextBoxCurrentUser.Visible = True
            ToolStripMenuItemLogIn.Visible = False
            ToolStripMenuItemLogOff.Visible = True
        End If
    End Sub

    Private Sub ToolStripMenuItemTanks_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemTanks.Click
        LoadTanksDisplay()
    End Sub

    ''' <summary>
    ''' The tanks display opens at startup through the same routine its menu item uses, so a later
    ''' menu click only brings the existing instance to the front.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LoadTanksDisplay()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this routine runs the node helper before MdiParent is set; both
    ''' steps still happen before Show.
    ''' </summary>
    Private Sub LoadTanksDisplay()
        If frmTanks Is Nothing Then
            frmTanks = New FormTanks
            SetNetworkNodeTanks()
            frmTanks.MdiParent = Me
            frmTanks.Show()
        End If

        If frmTanks.MdiParent IsNot Me Then
            frmTanks = New FormTanks
            SetNetworkNodeTanks()
            frmTanks.MdiParent = Me
            frmTanks.Show()
        End If

        frmTanks.BringToFront()
    End Sub

    ''' <summary>
    ''' Follows the configuration pattern for the system errors window, with the node applied before
    ''' Show.
    ''' </summary>
    Private Sub SystemErrorsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SystemErrorsToolStripMenuItem.Click
        If frmConfigureSystemErrors Is Nothing Then
            frmConfigureSystemErrors = New FormConfigureSystemErrors
            frmConfigureSystemErrors.MdiParent = Me
            SetNetworkNodeConfigureSystemErrors()
            frmConfigureSystemErrors.Show()
        End If

        If frmConfigureSystemErrors.MdiParent IsNot Me Then
            frmConfigureSystemErrors = New FormConfigureSystemErrors
            frmConfigureSystemErrors.MdiParent = Me
            SetNetworkNodeConfigureSystemErrors()
            frmConfigureSystemErrors.Show()
        End If

        frmConfigureSystemErrors.BringToFront()
    End Sub

    ''' <summary>
    ''' Follows the configuration pattern for the driver interfaces window, with the node applied
    ''' before Show.
    ''' </summary>
    Private Sub DriverInterfacesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DriverInterfacesToolStripMenuItem.Click
        If frmConfigureDriverInterfaces Is Nothing Then
            frmConfigureDriverInterfaces = New FormConfigureDriverInterfaces
            frmConfigureDriverInterfaces.MdiParent = Me
            SetNetworkNodeConfigureDriverInterfaces()
            frmConfigureDriverInterfaces.Show()
        End If

        If frmConfigureDriverInterfaces.MdiParent IsNot Me Then
            frmConfigureDriverInterfaces = New FormConfigureDriverInterfaces
            frmConfigureDriverInterfaces.MdiParent = Me
            SetNetworkNodeConfigureDriverInterfaces()
            frmConfigureDriverInterfaces.Show()
        End If

        frmConfigureDriverInterfaces.BringToFront()
    End Sub
#End Region ' Main Menu Click Events

End Class
