' Handles the weight, angle-of-attack, sideslip, speed and location settings of the aircraft
' editor panel, and copies each numeric control into its display label whenever the control's
' value changes. Some spinners hold values in tenths, and their labels show the value divided by
' ten. Empty weight and fuel edits also show a kilogram figure and then call TotalWeight. The fuel
' edit also passes the new load to the fuel panel on fclsMain. The location buttons open an
' fclsLocation dialog filled from the labels, and the 3D button looks up the selected vehicle's
' first LOD number through fclsMain's tables before calling ViewModel.
Partial Public Class cntAircraft
    Inherits System.Windows.Forms.UserControl

#Region "Form and Tool Tips"

    ''' <summary>
    ''' Tool tips are attached once, when the control loads.
    ''' </summary>
    Private Sub cntAirframe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetToolTip()
    End Sub

    Private Sub SetToolTip()
        ttpAircraft.SetToolTip(lblMinVcas, "This is used in different parts of the code." & vbNewLine &
                       "A multiplier is used to control the AI speed during approach." & vbNewLine &
                       "But not on final.")
        ttpAircraft.SetToolTip(lblMinVcasVal, "This is used in different parts of the code." & vbNewLine &
                       "A multiplier is used to control the AI speed during approach." & vbNewLine &
                       "But not on final.")
        ttpAircraft.SetToolTip(lblCornerVcas, "Corner speed at altitude 0.")
        ttpAircraft.SetToolTip(lblCornerVcasVal, "Corner speed at altitude 0.")

        ttpAircraft.SetToolTip(lblCanopyMaxAngle, "How much the canopy will rotate to full open.")
        ttpAircraft.SetToolTip(lblCanopyMaxAngleVal, "How much the canopy will rotate to full open.")
        ttpAircraft.SetToolTip(lblCanopyOpenRate, "How fast the canopy open.")
        ttpAircraft.SetToolTip(lblCanopyOpenRateVal, "How fast the canopy will open.")
        ttpAircraft.SetToolTip(lblCanopyCloseRate, "How fast the canopy close.")
        ttpAircraft.SetToolTip(lblCanopyCloseRateVal, "How fast the canopy will close.")
        ttpAircraft.SetToolTip(lblCanopyMaxSpeed, "Below this speed you can open the canopy.")
        ttpAircraft.SetToolTip(lblCanopyMaxSpeedVal, "Below this speed you can open the canopy.")

        ttpAircraft.SetToolTip(lblWingTipLocation, "Where the right (Y = +) wing tip is (left symmetric).")
    End Sub

#End Region 'Form and Tool Tips

#Region "Form Events"

    Private Sub btnWingTipLocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWingTipLocChange.Click
        ' The dialog is filled from the label text, and the labels are rewritten only on OK,
        ' formatted to two decimals, so 1.5 shows as 1.50.
        Dim fclsWingTipLoc As New fclsLocation

        fclsWingTipLoc.ScreenLabel = "Wing Tip"
        fclsWingTipLoc.LocX = lblWingTipLocationXVal.Text
        fclsWingTipLoc.LocY = lblWingTipLocationYVal.Text
        fclsWingTipLoc.LocZ = lblWingTipLocationZVal.Text

        If fclsWingTipLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblWingTipLocationXVal.Text = Format(fclsWingTipLoc.LocX, "#0.00")
            lblWingTipLocationYVal.Text = Format(fclsWingTipLoc.LocY, "#0.00")
            lblWingTipLocationZVal.Text = Format(fclsWingTipLoc.LocZ, "#0.00")
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        fclsWingTipLoc.Dispose()
    End Sub

    ''' <summary>
    ''' Same round trip as the wing tip button, using the three pilot eye labels.
    ''' </summary>
    Private Sub btnPilotEyeLocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPilotEyeLocChange.Click
        Dim fclsPilotEyeLoc As New fclsLocation

        fclsPilotEyeLoc.ScreenLabel = "Pilot Eye"
        fclsPilotEyeLoc.LocX = lblPilotEyePosXVal.Text
        fclsPilotEyeLoc.LocY = lblPilotEyePosYVal.Text
        fclsPilotEyeLoc.LocZ = lblPilotEyePosZVal.Text

        If fclsPilotEyeLoc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblPilotEyePosXVal.Text = Format(fclsPilotEyeLoc.LocX, "#0.00")
            lblPilotEyePosYVal.Text = Format(fclsPilotEyeLoc.LocY, "#0.00")
            lblPilotEyePosZVal.Text = Format(fclsPilotEyeLoc.LocZ, "#0.00")
        End If
        fclsPilotEyeLoc.Dispose()
    End Sub

    Private Sub btnView3D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView3D.Click
        Dim vehicleIndex As Object
        Dim lodNr, viewArgs As String
        Dim rowIndex, parentIndex As Integer

        ' With no current row there is nothing to view.
        If dgvAcUsing.CurrentRow Is Nothing Then Exit Sub
        rowIndex = dgvAcUsing.CurrentRow.Index
        ' Moving the current cell to column 0 makes its Value the vehicle index, even when the
        ' user had selected another column.
        dgvAcUsing.CurrentCell = dgvAcUsing(0, rowIndex)

        vehicleIndex = dgvAcUsing.CurrentCell.Value
        ' The vehicle entry's Index selects a class table entry, and that entry's first visType is
        ' the parent index into HDRTable.
        parentIndex = fclsMain.classTableEntries(fclsMain.VehicleDataEntries(CInt(vehicleIndex)).Index).visType(0)
        lodNr = CStr(fclsMain.HDRTable.Parents(parentIndex).Lods(0).Nr)
        ' The viewer receives the first LOD number and the object directory, separated by a space.
        viewArgs = lodNr & " " & fclsMain.objectdir

        fclsMain.ViewModel(viewArgs)
    End Sub
#End Region 'Form Events

#Region "Weight and Balance"

    Private Sub numEmptyWeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numEmptyWeight.ValueChanged
        Dim intKG As Integer

        ' Math.Round on a Decimal rounds halves to even, so 2.5 shows as 2.
        lblEmptyWeightVal.Text = Math.Round(numEmptyWeight.Value, 0)

        ' Assigning to an Integer rounds the result, so 20000 lbs × 0.453592 = 9071.84 gives 9072
        ' kg.
        intKG = numEmptyWeight.Value * 0.453592
        lblEmptyWeightInfo.Text = "lbs (" & intKG & " kg)"

        ' The total is recomputed after the labels are updated.
        TotalWeight()
    End Sub

    Private Sub numRefArea_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRefArea.ValueChanged
        ' The spinner holds tenths, so 3755 shows as 375.5.
        lblRefAreaVal.Text = Format(numRefArea.Value / 10, "#0.0")
    End Sub

    Private Sub numInternalFuel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numInternalFuel.ValueChanged
        Dim intKG As Integer

        lblInternalFuelVal.Text = Math.Round(numInternalFuel.Value, 0)
        ' The fuel panel receives the rounded label text, not the raw spinner value.
        fclsMain.cntFuel.InternalFuel = lblInternalFuelVal.Text
        ' The fuel panel's time to fill follows the new fuel load.
        fclsMain.cntFuel.numRefuelRate_ValueChanged(Nothing, Nothing)

        ' For example, 5000 lbs × 0.453592 = 2267.96, which becomes 2268 kg.
        intKG = numInternalFuel.Value * 0.453592
        lblInternalFuelInfo.Text = "lbs (" & intKG & " kg)"

        TotalWeight()
    End Sub

#End Region 'Weight and Balance

#Region "Aoa and Sideslip"

    Private Sub numAoaMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAoaMax.ValueChanged
        ' The "#0" format shows whole degrees and rounds away any fraction.
        lblAoaMaxVal.Text = Format(numAoaMax.Value, "#0")
    End Sub

    Private Sub numAoaMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAoaMin.ValueChanged
        lblAoaMinVal.Text = Format(numAoaMin.Value, "#0")
    End Sub

    Private Sub numBetaMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBetaMax.ValueChanged
        lblBetaMaxVal.Text = Format(numBetaMax.Value, "#0")
    End Sub

    Private Sub numBetaMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBetaMin.ValueChanged
        lblBetaMinVal.Text = Format(numBetaMin.Value, "#0")
    End Sub

#End Region 'Aoa and Sideslip

#Region "Speed"

    Private Sub numMaxG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMaxG.ValueChanged
        ' The spinner holds tenths of a g, so 90 shows as 9.0.
        lblMaxGVal.Text = Format(numMaxG.Value / 10, "#0.0")
    End Sub

    Private Sub numMaxRoll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMaxRoll.ValueChanged
        ' Shown as a whole number.
        lblMaxRollVal.Text = Format(numMaxRoll.Value, "#0")
    End Sub

#End Region 'Speed

End Class
