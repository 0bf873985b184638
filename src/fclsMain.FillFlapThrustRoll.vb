' Loads the aircraft's lookup tables into their DataGridView editors: flap lift and drag
' coefficients, computed wing lift, fuel flow, idle, military and afterburner thrust, nozzle, and
' roll. Every grid has the same layout. Column 0 holds the row's breakpoint value (Mach, altitude
' or qbar), column 1 is a frozen "Graph" column seeded with 1, and data columns start at index 2,
' each headed by its column breakpoint. Each Fill method reads shared breakpoint arrays, their Nr
' counts and a value table, and those must agree in size. FillLift also writes the WingLift table
' it shows, so WingCl, WingMach and WingAlpha must be loaded before it runs.
Imports FlightModelManager.clsAircraft
Imports F4Utils
Imports F4Utils.Maths
Imports F4Utils.Terrain
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    Private Sub FillFlapCl()
        ' Clearing the rows first lets the grid be refilled on each reload without keeping rows
        ' from the previous table.
        dgvFlapCl.Rows.Clear()
        ' Two leading columns (key and Graph) come before the data, so a table with 10 alpha
        ' breakpoints gives 12 columns.
        dgvFlapCl.ColumnCount = FlapNrAlpha + 2
        dgvFlapCl.Columns(0).Name = ""
        dgvFlapCl.Columns(0).Width = 30
        dgvFlapCl.Columns(1).Name = "Graph"
        dgvFlapCl.Columns(1).Width = 40
        dgvFlapCl.Columns(1).Frozen = True

        ' Data column i+2 is named for alpha breakpoint i, so column names line up with the second
        ' index of FlapCl.
        For i = 0 To FlapNrAlpha - 1
            dgvFlapCl.Columns(i + 2).Name = CStr(FlapAlpha(i))
            dgvFlapCl.Columns(i + 2).Width = 60
        Next

        For i = 0 To FlapNrMach - 1
            ' Each row starts with its Mach value in column 0 and 1 in the Graph column; the data
            ' cells are filled in the next loop.
            dgvFlapCl.Rows.Add(FlapMach(i), 1)
        Next
        For i = 0 To FlapNrMach - 1
            For j = 0 To FlapNrAlpha - 1
                ' Each value is written through CurrentCell, so the selection moves across the
                ' whole table while it fills.
                dgvFlapCl.CurrentCell = dgvFlapCl(j + 2, i)
                dgvFlapCl.CurrentCell.Value = FlapCl(i, j)
            Next
        Next
        ' Leaves the first data cell of the first Mach row selected rather than the last cell
        ' written.
        dgvFlapCl.CurrentCell = dgvFlapCl(2, 0)
    End Sub

    ''' <summary>
    ''' Builds the same layout as FillFlapCl, reading from FlapCd.
    ''' </summary>
    Private Sub FillFlapCd()
        dgvFlapCd.Rows.Clear()
        dgvFlapCd.ColumnCount = FlapNrAlpha + 2
        dgvFlapCd.Columns(0).Name = ""
        dgvFlapCd.Columns(0).Width = 30
        dgvFlapCd.Columns(1).Name = "Graph"
        dgvFlapCd.Columns(1).Width = 40
        dgvFlapCd.Columns(1).Frozen = True

        For i = 0 To FlapNrAlpha - 1
            dgvFlapCd.Columns(i + 2).Name = CStr(FlapAlpha(i))
            dgvFlapCd.Columns(i + 2).Width = 60
        Next

        For i = 0 To FlapNrMach - 1
            dgvFlapCd.Rows.Add(FlapMach(i), 1)
        Next
        For i = 0 To FlapNrMach - 1
            For j = 0 To FlapNrAlpha - 1
                dgvFlapCd.CurrentCell = dgvFlapCd(j + 2, i)
                dgvFlapCd.CurrentCell.Value = FlapCd(i, j)
            Next
        Next
        dgvFlapCd.CurrentCell = dgvFlapCd(2, 0)
    End Sub

    Private Sub FillLift()
        ' The lift table is computed at a fixed altitude of 1000 ft, not at an altitude the user
        ' chose.
        Dim Alt As Integer = 1000
        Dim cl, ref_area, rhoSeaLevel, Den, Tas As Single
        Dim rho As Single


        ' CSng throws if the reference-area label's text is not a number.
        ref_area = CSng(cntAircraft.lblRefAreaVal.Text)


        ' 0.0023769 is sea-level air density in slug/ft³. Den is the density ratio from the
        ' standard atmosphere: a power law up to the tropopause at 36089 ft, then exponential
        ' decay above it.
        rhoSeaLevel = 0.0023769
        If Alt <= 36089 Then
            ' At 1000 ft: 1 - 1000/145442 = 0.993124, raised to 4.255876 gives about 0.97106, so
            ' rho is about 0.0023081. Because Alt is fixed, the Else branch is never taken here.
            Den = (1 - (Alt / 145442)) ^ 4.255876
        Else
            Den = 0.297076 * (Math.Exp((36089 - Alt) / 20806))
        End If
        rho = rhoSeaLevel * Den

        ' VB ReDim takes upper bounds, so WingLift gets one more row and column than the counts.
        ' Only indices 0 to Length-1 are filled.
        ReDim WingLift(WingNrMach, WingNrAlpha)

        ' The loops run over the array lengths, while the grid below uses WingNrMach and
        ' WingNrAlpha, so the two sizes must match.
        For i = 0 To WingMach.Length - 1
            Tas = GetTasFromMach(WingMach(i), Alt)
            For j = 0 To WingAlpha.Length - 1
                cl = WingCl(i, j)
                ' Lift = 0.5 * rho * V² * S * Cl, the dynamic pressure times reference area times
                ' the table's lift coefficient.
                WingLift(i, j) = 0.5F * rho * Tas * Tas * ref_area * cl
            Next
        Next

        dgvLift.Rows.Clear()
        ' The grid is rebuilt after the lift values are computed, so it always shows the table
        ' just calculated.
        dgvLift.ColumnCount = WingNrAlpha + 2

        dgvLift.Columns(0).Name = ""
        dgvLift.Columns(0).Width = 30
        dgvLift.Columns(1).Name = "Graph"
        dgvLift.Columns(1).Width = 40
        dgvLift.Columns(1).Frozen = True

        For i = 0 To WingNrAlpha - 1
            dgvLift.Columns(i + 2).Name = CStr(WingAlpha(i))
            dgvLift.Columns(i + 2).Width = 60
        Next

        For i = 0 To WingNrMach - 1
            dgvLift.Rows.Add(WingMach(i), 1)
        Next

        For i = 0 To WingNrMach - 1
            For j = 0 To WingNrAlpha - 1
                dgvLift.CurrentCell = dgvLift(j + 2, i)
                dgvLift.CurrentCell.Value = WingLift(i, j)
            Next
        Next

        dgvLift.CurrentCell = dgvLift(2, 0)
    End Sub

    Private Sub FillFuelFlow1()
        dgvFuelFlow1.Rows.Clear()
        ' Thrust-family tables use altitude as rows and Mach as columns, the reverse of the flap
        ' and wing tables.
        dgvFuelFlow1.ColumnCount = ThrustNrMach + 2

        dgvFuelFlow1.Columns(0).Name = ""
        ' Column 0 is wider here (50) to fit altitude values.
        dgvFuelFlow1.Columns(0).Width = 50
        dgvFuelFlow1.Columns(1).Name = "Graph"
        dgvFuelFlow1.Columns(1).Width = 40
        dgvFuelFlow1.Columns(1).Frozen = True

        ' Column names come from ThrustMach.Length, but ColumnCount comes from ThrustNrMach. A
        ' longer array would index past the last column.
        For i = 0 To ThrustMach.Length - 1
            dgvFuelFlow1.Columns(i + 2).Name = CStr(ThrustMach(i))
            dgvFuelFlow1.Columns(i + 2).Width = 60
        Next

        For i = 0 To ThrustAlt.Length - 1
            dgvFuelFlow1.Rows.Add(ThrustAlt(i), 1)
        Next

        For i = 0 To ThrustAlt.Length - 1
            For j = 0 To ThrustMach.Length - 1
                dgvFuelFlow1.CurrentCell = dgvFuelFlow1(j + 2, i)
                dgvFuelFlow1.CurrentCell.Value = FuelFlow1(i, j)
            Next
        Next

        dgvFuelFlow1.CurrentCell = dgvFuelFlow1(2, 0)
    End Sub

    ''' <summary>
    ''' Uses the same altitude-by-Mach layout as FillFuelFlow1, reading from FuelFlow2.
    ''' </summary>
    Private Sub FillFuelFlow2()
        dgvFuelFlow2.Rows.Clear()
        dgvFuelFlow2.ColumnCount = ThrustNrMach + 2

        dgvFuelFlow2.Columns(0).Name = ""
        dgvFuelFlow2.Columns(0).Width = 50
        dgvFuelFlow2.Columns(1).Name = "Graph"
        dgvFuelFlow2.Columns(1).Width = 40
        dgvFuelFlow2.Columns(1).Frozen = True

        For i = 0 To ThrustMach.Length - 1
            dgvFuelFlow2.Columns(i + 2).Name = CStr(ThrustMach(i))
            dgvFuelFlow2.Columns(i + 2).Width = 60
        Next

        For i = 0 To ThrustAlt.Length - 1
            dgvFuelFlow2.Rows.Add(ThrustAlt(i), 1)
        Next

        For i = 0 To ThrustAlt.Length - 1
            For j = 0 To ThrustMach.Length - 1
                dgvFuelFlow2.CurrentCell = dgvFuelFlow2(j + 2, i)
                dgvFuelFlow2.CurrentCell.Value = FuelFlow2(i, j)
            Next
        Next

        dgvFuelFlow2.CurrentCell = dgvFuelFlow2(2, 0)
    End Sub

    ''' <summary>
    ''' Uses the same altitude-by-Mach layout as FillFuelFlow1, reading from FuelFlow3.
    ''' </summary>
    Private Sub FillFuelFlow3()
        dgvFuelFlow3.Rows.Clear()
        dgvFuelFlow3.ColumnCount = ThrustNrMach + 2

        dgvFuelFlow3.Columns(0).Name = ""
        dgvFuelFlow3.Columns(0).Width = 50
        dgvFuelFlow3.Columns(1).Name = "Graph"
        dgvFuelFlow3.Columns(1).Width = 40
        dgvFuelFlow3.Columns(1).Frozen = True

        For i = 0 To ThrustMach.Length - 1
            dgvFuelFlow3.Columns(i + 2).Name = CStr(ThrustMach(i))
            dgvFuelFlow3.Columns(i + 2).Width = 60
        Next

        For i = 0 To ThrustAlt.Length - 1
            dgvFuelFlow3.Rows.Add(ThrustAlt(i), 1)
        Next

        For i = 0 To ThrustAlt.Length - 1
            For j = 0 To ThrustMach.Length - 1
                dgvFuelFlow3.CurrentCell = dgvFuelFlow3(j + 2, i)
                dgvFuelFlow3.CurrentCell.Value = FuelFlow3(i, j)
            Next
        Next

        dgvFuelFlow3.CurrentCell = dgvFuelFlow3(2, 0)
    End Sub

    Private Sub FillIdleThr()
        dgvIdleThr.Rows.Clear()
        dgvIdleThr.ColumnCount = IdleThrNrMach + 2

        dgvIdleThr.Columns(0).Name = ""
        dgvIdleThr.Columns(0).Width = 50
        dgvIdleThr.Columns(1).Name = "Graph"
        dgvIdleThr.Columns(1).Width = 40
        dgvIdleThr.Columns(1).Frozen = True

        For i = 0 To IdleThrMach.Length - 1
            dgvIdleThr.Columns(i + 2).Name = CStr(IdleThrMach(i))
            ' The thrust grids use narrower data columns (30) than the coefficient grids.
            dgvIdleThr.Columns(i + 2).Width = 30
        Next

        For i = 0 To IdleThrAlt.Length - 1
            dgvIdleThr.Rows.Add(IdleThrAlt(i), 1)
        Next

        For i = 0 To IdleThrAlt.Length - 1
            For j = 0 To IdleThrMach.Length - 1
                dgvIdleThr.CurrentCell = dgvIdleThr(j + 2, i)
                dgvIdleThr.CurrentCell.Value = IdleThr(i, j)
            Next
        Next

        ' Unlike the coefficient grids, the thrust grids finish with the altitude key cell (0,0)
        ' selected, not the first data cell.
        dgvIdleThr.CurrentCell = dgvIdleThr(0, 0)
    End Sub

    ''' <summary>
    ''' Uses the idle-thrust layout, with MilThrMach and MilThrAlt as breakpoints for MilThr.
    ''' </summary>
    Private Sub FillMilThr()
        dgvMilThr.Rows.Clear()
        dgvMilThr.ColumnCount = MilThrNrMach + 2

        dgvMilThr.Columns(0).Name = ""
        dgvMilThr.Columns(0).Width = 50
        dgvMilThr.Columns(1).Name = "Graph"
        dgvMilThr.Columns(1).Width = 40
        dgvMilThr.Columns(1).Frozen = True

        For i = 0 To MilThrMach.Length - 1
            dgvMilThr.Columns(i + 2).Name = CStr(MilThrMach(i))
            dgvMilThr.Columns(i + 2).Width = 30
        Next

        For i = 0 To MilThrAlt.Length - 1
            dgvMilThr.Rows.Add(MilThrAlt(i), 1)
        Next

        For i = 0 To MilThrAlt.Length - 1
            For j = 0 To MilThrMach.Length - 1
                dgvMilThr.CurrentCell = dgvMilThr(j + 2, i)
                dgvMilThr.CurrentCell.Value = MilThr(i, j)
            Next
        Next

        dgvMilThr.CurrentCell = dgvMilThr(0, 0)
    End Sub

    ''' <summary>
    ''' Uses the same layout for the afterburner table ABThr.
    ''' </summary>
    Private Sub FillABThr()
        dgvABThr.Rows.Clear()
        dgvABThr.ColumnCount = ABThrNrMach + 2

        dgvABThr.Columns(0).Name = ""
        dgvABThr.Columns(0).Width = 50
        dgvABThr.Columns(1).Name = "Graph"
        dgvABThr.Columns(1).Width = 40
        dgvABThr.Columns(1).Frozen = True

        For i = 0 To ABThrMach.Length - 1
            dgvABThr.Columns(i + 2).Name = CStr(ABThrMach(i))
            dgvABThr.Columns(i + 2).Width = 30
        Next

        For i = 0 To ABThrAlt.Length - 1
            dgvABThr.Rows.Add(ABThrAlt(i), 1)
        Next

        For i = 0 To ABThrAlt.Length - 1
            For j = 0 To ABThrMach.Length - 1
                dgvABThr.CurrentCell = dgvABThr(j + 2, i)
                dgvABThr.CurrentCell.Value = ABThr(i, j)
            Next
        Next

        dgvABThr.CurrentCell = dgvABThr(0, 0)
    End Sub

    ''' <summary>
    ''' Uses the same layout for Nozzle, keyed by NozzleAlt rows and NozzleMach columns.
    ''' </summary>
    Private Sub FillNozzle()
        dgvNozzle.Rows.Clear()
        dgvNozzle.ColumnCount = NozzleNrMach + 2

        dgvNozzle.Columns(0).Name = ""
        dgvNozzle.Columns(0).Width = 50
        dgvNozzle.Columns(1).Name = "Graph"
        dgvNozzle.Columns(1).Width = 40
        dgvNozzle.Columns(1).Frozen = True

        For i = 0 To NozzleMach.Length - 1
            dgvNozzle.Columns(i + 2).Name = CStr(NozzleMach(i))
            dgvNozzle.Columns(i + 2).Width = 30
        Next

        For i = 0 To NozzleAlt.Length - 1
            dgvNozzle.Rows.Add(NozzleAlt(i), 1)
        Next

        For i = 0 To NozzleAlt.Length - 1
            For j = 0 To NozzleMach.Length - 1
                dgvNozzle.CurrentCell = dgvNozzle(j + 2, i)
                dgvNozzle.CurrentCell.Value = Nozzle(i, j)
            Next
        Next

        dgvNozzle.CurrentCell = dgvNozzle(0, 0)
    End Sub

    Private Sub FillRoll()
        dgvRoll.Rows.Clear()
        dgvRoll.ColumnCount = RollNrAlpha + 2

        dgvRoll.Columns(0).Name = ""
        dgvRoll.Columns(0).Width = 40
        dgvRoll.Columns(1).Name = "Graph"
        dgvRoll.Columns(1).Width = 40
        dgvRoll.Columns(1).Frozen = True

        For i = 0 To RollNrAlpha - 1
            dgvRoll.Columns(i + 2).Name = CStr(RollAlpha(i))
            dgvRoll.Columns(i + 2).Width = 60
        Next

        ' Rows are keyed by qbar breakpoints and columns by alpha.
        For i = 0 To RollNrQbar - 1
            dgvRoll.Rows.Add(RollQbar(i), 1)
        Next

        For i = 0 To RollNrQbar - 1
            For j = 0 To RollNrAlpha - 1
                dgvRoll.CurrentCell = dgvRoll(j + 2, i)
                ' Roll is indexed alpha first, then qbar, so it is transposed relative to the
                ' grid. Row i, column j+2 shows Roll(j, i).
                dgvRoll.CurrentCell.Value = Roll(j, i)
            Next
        Next

        dgvRoll.CurrentCell = dgvRoll(2, 0)
    End Sub

End Class
