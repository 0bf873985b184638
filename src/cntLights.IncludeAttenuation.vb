' Gives a panel of twelve numbered light slots its interactive behaviour. Each slot's include
' checkbox switches the rest of that slot's editing controls on or off. Each slot's attenuation
' trackbar mirrors its integer position into a label as a value in thousandths. FillLightColor
' loads the same six color presets into every slot's color combo. The handlers for slot N touch
' only controls whose names carry N, so the slots share no state with one another, and no method
' here keeps data of its own: the values live in the controls. FillLightColor clears each combo
' before adding, so it can be called again without duplicating entries.
Partial Public Class cntLights
    Inherits System.Windows.Forms.UserControl

#Region "Events"

#Region "Include checkboxes"

    ''' <summary>
    ''' Runs whenever slot 1's include checkbox changes state, whether by a click or by code setting
    ''' Checked, and sets the Enabled flag of all nineteen slot 1 editing controls to match it. The
    ''' checkbox itself is never disabled, so a switched-off slot can always be switched back on.
    ''' </summary>
    Private Sub chbLightInclude1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude1.CheckedChanged
        ' Setting Checked to the value it already holds raises no CheckedChanged, so that alone
        ' will not bring these controls into step with the box.
        If chbLightInclude1.Checked = True Then
            ' The order of these lines has no effect on the result. The controls are grouped by
            ' field: name text box, type, color with its two value labels and change button,
            ' position with X, Y and Z labels and change button, radius, and attenuation.
            txtLight1.Enabled = True
            lblLight1Type.Enabled = True
            cboLight1Type.Enabled = True
            lblLight1Color.Enabled = True
            cboLight1Color.Enabled = True
            ' lblLight1ColorVal and lblLight1Color2Val are labels, so enabling them changes only
            ' how they are drawn; they never take input.
            lblLight1ColorVal.Enabled = True
            lblLight1Color2Val.Enabled = True
            btnChangeColor1.Enabled = True
            lblLight1Position.Enabled = True
            lblLight1PositionVal_X.Enabled = True
            lblLight1PositionVal_Y.Enabled = True
            lblLight1PositionVal_Z.Enabled = True
            btnChangeLoc1.Enabled = True
            lblLight1Radius.Enabled = True
            lblLight1RadiusVal.Enabled = True
            numLight1Radius.Enabled = True
            lblLight1Attenuation.Enabled = True
            lblLight1AttenuationVal.Enabled = True
            ' The trackbar is enabled in the same step as its readout label, so the attenuation
            ' value and its text are active or inactive together.
            trbLight1Attenuation.Enabled = True
        Else
            ' This list must name exactly the same nineteen controls as the list above. A control
            ' added to only one branch would stay enabled, or stay disabled, after the box is
            ' toggled back.
            txtLight1.Enabled = False
            lblLight1Type.Enabled = False
            cboLight1Type.Enabled = False
            lblLight1Color.Enabled = False
            cboLight1Color.Enabled = False
            lblLight1ColorVal.Enabled = False
            lblLight1Color2Val.Enabled = False
            btnChangeColor1.Enabled = False
            lblLight1Position.Enabled = False
            lblLight1PositionVal_X.Enabled = False
            lblLight1PositionVal_Y.Enabled = False
            lblLight1PositionVal_Z.Enabled = False
            btnChangeLoc1.Enabled = False
            lblLight1Radius.Enabled = False
            lblLight1RadiusVal.Enabled = False
            ' Disabling only blocks input: the radius numeric control keeps its current value, so
            ' a slot switched off and on again shows what was entered before.
            numLight1Radius.Enabled = False
            lblLight1Attenuation.Enabled = False
            lblLight1AttenuationVal.Enabled = False
            trbLight1Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 2 counterpart of the slot 1 handler, with the same nineteen controls under their
    ''' 2-named equivalents. A name typed with another slot's number would silently tie slot 2's box
    ''' to that other slot's controls.
    ''' </summary>
    Private Sub chbLightInclude2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude2.CheckedChanged
        If chbLightInclude2.Checked = True Then
            txtLight2.Enabled = True
            lblLight2Type.Enabled = True
            cboLight2Type.Enabled = True
            lblLight2Color.Enabled = True
            cboLight2Color.Enabled = True
            lblLight2ColorVal.Enabled = True
            lblLight2Color2Val.Enabled = True
            btnChangeColor2.Enabled = True
            lblLight2Position.Enabled = True
            lblLight2PositionVal_X.Enabled = True
            lblLight2PositionVal_Y.Enabled = True
            lblLight2PositionVal_Z.Enabled = True
            btnChangeLoc2.Enabled = True
            lblLight2Radius.Enabled = True
            lblLight2RadiusVal.Enabled = True
            numLight2Radius.Enabled = True
            lblLight2Attenuation.Enabled = True
            lblLight2AttenuationVal.Enabled = True
            trbLight2Attenuation.Enabled = True
        Else
            ' Disabled labels are drawn greyed, so slot 2's color and position readouts also look
            ' inactive while the slot is excluded.
            txtLight2.Enabled = False
            lblLight2Type.Enabled = False
            cboLight2Type.Enabled = False
            lblLight2Color.Enabled = False
            cboLight2Color.Enabled = False
            lblLight2ColorVal.Enabled = False
            lblLight2Color2Val.Enabled = False
            btnChangeColor2.Enabled = False
            lblLight2Position.Enabled = False
            lblLight2PositionVal_X.Enabled = False
            lblLight2PositionVal_Y.Enabled = False
            lblLight2PositionVal_Z.Enabled = False
            btnChangeLoc2.Enabled = False
            lblLight2Radius.Enabled = False
            lblLight2RadiusVal.Enabled = False
            numLight2Radius.Enabled = False
            lblLight2Attenuation.Enabled = False
            lblLight2AttenuationVal.Enabled = False
            trbLight2Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause is what connects this method to slot 3's checkbox; the method name itself
    ''' plays no part, so renaming the control means updating that clause.
    ''' </summary>
    Private Sub chbLightInclude3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude3.CheckedChanged
        If chbLightInclude3.Checked = True Then
            txtLight3.Enabled = True
            lblLight3Type.Enabled = True
            cboLight3Type.Enabled = True
            lblLight3Color.Enabled = True
            cboLight3Color.Enabled = True
            lblLight3ColorVal.Enabled = True
            lblLight3Color2Val.Enabled = True
            btnChangeColor3.Enabled = True
            lblLight3Position.Enabled = True
            lblLight3PositionVal_X.Enabled = True
            lblLight3PositionVal_Y.Enabled = True
            lblLight3PositionVal_Z.Enabled = True
            btnChangeLoc3.Enabled = True
            lblLight3Radius.Enabled = True
            lblLight3RadiusVal.Enabled = True
            numLight3Radius.Enabled = True
            lblLight3Attenuation.Enabled = True
            lblLight3AttenuationVal.Enabled = True
            trbLight3Attenuation.Enabled = True
        Else
            txtLight3.Enabled = False
            lblLight3Type.Enabled = False
            cboLight3Type.Enabled = False
            lblLight3Color.Enabled = False
            cboLight3Color.Enabled = False
            lblLight3ColorVal.Enabled = False
            lblLight3Color2Val.Enabled = False
            btnChangeColor3.Enabled = False
            lblLight3Position.Enabled = False
            lblLight3PositionVal_X.Enabled = False
            lblLight3PositionVal_Y.Enabled = False
            lblLight3PositionVal_Z.Enabled = False
            btnChangeLoc3.Enabled = False
            lblLight3Radius.Enabled = False
            lblLight3RadiusVal.Enabled = False
            numLight3Radius.Enabled = False
            lblLight3Attenuation.Enabled = False
            lblLight3AttenuationVal.Enabled = False
            trbLight3Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' For slot 4, enabling the color combo does not select anything in it. Its items come from
    ''' FillLightColor, and an empty combo stays empty even when enabled.
    ''' </summary>
    Private Sub chbLightInclude4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude4.CheckedChanged
        If chbLightInclude4.Checked = True Then
            txtLight4.Enabled = True
            lblLight4Type.Enabled = True
            cboLight4Type.Enabled = True
            lblLight4Color.Enabled = True
            cboLight4Color.Enabled = True
            lblLight4ColorVal.Enabled = True
            lblLight4Color2Val.Enabled = True
            btnChangeColor4.Enabled = True
            lblLight4Position.Enabled = True
            lblLight4PositionVal_X.Enabled = True
            lblLight4PositionVal_Y.Enabled = True
            lblLight4PositionVal_Z.Enabled = True
            btnChangeLoc4.Enabled = True
            lblLight4Radius.Enabled = True
            lblLight4RadiusVal.Enabled = True
            numLight4Radius.Enabled = True
            lblLight4Attenuation.Enabled = True
            lblLight4AttenuationVal.Enabled = True
            trbLight4Attenuation.Enabled = True
        Else
            txtLight4.Enabled = False
            lblLight4Type.Enabled = False
            cboLight4Type.Enabled = False
            lblLight4Color.Enabled = False
            cboLight4Color.Enabled = False
            lblLight4ColorVal.Enabled = False
            lblLight4Color2Val.Enabled = False
            btnChangeColor4.Enabled = False
            lblLight4Position.Enabled = False
            lblLight4PositionVal_X.Enabled = False
            lblLight4PositionVal_Y.Enabled = False
            lblLight4PositionVal_Z.Enabled = False
            btnChangeLoc4.Enabled = False
            lblLight4Radius.Enabled = False
            lblLight4RadiusVal.Enabled = False
            numLight4Radius.Enabled = False
            lblLight4Attenuation.Enabled = False
            lblLight4AttenuationVal.Enabled = False
            trbLight4Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 5's buttons btnChangeColor5 and btnChangeLoc5 are switched here too. A disabled button
    ''' raises no Click from the user, so their click handling cannot be reached by clicking while
    ''' the slot is excluded.
    ''' </summary>
    Private Sub chbLightInclude5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude5.CheckedChanged
        If chbLightInclude5.Checked = True Then
            txtLight5.Enabled = True
            lblLight5Type.Enabled = True
            cboLight5Type.Enabled = True
            lblLight5Color.Enabled = True
            cboLight5Color.Enabled = True
            lblLight5ColorVal.Enabled = True
            lblLight5Color2Val.Enabled = True
            btnChangeColor5.Enabled = True
            lblLight5Position.Enabled = True
            lblLight5PositionVal_X.Enabled = True
            lblLight5PositionVal_Y.Enabled = True
            lblLight5PositionVal_Z.Enabled = True
            btnChangeLoc5.Enabled = True
            lblLight5Radius.Enabled = True
            lblLight5RadiusVal.Enabled = True
            numLight5Radius.Enabled = True
            lblLight5Attenuation.Enabled = True
            lblLight5AttenuationVal.Enabled = True
            trbLight5Attenuation.Enabled = True
        Else
            txtLight5.Enabled = False
            lblLight5Type.Enabled = False
            cboLight5Type.Enabled = False
            lblLight5Color.Enabled = False
            cboLight5Color.Enabled = False
            lblLight5ColorVal.Enabled = False
            lblLight5Color2Val.Enabled = False
            btnChangeColor5.Enabled = False
            lblLight5Position.Enabled = False
            lblLight5PositionVal_X.Enabled = False
            lblLight5PositionVal_Y.Enabled = False
            lblLight5PositionVal_Z.Enabled = False
            btnChangeLoc5.Enabled = False
            lblLight5Radius.Enabled = False
            lblLight5RadiusVal.Enabled = False
            numLight5Radius.Enabled = False
            lblLight5Attenuation.Enabled = False
            lblLight5AttenuationVal.Enabled = False
            trbLight5Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 6 handler. trbLight6Attenuation is disabled along with the rest, but a disabled
    ''' trackbar still raises ValueChanged when code sets its Value, so lblLight6AttenuationVal
    ''' keeps following it.
    ''' </summary>
    Private Sub chbLightInclude6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude6.CheckedChanged
        If chbLightInclude6.Checked = True Then
            txtLight6.Enabled = True
            lblLight6Type.Enabled = True
            cboLight6Type.Enabled = True
            lblLight6Color.Enabled = True
            cboLight6Color.Enabled = True
            lblLight6ColorVal.Enabled = True
            lblLight6Color2Val.Enabled = True
            btnChangeColor6.Enabled = True
            lblLight6Position.Enabled = True
            lblLight6PositionVal_X.Enabled = True
            lblLight6PositionVal_Y.Enabled = True
            lblLight6PositionVal_Z.Enabled = True
            btnChangeLoc6.Enabled = True
            lblLight6Radius.Enabled = True
            lblLight6RadiusVal.Enabled = True
            numLight6Radius.Enabled = True
            lblLight6Attenuation.Enabled = True
            lblLight6AttenuationVal.Enabled = True
            trbLight6Attenuation.Enabled = True
        Else
            txtLight6.Enabled = False
            lblLight6Type.Enabled = False
            cboLight6Type.Enabled = False
            lblLight6Color.Enabled = False
            cboLight6Color.Enabled = False
            lblLight6ColorVal.Enabled = False
            lblLight6Color2Val.Enabled = False
            btnChangeColor6.Enabled = False
            lblLight6Position.Enabled = False
            lblLight6PositionVal_X.Enabled = False
            lblLight6PositionVal_Y.Enabled = False
            lblLight6PositionVal_Z.Enabled = False
            btnChangeLoc6.Enabled = False
            lblLight6Radius.Enabled = False
            lblLight6RadiusVal.Enabled = False
            numLight6Radius.Enabled = False
            lblLight6Attenuation.Enabled = False
            lblLight6AttenuationVal.Enabled = False
            trbLight6Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 7 handler. Each branch is a flat list rather than a loop, so a new control for slot 7
    ''' needs a line in both branches here.
    ''' </summary>
    Private Sub chbLightInclude7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude7.CheckedChanged
        If chbLightInclude7.Checked = True Then
            txtLight7.Enabled = True
            lblLight7Type.Enabled = True
            cboLight7Type.Enabled = True
            lblLight7Color.Enabled = True
            cboLight7Color.Enabled = True
            lblLight7ColorVal.Enabled = True
            lblLight7Color2Val.Enabled = True
            btnChangeColor7.Enabled = True
            lblLight7Position.Enabled = True
            lblLight7PositionVal_X.Enabled = True
            lblLight7PositionVal_Y.Enabled = True
            lblLight7PositionVal_Z.Enabled = True
            btnChangeLoc7.Enabled = True
            lblLight7Radius.Enabled = True
            lblLight7RadiusVal.Enabled = True
            numLight7Radius.Enabled = True
            lblLight7Attenuation.Enabled = True
            lblLight7AttenuationVal.Enabled = True
            trbLight7Attenuation.Enabled = True
        Else
            txtLight7.Enabled = False
            lblLight7Type.Enabled = False
            cboLight7Type.Enabled = False
            lblLight7Color.Enabled = False
            cboLight7Color.Enabled = False
            lblLight7ColorVal.Enabled = False
            lblLight7Color2Val.Enabled = False
            btnChangeColor7.Enabled = False
            lblLight7Position.Enabled = False
            lblLight7PositionVal_X.Enabled = False
            lblLight7PositionVal_Y.Enabled = False
            lblLight7PositionVal_Z.Enabled = False
            btnChangeLoc7.Enabled = False
            lblLight7Radius.Enabled = False
            lblLight7RadiusVal.Enabled = False
            numLight7Radius.Enabled = False
            lblLight7Attenuation.Enabled = False
            lblLight7AttenuationVal.Enabled = False
            trbLight7Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 8 handler. The text box txtLight8 is in the list, so its text cannot be edited while
    ''' the slot is excluded, though the text it holds is kept.
    ''' </summary>
    Private Sub chbLightInclude8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude8.CheckedChanged
        If chbLightInclude8.Checked = True Then
            txtLight8.Enabled = True
            lblLight8Type.Enabled = True
            cboLight8Type.Enabled = True
            lblLight8Color.Enabled = True
            cboLight8Color.Enabled = True
            lblLight8ColorVal.Enabled = True
            lblLight8Color2Val.Enabled = True
            btnChangeColor8.Enabled = True
            lblLight8Position.Enabled = True
            lblLight8PositionVal_X.Enabled = True
            lblLight8PositionVal_Y.Enabled = True
            lblLight8PositionVal_Z.Enabled = True
            btnChangeLoc8.Enabled = True
            lblLight8Radius.Enabled = True
            lblLight8RadiusVal.Enabled = True
            numLight8Radius.Enabled = True
            lblLight8Attenuation.Enabled = True
            lblLight8AttenuationVal.Enabled = True
            trbLight8Attenuation.Enabled = True
        Else
            txtLight8.Enabled = False
            lblLight8Type.Enabled = False
            cboLight8Type.Enabled = False
            lblLight8Color.Enabled = False
            cboLight8Color.Enabled = False
            lblLight8ColorVal.Enabled = False
            lblLight8Color2Val.Enabled = False
            btnChangeColor8.Enabled = False
            lblLight8Position.Enabled = False
            lblLight8PositionVal_X.Enabled = False
            lblLight8PositionVal_Y.Enabled = False
            lblLight8PositionVal_Z.Enabled = False
            btnChangeLoc8.Enabled = False
            lblLight8Radius.Enabled = False
            lblLight8RadiusVal.Enabled = False
            numLight8Radius.Enabled = False
            lblLight8Attenuation.Enabled = False
            lblLight8AttenuationVal.Enabled = False
            trbLight8Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 9 handler. The position is shown only in the three labels lblLight9PositionVal_X, _Y
    ''' and _Z; of the position controls, only btnChangeLoc9 accepts input.
    ''' </summary>
    Private Sub chbLightInclude9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude9.CheckedChanged
        If chbLightInclude9.Checked = True Then
            txtLight9.Enabled = True
            lblLight9Type.Enabled = True
            cboLight9Type.Enabled = True
            lblLight9Color.Enabled = True
            cboLight9Color.Enabled = True
            lblLight9ColorVal.Enabled = True
            lblLight9Color2Val.Enabled = True
            btnChangeColor9.Enabled = True
            lblLight9Position.Enabled = True
            lblLight9PositionVal_X.Enabled = True
            lblLight9PositionVal_Y.Enabled = True
            lblLight9PositionVal_Z.Enabled = True
            btnChangeLoc9.Enabled = True
            lblLight9Radius.Enabled = True
            lblLight9RadiusVal.Enabled = True
            numLight9Radius.Enabled = True
            lblLight9Attenuation.Enabled = True
            lblLight9AttenuationVal.Enabled = True
            trbLight9Attenuation.Enabled = True
        Else
            txtLight9.Enabled = False
            lblLight9Type.Enabled = False
            cboLight9Type.Enabled = False
            lblLight9Color.Enabled = False
            cboLight9Color.Enabled = False
            lblLight9ColorVal.Enabled = False
            lblLight9Color2Val.Enabled = False
            btnChangeColor9.Enabled = False
            lblLight9Position.Enabled = False
            lblLight9PositionVal_X.Enabled = False
            lblLight9PositionVal_Y.Enabled = False
            lblLight9PositionVal_Z.Enabled = False
            btnChangeLoc9.Enabled = False
            lblLight9Radius.Enabled = False
            lblLight9RadiusVal.Enabled = False
            numLight9Radius.Enabled = False
            lblLight9Attenuation.Enabled = False
            lblLight9AttenuationVal.Enabled = False
            trbLight9Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 10 handler. Names such as cboLight10Type differ from slot 1's cboLight1Type only by the
    ''' extra digit, so any search-and-replace from 1 to 10 must match whole names.
    ''' </summary>
    Private Sub chbLightInclude10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude10.CheckedChanged
        If chbLightInclude10.Checked = True Then
            txtLight10.Enabled = True
            lblLight10Type.Enabled = True
            cboLight10Type.Enabled = True
            lblLight10Color.Enabled = True
            cboLight10Color.Enabled = True
            lblLight10ColorVal.Enabled = True
            lblLight10Color2Val.Enabled = True
            btnChangeColor10.Enabled = True
            lblLight10Position.Enabled = True
            lblLight10PositionVal_X.Enabled = True
            lblLight10PositionVal_Y.Enabled = True
            lblLight10PositionVal_Z.Enabled = True
            btnChangeLoc10.Enabled = True
            lblLight10Radius.Enabled = True
            lblLight10RadiusVal.Enabled = True
            numLight10Radius.Enabled = True
            lblLight10Attenuation.Enabled = True
            lblLight10AttenuationVal.Enabled = True
            trbLight10Attenuation.Enabled = True
        Else
            txtLight10.Enabled = False
            lblLight10Type.Enabled = False
            cboLight10Type.Enabled = False
            lblLight10Color.Enabled = False
            cboLight10Color.Enabled = False
            lblLight10ColorVal.Enabled = False
            lblLight10Color2Val.Enabled = False
            btnChangeColor10.Enabled = False
            lblLight10Position.Enabled = False
            lblLight10PositionVal_X.Enabled = False
            lblLight10PositionVal_Y.Enabled = False
            lblLight10PositionVal_Z.Enabled = False
            btnChangeLoc10.Enabled = False
            lblLight10Radius.Enabled = False
            lblLight10RadiusVal.Enabled = False
            numLight10Radius.Enabled = False
            lblLight10Attenuation.Enabled = False
            lblLight10AttenuationVal.Enabled = False
            trbLight10Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 11 handler. Running it twice with the same Checked value leaves every control in the
    ''' same state, so the order in which the include boxes are changed does not matter.
    ''' </summary>
    Private Sub chbLightInclude11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude11.CheckedChanged
        If chbLightInclude11.Checked = True Then
            txtLight11.Enabled = True
            lblLight11Type.Enabled = True
            cboLight11Type.Enabled = True
            lblLight11Color.Enabled = True
            cboLight11Color.Enabled = True
            lblLight11ColorVal.Enabled = True
            lblLight11Color2Val.Enabled = True
            btnChangeColor11.Enabled = True
            lblLight11Position.Enabled = True
            lblLight11PositionVal_X.Enabled = True
            lblLight11PositionVal_Y.Enabled = True
            lblLight11PositionVal_Z.Enabled = True
            btnChangeLoc11.Enabled = True
            lblLight11Radius.Enabled = True
            lblLight11RadiusVal.Enabled = True
            numLight11Radius.Enabled = True
            lblLight11Attenuation.Enabled = True
            lblLight11AttenuationVal.Enabled = True
            trbLight11Attenuation.Enabled = True
        Else
            txtLight11.Enabled = False
            lblLight11Type.Enabled = False
            cboLight11Type.Enabled = False
            lblLight11Color.Enabled = False
            cboLight11Color.Enabled = False
            lblLight11ColorVal.Enabled = False
            lblLight11Color2Val.Enabled = False
            btnChangeColor11.Enabled = False
            lblLight11Position.Enabled = False
            lblLight11PositionVal_X.Enabled = False
            lblLight11PositionVal_Y.Enabled = False
            lblLight11PositionVal_Z.Enabled = False
            btnChangeLoc11.Enabled = False
            lblLight11Radius.Enabled = False
            lblLight11RadiusVal.Enabled = False
            numLight11Radius.Enabled = False
            lblLight11Attenuation.Enabled = False
            lblLight11AttenuationVal.Enabled = False
            trbLight11Attenuation.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 12 handler, the last of the twelve. No control outside slot 12 is touched, so including
    ''' or excluding this slot leaves slots 1 to 11 as they are.
    ''' </summary>
    Private Sub chbLightInclude12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chbLightInclude12.CheckedChanged
        If chbLightInclude12.Checked = True Then
            txtLight12.Enabled = True
            lblLight12Type.Enabled = True
            cboLight12Type.Enabled = True
            lblLight12Color.Enabled = True
            cboLight12Color.Enabled = True
            lblLight12ColorVal.Enabled = True
            lblLight12Color2Val.Enabled = True
            btnChangeColor12.Enabled = True
            lblLight12Position.Enabled = True
            lblLight12PositionVal_X.Enabled = True
            lblLight12PositionVal_Y.Enabled = True
            lblLight12PositionVal_Z.Enabled = True
            btnChangeLoc12.Enabled = True
            lblLight12Radius.Enabled = True
            lblLight12RadiusVal.Enabled = True
            numLight12Radius.Enabled = True
            lblLight12Attenuation.Enabled = True
            lblLight12AttenuationVal.Enabled = True
            trbLight12Attenuation.Enabled = True
        Else
            txtLight12.Enabled = False
            lblLight12Type.Enabled = False
            cboLight12Type.Enabled = False
            lblLight12Color.Enabled = False
            cboLight12Color.Enabled = False
            lblLight12ColorVal.Enabled = False
            lblLight12Color2Val.Enabled = False
            btnChangeColor12.Enabled = False
            lblLight12Position.Enabled = False
            lblLight12PositionVal_X.Enabled = False
            lblLight12PositionVal_Y.Enabled = False
            lblLight12PositionVal_Z.Enabled = False
            btnChangeLoc12.Enabled = False
            lblLight12Radius.Enabled = False
            lblLight12RadiusVal.Enabled = False
            numLight12Radius.Enabled = False
            lblLight12Attenuation.Enabled = False
            lblLight12AttenuationVal.Enabled = False
            trbLight12Attenuation.Enabled = False
        End If
    End Sub

#End Region

#Region "Trackbars"

    ''' <summary>
    ''' Shows slot 1's attenuation as the trackbar's integer Value divided by 1000. In Visual Basic
    ''' the / operator yields a Double even for two integers, so Value 250 becomes 0.25 and is shown
    ''' as 0.250 rather than being truncated to 0.
    ''' </summary>
    Private Sub trblblLight1Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight1Attenuation.ValueChanged
        ' The pattern #0.000 keeps at least one digit before the point and exactly three after it.
        ' Because Value is whole, Value / 1000 has at most three decimals and nothing is rounded
        ' away: 1234 gives 1.234 and 5 gives 0.005.
        lblLight1AttenuationVal.Text = Format(trbLight1Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' ValueChanged fires for assignments to Value from code as well as for drags, so loading a
    ''' stored value into trbLight2Attenuation updates this label without extra code.
    ''' </summary>
    Private Sub trblblLight2Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight2Attenuation.ValueChanged
        lblLight2AttenuationVal.Text = Format(trbLight2Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 3. The label is only a readout and is rebuilt from the trackbar on every change, so
    ''' text written into lblLight3AttenuationVal by other code is overwritten on the next move.
    ''' </summary>
    Private Sub trblblLight3Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight3Attenuation.ValueChanged
        lblLight3AttenuationVal.Text = Format(trbLight3Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 4. Format follows the current culture, so the decimal separator shown follows the
    ''' user's regional settings, for example 0,250 where a comma is the separator.
    ''' </summary>
    Private Sub trblblLight4Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight4Attenuation.ValueChanged
        lblLight4AttenuationVal.Text = Format(trbLight4Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 5. A Value of 0 reads 0.000, because the 0 before the point in the pattern forces the
    ''' leading zero that # alone would drop.
    ''' </summary>
    Private Sub trblblLight5Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight5Attenuation.ValueChanged
        lblLight5AttenuationVal.Text = Format(trbLight5Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 6. The handler reacts only to changes, so until the trackbar first moves, the label
    ''' keeps whatever text it was given.
    ''' </summary>
    Private Sub trblblLight6Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight6Attenuation.ValueChanged
        lblLight6AttenuationVal.Text = Format(trbLight6Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 7. Each trackbar unit is 0.001 at this scale, so moving from 100 to 101 changes the
    ''' label from 0.100 to 0.101.
    ''' </summary>
    Private Sub trblblLight7Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight7Attenuation.ValueChanged
        lblLight7AttenuationVal.Text = Format(trbLight7Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 8. If the trackbar's range allows negatives, Value -50 shows as -0.050; the sign comes
    ''' from the division, not from the pattern.
    ''' </summary>
    Private Sub trblblLight8Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight8Attenuation.ValueChanged
        lblLight8AttenuationVal.Text = Format(trbLight8Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 9. The method name begins with trblbl while the control is trbLight9Attenuation; only
    ''' the Handles clause decides which trackbar feeds lblLight9AttenuationVal.
    ''' </summary>
    Private Sub trblblLight9Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight9Attenuation.ValueChanged
        lblLight9AttenuationVal.Text = Format(trbLight9Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 10. During a drag the label is rewritten for each new position the thumb reaches, since
    ''' ValueChanged is raised per change rather than once on release.
    ''' </summary>
    Private Sub trblblLight10Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight10Attenuation.ValueChanged
        lblLight10AttenuationVal.Text = Format(trbLight10Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 11. Values of 10000 and above simply gain integer digits, so 12345 shows as 12.345; the
    ''' pattern has no thousands separator.
    ''' </summary>
    Private Sub trblblLight11Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight11Attenuation.ValueChanged
        lblLight11AttenuationVal.Text = Format(trbLight11Attenuation.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' Slot 12, the last trackbar. This handler and the other eleven share no variables, so each
    ''' slot's readout depends only on its own trackbar.
    ''' </summary>
    Private Sub trblblLight12Attenuation_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles trbLight12Attenuation.ValueChanged
        lblLight12AttenuationVal.Text = Format(trbLight12Attenuation.Value / 1000, "#0.000")
    End Sub

#End Region

#End Region

#Region "Functions"

    ''' <summary>
    ''' Loads the six preset names into all twelve slot color combos in one pass. It is Public, so
    ''' it can be called from outside the control, and because each combo is cleared first, a
    ''' repeated call leaves six items, not twelve.
    ''' </summary>
    Public Sub FillLightColor()
        'Fill lights combos
        cboLight1Color.Items.Clear()
        ' Clearing also drops a combo's current selection, so whatever choice it showed is gone
        ' after this call and must be selected again afterwards.
        cboLight2Color.Items.Clear()
        cboLight3Color.Items.Clear()
        cboLight4Color.Items.Clear()
        cboLight5Color.Items.Clear()
        cboLight6Color.Items.Clear()
        cboLight7Color.Items.Clear()
        cboLight8Color.Items.Clear()
        cboLight9Color.Items.Clear()
        cboLight10Color.Items.Clear()
        cboLight11Color.Items.Clear()
        cboLight12Color.Items.Clear()

        ' Items go in a fixed order, giving indexes Other 0, Red 1, Green 2, White 3 and the two
        ' Burner presets 4 and 5. Any code that maps a SelectedIndex to a color depends on this
        ' order, and every slot's list below repeats it exactly.
        cboLight1Color.Items.Add("Other")
        cboLight1Color.Items.Add("Red")
        cboLight1Color.Items.Add("Green")
        cboLight1Color.Items.Add("White")
        cboLight1Color.Items.Add("Burner F18")
        cboLight1Color.Items.Add("Burner Mig23")

        ' Slot 2 gets an identical list. The lists are separate collections, so changing one
        ' combo's items later would not affect the others.
        cboLight2Color.Items.Add("Other")
        cboLight2Color.Items.Add("Red")
        cboLight2Color.Items.Add("Green")
        cboLight2Color.Items.Add("White")
        cboLight2Color.Items.Add("Burner F18")
        cboLight2Color.Items.Add("Burner Mig23")

        cboLight3Color.Items.Add("Other")
        cboLight3Color.Items.Add("Red")
        cboLight3Color.Items.Add("Green")
        cboLight3Color.Items.Add("White")
        cboLight3Color.Items.Add("Burner F18")
        cboLight3Color.Items.Add("Burner Mig23")

        ' Only strings are added, so SelectedItem returns the same text that is shown, for example
        ' "White" at index 3 for slot 4.
        cboLight4Color.Items.Add("Other")
        cboLight4Color.Items.Add("Red")
        cboLight4Color.Items.Add("Green")
        cboLight4Color.Items.Add("White")
        cboLight4Color.Items.Add("Burner F18")
        cboLight4Color.Items.Add("Burner Mig23")

        cboLight5Color.Items.Add("Other")
        cboLight5Color.Items.Add("Red")
        cboLight5Color.Items.Add("Green")
        cboLight5Color.Items.Add("White")
        cboLight5Color.Items.Add("Burner F18")
        cboLight5Color.Items.Add("Burner Mig23")

        ' Other is the first entry in every list, so SelectedIndex 0 for slot 6 means the Other
        ' choice, and -1 means nothing is selected.
        cboLight6Color.Items.Add("Other")
        cboLight6Color.Items.Add("Red")
        cboLight6Color.Items.Add("Green")
        cboLight6Color.Items.Add("White")
        cboLight6Color.Items.Add("Burner F18")
        cboLight6Color.Items.Add("Burner Mig23")

        cboLight7Color.Items.Add("Other")
        cboLight7Color.Items.Add("Red")
        cboLight7Color.Items.Add("Green")
        cboLight7Color.Items.Add("White")
        cboLight7Color.Items.Add("Burner F18")
        cboLight7Color.Items.Add("Burner Mig23")

        ' Adding items does not change the Enabled state. A combo in an excluded slot receives the
        ' list too but stays disabled until its include box is checked.
        cboLight8Color.Items.Add("Other")
        cboLight8Color.Items.Add("Red")
        cboLight8Color.Items.Add("Green")
        cboLight8Color.Items.Add("White")
        cboLight8Color.Items.Add("Burner F18")
        cboLight8Color.Items.Add("Burner Mig23")

        cboLight9Color.Items.Add("Other")
        cboLight9Color.Items.Add("Red")
        cboLight9Color.Items.Add("Green")
        cboLight9Color.Items.Add("White")
        cboLight9Color.Items.Add("Burner F18")
        cboLight9Color.Items.Add("Burner Mig23")

        ' A new entry has to go into all twelve lists at the same position, or the same index
        ' would mean different colors in different slots.
        cboLight10Color.Items.Add("Other")
        cboLight10Color.Items.Add("Red")
        cboLight10Color.Items.Add("Green")
        cboLight10Color.Items.Add("White")
        cboLight10Color.Items.Add("Burner F18")
        cboLight10Color.Items.Add("Burner Mig23")

        cboLight11Color.Items.Add("Other")
        cboLight11Color.Items.Add("Red")
        cboLight11Color.Items.Add("Green")
        cboLight11Color.Items.Add("White")
        cboLight11Color.Items.Add("Burner F18")
        cboLight11Color.Items.Add("Burner Mig23")

        ' Slot 12 is filled last. After this line every combo holds six items and has no item
        ' selected.
        cboLight12Color.Items.Add("Other")
        cboLight12Color.Items.Add("Red")
        cboLight12Color.Items.Add("Green")
        cboLight12Color.Items.Add("White")
        cboLight12Color.Items.Add("Burner F18")
        cboLight12Color.Items.Add("Burner Mig23")
    End Sub

#End Region

End Class
