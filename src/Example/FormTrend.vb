''' <summary>
''' Lets check boxes on the form switch display options of OpcTrendControl1: lighting, perspective,
''' walls, axes, legend, toolbar and the visibility of three pens. Each handler reads its own box
''' and writes that state into the matching control property. Pen handlers fetch the Pens array, set
''' Visible on pens whose TagPath is the network path plus a fixed tag name, and assign the array
''' back. Turning lighting on also ticks the walls box.
''' </summary>
Public Class FormTrend

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CheckBoxLighting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBoxLighting.Checked = True Then
            Me.OpcTrendControl1.Views.Lighting = OPCTrendControl.LightingTypes.On
            ' Ticking lighting forces the walls box on as well, while unticking lighting leaves it
            ' unchanged.
            CheckBoxWalls.Checked = True
        Else
            Me.OpcTrendControl1.Views.Lighting = OPCTrendControl.LightingTypes.Off
        End If

    End Sub

    Private Sub CheckBox3D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox3D.Checked = True Then
            Me.OpcTrendControl1.Views.PerspectiveView = OPCTrendControl.PerspectiveViewTypes.ptsQuadratic
        Else
            Me.OpcTrendControl1.Views.PerspectiveView = OPCTrendControl.PerspectiveViewTypes.Orthogonal
        End If

    End Sub

    Private Sub CheckBoxWalls_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' All three wall surfaces follow the one box, so they are always shown or hidden together.
        Me.OpcTrendControl1.Walls.BackWallVisible = CheckBoxWalls.Checked
        Me.OpcTrendControl1.Walls.LeftWallVisible = CheckBoxWalls.Checked
        Me.OpcTrendControl1.Walls.FloorVisible = CheckBoxWalls.Checked
    End Sub


    Private Sub CheckBoxRamp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim oClassPen() As OPCTrendControl.ClassPen = Nothing

        ' The array is edited locally and then written back through the Pens setter, so the
        ' control receives the change as a property assignment.
        oClassPen = Me.OpcTrendControl1.Pens

        For Each oPen As OPCTrendControl.ClassPen In oClassPen
            ' The match is exact string equality on the full path. Every pen with that path is
            ' switched, and if none matches, the array is written back unchanged.
            If oPen.TagPath = ModuleNetworkNode.NetworkPath & "Ramp.Value" Then
                oPen.Visible = CheckBoxRamp.Checked
            End If
        Next

        Me.OpcTrendControl1.Pens = oClassPen

    End Sub
    Private Sub CheckBoxSine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim oClassPen() As OPCTrendControl.ClassPen = Nothing

        oClassPen = Me.OpcTrendControl1.Pens

        For Each oPen As OPCTrendControl.ClassPen In oClassPen
            ' This uses the same read, edit and write-back pattern as the ramp pen, keyed on the
            ' sine tag.
            If oPen.TagPath = ModuleNetworkNode.NetworkPath & "Sine.Value" Then
                oPen.Visible = CheckBoxSine.Checked
            End If
        Next

        Me.OpcTrendControl1.Pens = oClassPen

    End Sub
    Private Sub CheckBoxRandom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim oClassPen() As OPCTrendControl.ClassPen = Nothing

        oClassPen = Me.OpcTrendControl1.Pens

        For Each oPen As OPCTrendControl.ClassPen In oClassPen
            ' This uses the same pattern again, keyed on the random tag.
            If oPen.TagPath = ModuleNetworkNode.NetworkPath & "Random.Value" Then
                oPen.Visible = CheckBoxRandom.Checked
            End If
        Next

        Me.OpcTrendControl1.Pens = oClassPen
    End Sub

    Private Sub CheckBoxXAxis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The axis, legend and toolbar boxes each map straight onto one Visible flag, with no
        ' other state involved.
        Me.OpcTrendControl1.XAxis.Visible = CheckBoxXAxis.Checked
    End Sub

    Private Sub CheckBoxYAxis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OpcTrendControl1.YAxis.Visible = CheckBoxYAxis.Checked
    End Sub

    Private Sub CheckBoxLegend_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OpcTrendControl1.Legend.Visible = CheckBoxLegend.Checked
    End Sub

    Private Sub CheckBoxToolBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OpcTrendControl1.Toolbar.Visible = CheckBoxToolBar.Checked
    End Sub

End Class
