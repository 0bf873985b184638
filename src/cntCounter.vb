''' <summary>
''' Keeps settings for each flare and chaff dispenser in two arrays and mirrors the currently
''' selected dispenser into the form's controls. Each side has a selector, numFlareDisp or
''' numChaffDisp, whose maximum follows the dispenser count. Changing a selector calls FillFlares or
''' FillChaffs, which copy the stored slot into the labels, numeric controls and note boxes. Edits
''' flow the other way: the numeric ValueChanged handlers, the note boxes' Leave handlers and the
''' position dialog all write into the slot the selector points at, and count changes refresh the
''' running totals. ClearChaffFlare empties everything, and SetNumOfDisp then moves each selector to
''' the first dispenser.
''' </summary>
Public Class cntCounter

    ''' <summary>
    ''' One dispenser's data: a position that is set only through the location dialog, a direction
    ''' vector and a count, each with a free-text note.
    ''' </summary>
    Structure Dispenser
        Dim PosX, PosY, PosZ As Single
        Dim PosComm As String
        Dim VecX, VecY, VecZ As Single
        Dim VecComm As String
        Dim Count As Integer
        Dim CountComm As String

    End Structure

    ''' <summary>
    ''' Declared with upper bound 10, so each array has 11 slots, 0 to 10. The selectors index them
    ''' directly, so their Maximum must not go above 10. The totals read only slots 1 to 10.
    ''' </summary>
    Public arrFlares(10) As Dispenser
    Public arrChaffs(10) As Dispenser


    Private Sub cntCounter_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub numNFlare_ValueChanged(sender As Object, e As EventArgs) Handles numNFlare.ValueChanged
        lblnFlareVal.Text = numNFlare.Value
    End Sub

    ''' <summary>
    ''' Lowering Maximum below the current selection makes the NumericUpDown clamp its Value, which
    ''' raises numFlareDisp_ValueChanged and refills the form. For example, with 4 dispensers and
    ''' dispenser 4 selected, setting the count to 2 shows dispenser 2.
    ''' </summary>
    Private Sub numFlareDispensers_ValueChanged(sender As Object, e As EventArgs) Handles numFlareDispensers.ValueChanged
        lblFlareDispensersVal.Text = numFlareDispensers.Value
        numFlareDisp.Maximum = numFlareDispensers.Value
    End Sub

    ''' <summary>
    ''' Stored values are pushed into the controls. Any vector or count control whose value actually
    ''' changes raises its own handler, which writes the same value back into the same slot.
    ''' </summary>
    Private Sub numFlareDisp_ValueChanged(sender As Object, e As EventArgs) Handles numFlareDisp.ValueChanged
        ' Fill form with values
        FillFlares()

    End Sub

    ''' <summary>
    ''' Writes to the slot the selector points at, so it also fires, with no net change, while
    ''' FillFlares loads that slot. The Single field receives the control's Decimal value.
    ''' </summary>
    Private Sub numFlareVecX_ValueChanged(sender As Object, e As EventArgs) Handles numFlareVecX.ValueChanged
        lblFlareVecXVal.Text = numFlareVecX.Value
        arrFlares(numFlareDisp.Value).VecX = numFlareVecX.Value
    End Sub

    Private Sub numFlareVecY_ValueChanged(sender As Object, e As EventArgs) Handles numFlareVecY.ValueChanged
        lblFlareVecYVal.Text = numFlareVecY.Value
        arrFlares(numFlareDisp.Value).VecY = numFlareVecY.Value
    End Sub

    Private Sub numFlareVecZ_ValueChanged(sender As Object, e As EventArgs) Handles numFlareVecZ.ValueChanged
        lblFlareVecZVal.Text = numFlareVecZ.Value
        arrFlares(numFlareDisp.Value).VecZ = numFlareVecZ.Value
    End Sub

    ''' <summary>
    ''' Any count change, whether from the user or from FillFlares, recomputes the flare total.
    ''' </summary>
    Private Sub numFlareCount_ValueChanged(sender As Object, e As EventArgs) Handles numFlareCount.ValueChanged
        lblFlareCountVal.Text = numFlareCount.Value
        arrFlares(numFlareDisp.Value).Count = numFlareCount.Value

        FillTotalFlares()
    End Sub

    Private Sub numNChaff_ValueChanged(sender As Object, e As EventArgs) Handles numNChaff.ValueChanged
        lblnChaffVal.Text = numNChaff.Value
    End Sub

    ''' <summary>
    ''' Same clamping as on the flare side: a smaller Maximum pulls numChaffDisp down and refills
    ''' the chaff controls.
    ''' </summary>
    Private Sub numChaffDispensers_ValueChanged(sender As Object, e As EventArgs) Handles numChaffDispensers.ValueChanged
        lblChaffDispensersVal.Text = numChaffDispensers.Value
        numChaffDisp.Maximum = numChaffDispensers.Value
    End Sub

    Private Sub numChaffDisp_ValueChanged(sender As Object, e As EventArgs) Handles numChaffDisp.ValueChanged

        ' Fill Form with values
        FillChaffs()
    End Sub

    Private Sub numchaffVecX_ValueChanged(sender As Object, e As EventArgs) Handles numChaffVecX.ValueChanged
        lblChaffVecXVal.Text = numChaffVecX.Value
        arrChaffs(numChaffDisp.Value).VecX = numChaffVecX.Value
    End Sub

    Private Sub numchaffVecY_ValueChanged(sender As Object, e As EventArgs) Handles numChaffVecY.ValueChanged
        lblChaffVecYVal.Text = numChaffVecY.Value
        arrChaffs(numChaffDisp.Value).VecY = numChaffVecY.Value
    End Sub

    Private Sub numchaffVecZ_ValueChanged(sender As Object, e As EventArgs) Handles numChaffVecZ.ValueChanged
        lblChaffVecZVal.Text = numChaffVecZ.Value
        arrChaffs(numChaffDisp.Value).VecZ = numChaffVecZ.Value
    End Sub

    ''' <summary>
    ''' Count changes refresh lblTotalChaffVal at once through FillTotalChaffs.
    ''' </summary>
    Private Sub numchaffCount_ValueChanged(sender As Object, e As EventArgs) Handles numChaffCount.ValueChanged
        lblChaffCountVal.Text = numChaffCount.Value
        arrChaffs(numChaffDisp.Value).Count = numChaffCount.Value

        FillTotalChaffs()
    End Sub

    ''' <summary>
    ''' Positions are edited only through the modal fclsLocation dialog. It is seeded with the
    ''' current slot's coordinates and a caption such as "CHAFF 3".
    ''' </summary>
    Private Sub btnChaffPosChange_Click(sender As Object, e As EventArgs) Handles btnChaffPosChange.Click
        Dim frmPos As New fclsLocation
        frmPos.ScreenLabel = "CHAFF " & numChaffDisp.Value
        frmPos.LocX = arrChaffs(numChaffDisp.Value).PosX
        frmPos.LocY = arrChaffs(numChaffDisp.Value).PosY
        frmPos.LocZ = arrChaffs(numChaffDisp.Value).PosZ

        ' Values are copied back only on OK; any other result leaves the slot unchanged.
        If (frmPos.ShowDialog = DialogResult.OK) Then
            arrChaffs(numChaffDisp.Value).PosX = frmPos.LocX
            arrChaffs(numChaffDisp.Value).PosY = frmPos.LocY
            arrChaffs(numChaffDisp.Value).PosZ = frmPos.LocZ
        End If
        ' ShowDialog does not dispose the form, so it is disposed here once its values have been
        ' read.
        frmPos.Dispose()

        ' Refresh so that the position labels show the new coordinates.
        FillChaffs()
    End Sub

    ''' <summary>
    ''' Mirrors the chaff handler for the flare slot selected by numFlareDisp.
    ''' </summary>
    Private Sub btnFlarePosChange_Click(sender As Object, e As EventArgs) Handles btnFlarePosChange.Click
        Dim frmPos As New fclsLocation
        frmPos.ScreenLabel = "FLARE " & numFlareDisp.Value
        frmPos.LocX = arrFlares(numFlareDisp.Value).PosX
        frmPos.LocY = arrFlares(numFlareDisp.Value).PosY
        frmPos.LocZ = arrFlares(numFlareDisp.Value).PosZ

        If (frmPos.ShowDialog = DialogResult.OK) Then
            arrFlares(numFlareDisp.Value).PosX = frmPos.LocX
            arrFlares(numFlareDisp.Value).PosY = frmPos.LocY
            arrFlares(numFlareDisp.Value).PosZ = frmPos.LocZ
        End If
        frmPos.Dispose()

        FillFlares()
    End Sub


    ''' <summary>
    ''' Notes are stored only when focus leaves the box. The box is refilled from the
    ''' stored note on the next reload.
    ''' </summary>
    Private Sub txtChaffPos_Leave(sender As Object, e As EventArgs) Handles txtChaffPos.Leave
        arrChaffs(numChaffDisp.Value).PosComm = txtChaffPos.Text
    End Sub

    ''' <summary>
    ''' Flare counterpart of the chaff note handlers: the note is saved into the slot numFlareDisp
    ''' selects when focus leaves the box.
    ''' </summary>
    Private Sub txtFlarePos_Leave(sender As Object, e As EventArgs) Handles txtFlarePos.Leave
        arrFlares(numFlareDisp.Value).PosComm = txtFlarePos.Text
    End Sub

    Private Sub txtChaffVec_Leave(sender As Object, e As EventArgs) Handles txtChaffVec.Leave
        arrChaffs(numChaffDisp.Value).VecComm = txtChaffVec.Text
    End Sub

    Private Sub txtFlareVec_Leave(sender As Object, e As EventArgs) Handles txtFlareVec.Leave
        arrFlares(numFlareDisp.Value).VecComm = txtFlareVec.Text
    End Sub

    Private Sub txtChaffCount_Leave(sender As Object, e As EventArgs) Handles txtChaffCount.Leave
        arrChaffs(numChaffDisp.Value).CountComm = txtChaffCount.Text
    End Sub

    Private Sub txtFlareCount_Leave(sender As Object, e As EventArgs) Handles txtFlareCount.Leave
        arrFlares(numFlareDisp.Value).CountComm = txtFlareCount.Text
    End Sub

    ''' <summary>
    ''' Call this after the dispenser counts are set. Selectors are moved to dispenser 1, and the
    ''' change, if any, refills the form; a side with no dispensers keeps its selector.
    ''' </summary>
    Public Sub SetNumOfDisp()

        If numChaffDispensers.Value > 0 Then numChaffDisp.Value = 1
        If numFlareDispensers.Value > 0 Then numFlareDisp.Value = 1

    End Sub

    ''' <summary>
    ''' The arrays are cleared first for a reason. Zeroing the dispenser counts below clamps each
    ''' selector to 0, which triggers a refill, and the form must then show empty slot data.
    ''' </summary>
    Public Sub ClearChaffFlare()

        ClearFlareDisp()
        ClearChaffDisp()

        numChaffDispensers.Value = 0
        numFlareDispensers.Value = 0

        ' Both sequence combo boxes must hold at least one item, since index 0 is selected.
        cboChaffSeq.SelectedIndex = 0
        cboFlareSeq.SelectedIndex = 0

        txtnChaff.Text = ""
        txtChaffCount.Text = ""
        txtChaffDispensers.Text = ""
        txtChaffPos.Text = ""
        txtChaffSeq.Text = ""
        txtChaffVec.Text = ""

        txtnFlare.Text = ""
        txtFlareCount.Text = ""
        txtFlareDispensers.Text = ""
        txtFlarePos.Text = ""
        txtFlareSeq.Text = ""
        txtFlareVec.Text = ""

        chbhasEWS.Checked = False
        txthasEWS.Text = ""

    End Sub

    Public Sub ClearFlareDisp()

        ' Resets every slot, including slot 0, to zero values and empty notes.
        For i As Int32 = 0 To arrFlares.Length() - 1
            arrFlares(i).Count = 0
            arrFlares(i).CountComm = ""
            arrFlares(i).PosComm = ""
            arrFlares(i).PosX = 0
            arrFlares(i).PosY = 0
            arrFlares(i).PosZ = 0
            arrFlares(i).VecComm = ""
            arrFlares(i).VecX = 0
            arrFlares(i).VecY = 0
            arrFlares(i).VecZ = 0

        Next

    End Sub

    Public Sub ClearChaffDisp()

        For i As Int32 = 0 To arrChaffs.Length() - 1
            arrChaffs(i).Count = 0
            arrChaffs(i).CountComm = ""
            arrChaffs(i).PosComm = ""
            arrChaffs(i).PosX = 0
            arrChaffs(i).PosY = 0
            arrChaffs(i).PosZ = 0
            arrChaffs(i).VecComm = ""
            arrChaffs(i).VecX = 0
            arrChaffs(i).VecY = 0
            arrChaffs(i).VecZ = 0

        Next

    End Sub

    ''' <summary>
    ''' Formats positions with "#0.00", so 1.5 shows as 1.50 and 0 as 0.00. The stored vector and
    ''' count values must lie within each control's Minimum and Maximum, since NumericUpDown rejects
    ''' values outside its range.
    ''' </summary>
    Public Sub FillFlares()
        'Set Position
        lblFlarePosXVal.Text = Format(arrFlares(numFlareDisp.Value).PosX, "#0.00")
        lblFlarePosYVal.Text = Format(arrFlares(numFlareDisp.Value).PosY, "#0.00")
        lblFlarePosZVal.Text = Format(arrFlares(numFlareDisp.Value).PosZ, "#0.00")
        txtFlarePos.Text = arrFlares(numFlareDisp.Value).PosComm

        'Set Vector
        numFlareVecX.Value = arrFlares(numFlareDisp.Value).VecX
        numFlareVecY.Value = arrFlares(numFlareDisp.Value).VecY
        numFlareVecZ.Value = arrFlares(numFlareDisp.Value).VecZ
        txtFlareVec.Text = arrFlares(numFlareDisp.Value).VecComm

        ' Set Count
        numFlareCount.Value = arrFlares(numFlareDisp.Value).Count
        txtFlareCount.Text = arrFlares(numFlareDisp.Value).CountComm
    End Sub

    ''' <summary>
    ''' Chaff counterpart of FillFlares, reading the slot numChaffDisp selects. It runs on a
    ''' selection change and after a position edit.
    ''' </summary>
    Public Sub FillChaffs()
        'Set Location
        lblChaffPosXVal.Text = Format(arrChaffs(numChaffDisp.Value).PosX, "#0.00")
        lblChaffPosYVal.Text = Format(arrChaffs(numChaffDisp.Value).PosY, "#0.00")
        lblChaffPosZVal.Text = Format(arrChaffs(numChaffDisp.Value).PosZ, "#0.00")
        txtChaffPos.Text = arrChaffs(numChaffDisp.Value).PosComm

        'Set Vector
        numChaffVecX.Value = arrChaffs(numChaffDisp.Value).VecX
        numChaffVecY.Value = arrChaffs(numChaffDisp.Value).VecY
        numChaffVecZ.Value = arrChaffs(numChaffDisp.Value).VecZ
        txtChaffVec.Text = arrChaffs(numChaffDisp.Value).VecComm

        ' Set Count
        numChaffCount.Value = arrChaffs(numChaffDisp.Value).Count
        txtChaffCount.Text = arrChaffs(numChaffDisp.Value).CountComm
    End Sub

    ''' <summary>
    ''' Sums slots 1 to 10 regardless of how many dispensers are configured; slot 0 is left out. For
    ''' example, counts 3, 5 and 0 in slots 1 to 3, with the rest 0, give 8.
    ''' </summary>
    Private Sub FillTotalChaffs()
        Dim tmpCount As Integer = 0
        For i As Integer = 1 To 10
            tmpCount = tmpCount + arrChaffs(i).Count
        Next
        lblTotalChaffVal.Text = tmpCount
    End Sub

    ''' <summary>
    ''' Same sum for flares, shown in lblTotalFlareVal.
    ''' </summary>
    Private Sub FillTotalFlares()
        Dim tmpCount As Integer = 0
        For i As Integer = 1 To 10
            tmpCount = tmpCount + arrFlares(i).Count
        Next
        lblTotalFlareVal.Text = tmpCount
    End Sub


End Class
