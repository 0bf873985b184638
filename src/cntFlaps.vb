' Backs an editor for leading-edge slats and trailing-edge flaps. Each numeric spinner holds a
' scaled whole number, and its handler writes the readable value into a paired label, dividing by
' 10 or 100 where needed. Changes to flap stages, maximum angle, maximum Vcas or Vcas range also
' recompute the full-flap speed and rebuild the per-stage grid. That grid is computed from label
' texts, not spinners, so each handler sets its label before recomputing. The three Clear methods
' restore defaults and blank the paired text boxes, and the spinner handlers they trigger refresh
' the labels and grid.
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Color
Imports System.Windows.Forms

Public Class cntFlaps

    Private Sub cntFlaps_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Called once from Load; each value label gets the same tip as its caption label, so hovering
    ''' either one explains the field.
    ''' </summary>
    Private Sub SetToolTip()
        'set the tooltips
        ttpFlaps.SetToolTip(lblMaxFlapVcas, "Max Vcas is the maximum speed at which flaps can be lowered.")
        ttpFlaps.SetToolTip(lblMaxFlapVcasVal, "Max Vcas is the maximum speed at which flaps can be lowered.")
        ttpFlaps.SetToolTip(lblFlapVcasRange, "The range of Vcas the flaps will work over.")
        ttpFlaps.SetToolTip(lblFlapVcasRangeVal, "The range of Vcas the flaps will work over.")
        ttpFlaps.SetToolTip(lblFullFlapSpeed, "At what speed (or below) the flaps will be full." + ControlChars.NewLine + _
                                              "This is a result of Max Vcas and Flap range.")
        ttpFlaps.SetToolTip(lblFullFlapSpeedVal, "At what speed (or below) the flaps will be full." + ControlChars.NewLine + _
                                                 "This is a result of Max Vcas and Flap range.")


    End Sub

#Region "Slats Events"
    Private Sub numLefGround_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLefGround.ValueChanged
        ' Stored in tenths: a spinner value of -20 shows as -2.0 and 5 shows as 0.5.
        lblLefGroundVal.Text = Format(numLefGround.Value / 10, "#0.0")
    End Sub

    Private Sub numLefMaxAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLefMaxAngle.ValueChanged
        lblLefMaxAngleVal.Text = Format(numLefMaxAngle.Value / 10, "#0.0")
    End Sub

    Private Sub numLefMaxMach_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLefMaxMach.ValueChanged
        ' Stored in hundredths, so the default 4 shows as 0.04.
        lblLefMaxMachVal.Text = Format(numLefMaxMach.Value / 100, "#0.00")
    End Sub

    Private Sub numLefStages_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLefStages.ValueChanged
        ' Whole-number spinners are shown unscaled, with the Decimal converted to text implicitly.
        lblLefStagesVal.Text = numLefStages.Value
    End Sub

    Private Sub numLefDrag_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLefDrag.ValueChanged
        lblLefDragVal.Text = Format(numLefDrag.Value / 100, "#0.00")
    End Sub

    Private Sub numLefRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLefRate.ValueChanged
        lblLefRateVal.Text = numLefRate.Value
    End Sub
#End Region

#Region "Flaps Events"
    Private Sub numTefStages_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefStages.ValueChanged
        ' The label must be set before Flapsettings runs, because that method divides by this
        ' label's text.
        lblTefStagesVal.Text = numTefStages.Value
        FullFlapSpeed()
        Flapsettings()
    End Sub

    Private Sub numTefTakeOff_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefTakeOff.ValueChanged
        lblTefTakeOffVal.Text = Format(numTefTakeOff.Value / 10, "#0.0")
    End Sub
    Private Sub numTefMaxAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefMaxAngle.ValueChanged
        ' Only the grid's angle column depends on this value, so the full-flap speed is not
        ' recomputed here.
        lblTefMaxAngleVal.Text = Format(numTefMaxAngle.Value / 10, "#0.0")
        Flapsettings()
    End Sub
    Private Sub numTefLift_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefLift.ValueChanged
        lblTefLiftVal.Text = Format(numTefLift.Value / 100, "#0.00")
    End Sub
    Private Sub numTefDrag_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefDrag.ValueChanged
        lblTefDragVal.Text = Format(numTefDrag.Value / 100, "#0.00")
    End Sub
    Private Sub numTefRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefRate.ValueChanged
        lblTefRateVal.Text = numTefRate.Value
    End Sub

    Private Sub numTefAfmCl_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefAfmCl.ValueChanged
        lblTefAfmClVal.Text = Format(numTefAfmCl.Value / 100, "#0.00")
    End Sub
    Private Sub numTefAfmCd_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefAfmCd.ValueChanged
        lblTefAfmCdVal.Text = Format(numTefAfmCd.Value / 100, "#0.00")
    End Sub
    Private Sub numTefAfmCm_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefAfmCm.ValueChanged
        lblTefAfmCmVal.Text = Format(numTefAfmCm.Value / 100, "#0.00")
    End Sub
    Private Sub numTefAfmRollAssym_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numTefAfmRollAssym.ValueChanged
        lblTefAfmRollAssymVal.Text = Format(numTefAfmRollAssym.Value / 100, "#0.00")
    End Sub
#End Region

    Private Sub numMaxFlapVcas_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numMaxFlapVcas.ValueChanged
        ' Set first, because Flapsettings reads the maximum Vcas from this label rather than from
        ' the spinner.
        lblMaxFlapVcasVal.Text = numMaxFlapVcas.Value
        FullFlapSpeed()
        Flapsettings()
    End Sub
    Private Sub numFlapVcasRange_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFlapVcasRange.ValueChanged
        lblFlapVcasRangeVal.Text = numFlapVcasRange.Value
        FullFlapSpeed()
        Flapsettings()
    End Sub

    ''' <summary>
    ''' ClearLef itself sets index 0. That raises this event again only when the index actually
    ''' changes, so the nested call finds it already 0 and stops.
    ''' </summary>
    Private Sub cboLefType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboLefType.SelectedIndexChanged
        ' if lef type = None then Clear the It's settings
        If cboLefType.SelectedIndex = 0 Then ClearLef()
    End Sub

    ''' <summary>
    ''' Each assignment that changes a spinner's value fires its handler, which refreshes the paired
    ''' label.
    ''' </summary>
    Public Sub ClearLef()
        cboLefType.SelectedIndex = 0
        numLefStages.Value = 1
        numLefGround.Value = -20
        numLefDrag.Value = 0
        numLefMaxAngle.Value = 200
        numLefMaxMach.Value = 4
        numLefRate.Value = 5
        txtLefType.Text = ""
        txtLefStages.Text = ""
        txtLefGround.Text = ""
        txtLefDrag.Text = ""
        txtLefMaxAngle.Text = ""
        txtLefMaxMach.Text = ""
        txtLefRate.Text = ""
    End Sub
    Public Sub ClearTef()
        ' Changing stages and maximum angle here fires their handlers, so the grid is rebuilt for
        ' 2 stages and a 20.0 maximum angle.
        cboTefType.SelectedIndex = 2
        numTefStages.Value = 2
        numTefTakeOff.Value = 0
        numTefMaxAngle.Value = 200
        numTefLift.Value = 5
        numTefDrag.Value = 5
        numTefRate.Value = 5
        chbTefAfmCl.Checked = False
        chbTefAfmCd.Checked = False
        chbTefAfmCm.Checked = False
        chbTefAfmRollAssym.Checked = False
        numTefAfmCl.Value = 0
        numTefAfmCd.Value = 0
        numTefAfmCm.Value = 0
        chbNoTefSound.Checked = False
        txtTefType.Text = ""
        txtTefStages.Text = ""
        txtTefTakeOff.Text = ""
        txtTefMaxAngle.Text = ""
        txtTefLift.Text = ""
        txtTefDrag.Text = ""
        txtTefRate.Text = ""
        txtTefAfmCl.Text = ""
        txtTefAfmCd.Text = ""
        txtTefAfmCm.Text = ""
        txtNoTefSound.Text = ""
    End Sub
    Public Sub ClearFlaps()
        chbFlaperons.Checked = False
        chbFlapGearRelative.Checked = False
        ' With these defaults and 2 stages, the full-flap speed is 370 - (130/2)*3 = 175.
        numMaxFlapVcas.Value = 370
        numFlapVcasRange.Value = 130
        txtFlaperons.Text = ""
        txtFlapGearRelative.Text = ""
        txtMaxFlapVcas.Text = ""
        txtFlapVcasRange.Text = ""
    End Sub

    Private Sub FullFlapSpeed()
        'calculate the full flap speed
        '  Full Flap Speed = Max Vcas-((Flap range/Nr Stages)*(Nr Stages+1))
        If numTefStages.Value = 0 Then Exit Sub
        ' The stage range keeps its fraction and only the result is rounded, as in the grid rows,
        ' so 130 over 3 stages gives 370 - 173.33 = 196.67, shown as 197.
        Dim stageRange As Decimal = numFlapVcasRange.Value / numTefStages.Value
        ' Decimal Math.Round sends halves to even, so 196.5 would show as 196. The zero-stage
        ' guard above avoids a Decimal divide-by-zero and leaves the previous label text in place.
        lblFullFlapSpeedVal.Text = Math.Round(numMaxFlapVcas.Value - (stageRange * (numTefStages.Value + 1)))
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch, one row per stage holding stage number, angle and speed.
    ''' Stage i gets i/stages of the maximum angle and max Vcas minus (i+1) stage ranges, so the
    ''' last row follows the full-flap formula. With 370, 130, 2 stages and 20.0: row 1 is 10 and
    ''' 240, row 2 is 20 and 175.
    ''' </summary>
    Private Sub Flapsettings()
        Dim i As Integer
        Dim angle As Single
        Dim speed As Integer
        dgvFlaps.Rows.Clear()

        For i = 1 To numTefStages.Value
            ' Label strings are converted to numbers implicitly. With zero stages the loop body
            ' never runs, so nothing divides by zero.
            angle = Math.Round(i * (lblTefMaxAngleVal.Text / lblTefStagesVal.Text), 1)
            ' Rounded to a whole Integer speed, while the angle above keeps one decimal place.
            speed = Math.Round((lblMaxFlapVcasVal.Text) - ((i + 1) * (lblFlapVcasRangeVal.Text / (lblTefStagesVal.Text))))
            dgvFlaps.Rows.Add(i, angle, speed)
        Next

    End Sub

End Class
