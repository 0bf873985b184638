''' <summary>
''' A dialog for editing a three-axis value, and a range for "gear", on track bars that hold
''' hundredths of a unit. The caller sets ScreenLabel, strType and the Loc fields before the form
''' loads, and Load picks a slider range and layout from strType. The sliders feed two-decimal
''' labels, and Apply reads those labels back into the public fields. The scale buttons and Set*
''' helpers resize all three axes together, then SetMaxMin refreshes the bound labels.
''' </summary>
Public Class fclsLocation

    Public ScreenLabel As String

    Public LocX As Single, LocY As Single, LocZ As Single, Rng As Single

    Public strType As String

    ''' <summary>
    ''' These are half-widths in whole units; each slider spans from -value*100 to +value*100.
    ''' </summary>
    Dim XSmall As Integer = 15
    Dim Small As Integer = 35
    Dim Med As Integer = 100
    Dim Large As Integer = 200
    Dim Rotation As Integer = 180
    Dim LookAt As Integer = 200

Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.

End Sub

    Private Sub fclsLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If strType = "rotation" Then
            SetRotation()
        ElseIf strType = "lookat" Then
            SetLookAt()
        Else
            ' This picks the smallest scale that holds all three coordinates. For example,
            ' LocX=20, LocY=-3, LocZ=0 fails the 15 test but passes 35, so SetSmall runs. If any
            ' coordinate is above 200 in size, no scale is set here.
            If ((Math.Abs(LocX) <= XSmall) And (Math.Abs(LocY) <= XSmall) And (Math.Abs(LocZ) <= XSmall)) Then
                SetXSmall()
            ElseIf ((Math.Abs(LocX) <= Small) And (Math.Abs(LocY) <= Small) And (Math.Abs(LocZ) <= Small)) Then
                SetSmall()
            ElseIf ((Math.Abs(LocX) <= Med) And (Math.Abs(LocY) <= Med) And (Math.Abs(LocZ) <= Med)) Then
                SetMed()
            ElseIf ((Math.Abs(LocX) <= Large) And (Math.Abs(LocY) <= Large) And (Math.Abs(LocZ) <= Large)) Then
                SetLarge()
            End If
        End If

        ' The range is set above before these assignments because a TrackBar rejects a Value
        ' outside Minimum..Maximum. For example, LocX=20 gives Value 2000, which fits in ±3500.
        trbX.Value = LocX * 100
        trbY.Value = LocY * 100
        trbZ.Value = LocZ * 100

        ' Only "gear" uses the range slider, shown in hundredths like the axes. Rotation and
        ' look-at hide the scale and range controls and move the buttons into the smaller form.
        ' Every other type keeps the range controls visible but zeroed and disabled.
        If strType = "gear" Then
            Me.Text = "Location " + ScreenLabel
            trbRange.Value = Rng * 100
        ElseIf strType = "rotation" Then
            Me.Text = "Rotation " + ScreenLabel
            btnXs.Visible = False
            btnSmall.Visible = False
            btnMedium.Visible = False
            btnLarge.Visible = False
            trbRange.Visible = False
            lblRng_Max.Visible = False
            lblRng_Min.Visible = False
            lblRngVal.Visible = False
            btnCancel.Location = New System.Drawing.Point(13, 330)
            btnApply.Location = New System.Drawing.Point(606, 330)
            Me.Height = 420
        ElseIf strType = "lookat" Then
            Me.Text = "Look At " + ScreenLabel
            btnXs.Visible = False
            btnSmall.Visible = False
            btnMedium.Visible = False
            btnLarge.Visible = False
            trbRange.Visible = False
            lblRng_Max.Visible = False
            lblRng_Min.Visible = False
            lblRngVal.Visible = False
            btnCancel.Location = New System.Drawing.Point(13, 330)
            btnApply.Location = New System.Drawing.Point(606, 330)
            Me.Height = 420
        Else
            Me.Text = "Location " + ScreenLabel
            trbRange.Value = 0
            trbRange.Enabled = False
            lblRngVal.Enabled = False
            lblRng_Min.Enabled = False
            lblRng_Max.Enabled = False
        End If

    End Sub

    Private Sub trbX_ValueChanged(sender As System.Object, e As System.EventArgs) Handles trbX.ValueChanged
        ' The Value 1234 shows as "12.34", and the Apply handler parses this text back.
        lblXVal.Text = Format(trbX.Value / 100, "#0.00")
    End Sub

    Private Sub trbY_ValueChanged(sender As System.Object, e As System.EventArgs) Handles trbY.ValueChanged
        lblYVal.Text = Format(trbY.Value / 100, "#0.00")
    End Sub

    Private Sub trbZ_ValueChanged(sender As System.Object, e As System.EventArgs) Handles trbZ.ValueChanged
        lblZVal.Text = Format(trbZ.Value / 100, "#0.00")
    End Sub

    Private Sub trbRange_ValueChanged(sender As System.Object, e As System.EventArgs) Handles trbRange.ValueChanged
        lblRngVal.Text = Format(trbRange.Value / 100, "#0.00")
    End Sub

    Private Sub btnApply_Click(sender As System.Object, e As System.EventArgs) Handles btnApply.Click
        ' Values come from the formatted label text, not from the track bars. The String-to-Single
        ' conversion is implicit, so they keep only two decimals. These public fields are how the
        ' edited values leave the form.
        LocX = lblXVal.Text
        LocY = lblYVal.Text
        LocZ = lblZVal.Text
        If strType = "gear" Then
            Rng = lblRngVal.Text
        End If
    End Sub

    Private Sub btnFlipFwdAft_Click(sender As System.Object, e As System.EventArgs) Handles btnFlipFwdAft.Click
        ' Every range is symmetric about zero, so a negated value stays within Minimum..Maximum.
        trbX.Value = trbX.Value * -1
    End Sub

    Private Sub btnFlipLeftRight_Click(sender As System.Object, e As System.EventArgs) Handles btnFlipLeftRight.Click
        trbY.Value = trbY.Value * -1
    End Sub

    Private Sub btnFlipUpDown_Click(sender As System.Object, e As System.EventArgs) Handles btnFlipUpDown.Click
        trbZ.Value = trbZ.Value * -1
    End Sub

    Private Sub btnXs_Click(sender As System.Object, e As System.EventArgs) Handles btnXs.Click
        ' The test uses the stored LocX/LocY/LocZ, not the current slider positions. Moving a
        ' slider therefore does not change which scale buttons take effect until Apply stores new
        ' values.
        If ((Math.Abs(LocX) <= XSmall) And (Math.Abs(LocY) <= XSmall) And (Math.Abs(LocZ) <= XSmall)) Then
            SetXSmall()
        End If
    End Sub

    Private Sub btnSmallAc_Click(sender As System.Object, e As System.EventArgs) Handles btnSmall.Click
        If ((Math.Abs(LocX) <= Small) And (Math.Abs(LocY) <= Small) And (Math.Abs(LocZ) <= Small)) Then
            SetSmall()
        End If
    End Sub

    Private Sub btnMediumAc_Click(sender As System.Object, e As System.EventArgs) Handles btnMedium.Click
        If ((Math.Abs(LocX) <= Med) And (Math.Abs(LocY) <= Med) And (Math.Abs(LocZ) <= Med)) Then
            SetMed()
        End If
    End Sub

    Private Sub btnLargeAc_Click(sender As System.Object, e As System.EventArgs) Handles btnLarge.Click
        If ((Math.Abs(LocX) <= Large) And (Math.Abs(LocY) <= Large) And (Math.Abs(LocZ) <= Large)) Then
            SetLarge()
        End If
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        ' Zero lies inside every range that the form sets, so these assignments cannot go out of
        ' bounds.
        trbRange.Value = 0
        trbX.Value = 0
        trbY.Value = 0
        trbZ.Value = 0
    End Sub

    Private Sub SetXSmall()
        ' The Maximum and Minimum are in hundredths. A TickFrequency of 100 puts a tick at each
        ' whole unit, giving 30 intervals across the 3000-wide track.
        trbX.Maximum = XSmall * 100
        trbX.Minimum = XSmall * -100
        trbY.Maximum = XSmall * 100
        trbY.Minimum = XSmall * -100
        trbZ.Maximum = XSmall * 100
        trbZ.Minimum = XSmall * -100
        trbX.TickFrequency = 100
        trbY.TickFrequency = 100
        trbZ.TickFrequency = 100
        SetMaxMin()
        ' Only the button for the scale now in use is disabled, so the buttons also show the
        ' current scale.
        btnXs.Enabled = False
        btnSmall.Enabled = True
        btnMedium.Enabled = True
        btnLarge.Enabled = True
    End Sub

    Private Sub SetSmall()
        trbX.Maximum = Small * 100
        trbX.Minimum = Small * -100
        trbY.Maximum = Small * 100
        trbY.Minimum = Small * -100
        trbZ.Maximum = Small * 100
        trbZ.Minimum = Small * -100
        ' With 350, the 7000-wide track gets 20 tick intervals, the same count as the Med and
        ' Large scales (20000/1000 and 40000/2000).
        trbX.TickFrequency = 350
        trbY.TickFrequency = 350
        trbZ.TickFrequency = 350
        SetMaxMin()
        btnXs.Enabled = True
        btnSmall.Enabled = False
        btnMedium.Enabled = True
        btnLarge.Enabled = True
    End Sub

    Private Sub SetMed()
        trbX.Maximum = Med * 100
        trbX.Minimum = Med * -100
        trbY.Maximum = Med * 100
        trbY.Minimum = Med * -100
        trbZ.Maximum = Med * 100
        trbZ.Minimum = Med * -100
        trbX.TickFrequency = 1000
        trbY.TickFrequency = 1000
        trbZ.TickFrequency = 1000
        SetMaxMin()
        btnXs.Enabled = True
        btnSmall.Enabled = True
        btnMedium.Enabled = False
        btnLarge.Enabled = True
    End Sub

    Private Sub SetLarge()
        trbX.Maximum = Large * 100
        trbX.Minimum = Large * -100
        trbY.Maximum = Large * 100
        trbY.Minimum = Large * -100
        trbZ.Maximum = Large * 100
        trbZ.Minimum = Large * -100
        trbX.TickFrequency = 2000
        trbY.TickFrequency = 2000
        trbZ.TickFrequency = 2000
        SetMaxMin()
        btnXs.Enabled = True
        btnSmall.Enabled = True
        btnMedium.Enabled = True
        btnLarge.Enabled = False
    End Sub

    Private Sub SetRotation()
        ' Rotation uses ±180 units. This helper and SetLookAt leave TickFrequency as it was and do
        ' not touch the scale buttons, which Load hides in these modes.
        trbX.Maximum = Rotation * 100
        trbX.Minimum = Rotation * -100
        trbY.Maximum = Rotation * 100
        trbY.Minimum = Rotation * -100
        trbZ.Maximum = Rotation * 100
        trbZ.Minimum = Rotation * -100
        SetMaxMin()
    End Sub

    Private Sub SetLookAt()
        trbX.Maximum = LookAt * 100
        trbX.Minimum = LookAt * -100
        trbY.Maximum = LookAt * 100
        trbY.Minimum = LookAt * -100
        trbZ.Maximum = LookAt * 100
        trbZ.Minimum = LookAt * -100
        SetMaxMin()
    End Sub

    Private Sub SetMaxMin()
        ' These labels show the axis bounds in whole units. For example, a Minimum of -3500
        ' displays as -35.
        lblX_Neg.Text = trbX.Minimum / 100
        lblX_Pos.Text = trbX.Maximum / 100
        lblY_Neg.Text = trbY.Minimum / 100
        lblY_Pos.Text = trbY.Maximum / 100
        lblZ_Neg.Text = trbZ.Minimum / 100
        lblZ_Pos.Text = trbZ.Maximum / 100
        ' The range bounds are shown raw, without the /100 scaling that the axis labels use.
        lblRng_Max.Text = trbRange.Maximum
        lblRng_Min.Text = trbRange.Minimum
    End Sub

End Class
