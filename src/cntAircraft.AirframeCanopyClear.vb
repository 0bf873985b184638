' Mirrors each airframe and canopy numeric control into its companion label, scaling stored
' integers into decimals where needed, and derives the VCAS multiples shown under the minimum
' VCAS. The class also opens a vehicle form for the row double-clicked in the dgvAcUsing grid,
' turns empty weight plus internal fuel into a pounds and kilograms total, and resets the airframe
' and canopy inputs. Handlers share no state beyond the controls themselves. When ClearCanopy
' assigns a Value, the matching ValueChanged handler runs and refreshes that control's label.
Partial Public Class cntAircraft
    Inherits System.Windows.Forms.UserControl

#Region "Airframe"
    Private Sub numMinVcas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMinVcas.ValueChanged

        lblMinVcasVal.Text = Format(numMinVcas.Value, "#0")

        ' Insert numbers on VCAS params
        lblVcas06.Text = "min VCAS*0.6= " & Math.Round((CDbl(numMinVcas.Value) * 0.6R), 0)
        lblVcas08.Text = "min VCAS*0.8= " & Math.Round((CDbl(numMinVcas.Value) * 0.8R), 0)
        lblVcas09.Text = "min VCAS*0.9= " & Math.Round((CDbl(numMinVcas.Value) * 0.9R), 0)
        lblVcas10.Text = "min VCAS*1.0= " & Math.Round((CDbl(numMinVcas.Value) * 1.0R), 0)
        lblVcas11.Text = "min VCAS*1.1= " & Math.Round((CDbl(numMinVcas.Value) * 1.1R), 0)
        lblVcas12.Text = "min VCAS*1.2= " & Math.Round((CDbl(numMinVcas.Value) * 1.2R), 0)

    End Sub

    Private Sub numMaxVcas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMaxVcas.ValueChanged
        lblMaxVcasVal.Text = Format(numMaxVcas.Value, "#0")
    End Sub

    Private Sub numCornerVcas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCornerVcas.ValueChanged
        lblCornerVcasVal.Text = Format(numCornerVcas.Value, "#0")
    End Sub

    Private Sub numCg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCg.ValueChanged
        ' The control holds tenths as an integer, so a stored 123 is shown as "12.3". The length,
        ' span, fuselage radius and tail height handlers below follow the same rule.
        lblCgVal.Text = Format(numCg.Value / 10, "#0.0")
    End Sub

    Private Sub numLength_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLength.ValueChanged
        lblLengthVal.Text = Format(numLength.Value / 10, "#0.0")
    End Sub

    Private Sub numSpan_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpan.ValueChanged
        lblSpanVal.Text = Format(numSpan.Value / 10, "#0.0")
    End Sub

    Private Sub numArea2Span_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numArea2Span.ValueChanged
        ' This control holds ten-thousandths, so 12345 is shown as "1.2345" with exactly four
        ' decimals.
        lblArea2SpanVal.Text = Format(numArea2Span.Value / 10000, "0.0000")
    End Sub

    Private Sub numFusRadius_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numFusRadius.ValueChanged
        lblFusRadiusVal.Text = Format(numFusRadius.Value / 10, "#0.0")
    End Sub

    Private Sub numTailHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTailHeight.ValueChanged
        lblTailHeightVal.Text = Format(numTailHeight.Value / 10, "#0.0")
    End Sub

#End Region

#Region "Canopy"
    Private Sub numCanopyMaxAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCanopyMaxAngle.ValueChanged
        ' The Decimal value is converted to text implicitly, with no scaling or format string.
        lblCanopyMaxAngleVal.Text = numCanopyMaxAngle.Value
    End Sub

    Private Sub numCanopyOpenRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCanopyOpenRate.ValueChanged
        ' This value is also stored in tenths, so the ClearCanopy default of 50 is shown as "5.0".
        lblCanopyOpenRateVal.Text = Format(numCanopyOpenRate.Value / 10, "0.0")
    End Sub

    Private Sub numCanopyCloseRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCanopyCloseRate.ValueChanged
        lblCanopyCloseRateVal.Text = Format(numCanopyCloseRate.Value / 10, "0.0")
    End Sub

    Private Sub numCanopyMaxSpeed_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCanopyMaxSpeed.ValueChanged
        lblCanopyMaxSpeedVal.Text = numCanopyMaxSpeed.Value
    End Sub

#End Region

#Region "Common Validation for Db"

    Private Sub dgvAcUsing_DoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvAcUsing.DoubleClick

        ' HitTest is called late-bound on sender and uses the mouse position relative to the grid.
        Dim ht As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        Dim SelCol As Integer = -1
        Dim SelRow As Integer = -1

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim SelVeh As Object = -1

            ' The selection changes only when the double-click lands on a cell. Clicks on headers
            ' or empty space keep the current selection.
            If ht.Type = DataGridViewHitTestType.Cell Then
                ' Does the row at this cell belong to the current selection?
                If dgvAcUsing.Rows(ht.RowIndex).Selected = False Then

                    ' No, the row is not part of current selection:
                    ' unselect all currently selected rows and select
                    ' the row at mouse pointer
                    dgvAcUsing.ClearSelection()
                    dgvAcUsing.Rows(ht.RowIndex).Selected = True
                End If
            End If

            ' The vehicle key is read from column 0 of the current row. If any step throws, for
            ' example when there is no current cell, SelVeh stays -1 and no form opens.
            Try
                'determina cella corrente e riga corrente del datagrid
                SelCol = dgvAcUsing.CurrentCell.ColumnIndex
                SelRow = dgvAcUsing.CurrentCell.RowIndex
                dgvAcUsing.CurrentCell = dgvAcUsing(0, SelRow)
                SelVeh = dgvAcUsing.CurrentCell.Value
            Catch ex As Exception

            End Try

#Region "Slot selection"

            ' The late-bound comparison treats -1 as "nothing selected". The chosen key is handed
            ' to the new form before it is shown modeless.
            If SelVeh <> -1 Then
                Dim child As New fclsVehicle
                child.SelVeh = SelVeh
                child.StartPosition = FormStartPosition.CenterParent
                child.Show()
            End If

#End Region

        End If
    End Sub


    ''' <summary>
    ''' Both inputs are taken as pounds. The kilogram figure is rounded when it is assigned to an
    ''' Integer: 10000 lbs gives 4535.92, shown as 4536 kg.
    ''' </summary>
    Private Sub TotalWeight()
        Dim totalLbs As Double
        Dim totalKg As Integer
        totalLbs = CDbl(numEmptyWeight.Value + numInternalFuel.Value)
        totalKg = totalLbs * 0.453592
        lblTotalWeightValue.Text = totalLbs
        lblTotalWeightInfo.Text = "lbs" & " (" & totalKg & " kg" & ")"
    End Sub

#End Region

#Region "Clear"
    ''' <summary>
    ''' Resets the type combo to its first entry, clears both flag checkboxes and their text boxes,
    ''' and shows the wing tip and pilot eye coordinates as "0.00".
    ''' </summary>
    Public Sub ClearAirframe()
        cboTypeAC.SelectedIndex = 0
        chbTypeAC.Checked = False
        txtTypeAC.Text = ""
        chbIsComplex.Checked = False
        txtIsComplex.Text = ""

        lblWingTipLocationXVal.Text = "0.00"
        lblWingTipLocationYVal.Text = "0.00"
        lblWingTipLocationZVal.Text = "0.00"
        txtWingTipLocation.Text = ""

        lblPilotEyePosXVal.Text = "0.00"
        lblPilotEyePosYVal.Text = "0.00"
        lblPilotEyePosZVal.Text = "0.00"
        txtPilotEyePos.Text = ""
    End Sub

    ''' <summary>
    ''' Each default must lie within its control's Minimum and Maximum, or the assignment throws. A
    ''' label refreshes only when the new value differs from the current one, because ValueChanged
    ''' fires only then.
    ''' </summary>
    Public Sub ClearCanopy()
        numCanopyMaxAngle.Value = 20
        numCanopyOpenRate.Value = 50
        numCanopyCloseRate.Value = 50
        numCanopyMaxSpeed.Value = 70
    End Sub

#End Region

End Class
