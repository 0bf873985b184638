' Drives a settings panel for four spotlights, each with the same set of controls. Each light
' keeps its position and look-at point as two-decimal text in labels. The change buttons parse
' that text, pass it to a modal fclsLocation dialog, and write the edited values back only when
' the dialog returns OK. Each include check box enables or disables every control for its light,
' and the track bar handlers copy slider integers into scaled text labels. ClearSpotLight puts all
' four lights back to a blank default state, and the SetSpotColor methods show the Color fields as
' text and as an inverted colour swatch.
Partial Public Class cntSpotLight
    Inherits System.Windows.Forms.UserControl
#Region "(Control) = Spot Light"

    ''' <summary>
    ''' Edits spotlight 4's position through a modal fclsLocation dialog, seeded from its three
    ''' coordinate labels. Unlike the look-at handlers, this one does not assign strType, so the
    ''' dialog keeps whatever value that member holds by default. CSng parses the label text using
    ''' the current culture and throws InvalidCastException on non-numeric text. The "0.00" written
    ''' by ClearSpotLight and the Format calls below keep the labels parseable.
    ''' </summary>
    Private Sub btnSpot4LocChange_Click(sender As Object, e As EventArgs) Handles btnSpot4LocChange.Click
        Dim frmLoc As New fclsLocation
        frmLoc.ScreenLabel = "Spotlight 4"
        frmLoc.LocX = CSng(lblSpotLight4PositionVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight4PositionVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight4PositionVal_Z.Text)
        ' The labels change only on OK; Cancel or closing the dialog leaves the stored coordinates
        ' as they were. Format rounds to two decimals, so 3.456 is stored as "3.46" and the next
        ' dialog opens with 3.46. Finer precision therefore does not survive a round trip through
        ' the labels.
        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblSpotLight4PositionVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight4PositionVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight4PositionVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        ' A form shown with ShowDialog is hidden, not disposed, when it closes. It is therefore
        ' disposed here, after the result has been read, on both the OK and the cancel path.
        frmLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Edits spotlight 1's look-at point in the same way as the position editor, but assigns
    ''' strType "lookat" before ShowDialog. Seeding uses CSng on the three look-at labels, which
    ''' must hold numeric text. The labels are rewritten with "#0.00" only when the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub btnSpot1LookAtChange_Click(sender As Object, e As EventArgs) Handles btnSpot1LookAtChange.Click
        Dim frmLoc As New fclsLocation
        frmLoc.ScreenLabel = "Spotlight 1"
        frmLoc.strType = "lookat"
        frmLoc.LocX = CSng(lblSpotLight1LookAtVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight1LookAtVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight1LookAtVal_Z.Text)
        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblSpotLight1LookAtVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight1LookAtVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight1LookAtVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        ' Disposal follows the read of LocX/LocY/LocZ; reading those members after this point
        ' would use a disposed form.
        frmLoc.Dispose()
    End Sub
    ''' <summary>
    ''' Same as spotlight 1's look-at handler, but it reads and writes spotlight 2's look-at labels
    ''' and passes "Spotlight 2" as the screen label.
    ''' </summary>
    Private Sub btnSpot2LookAtChange_Click(sender As Object, e As EventArgs) Handles btnSpot2LookAtChange.Click
        Dim frmLoc As New fclsLocation
        frmLoc.ScreenLabel = "Spotlight 2"
        frmLoc.strType = "lookat"
        frmLoc.LocX = CSng(lblSpotLight2LookAtVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight2LookAtVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight2LookAtVal_Z.Text)
        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblSpotLight2LookAtVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight2LookAtVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight2LookAtVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub
    ''' <summary>
    ''' Same as spotlight 1's look-at handler, but for spotlight 3's look-at labels and the
    ''' "Spotlight 3" screen label.
    ''' </summary>
    Private Sub btnSpot3LookAtChange_Click(sender As Object, e As EventArgs) Handles btnSpot3LookAtChange.Click
        Dim frmLoc As New fclsLocation
        frmLoc.ScreenLabel = "Spotlight 3"
        frmLoc.strType = "lookat"
        frmLoc.LocX = CSng(lblSpotLight3LookAtVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight3LookAtVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight3LookAtVal_Z.Text)
        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblSpotLight3LookAtVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight3LookAtVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight3LookAtVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub
    ''' <summary>
    ''' Same as spotlight 1's look-at handler, but for spotlight 4's look-at labels and the
    ''' "Spotlight 4" screen label.
    ''' </summary>
    Private Sub btnSpot4LookAtChange_Click(sender As Object, e As EventArgs) Handles btnSpot4LookAtChange.Click
        Dim frmLoc As New fclsLocation
        frmLoc.ScreenLabel = "Spotlight 4"
        frmLoc.strType = "lookat"
        frmLoc.LocX = CSng(lblSpotLight4LookAtVal_X.Text)
        frmLoc.LocY = CSng(lblSpotLight4LookAtVal_Y.Text)
        frmLoc.LocZ = CSng(lblSpotLight4LookAtVal_Z.Text)
        If frmLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblSpotLight4LookAtVal_X.Text = Format(frmLoc.LocX, "#0.00")
            lblSpotLight4LookAtVal_Y.Text = Format(frmLoc.LocY, "#0.00")
            lblSpotLight4LookAtVal_Z.Text = Format(frmLoc.LocZ, "#0.00")
        End If
        frmLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps spotlight 1's editing controls in step with its include check box. Checked enables all
    ''' thirty-one controls and unchecked disables the same thirty-one. Disabling only greys them
    ''' out: texts, slider positions, coordinate labels and the colour swatch keep their values, so
    ''' re-checking brings the earlier settings back. The handler runs only when Checked actually
    ''' changes, so controls that start out of step with the box are corrected only after the box is
    ''' toggled.
    ''' </summary>
    Private Sub chbSpotInclude1_CheckedChanged(sender As Object, e As EventArgs) Handles chbSpotInclude1.CheckedChanged
        Const cEnabled As Boolean = True
        Const cDisabled As Boolean = False
        ' Both branches must list the same controls. A control added to only one branch would stay
        ' enabled, or stay disabled, after the box is toggled back.
        If chbSpotInclude1.Checked = cEnabled Then
            lblSpotLight1Color.Enabled = cEnabled
            btnChangeColor1.Enabled = cEnabled
            lblSpot1ColorVal.Enabled = cEnabled
            lblSpotLight1ColorVal.Enabled = cEnabled
            txtSpotLight1Color.Enabled = cEnabled
            lblSpotLight1Position.Enabled = cEnabled
            lblSpotLight1PositionVal_X.Enabled = cEnabled
            lblSpotLight1PositionVal_Y.Enabled = cEnabled
            lblSpotLight1PositionVal_Z.Enabled = cEnabled
            btnSpot1LocChange.Enabled = cEnabled
            txtSpotLight1Position.Enabled = cEnabled
            lblSpotLight1LookAt.Enabled = cEnabled
            lblSpotLight1LookAtVal_X.Enabled = cEnabled
            lblSpotLight1LookAtVal_Y.Enabled = cEnabled
            lblSpotLight1LookAtVal_Z.Enabled = cEnabled
            btnSpot1LookAtChange.Enabled = cEnabled
            txtSpotLight1LookAt.Enabled = cEnabled
            lblSpotLight1Attenuation.Enabled = cEnabled
            lblSpotLight1AttenuationVal.Enabled = cEnabled
            trbSpotLight1Attenuation.Enabled = cEnabled
            txtSpotLight1Attenuation.Enabled = cEnabled
            lblSpotLight1InnerConeDeg.Enabled = cEnabled
            lblSpotLight1InnerConeDegVal.Enabled = cEnabled
            trbSpotLight1InnerConeDeg.Enabled = cEnabled
            lblSpotLight1InnerConeDegInfo.Enabled = cEnabled
            txtSpotLight1InnerConeDeg.Enabled = cEnabled
            lblSpotLight1OuterConeDeg.Enabled = cEnabled
            lblSpotLight1OuterConeDegVal.Enabled = cEnabled
            trbSpotLight1OuterConeDeg.Enabled = cEnabled
            lblSpotLight1OuterConeDegInfo.Enabled = cEnabled
            txtSpotLight1OuterConeDeg.Enabled = cEnabled
        Else
            lblSpotLight1Color.Enabled = cDisabled
            btnChangeColor1.Enabled = cDisabled
            lblSpot1ColorVal.Enabled = cDisabled
            lblSpotLight1ColorVal.Enabled = cDisabled
            txtSpotLight1Color.Enabled = cDisabled
            lblSpotLight1Position.Enabled = cDisabled
            lblSpotLight1PositionVal_X.Enabled = cDisabled
            lblSpotLight1PositionVal_Y.Enabled = cDisabled
            lblSpotLight1PositionVal_Z.Enabled = cDisabled
            btnSpot1LocChange.Enabled = cDisabled
            txtSpotLight1Position.Enabled = cDisabled
            lblSpotLight1LookAt.Enabled = cDisabled
            lblSpotLight1LookAtVal_X.Enabled = cDisabled
            lblSpotLight1LookAtVal_Y.Enabled = cDisabled
            lblSpotLight1LookAtVal_Z.Enabled = cDisabled
            btnSpot1LookAtChange.Enabled = cDisabled
            txtSpotLight1LookAt.Enabled = cDisabled
            lblSpotLight1Attenuation.Enabled = cDisabled
            lblSpotLight1AttenuationVal.Enabled = cDisabled
            trbSpotLight1Attenuation.Enabled = cDisabled
            txtSpotLight1Attenuation.Enabled = cDisabled
            lblSpotLight1InnerConeDeg.Enabled = cDisabled
            lblSpotLight1InnerConeDegVal.Enabled = cDisabled
            trbSpotLight1InnerConeDeg.Enabled = cDisabled
            lblSpotLight1InnerConeDegInfo.Enabled = cDisabled
            txtSpotLight1InnerConeDeg.Enabled = cDisabled
            lblSpotLight1OuterConeDeg.Enabled = cDisabled
            lblSpotLight1OuterConeDegVal.Enabled = cDisabled
            trbSpotLight1OuterConeDeg.Enabled = cDisabled
            lblSpotLight1OuterConeDegInfo.Enabled = cDisabled
            txtSpotLight1OuterConeDeg.Enabled = cDisabled
        End If
    End Sub
    ''' <summary>
    ''' Same enable/disable logic as for spotlight 1, applied to spotlight 2's thirty-one controls.
    ''' Both branches must keep the same control list.
    ''' </summary>
    Private Sub chbSpotInclude2_CheckedChanged(sender As Object, e As EventArgs) Handles chbSpotInclude2.CheckedChanged
        Const cEnabled As Boolean = True
        Const cDisabled As Boolean = False
        If chbSpotInclude2.Checked = cEnabled Then
            lblSpotLight2Color.Enabled = cEnabled
            btnChangeColor2.Enabled = cEnabled
            lblSpot2ColorVal.Enabled = cEnabled
            lblSpotLight2ColorVal.Enabled = cEnabled
            txtSpotLight2Color.Enabled = cEnabled
            lblSpotLight2Position.Enabled = cEnabled
            lblSpotLight2PositionVal_X.Enabled = cEnabled
            lblSpotLight2PositionVal_Y.Enabled = cEnabled
            lblSpotLight2PositionVal_Z.Enabled = cEnabled
            btnSpot2LocChange.Enabled = cEnabled
            txtSpotLight2Position.Enabled = cEnabled
            lblSpotLight2LookAt.Enabled = cEnabled
            lblSpotLight2LookAtVal_X.Enabled = cEnabled
            lblSpotLight2LookAtVal_Y.Enabled = cEnabled
            lblSpotLight2LookAtVal_Z.Enabled = cEnabled
            btnSpot2LookAtChange.Enabled = cEnabled
            txtSpotLight2LookAt.Enabled = cEnabled
            lblSpotLight2Attenuation.Enabled = cEnabled
            lblSpotLight2AttenuationVal.Enabled = cEnabled
            trbSpotLight2Attenuation.Enabled = cEnabled
            txtSpotLight2Attenuation.Enabled = cEnabled
            lblSpotLight2InnerConeDeg.Enabled = cEnabled
            lblSpotLight2InnerConeDegVal.Enabled = cEnabled
            trbSpotLight2InnerConeDeg.Enabled = cEnabled
            lblSpotLight2InnerConeDegInfo.Enabled = cEnabled
            txtSpotLight2InnerConeDeg.Enabled = cEnabled
            lblSpotLight2OuterConeDeg.Enabled = cEnabled
            lblSpotLight2OuterConeDegVal.Enabled = cEnabled
            trbSpotLight2OuterConeDeg.Enabled = cEnabled
            lblSpotLight2OuterConeDegInfo.Enabled = cEnabled
            txtSpotLight2OuterConeDeg.Enabled = cEnabled
        Else
            lblSpotLight2Color.Enabled = cDisabled
            btnChangeColor2.Enabled = cDisabled
            lblSpot2ColorVal.Enabled = cDisabled
            lblSpotLight2ColorVal.Enabled = cDisabled
            txtSpotLight2Color.Enabled = cDisabled
            lblSpotLight2Position.Enabled = cDisabled
            lblSpotLight2PositionVal_X.Enabled = cDisabled
            lblSpotLight2PositionVal_Y.Enabled = cDisabled
            lblSpotLight2PositionVal_Z.Enabled = cDisabled
            btnSpot2LocChange.Enabled = cDisabled
            txtSpotLight2Position.Enabled = cDisabled
            lblSpotLight2LookAt.Enabled = cDisabled
            lblSpotLight2LookAtVal_X.Enabled = cDisabled
            lblSpotLight2LookAtVal_Y.Enabled = cDisabled
            lblSpotLight2LookAtVal_Z.Enabled = cDisabled
            btnSpot2LookAtChange.Enabled = cDisabled
            txtSpotLight2LookAt.Enabled = cDisabled
            lblSpotLight2Attenuation.Enabled = cDisabled
            lblSpotLight2AttenuationVal.Enabled = cDisabled
            trbSpotLight2Attenuation.Enabled = cDisabled
            txtSpotLight2Attenuation.Enabled = cDisabled
            lblSpotLight2InnerConeDeg.Enabled = cDisabled
            lblSpotLight2InnerConeDegVal.Enabled = cDisabled
            trbSpotLight2InnerConeDeg.Enabled = cDisabled
            lblSpotLight2InnerConeDegInfo.Enabled = cDisabled
            txtSpotLight2InnerConeDeg.Enabled = cDisabled
            lblSpotLight2OuterConeDeg.Enabled = cDisabled
            lblSpotLight2OuterConeDegVal.Enabled = cDisabled
            trbSpotLight2OuterConeDeg.Enabled = cDisabled
            lblSpotLight2OuterConeDegInfo.Enabled = cDisabled
            txtSpotLight2OuterConeDeg.Enabled = cDisabled
        End If
    End Sub
    ''' <summary>
    ''' Same enable/disable logic as for spotlight 1, applied to spotlight 3's thirty-one controls.
    ''' Both branches must keep the same control list.
    ''' </summary>
    Private Sub chbSpotInclude3_CheckedChanged(sender As Object, e As EventArgs) Handles chbSpotInclude3.CheckedChanged
        Const cEnabled As Boolean = True
        Const cDisabled As Boolean = False
        If chbSpotInclude3.Checked = cEnabled Then
            lblSpotLight3Color.Enabled = cEnabled
            btnChangeColor3.Enabled = cEnabled
            lblSpot3ColorVal.Enabled = cEnabled
            lblSpotLight3ColorVal.Enabled = cEnabled
            txtSpotLight3Color.Enabled = cEnabled
            lblSpotLight3Position.Enabled = cEnabled
            lblSpotLight3PositionVal_X.Enabled = cEnabled
            lblSpotLight3PositionVal_Y.Enabled = cEnabled
            lblSpotLight3PositionVal_Z.Enabled = cEnabled
            btnSpot3LocChange.Enabled = cEnabled
            txtSpotLight3Position.Enabled = cEnabled
            lblSpotLight3LookAt.Enabled = cEnabled
            lblSpotLight3LookAtVal_X.Enabled = cEnabled
            lblSpotLight3LookAtVal_Y.Enabled = cEnabled
            lblSpotLight3LookAtVal_Z.Enabled = cEnabled
            btnSpot3LookAtChange.Enabled = cEnabled
            txtSpotLight3LookAt.Enabled = cEnabled
            lblSpotLight3Attenuation.Enabled = cEnabled
            lblSpotLight3AttenuationVal.Enabled = cEnabled
            trbSpotLight3Attenuation.Enabled = cEnabled
            txtSpotLight3Attenuation.Enabled = cEnabled
            lblSpotLight3InnerConeDeg.Enabled = cEnabled
            lblSpotLight3InnerConeDegVal.Enabled = cEnabled
            trbSpotLight3InnerConeDeg.Enabled = cEnabled
            lblSpotLight3InnerConeDegInfo.Enabled = cEnabled
            txtSpotLight3InnerConeDeg.Enabled = cEnabled
            lblSpotLight3OuterConeDeg.Enabled = cEnabled
            lblSpotLight3OuterConeDegVal.Enabled = cEnabled
            trbSpotLight3OuterConeDeg.Enabled = cEnabled
            lblSpotLight3OuterConeDegInfo.Enabled = cEnabled
            txtSpotLight3OuterConeDeg.Enabled = cEnabled
        Else
            lblSpotLight3Color.Enabled = cDisabled
            btnChangeColor3.Enabled = cDisabled
            lblSpot3ColorVal.Enabled = cDisabled
            lblSpotLight3ColorVal.Enabled = cDisabled
            txtSpotLight3Color.Enabled = cDisabled
            lblSpotLight3Position.Enabled = cDisabled
            lblSpotLight3PositionVal_X.Enabled = cDisabled
            lblSpotLight3PositionVal_Y.Enabled = cDisabled
            lblSpotLight3PositionVal_Z.Enabled = cDisabled
            btnSpot3LocChange.Enabled = cDisabled
            txtSpotLight3Position.Enabled = cDisabled
            lblSpotLight3LookAt.Enabled = cDisabled
            lblSpotLight3LookAtVal_X.Enabled = cDisabled
            lblSpotLight3LookAtVal_Y.Enabled = cDisabled
            lblSpotLight3LookAtVal_Z.Enabled = cDisabled
            btnSpot3LookAtChange.Enabled = cDisabled
            txtSpotLight3LookAt.Enabled = cDisabled
            lblSpotLight3Attenuation.Enabled = cDisabled
            lblSpotLight3AttenuationVal.Enabled = cDisabled
            trbSpotLight3Attenuation.Enabled = cDisabled
            txtSpotLight3Attenuation.Enabled = cDisabled
            lblSpotLight3InnerConeDeg.Enabled = cDisabled
            lblSpotLight3InnerConeDegVal.Enabled = cDisabled
            trbSpotLight3InnerConeDeg.Enabled = cDisabled
            lblSpotLight3InnerConeDegInfo.Enabled = cDisabled
            txtSpotLight3InnerConeDeg.Enabled = cDisabled
            lblSpotLight3OuterConeDeg.Enabled = cDisabled
            lblSpotLight3OuterConeDegVal.Enabled = cDisabled
            trbSpotLight3OuterConeDeg.Enabled = cDisabled
            lblSpotLight3OuterConeDegInfo.Enabled = cDisabled
            txtSpotLight3OuterConeDeg.Enabled = cDisabled
        End If
    End Sub
    ''' <summary>
    ''' Same enable/disable logic as for spotlight 1, applied to spotlight 4's thirty-one controls.
    ''' Both branches must keep the same control list.
    ''' </summary>
    Private Sub chbSpotInclude4_CheckedChanged(sender As Object, e As EventArgs) Handles chbSpotInclude4.CheckedChanged
        Const cEnabled As Boolean = True
        Const cDisabled As Boolean = False
        If chbSpotInclude4.Checked = cEnabled Then
            lblSpotLight4Color.Enabled = cEnabled
            btnChangeColor4.Enabled = cEnabled
            lblSpot4ColorVal.Enabled = cEnabled
            lblSpotLight4ColorVal.Enabled = cEnabled
            txtSpotLight4Color.Enabled = cEnabled
            lblSpotLight4Position.Enabled = cEnabled
            lblSpotLight4PositionVal_X.Enabled = cEnabled
            lblSpotLight4PositionVal_Y.Enabled = cEnabled
            lblSpotLight4PositionVal_Z.Enabled = cEnabled
            btnSpot4LocChange.Enabled = cEnabled
            txtSpotLight4Position.Enabled = cEnabled
            lblSpotLight4LookAt.Enabled = cEnabled
            lblSpotLight4LookAtVal_X.Enabled = cEnabled
            lblSpotLight4LookAtVal_Y.Enabled = cEnabled
            lblSpotLight4LookAtVal_Z.Enabled = cEnabled
            btnSpot4LookAtChange.Enabled = cEnabled
            txtSpotLight4LookAt.Enabled = cEnabled
            lblSpotLight4Attenuation.Enabled = cEnabled
            lblSpotLight4AttenuationVal.Enabled = cEnabled
            trbSpotLight4Attenuation.Enabled = cEnabled
            txtSpotLight4Attenuation.Enabled = cEnabled
            lblSpotLight4InnerConeDeg.Enabled = cEnabled
            lblSpotLight4InnerConeDegVal.Enabled = cEnabled
            trbSpotLight4InnerConeDeg.Enabled = cEnabled
            lblSpotLight4InnerConeDegInfo.Enabled = cEnabled
            txtSpotLight4InnerConeDeg.Enabled = cEnabled
            lblSpotLight4OuterConeDeg.Enabled = cEnabled
            lblSpotLight4OuterConeDegVal.Enabled = cEnabled
            trbSpotLight4OuterConeDeg.Enabled = cEnabled
            lblSpotLight4OuterConeDegInfo.Enabled = cEnabled
            txtSpotLight4OuterConeDeg.Enabled = cEnabled
        Else
            lblSpotLight4Color.Enabled = cDisabled
            btnChangeColor4.Enabled = cDisabled
            lblSpot4ColorVal.Enabled = cDisabled
            lblSpotLight4ColorVal.Enabled = cDisabled
            txtSpotLight4Color.Enabled = cDisabled
            lblSpotLight4Position.Enabled = cDisabled
            lblSpotLight4PositionVal_X.Enabled = cDisabled
            lblSpotLight4PositionVal_Y.Enabled = cDisabled
            lblSpotLight4PositionVal_Z.Enabled = cDisabled
            btnSpot4LocChange.Enabled = cDisabled
            txtSpotLight4Position.Enabled = cDisabled
            lblSpotLight4LookAt.Enabled = cDisabled
            lblSpotLight4LookAtVal_X.Enabled = cDisabled
            lblSpotLight4LookAtVal_Y.Enabled = cDisabled
            lblSpotLight4LookAtVal_Z.Enabled = cDisabled
            btnSpot4LookAtChange.Enabled = cDisabled
            txtSpotLight4LookAt.Enabled = cDisabled
            lblSpotLight4Attenuation.Enabled = cDisabled
            lblSpotLight4AttenuationVal.Enabled = cDisabled
            trbSpotLight4Attenuation.Enabled = cDisabled
            txtSpotLight4Attenuation.Enabled = cDisabled
            lblSpotLight4InnerConeDeg.Enabled = cDisabled
            lblSpotLight4InnerConeDegVal.Enabled = cDisabled
            trbSpotLight4InnerConeDeg.Enabled = cDisabled
            lblSpotLight4InnerConeDegInfo.Enabled = cDisabled
            txtSpotLight4InnerConeDeg.Enabled = cDisabled
            lblSpotLight4OuterConeDeg.Enabled = cDisabled
            lblSpotLight4OuterConeDegVal.Enabled = cDisabled
            trbSpotLight4OuterConeDeg.Enabled = cDisabled
            lblSpotLight4OuterConeDegInfo.Enabled = cDisabled
            txtSpotLight4OuterConeDeg.Enabled = cDisabled
        End If
    End Sub

    ''' <summary>
    ''' Shows the attenuation slider as a small fraction. The integer Value is divided by 100000,
    ''' which in Visual Basic yields a Double, and then shown with five decimals. For example, Value
    ''' 1 gives "0.00001" and 2500 gives "0.02500". The label updates only when ValueChanged fires,
    ''' so it follows the slider after the slider's first change.
    ''' </summary>
    Private Sub trbSpotLight1Attenuation_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight1Attenuation.ValueChanged
        lblSpotLight1AttenuationVal.Text = Format(trbSpotLight1Attenuation.Value / 100000, "#0.00000")
    End Sub
    ''' <summary>
    ''' Same scaling as spotlight 1: Value / 100000 shown with five decimals, so 1 displays as
    ''' "0.00001".
    ''' </summary>
    Private Sub trbSpotLight2Attenuation_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight2Attenuation.ValueChanged
        lblSpotLight2AttenuationVal.Text = Format(trbSpotLight2Attenuation.Value / 100000, "#0.00000")
    End Sub
    ''' <summary>
    ''' Same scaling as spotlight 1: Value / 100000 shown with five decimals, so 1 displays as
    ''' "0.00001".
    ''' </summary>
    Private Sub trbSpotLight3Attenuation_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight3Attenuation.ValueChanged
        lblSpotLight3AttenuationVal.Text = Format(trbSpotLight3Attenuation.Value / 100000, "#0.00000")
    End Sub
    ''' <summary>
    ''' Same scaling as spotlight 1: Value / 100000 shown with five decimals, so 1 displays as
    ''' "0.00001".
    ''' </summary>
    Private Sub trbSpotLight4Attenuation_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight4Attenuation.ValueChanged
        lblSpotLight4AttenuationVal.Text = Format(trbSpotLight4Attenuation.Value / 100000, "#0.00000")
    End Sub

    ''' <summary>
    ''' The inner cone angle sits on the slider in thousandths of a degree and is shown as Value /
    ''' 1000 with three decimals. For example, 30000 shows "30.000" and 12345 shows "12.345". The
    ''' slider's step size therefore sets the finest angle the user can choose.
    ''' </summary>
    Private Sub trbSpotLight1InnerConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight1InnerConeDeg.ValueChanged
        lblSpotLight1InnerConeDegVal.Text = Format(trbSpotLight1InnerConeDeg.Value / 1000, "#0.000")
    End Sub
    ''' <summary>
    ''' Same thousandths scaling as spotlight 1, so Value 0 shows "0.000".
    ''' </summary>
    Private Sub trbSpotLight2InnerConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight2InnerConeDeg.ValueChanged
        lblSpotLight2InnerConeDegVal.Text = Format(trbSpotLight2InnerConeDeg.Value / 1000, "#0.000")
    End Sub
    ''' <summary>
    ''' Same thousandths scaling as spotlight 1, so Value 0 shows "0.000".
    ''' </summary>
    Private Sub trbSpotLight3InnerConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight3InnerConeDeg.ValueChanged
        lblSpotLight3InnerConeDegVal.Text = Format(trbSpotLight3InnerConeDeg.Value / 1000, "#0.000")
    End Sub
    ''' <summary>
    ''' Same thousandths scaling as spotlight 1, so Value 0 shows "0.000".
    ''' </summary>
    Private Sub trbSpotLight4InnerConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight4InnerConeDeg.ValueChanged
        lblSpotLight4InnerConeDegVal.Text = Format(trbSpotLight4InnerConeDeg.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' The outer cone angle uses the same thousandths scaling as the inner cone: Value / 1000 with
    ''' three decimals, so 45000 shows "45.000". Nothing here ties it to the inner cone slider, so
    ''' the two angles can be set in either order relation.
    ''' </summary>
    Private Sub trbSpotLight1OuterConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight1OuterConeDeg.ValueChanged
        lblSpotLight1OuterConeDegVal.Text = Format(trbSpotLight1OuterConeDeg.Value / 1000, "#0.000")
    End Sub
    ''' <summary>
    ''' Same thousandths scaling as spotlight 1's outer cone.
    ''' </summary>
    Private Sub trbSpotLight2OuterConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight2OuterConeDeg.ValueChanged
        lblSpotLight2OuterConeDegVal.Text = Format(trbSpotLight2OuterConeDeg.Value / 1000, "#0.000")
    End Sub
    ''' <summary>
    ''' Same thousandths scaling as spotlight 1's outer cone.
    ''' </summary>
    Private Sub trbSpotLight3OuterConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight3OuterConeDeg.ValueChanged
        lblSpotLight3OuterConeDegVal.Text = Format(trbSpotLight3OuterConeDeg.Value / 1000, "#0.000")
    End Sub
    ''' <summary>
    ''' Same thousandths scaling as spotlight 1's outer cone.
    ''' </summary>
    Private Sub trbSpotLight4OuterConeDeg_ValueChanged(sender As Object, e As EventArgs) Handles trbSpotLight4OuterConeDeg.ValueChanged
        lblSpotLight4OuterConeDegVal.Text = Format(trbSpotLight4OuterConeDeg.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Resets all four spotlights to defaults. Unchecking an include box that was checked fires its
    ''' CheckedChanged handler, which disables that light's controls. A box that was already
    ''' unchecked fires nothing, so its controls keep their current Enabled state. The reset is one
    ''' pass over every light in the order include, colour, position, look-at, attenuation, inner
    ''' cone, outer cone.
    ''' </summary>
    Public Sub ClearSpotLight()
        chbSpotInclude1.Checked = False
        chbSpotInclude2.Checked = False
        chbSpotInclude3.Checked = False
        chbSpotInclude4.Checked = False
        ' The colour text boxes are emptied, but the colour value labels and swatches are left as
        ' they are here.
        txtSpotLight1Color.Text = ""
        txtSpotLight2Color.Text = ""
        txtSpotLight3Color.Text = ""
        txtSpotLight4Color.Text = ""
        ' Coordinates go back to "0.00" rather than an empty string, so a later location or
        ' look-at dialog can still parse them with CSng.
        lblSpotLight1PositionVal_X.Text = "0.00"
        lblSpotLight1PositionVal_Y.Text = "0.00"
        lblSpotLight1PositionVal_Z.Text = "0.00"
        lblSpotLight2PositionVal_X.Text = "0.00"
        lblSpotLight2PositionVal_Y.Text = "0.00"
        lblSpotLight2PositionVal_Z.Text = "0.00"
        lblSpotLight3PositionVal_X.Text = "0.00"
        lblSpotLight3PositionVal_Y.Text = "0.00"
        lblSpotLight3PositionVal_Z.Text = "0.00"
        lblSpotLight4PositionVal_X.Text = "0.00"
        lblSpotLight4PositionVal_Y.Text = "0.00"
        lblSpotLight4PositionVal_Z.Text = "0.00"
        ' These position text boxes are separate from the coordinate labels; emptying them does
        ' not change what the location dialogs read.
        txtSpotLight1Position.Text = ""
        txtSpotLight2Position.Text = ""
        txtSpotLight3Position.Text = ""
        txtSpotLight4Position.Text = ""

        ' Look-at labels reset to "0.00" for the same reason as the position labels: the look-at
        ' handlers feed them to CSng.
        lblSpotLight1LookAtVal_X.Text = "0.00"
        lblSpotLight1LookAtVal_Y.Text = "0.00"
        lblSpotLight1LookAtVal_Z.Text = "0.00"
        lblSpotLight2LookAtVal_X.Text = "0.00"
        lblSpotLight2LookAtVal_Y.Text = "0.00"
        lblSpotLight2LookAtVal_Z.Text = "0.00"
        lblSpotLight3LookAtVal_X.Text = "0.00"
        lblSpotLight3LookAtVal_Y.Text = "0.00"
        lblSpotLight3LookAtVal_Z.Text = "0.00"
        lblSpotLight4LookAtVal_X.Text = "0.00"
        lblSpotLight4LookAtVal_Y.Text = "0.00"
        lblSpotLight4LookAtVal_Z.Text = "0.00"
        txtSpotLight1LookAt.Text = ""
        txtSpotLight2LookAt.Text = ""
        txtSpotLight3LookAt.Text = ""
        txtSpotLight4LookAt.Text = ""

        ' Attenuation resets to 1, which lies within the range a slider must allow; a Value
        ' outside Minimum..Maximum throws ArgumentOutOfRangeException. The value label refreshes
        ' only if the slider moved, so a slider already at 1 keeps its existing label text.
        trbSpotLight1Attenuation.Value = 1
        trbSpotLight2Attenuation.Value = 1
        trbSpotLight3Attenuation.Value = 1
        trbSpotLight4Attenuation.Value = 1
        txtSpotLight1Attenuation.Text = ""
        txtSpotLight2Attenuation.Text = ""
        txtSpotLight3Attenuation.Text = ""
        txtSpotLight4Attenuation.Text = ""

        ' Inner cones reset to 0, so after ValueChanged the labels show "0.000". This requires
        ' each slider's Minimum to be 0 or less, or setting Value throws.
        trbSpotLight1InnerConeDeg.Value = 0
        trbSpotLight2InnerConeDeg.Value = 0
        trbSpotLight3InnerConeDeg.Value = 0
        trbSpotLight4InnerConeDeg.Value = 0
        txtSpotLight1InnerConeDeg.Text = ""
        txtSpotLight2InnerConeDeg.Text = ""
        txtSpotLight3InnerConeDeg.Text = ""
        txtSpotLight4InnerConeDeg.Text = ""

        ' Outer cones reset to 0 in the same way as the inner cones, with the same requirement
        ' that 0 lies within the slider's range.
        trbSpotLight1OuterConeDeg.Value = 0
        trbSpotLight2OuterConeDeg.Value = 0
        trbSpotLight3OuterConeDeg.Value = 0
        trbSpotLight4OuterConeDeg.Value = 0
        txtSpotLight1OuterConeDeg.Text = ""
        txtSpotLight2OuterConeDeg.Text = ""
        txtSpotLight3OuterConeDeg.Text = ""
        txtSpotLight4OuterConeDeg.Text = ""

    End Sub

    ''' <summary>
    ''' Shows the Color1_R/G/B components as space-separated two-decimal text and colours the swatch
    ''' label's background. The swatch uses the inverse of each component, 255 - 255 * c, so c = 0
    ''' gives 255 and c = 1 gives 0. The method does not read the include box, so it updates the
    ''' swatch even when the light is excluded.
    ''' </summary>
    Public Sub SetSpotColor1()
        Dim iColor_R, iColor_G, iColor_B As Integer
        ' When c is fractional, assigning the result to Integer rounds to nearest with halves to
        ' even. For example, c = 0.5 gives 127.5, which becomes 128, and c = 0.25 gives 191.25,
        ' which becomes 191. A component outside 0 to 1 yields a value outside 0–255, and
        ' Color.FromArgb rejects that with ArgumentException.
        iColor_R = 255 - (255 * Color1_R)
        iColor_G = 255 - (255 * Color1_G)
        iColor_B = 255 - (255 * Color1_B)
        ' The text shows the stored components, not the inverted ones. Components 0.5, 0.25 and 1
        ' display as "0.50 0.25 1.00", while the swatch becomes (128, 191, 0). The decimal
        ' separator follows the current culture.
        lblSpot1ColorVal.Text = Format(Color1_R, "#0.00") + " " + Format(Color1_G, "#0.00") + " " + Format(Color1_B, "#0.00")
        lblSpotLight1ColorVal.BackColor = Color.FromArgb(iColor_R, iColor_G, iColor_B)
    End Sub
    ''' <summary>
    ''' Same inversion and formatting as SetSpotColor1, using Color2_R/G/B, lblSpot2ColorVal and
    ''' spotlight 2's swatch.
    ''' </summary>
    Public Sub SetSpotColor2()
        Dim iColor_R, iColor_G, iColor_B As Integer
        iColor_R = 255 - (255 * Color2_R)
        iColor_G = 255 - (255 * Color2_G)
        iColor_B = 255 - (255 * Color2_B)
        lblSpot2ColorVal.Text = Format(Color2_R, "#0.00") + " " + Format(Color2_G, "#0.00") + " " + Format(Color2_B, "#0.00")
        lblSpotLight2ColorVal.BackColor = Color.FromArgb(iColor_R, iColor_G, iColor_B)
    End Sub
    ''' <summary>
    ''' Same inversion and formatting as SetSpotColor1, using Color3_R/G/B, lblSpot3ColorVal and
    ''' spotlight 3's swatch.
    ''' </summary>
    Public Sub SetSpotColor3()
        Dim iColor_R, iColor_G, iColor_B As Integer
        iColor_R = 255 - (255 * Color3_R)
        iColor_G = 255 - (255 * Color3_G)
        iColor_B = 255 - (255 * Color3_B)
        lblSpot3ColorVal.Text = Format(Color3_R, "#0.00") + " " + Format(Color3_G, "#0.00") + " " + Format(Color3_B, "#0.00")
        lblSpotLight3ColorVal.BackColor = Color.FromArgb(iColor_R, iColor_G, iColor_B)
    End Sub
    ''' <summary>
    ''' Same inversion and formatting as SetSpotColor1, using Color4_R/G/B, lblSpot4ColorVal and
    ''' spotlight 4's swatch.
    ''' </summary>
    Public Sub SetSpotColor4()
        Dim iColor_R, iColor_G, iColor_B As Integer
        iColor_R = 255 - (255 * Color4_R)
        iColor_G = 255 - (255 * Color4_G)
        iColor_B = 255 - (255 * Color4_B)
        lblSpot4ColorVal.Text = Format(Color4_R, "#0.00") + " " + Format(Color4_G, "#0.00") + " " + Format(Color4_B, "#0.00")
        lblSpotLight4ColorVal.BackColor = Color.FromArgb(iColor_R, iColor_G, iColor_B)
    End Sub
#End Region
End Class
