''' <summary>
''' Shows one entry of fclsMain.VehicleDataEntries, picked by SelVeh, in a form centred over
''' fclsMain. The entry's scalar values go into text boxes, and three grids hold eight labelled rows
''' of combat figures, eleven damage modifiers and up to sixteen weapon slots. SelVeh must be set
''' before the form loads, since Load reads it at once and then calls the fill methods in a fixed
''' order. The hidden weapon-grid column is added just before the weapon grid is filled. The buttons
''' pass lookups to other forms through fields on fclsMain (SelRad, SelAcft) or a property of the
''' new form, and one starts an external viewer. Nothing in this class writes back to
''' VehicleDataEntries.
''' </summary>
Public Class fclsVehicle

    ''' <summary>
    ''' Position of the shown vehicle in fclsMain.VehicleDataEntries, read by every fill method and
    ''' most button handlers. As an Integer field it starts at 0, so if it is not set before Load
    ''' runs, entry 0 is shown.
    ''' </summary>
    Public SelVeh As Integer

    ''' <summary>
    ''' Centres the form over fclsMain and then fills the label, text boxes and grids. The order of
    ''' the fill calls matters only for the weapon grid: its hidden column has to exist before
    ''' FillHptWpn adds eight-value rows, so the column is added after the other grids and just
    ''' before that call.
    ''' </summary>
    Private Sub fclsVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim pos As Point = fclsMain.Location
        Dim wdth As Integer = fclsMain.Width
        Dim hght As Integer = fclsMain.Height
        ' Both coordinates are overwritten below, so the starting value of nPos has no effect on
        ' the result.
        Dim nPos As New Point(fclsMain.Location)

        ' Centre alignment: main form at (100, 50) and 800 x 600, this form 400 x 300, gives X =
        ' 100 + 400 - 200 = 300 and Y = 50 + 300 - 150 = 200. The divisions yield Double values,
        ' which are rounded back to Integer when stored in the Point.
        nPos.X = (pos.X + (wdth / 2)) - (Me.Width / 2)
        nPos.Y = (pos.Y + (hght / 2)) - (Me.Height / 2)
        Me.Location = nPos

        lblIndex.Text = "Index: " & fclsMain.VehicleDataEntries(SelVeh).Index

        FillTextboxes()
        FillStats()
        FillDamage()
        ' Rows for slots 5 to 15 carry rackIdx as an eighth value, kept in a hidden eighth column.
        dgvHptWpn.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "colRackIdx", .Visible = False})
        FillHptWpn()
    End Sub

    ''' <summary>
    ''' Copies the selected entry's scalar fields into the text boxes, with numbers turned into text
    ''' by implicit conversion. txtIR and txtECMStrength are set to a fixed "-" instead of a value
    ''' from the entry.
    ''' </summary>
    Private Sub FillTextboxes()
        txtName.Text = fclsMain.VehicleDataEntries(SelVeh).Name
        ' txtVclNo shows the position SelVeh, while txtCTRecd and lblIndex show the entry's own
        ' Index field; the two numbers can differ.
        txtVclNo.Text = SelVeh
        txtCTRecd.Text = fclsMain.VehicleDataEntries(SelVeh).Index
        txtNCTR.Text = fclsMain.VehicleDataEntries(SelVeh).NCTR
        txtRadarPtr.Text = fclsMain.VehicleDataEntries(SelVeh).RadarType
        txtVisSig.Text = fclsMain.VehicleDataEntries(SelVeh).VisibleFlags
        txtIR.Text = "-"

        ' GetAltnOffset is given the entry's Index, the same number btnACD_Click and
        ' btnSeeModel_Click use to index classTableEntries, not SelVeh.
        txtACD.Text = fclsMain.GetAltnOffset(fclsMain.VehicleDataEntries(SelVeh).Index)
        txtMTOW.Text = fclsMain.VehicleDataEntries(SelVeh).MaxWt
        txtEmptyWeight.Text = fclsMain.VehicleDataEntries(SelVeh).EmptyWt
        txtFuel.Text = fclsMain.VehicleDataEntries(SelVeh).FuelWt
        txtFuelRate.Text = fclsMain.VehicleDataEntries(SelVeh).FuelEcon
        txtHitPoints.Text = fclsMain.VehicleDataEntries(SelVeh).HitPoints
        txtECMStrength.Text = "-"
        txtMaxAlt.Text = fclsMain.VehicleDataEntries(SelVeh).HighAlt
        txtMinAlt.Text = fclsMain.VehicleDataEntries(SelVeh).LowAlt
        txtCruiseAlt.Text = fclsMain.VehicleDataEntries(SelVeh).CruiseAlt
        txtMaxSpd.Text = fclsMain.VehicleDataEntries(SelVeh).MaxSpeed
        txtCallsign.Text = fclsMain.VehicleDataEntries(SelVeh).CallsignIndex
        txtRadarCS.Text = fclsMain.VehicleDataEntries(SelVeh).RCSfactor
        txtEngNoise.Text = fclsMain.VehicleDataEntries(SelVeh).EngineSound
        txtCrew.Text = fclsMain.VehicleDataEntries(SelVeh).NumberOfPilots
        txtFlags.Text = fclsMain.VehicleDataEntries(SelVeh).Flags
        txtCallSlot.Text = fclsMain.VehicleDataEntries(SelVeh).CallsignSlots
    End Sub
    ''' <summary>
    ''' Builds eight five-value rows, a label followed by HitChance, Strength, Range and Detection
    ''' at one array index, so grid row r always shows index r. For example, the fourth row,
    ''' "Tracked", holds HitChance(3), Strength(3), Range(3) and Detection(3). Clearing first makes
    ''' a repeated call replace the rows instead of appending a second set. The grid needs at least
    ''' five columns.
    ''' </summary>
    Private Sub FillStats()
        dgvStats.Rows.Clear()

        ' The brackets let the reserved word Static be used as a variable name.
        Dim [static](0 To 4) As String
        Dim foot(0 To 4) As String
        Dim wheeled(0 To 4) As String
        Dim tracked(0 To 4) As String
        Dim lowAir(0 To 4) As String
        Dim air(0 To 4) As String
        Dim naval(0 To 4) As String
        Dim rail(0 To 4) As String


        [static](0) = "Static"
        [static](1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(0)
        [static](2) = fclsMain.VehicleDataEntries(SelVeh).Strength(0)
        [static](3) = fclsMain.VehicleDataEntries(SelVeh).Range(0)
        [static](4) = fclsMain.VehicleDataEntries(SelVeh).Detection(0)
        foot(0) = "Foot"
        foot(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(1)
        foot(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(1)
        foot(3) = fclsMain.VehicleDataEntries(SelVeh).Range(1)
        foot(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(1)
        wheeled(0) = "Wheeled"
        wheeled(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(2)
        wheeled(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(2)
        wheeled(3) = fclsMain.VehicleDataEntries(SelVeh).Range(2)
        wheeled(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(2)
        tracked(0) = "Tracked"
        tracked(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(3)
        tracked(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(3)
        tracked(3) = fclsMain.VehicleDataEntries(SelVeh).Range(3)
        tracked(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(3)
        lowAir(0) = "LowAir"
        lowAir(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(4)
        lowAir(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(4)
        lowAir(3) = fclsMain.VehicleDataEntries(SelVeh).Range(4)
        lowAir(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(4)
        air(0) = "Air"
        air(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(5)
        air(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(5)
        air(3) = fclsMain.VehicleDataEntries(SelVeh).Range(5)
        air(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(5)
        naval(0) = "Naval"
        naval(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(6)
        naval(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(6)
        naval(3) = fclsMain.VehicleDataEntries(SelVeh).Range(6)
        naval(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(6)
        rail(0) = "Rail"
        rail(1) = fclsMain.VehicleDataEntries(SelVeh).HitChance(7)
        rail(2) = fclsMain.VehicleDataEntries(SelVeh).Strength(7)
        rail(3) = fclsMain.VehicleDataEntries(SelVeh).Range(7)
        rail(4) = fclsMain.VehicleDataEntries(SelVeh).Detection(7)

        ' The order of these Add calls decides which label sits beside which index. Adding the
        ' arrays in another order would put figures under the wrong label, because each array's
        ' index is fixed above.
        dgvStats.Rows.Add([static])
        dgvStats.Rows.Add(foot)
        dgvStats.Rows.Add(wheeled)
        dgvStats.Rows.Add(tracked)
        dgvStats.Rows.Add(lowAir)
        dgvStats.Rows.Add(air)
        dgvStats.Rows.Add(naval)
        dgvStats.Rows.Add(rail)
    End Sub

    ''' <summary>
    ''' Lists DamageMod(0) to DamageMod(10) as eleven two-value rows, label then value, in index
    ''' order, so row r shows DamageMod(r). For example, the "Bomb" row is the fourth and shows
    ''' DamageMod(3). Clearing first keeps a repeated call from doubling the list.
    ''' </summary>
    Private Sub FillDamage()
        dgvDamage.Rows.Clear()

        Dim none(0 To 1) As String
        Dim AP(0 To 1) As String
        Dim HE(0 To 1) As String
        Dim bomb(0 To 1) As String
        Dim incindiary(0 To 1) As String
        Dim proximity(0 To 1) As String
        Dim kinetic(0 To 1) As String
        Dim water(0 To 1) As String
        Dim chemical(0 To 1) As String
        Dim nuke(0 To 1) As String
        Dim other(0 To 1) As String

        none(0) = "None"
        none(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(0)
        AP(0) = "AP"
        AP(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(1)
        HE(0) = "HE"
        HE(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(2)
        bomb(0) = "Bomb"
        bomb(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(3)
        incindiary(0) = "Incendiary"
        incindiary(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(4)
        proximity(0) = "Proximity"
        proximity(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(5)
        kinetic(0) = "Kinetic"
        kinetic(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(6)
        water(0) = "Water"
        water(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(7)
        chemical(0) = "Chemical"
        chemical(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(8)
        nuke(0) = "Nuclear"
        nuke(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(9)
        other(0) = "Other"
        other(1) = fclsMain.VehicleDataEntries(SelVeh).DamageMod(10)

        dgvDamage.Rows.Add(none)
        dgvDamage.Rows.Add(AP)
        dgvDamage.Rows.Add(HE)
        dgvDamage.Rows.Add(bomb)
        dgvDamage.Rows.Add(incindiary)
        dgvDamage.Rows.Add(proximity)
        dgvDamage.Rows.Add(kinetic)
        dgvDamage.Rows.Add(water)
        dgvDamage.Rows.Add(chemical)
        dgvDamage.Rows.Add(nuke)
        dgvDamage.Rows.Add(other)
    End Sub
    ''' <summary>
    ''' For each slot i, rackIdx comes from Weapon(i) and ammo from Weapons(i). An ammo of 255 makes
    ''' a "Hardpoint" row named from WeaponListDataTable(rackIdx). Any other value makes a "Weapon"
    ''' row named from WeaponDataEntries(rackIdx), with the ammo in column 5. Names pass through
    ''' CampLib.FixName. Column 2 holds the slot number as text, and columns 3 and 4 are always "-".
    ''' </summary>
    Private Sub FillHptWpn()
        'Hardpoints/Weapons

        ' type,	name,	#	
        ' visible,	rack num,	ammo, WCD/WDL-Nr

        Dim helper As New F4Utils.CampLib
        ' Shared by all sixteen slot blocks and re-read from Weapon(i) at the start of each, so no
        ' value carries over from one slot to the next.
        Dim rackIdx As Integer
        Dim ammo As Integer

        ' Rows for slots 0 to 4 hold seven values, one per visible grid column. Rows for slots 5
        ' to 15 hold eight, the last being rackIdx for the hidden column added in Load. For weapons
        ' in those later slots, the WCD/WLD column shows "-" instead of the Weapon value.
        Dim h0(0 To 6) As String
        Dim h1(0 To 6) As String
        Dim h2(0 To 6) As String
        Dim h3(0 To 6) As String
        Dim h4(0 To 6) As String
        Dim h5(0 To 7) As String
        Dim h6(0 To 7) As String
        Dim h7(0 To 7) As String
        Dim h8(0 To 7) As String
        Dim h9(0 To 7) As String
        Dim h10(0 To 7) As String
        Dim h11(0 To 7) As String
        Dim h12(0 To 7) As String
        Dim h13(0 To 7) As String
        Dim h14(0 To 7) As String
        Dim h15(0 To 7) As String

        ' Clearing before any row is added makes a repeated call rebuild the grid from scratch.
        dgvHptWpn.Rows.Clear()

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(0)

        ' Slot 0 is the only slot wrapped in an If. When Weapon(0) is 0 the slot is skipped, and
        ' the scan still goes on to slot 1.
        If rackIdx <> 0 Then
            ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(0)

            ' Example: Weapon(0) = 12 and Weapons(0) = 255 give the row "Hardpoint",
            ' FixName(WeaponListDataTable(12).Name), "0", "-", "-", "-", "12".
            If ammo = 255 Then
                ' hardpoint

                h0(0) = "Hardpoint"
                h0(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
                h0(2) = "0"
                h0(3) = "-"
                h0(4) = "-"
                h0(5) = "-"
                ' Column 6 repeats Weapon(0), the same number as rackIdx.
                h0(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(0)

                dgvHptWpn.Rows.Add(h0)
            Else
                'weapon

                h0(0) = "Weapon"
                h0(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
                h0(2) = "0"
                h0(3) = "-"
                h0(4) = "-"
                ' Ammo is shown only on Weapon rows. On hardpoint rows 255 serves as the marker
                ' that chose the branch, so that column shows "-" there.
                h0(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(0)
                h0(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(0)

                dgvHptWpn.Rows.Add(h0)
            End If
        End If
        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(1)

        ' From slot 1 on, a zero rackIdx ends the whole method, so no slot after the first empty
        ' one is shown even if it holds data. Example: Weapon(1) = 5, Weapon(2) = 0 and Weapon(3)
        ' = 9 show slot 1 (and slot 0 if set) but never slot 3.
        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(1)

        If ammo = 255 Then
            ' hardpoint

            h1(0) = "Hardpoint"
            h1(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h1(2) = "1"
            h1(3) = "-"
            h1(4) = "-"
            h1(5) = "-"
            h1(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(1)

            dgvHptWpn.Rows.Add(h1)
        Else
            'weapon

            h1(0) = "Weapon"
            h1(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h1(2) = "1"
            h1(3) = "-"
            h1(4) = "-"
            h1(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(1)
            h1(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(1)

            dgvHptWpn.Rows.Add(h1)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(2)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(2)

        If ammo = 255 Then
            ' hardpoint

            h2(0) = "Hardpoint"
            h2(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h2(2) = "2"
            h2(3) = "-"
            h2(4) = "-"
            h2(5) = "-"
            h2(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(2)

            dgvHptWpn.Rows.Add(h2)
        Else
            'weapon

            h2(0) = "Weapon"
            h2(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h2(2) = "2"
            h2(3) = "-"
            h2(4) = "-"
            h2(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(2)
            h2(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(2)

            dgvHptWpn.Rows.Add(h2)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(3)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(3)

        If ammo = 255 Then
            ' hardpoint

            h3(0) = "Hardpoint"
            h3(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h3(2) = "3"
            h3(3) = "-"
            h3(4) = "-"
            h3(5) = "-"
            h3(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(3)

            dgvHptWpn.Rows.Add(h3)
        Else
            'weapon

            h3(0) = "Weapon"
            h3(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h3(2) = "3"
            h3(3) = "-"
            h3(4) = "-"
            h3(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(3)
            h3(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(3)

            dgvHptWpn.Rows.Add(h3)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(4)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(4)

        If ammo = 255 Then
            ' hardpoint

            h4(0) = "Hardpoint"
            h4(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h4(2) = "4"
            h4(3) = "-"
            h4(4) = "-"
            h4(5) = "-"
            h4(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(4)

            dgvHptWpn.Rows.Add(h4)
        Else
            'weapon

            h4(0) = "Weapon"
            h4(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h4(2) = "4"
            h4(3) = "-"
            h4(4) = "-"
            h4(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(4)
            h4(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(4)

            dgvHptWpn.Rows.Add(h4)
        End If

        ' Slot 5 is the first slot whose arrays hold eight values. The eighth value, rackIdx,
        ' lands in the hidden column added in Load.
        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(5)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(5)

        If ammo = 255 Then
            ' hardpoint

            h5(0) = "Hardpoint"
            h5(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h5(2) = "5"
            h5(3) = "-"
            h5(4) = "-"
            h5(5) = "-"
            h5(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(5)
            ' On hardpoint rows the hidden value equals column 6, since both come from Weapon(5).
            h5(7) = rackIdx

            dgvHptWpn.Rows.Add(h5)
        Else
            'weapon

            h5(0) = "Weapon"
            h5(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h5(2) = "5"
            h5(3) = "-"
            h5(4) = "-"
            h5(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(5)
            ' The double-click handler reads column 6, so for weapon rows in slots 5 to 15 it gets
            ' "-". The rackIdx of these rows is then kept only in the hidden column, which that
            ' handler does not read.
            h5(6) = "-"
            h5(7) = rackIdx

            dgvHptWpn.Rows.Add(h5)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(6)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(6)

        If ammo = 255 Then
            ' hardpoint

            h6(0) = "Hardpoint"
            h6(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h6(2) = "6"
            h6(3) = "-"
            h6(4) = "-"
            h6(5) = "-"
            h6(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(6)
            h6(7) = rackIdx

            dgvHptWpn.Rows.Add(h6)
        Else
            'weapon

            h6(0) = "Weapon"
            h6(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h6(2) = "6"
            h6(3) = "-"
            h6(4) = "-"
            h6(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(6)
            h6(6) = "-"
            h6(7) = rackIdx

            dgvHptWpn.Rows.Add(h6)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(7)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(7)

        If ammo = 255 Then
            ' hardpoint

            h7(0) = "Hardpoint"
            h7(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h7(2) = "7"
            h7(3) = "-"
            h7(4) = "-"
            h7(5) = "-"
            h7(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(7)
            h7(7) = rackIdx

            dgvHptWpn.Rows.Add(h7)
        Else
            'weapon

            h7(0) = "Weapon"
            h7(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h7(2) = "7"
            h7(3) = "-"
            h7(4) = "-"
            h7(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(7)
            h7(6) = "-"
            h7(7) = rackIdx

            dgvHptWpn.Rows.Add(h7)
        End If

        ' Every remaining slot repeats the same read, zero check and two-way branch, with only the
        ' slot number and array changing. A change to the row layout has to be made in each of the
        ' sixteen blocks and in the grid's columns alike.
        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(8)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(8)

        If ammo = 255 Then
            ' hardpoint

            h8(0) = "Hardpoint"
            h8(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h8(2) = "8"
            h8(3) = "-"
            h8(4) = "-"
            h8(5) = "-"
            h8(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(8)
            h8(7) = rackIdx

            dgvHptWpn.Rows.Add(h8)
        Else
            'weapon

            h8(0) = "Weapon"
            h8(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h8(2) = "8"
            h8(3) = "-"
            h8(4) = "-"
            h8(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(8)
            h8(6) = "-"
            h8(7) = rackIdx

            dgvHptWpn.Rows.Add(h8)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(9)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(9)

        If ammo = 255 Then
            ' hardpoint

            h9(0) = "Hardpoint"
            h9(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h9(2) = "9"
            h9(3) = "-"
            h9(4) = "-"
            h9(5) = "-"
            h9(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(9)
            h9(7) = rackIdx

            dgvHptWpn.Rows.Add(h9)
        Else
            'weapon

            h9(0) = "Weapon"
            h9(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h9(2) = "9"
            h9(3) = "-"
            h9(4) = "-"
            h9(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(9)
            h9(6) = "-"
            h9(7) = rackIdx

            dgvHptWpn.Rows.Add(h9)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(10)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(10)

        If ammo = 255 Then
            ' hardpoint

            h10(0) = "Hardpoint"
            h10(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h10(2) = "10"
            h10(3) = "-"
            h10(4) = "-"
            h10(5) = "-"
            h10(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(10)
            h10(7) = rackIdx

            dgvHptWpn.Rows.Add(h10)
        Else
            'weapon

            h10(0) = "Weapon"
            h10(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h10(2) = "10"
            h10(3) = "-"
            h10(4) = "-"
            h10(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(10)
            h10(6) = "-"
            h10(7) = rackIdx

            dgvHptWpn.Rows.Add(h10)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(11)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(11)

        If ammo = 255 Then
            ' hardpoint

            h11(0) = "Hardpoint"
            h11(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h11(2) = "11"
            h11(3) = "-"
            h11(4) = "-"
            h11(5) = "-"
            h11(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(11)
            h11(7) = rackIdx

            dgvHptWpn.Rows.Add(h11)
        Else
            'weapon

            h11(0) = "Weapon"
            h11(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h11(2) = "11"
            h11(3) = "-"
            h11(4) = "-"
            h11(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(11)
            h11(6) = "-"
            h11(7) = rackIdx

            dgvHptWpn.Rows.Add(h11)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(12)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(12)

        If ammo = 255 Then
            ' hardpoint

            h12(0) = "Hardpoint"
            h12(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h12(2) = "12"
            h12(3) = "-"
            h12(4) = "-"
            h12(5) = "-"
            h12(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(12)
            h12(7) = rackIdx

            dgvHptWpn.Rows.Add(h12)
        Else
            'weapon

            h12(0) = "Weapon"
            h12(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h12(2) = "12"
            h12(3) = "-"
            h12(4) = "-"
            h12(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(12)
            h12(6) = "-"
            h12(7) = rackIdx

            dgvHptWpn.Rows.Add(h12)
        End If


        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(13)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(13)

        If ammo = 255 Then
            ' hardpoint

            h13(0) = "Hardpoint"
            h13(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h13(2) = "13"
            h13(3) = "-"
            h13(4) = "-"
            h13(5) = "-"
            h13(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(13)
            h13(7) = rackIdx

            dgvHptWpn.Rows.Add(h13)
        Else
            'weapon

            h13(0) = "Weapon"
            h13(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h13(2) = "13"
            h13(3) = "-"
            h13(4) = "-"
            h13(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(13)
            h13(6) = "-"
            h13(7) = rackIdx

            dgvHptWpn.Rows.Add(h13)
        End If

        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(14)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(14)

        If ammo = 255 Then
            ' hardpoint

            h14(0) = "Hardpoint"
            h14(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h14(2) = "14"
            h14(3) = "-"
            h14(4) = "-"
            h14(5) = "-"
            h14(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(14)
            h14(7) = rackIdx

            dgvHptWpn.Rows.Add(h14)
        Else
            'weapon

            h14(0) = "Weapon"
            h14(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h14(2) = "14"
            h14(3) = "-"
            h14(4) = "-"
            h14(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(14)
            h14(6) = "-"
            h14(7) = rackIdx

            dgvHptWpn.Rows.Add(h14)
        End If

        ' Slot 15 is the last one read. No index above 15 of Weapon or Weapons is used, and the
        ' method ends after this block whatever it holds.
        rackIdx = fclsMain.VehicleDataEntries(SelVeh).Weapon(15)

        If rackIdx = 0 Then
            Exit Sub
        End If

        ammo = fclsMain.VehicleDataEntries(SelVeh).Weapons(15)

        If ammo = 255 Then
            ' hardpoint

            h15(0) = "Hardpoint"
            h15(1) = helper.FixName(fclsMain.WeaponListDataTable(rackIdx).Name)
            h15(2) = "15"
            h15(3) = "-"
            h15(4) = "-"
            h15(5) = "-"
            h15(6) = fclsMain.VehicleDataEntries(SelVeh).Weapon(15)
            h15(7) = rackIdx

            dgvHptWpn.Rows.Add(h15)
        Else
            'weapon

            h15(0) = "Weapon"
            h15(1) = helper.FixName(fclsMain.WeaponDataEntries(rackIdx).Name)
            h15(2) = "15"
            h15(3) = "-"
            h15(4) = "-"
            h15(5) = fclsMain.VehicleDataEntries(SelVeh).Weapons(15)
            h15(6) = "-"
            h15(7) = rackIdx

            dgvHptWpn.Rows.Add(h15)
        End If
    End Sub

    Private Sub btnCTRecd_Click(sender As Object, e As EventArgs) _
    Handles btnCTRecd.Click

    End Sub

    ''' <summary>
    ''' The typed radar number is stored in fclsMain.SelRad before fclsRadar is created. The form
    ''' gets no other argument.
    ''' </summary>
    Private Sub btnRadarPtr_Click(sender As Object, e As EventArgs) _
    Handles btnRadarPtr.Click

        ' Non-numeric text is replaced by the stored RadarType and no window opens. For example,
        ' "abc" puts the stored value back in the box, while "7" sets SelRad to 7 and opens the
        ' radar form.
        If IsNumeric(txtRadarPtr.Text) Then
            fclsMain.SelRad = txtRadarPtr.Text
        Else
            txtRadarPtr.Text = fclsMain.VehicleDataEntries(SelVeh).RadarType
            Exit Sub
        End If
        Dim frm As New fclsRadar
        frm.StartPosition = FormStartPosition.CenterParent
        ' Modal, so this form waits until fclsRadar closes. txtRadarPtr is not refreshed
        ' afterwards.
        frm.ShowDialog()

    End Sub

    Private Sub btnACD_Click(sender As Object, e As EventArgs) _
    Handles btnACD.Click

        ' The entry's Index selects a row of classTableEntries, and that row's vehicleDataIndex,
        ' not SelVeh, goes into SelAcft before the aircraft form is created.
        fclsMain.SelAcft = fclsMain.classTableEntries(fclsMain.VehicleDataEntries(SelVeh).Index).vehicleDataIndex

        Dim frm As New fclsAircraftData
        frm.StartPosition = FormStartPosition.CenterParent
        ' Show rather than ShowDialog keeps this form usable while the aircraft form is open. Each
        ' click creates a new instance, so repeated clicks open several windows.
        frm.Show()
    End Sub
    Private Sub btnFlags_Click(sender As Object, e As EventArgs) _
    Handles btnFlags.Click

        ' Opened modally with this vehicle's Flags value.
        Dim frm As New fclsVehicleFlags
        frm.Flags = fclsMain.VehicleDataEntries(SelVeh).Flags
        frm.StartPosition = FormStartPosition.CenterParent
        ' Neither the dialog result nor frm.Flags is read after it closes, so the entry's Flags
        ' and txtFlags stay as they were.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts oglLod.exe from the program folder with one argument taken from the model tables. The
    ''' entry's Index selects a classTableEntries row, its first visType selects a parent in
    ''' HDRTable, and that parent's first LOD supplies Nr.
    ''' </summary>
    Private Sub btnSeeModel_Click(sender As Object, e As EventArgs) _
    Handles btnSeeModel.Click

        Dim progPath As String = fclsMain.ProgramPath & "\oglLod.exe"

        ' Checking for the file first shows a message when the viewer is absent, instead of
        ' letting Process.Start raise an exception.
        If Not IO.File.Exists(progPath) Then
            MessageBox.Show("Can't find oglLod.exe" & vbCrLf & _
                            "Make sure it is located in the same directory as this tool.", _
                            "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim progArgs As String
        Dim visIndex As Integer = fclsMain.classTableEntries(fclsMain.VehicleDataEntries(SelVeh).Index).visType(0)
        ' Example: visType(0) = 120 and HDRTable.Parents(120).Lods(0).Nr = 455 give the
        ' command-line argument "455". Only the first visual type and the first LOD are ever used.
        progArgs = fclsMain.HDRTable.Parents(visIndex).Lods(0).Nr

        Dim objSI As System.Diagnostics.ProcessStartInfo = _
                New System.Diagnostics.ProcessStartInfo
        objSI.FileName = progPath
        objSI.Arguments = progArgs
        ' Started through the shell as a separate process; Process.Start returns without waiting
        ' for the viewer to exit.
        objSI.UseShellExecute = True
        objSI.WindowStyle = ProcessWindowStyle.Normal
        Process.Start(objSI)

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) _
    Handles btnCancel.Click

        ' Text box edits are simply dropped, since nothing in this form copies them back into
        ' VehicleDataEntries.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Reads the clicked row's ammo (column 5) and WCD/WDL number (column 6) into local strings.
    ''' Moving CurrentCell to reach them changes the grid's selection, so after a double-click the
    ''' current cell is column 6 of that row.
    ''' </summary>
    Private Sub dgvHptWpn_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) _
    Handles dgvHptWpn.CellContentDoubleClick
        ' The row comes from CurrentCell, which the click has just moved to the clicked cell,
        ' rather than from e.RowIndex.
        Dim idx As Integer = dgvHptWpn.CurrentCell.RowIndex
        Dim ammo, wcdNr As String

        dgvHptWpn.CurrentCell = dgvHptWpn.Item(5, idx)
        ammo = dgvHptWpn.CurrentCell.Value

        dgvHptWpn.CurrentCell = dgvHptWpn.Item(6, idx)
        ' For Weapon rows in slots 5 to 15 this is "-". For every other row it is the slot's
        ' Weapon value, the same number as its rackIdx.
        wcdNr = dgvHptWpn.CurrentCell.Value
    End Sub
End Class
