' Draws a chart of wing lift coefficient (CL) against angle of attack on a 1200 by 800 bitmap,
' with one line per Mach row, and shows it in picCl. DrawCl first builds pixel tables for a grid
' spanning -30 to 90 degrees and -1.6 to 3.0 CL. It then trims PlotTop and PlotRight to the last
' grid lines, and every later step (scales, labels, curves, titles, legend) reads those trimmed
' bounds. Curve points come from the cells of dgvWingCl paired with the angles in WingAlpha, and
' each Mach row is drawn with its own Pen_ field only when its flag cell is 1. The finished bitmap
' goes to SetChartImage and, on request, is also saved as a JPEG.
Imports System.Drawing.Drawing2D
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SavePic decides whether the bitmap is also written to disk as a JPEG after it is handed to
    ''' SetChartImage. The method reads form state (the grid cells, WingAlpha, WingMach, WingNrMach,
    ''' WingNrAlpha, lblAircraft, the pens and blnCLFineGrid) and does not assign to any of it.
    ''' </summary>
    Private Sub DrawCl(ByVal SavePic As Boolean)

        Dim FlightModel As String
        Dim Alpha0 As Double, Alpha1 As Double, AlphaCoord0 As Double, AlphaCoord1 As Double
        Dim AlphaLines() As Integer, ClLines() As Integer
        Dim AlphaMap() As Double, ClMap() As Double
        Dim ClBitmap As Bitmap
        Dim AlphaMax As Integer, StepCount As Integer, ClMax As Integer
        Dim Cl0 As Double, Cl1 As Double, ClCoord0 As Double, ClCoord1 As Double
        Dim StepScale As Double
        Dim gr As Graphics, StepDivisor As Integer, PlotTop As Integer, PlotLeft As Integer, PlotBottom As Integer
        Dim MapIndex As Integer, XCoord0 As Integer, YCoord0 As Integer, XCoord1 As Integer, YCoord1 As Integer
        Dim PlotRight As Integer, YCoord As Integer, XCoord As Integer
        Dim s As String, sl As Integer, TextOffset As Integer, FlightModelPath As String
        Dim StrCl0 As String, StrCl1 As String, MachText As String, i As Integer
        Dim CL_AlphaRes As Double
        Dim FontMach As Font, FontAlpha As Font, FontTitle As Font, FontCopyright As Font, FontValues As Font

        FontCopyright = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        FontValues = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        FontAlpha = New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        FontTitle = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        FontMach = New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        ' Every later position comes from this fixed 1200 x 800 size, since PlotBottom, PlotRight
        ' and StepScale are all computed from the bitmap's height and width.
        ClBitmap = New Bitmap(1200, 800, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
        gr = Graphics.FromImage(ClBitmap)
        ' A new bitmap starts transparent, so the white fill gives both the on-screen chart and
        ' the saved JPEG a solid background.
        gr.Clear(System.Drawing.Color.White)
        gr.InterpolationMode = InterpolationMode.HighQualityBicubic
        StepDivisor = 200
        PlotTop = 50
        PlotLeft = 100
        ' PlotBottom stays at 750 for the whole method; it is row 0 of the CL table and the -1.6
        ' baseline.
        PlotBottom = ClBitmap.Height - 50
        PlotRight = ClBitmap.Width - 50
        AlphaMax = 121
        ClMax = 139
        ReDim AlphaLines(AlphaMax), ClLines(ClMax)
        ' StepScale = (800 * 0.4 - 50) / 200 = 1.35, so each grid step is 4 * 1.35 = 5.4 px before
        ' rounding.
        StepScale = (ClBitmap.Height * 0.4 - 50) / StepDivisor
        AlphaLines(0) = PlotLeft
        i = 1
        ' XCoord is an Integer, so 100 + 5.4 is stored as 105, and each later addition of 5.4
        ' rounds back down. This makes every step exactly 5 px rather than 5.4. Holding the
        ' position in a Double would stretch the grid to about 748 px instead of 700.
        XCoord = PlotLeft + 4 * StepScale
        ' This fills AlphaLines(0..120) with 100, 105, ... 700. AlphaLines(121) is never set, so the last
        ' used index is AlphaMax - 1.
        Do While i <> AlphaMax
            AlphaLines(i) = XCoord
            XCoord = XCoord + 4 * StepScale
            i = i + 1
        Loop
        YCoord = PlotBottom
        i = 0
        ' This fills ClLines(0..138) with 750, 745, ... 60. Lower pixel rows hold higher CL.
        Do While i <> ClMax
            ClLines(i) = YCoord
            ' The same Integer rounding applies here: 750 - 5.4 = 744.6 rounds to 745, then 739.6
            ' rounds to 740, so the rows also step by exactly 5 px.
            YCoord = YCoord - 4 * StepScale
            i = i + 1
        Loop
        ' The top of the plot moves from 50 to ClLines(138) = 60. The grid lines, the CL scale and
        ' the title positions below all use this new value, so it must be set before them.
        PlotTop = ClLines(i - 1)
        ' The bounds are Doubles and are rounded to Integer: 121 / 5 + 2 -> 26 and 139 / 5 + 2 ->
        ' 30. Only AlphaMap(0..24) and ClMap(0..22) get filled.
        ReDim AlphaMap(AlphaMax / 5 + 2), ClMap(ClMax / 5 + 2)
        ' StepCount counts the grid steps. Starting it at 5 makes index 0 a major line,
        ' and then every 5th step (25 px = 5 degrees) is one, giving 25 major lines from 100 to
        ' 700.
        StepCount = 5
        ' AlphaMap(k) ends up holding the x pixel of the k-th major line, 100 + 25k, and the angle
        ' labels read it as -30 + 5k degrees. For example, AlphaMap(8) = 300 is labelled 10.
        MapIndex = 0
        i = 0
        Do While i <> AlphaMax
            If StepCount = 5 Then
                AlphaMap(MapIndex) = AlphaLines(i)
                gr.DrawLine(BlackPen, AlphaLines(i), PlotTop, AlphaLines(i), PlotBottom)
                MapIndex = MapIndex + 1
                StepCount = 0
            Else
                ' Minor lines are drawn only when blnCLFineGrid is set; the major lines and the
                ' AlphaMap entries are filled either way.
                If blnCLFineGrid Then gr.DrawLine(GrayPen, AlphaLines(i), PlotTop, AlphaLines(i), PlotBottom)
            End If
            StepCount = StepCount + 1
            i = i + 1
        Loop
        ' The right edge changes from 1150 to AlphaLines(120) = 700. The horizontal grid, the CL
        ' scale, the title centre and the legend all depend on this, so it has to come before
        ' them.
        PlotRight = AlphaLines(i - 1)
        MapIndex = 0
        ' Starting at 0, the first major line falls on index 6 (30 px = 0.2 CL), then 12, ... 138,
        ' which fills ClMap(0..22). The baseline at 750 is drawn on its own below.
        StepCount = 0
        i = 0
        Do While i <> ClMax
            If StepCount = 6 Then
                ' The pixel rows work out to ClMap(k) = 750 - 30(k + 1), so ClMap(0) = 720 and
                ' ClMap(22) = 60.
                ClMap(MapIndex) = ClLines(i)
                gr.DrawLine(BlackPen, PlotLeft, ClLines(i), PlotRight, ClLines(i))
                MapIndex = MapIndex + 1
                StepCount = 0
            Else
                If blnCLFineGrid Then gr.DrawLine(GrayPen, PlotLeft, ClLines(i), PlotRight, ClLines(i))
            End If
            StepCount = StepCount + 1
            i = i + 1
        Loop
        gr.DrawLine(BlackPen, PlotLeft, PlotBottom, PlotRight, PlotBottom)
        ' The angle labels are tied to fixed AlphaMap indices, so they stay correct only while
        ' major lines are 5 degrees apart. Negative labels shift 10 px left instead of 5 to make
        ' room for the minus sign. PlotLeft equals AlphaMap(0) = 100 here.
        gr.DrawString("-30", FontValues, System.Drawing.Brushes.Black, PlotLeft - 10, PlotBottom + 5)
        gr.DrawString("-25", FontValues, System.Drawing.Brushes.Black, AlphaMap(1) - 10, PlotBottom + 5)
        gr.DrawString("-20", FontValues, System.Drawing.Brushes.Black, AlphaMap(2) - 10, PlotBottom + 5)
        gr.DrawString("-15", FontValues, System.Drawing.Brushes.Black, AlphaMap(3) - 10, PlotBottom + 5)
        gr.DrawString("-10", FontValues, System.Drawing.Brushes.Black, AlphaMap(4) - 10, PlotBottom + 5)
        gr.DrawString("-5", FontValues, System.Drawing.Brushes.Black, AlphaMap(5) - 10, PlotBottom + 5)
        gr.DrawString("0", FontValues, System.Drawing.Brushes.Black, AlphaMap(6) - 5, PlotBottom + 5)
        gr.DrawString("5", FontValues, System.Drawing.Brushes.Black, AlphaMap(7) - 5, PlotBottom + 5)
        gr.DrawString("10", FontValues, System.Drawing.Brushes.Black, AlphaMap(8) - 5, PlotBottom + 5)
        gr.DrawString("15", FontValues, System.Drawing.Brushes.Black, AlphaMap(9) - 5, PlotBottom + 5)
        gr.DrawString("20", FontValues, System.Drawing.Brushes.Black, AlphaMap(10) - 5, PlotBottom + 5)
        gr.DrawString("25", FontValues, System.Drawing.Brushes.Black, AlphaMap(11) - 5, PlotBottom + 5)
        gr.DrawString("30", FontValues, System.Drawing.Brushes.Black, AlphaMap(12) - 5, PlotBottom + 5)
        gr.DrawString("35", FontValues, System.Drawing.Brushes.Black, AlphaMap(13) - 5, PlotBottom + 5)
        gr.DrawString("40", FontValues, System.Drawing.Brushes.Black, AlphaMap(14) - 5, PlotBottom + 5)
        gr.DrawString("45", FontValues, System.Drawing.Brushes.Black, AlphaMap(15) - 5, PlotBottom + 5)
        gr.DrawString("50", FontValues, System.Drawing.Brushes.Black, AlphaMap(16) - 5, PlotBottom + 5)
        gr.DrawString("55", FontValues, System.Drawing.Brushes.Black, AlphaMap(17) - 5, PlotBottom + 5)
        gr.DrawString("60", FontValues, System.Drawing.Brushes.Black, AlphaMap(18) - 5, PlotBottom + 5)
        gr.DrawString("65", FontValues, System.Drawing.Brushes.Black, AlphaMap(19) - 5, PlotBottom + 5)
        gr.DrawString("70", FontValues, System.Drawing.Brushes.Black, AlphaMap(20) - 5, PlotBottom + 5)
        gr.DrawString("75", FontValues, System.Drawing.Brushes.Black, AlphaMap(21) - 5, PlotBottom + 5)
        gr.DrawString("80", FontValues, System.Drawing.Brushes.Black, AlphaMap(22) - 5, PlotBottom + 5)
        gr.DrawString("85", FontValues, System.Drawing.Brushes.Black, AlphaMap(23) - 5, PlotBottom + 5)
        gr.DrawString("90", FontValues, System.Drawing.Brushes.Black, AlphaMap(24) - 5, PlotBottom + 5)
        ' -1.6 sits on the baseline, and ClMap(k) is -1.4 + 0.2k CL. It must stay in step with
        ' the 30 px major spacing.
        gr.DrawString("-1.6", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, PlotBottom - 5)
        ' Labels from -1.4 to -0.2 start 30 px left of the plot, and those from 0.0 upward start
        ' 25 px left, leaving room for the minus sign. Each label is raised 5 px so it sits
        ' roughly centred on its row.
        gr.DrawString("-1.4", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(0) - 5)
        gr.DrawString("-1.2", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(1) - 5)
        gr.DrawString("-1.0", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(2) - 5)
        gr.DrawString("-0.8", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(3) - 5)
        gr.DrawString("-0.6", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(4) - 5)
        gr.DrawString("-0.4", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(5) - 5)
        gr.DrawString("-0.2", FontValues, System.Drawing.Brushes.Black, PlotLeft - 30, ClMap(6) - 5)
        gr.DrawString("0.0", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(7) - 5)
        gr.DrawString("0.2", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(8) - 5)
        gr.DrawString("0.4", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(9) - 5)
        gr.DrawString("0.6", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(10) - 5)
        gr.DrawString("0.8", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(11) - 5)
        gr.DrawString("1.0", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(12) - 5)
        gr.DrawString("1.2", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(13) - 5)
        gr.DrawString("1.4", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(14) - 5)
        gr.DrawString("1.6", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(15) - 5)
        gr.DrawString("1.8", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(16) - 5)
        gr.DrawString("2.0", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(17) - 5)
        gr.DrawString("2.2", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(18) - 5)
        gr.DrawString("2.4", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(19) - 5)
        gr.DrawString("2.6", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(20) - 5)
        gr.DrawString("2.8", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(21) - 5)
        gr.DrawString("3.0", FontValues, System.Drawing.Brushes.Black, PlotLeft - 25, ClMap(22) - 5)

        'Plot Lines
        Dim CL_ClRes As Double = 4.6 / (PlotBottom - PlotTop)
        ' With the trimmed edges, CL_ClRes = 4.6 / (750 - 60), about 0.00667 CL per pixel (150 px
        ' per 1.0 CL). CL_AlphaRes = 120 / (700 - 100) = 0.2 degrees per pixel. These match the
        ' grid's 30 px per 0.2 CL and 25 px per 5 degrees. Both must be computed after PlotTop and
        ' PlotRight are reset, or the curves would not line up with the labels.
        CL_AlphaRes = 120 / (PlotRight - PlotLeft)
        ' Each row m of dgvWingCl is one Mach curve, and the loop covers the first WingNrMach
        ' rows.
        For m As Integer = 0 To WingNrMach - 1
            ' Segment j joins angle WingAlpha(j) to WingAlpha(j + 1), so WingNrAlpha points give
            ' WingNrAlpha - 1 segments, and a count below 2 draws nothing.
            For j As Integer = 0 To WingNrAlpha - 2
                StrCl0 = CStr(dgvWingCl.Rows(m).Cells(j + 2).Value)
                Cl0 = System.Convert.ToDouble(StrCl0)
                StrCl1 = CStr(dgvWingCl.Rows(m).Cells(j + 3).Value)
                Cl1 = System.Convert.ToDouble(StrCl1)
                Alpha0 = WingAlpha(j)
                Alpha1 = WingAlpha(j + 1)
                'Calculate the cl value coordinates in the graph
                ClCoord0 = Cl0 + 1.6
                ClCoord1 = Cl1 + 1.6
                AlphaCoord0 = Alpha0 + 30
                AlphaCoord1 = Alpha1 + 30

                ' The Integer targets round the results. For example, alpha 10 gives 40 / 0.2 =
                ' 200 px, so x = 300, the 10 degree line AlphaMap(8). Values outside -30 to 90
                ' degrees or -1.6 to 3.0 CL are not clamped and land outside the grid, possibly
                ' off the bitmap.
                XCoord0 = PlotLeft + AlphaCoord0 / CL_AlphaRes
                YCoord0 = PlotBottom - ClCoord0 / CL_ClRes
                XCoord1 = PlotLeft + AlphaCoord1 / CL_AlphaRes
                YCoord1 = PlotBottom - ClCoord1 / CL_ClRes
                ' The pen follows the row index, which gives each Mach its own colour. A segment
                ' is drawn only when column 1 of that row equals 1. Rows past index 25 match no
                ' case and are not drawn.
                Select Case m
                    Case 0
                        If dgvWingCl.Item(1, 0).Value = 1 Then gr.DrawLine(Pen_0, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 1
                        If dgvWingCl.Item(1, 1).Value = 1 Then gr.DrawLine(Pen_1, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 2
                        If dgvWingCl.Item(1, 2).Value = 1 Then gr.DrawLine(Pen_2, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 3
                        If dgvWingCl.Item(1, 3).Value = 1 Then gr.DrawLine(Pen_3, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 4
                        If dgvWingCl.Item(1, 4).Value = 1 Then gr.DrawLine(Pen_4, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 5
                        If dgvWingCl.Item(1, 5).Value = 1 Then gr.DrawLine(Pen_5, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 6
                        If dgvWingCl.Item(1, 6).Value = 1 Then gr.DrawLine(Pen_6, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 7
                        If dgvWingCl.Item(1, 7).Value = 1 Then gr.DrawLine(Pen_7, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 8
                        If dgvWingCl.Item(1, 8).Value = 1 Then gr.DrawLine(Pen_8, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 9
                        If dgvWingCl.Item(1, 9).Value = 1 Then gr.DrawLine(Pen_9, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 10
                        If dgvWingCl.Item(1, 10).Value = 1 Then gr.DrawLine(Pen_10, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 11
                        If dgvWingCl.Item(1, 11).Value = 1 Then gr.DrawLine(Pen_11, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 12
                        If dgvWingCl.Item(1, 12).Value = 1 Then gr.DrawLine(Pen_12, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 13
                        If dgvWingCl.Item(1, 13).Value = 1 Then gr.DrawLine(Pen_13, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 14
                        If dgvWingCl.Item(1, 14).Value = 1 Then gr.DrawLine(Pen_14, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 15
                        If dgvWingCl.Item(1, 15).Value = 1 Then gr.DrawLine(Pen_15, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 16
                        If dgvWingCl.Item(1, 16).Value = 1 Then gr.DrawLine(Pen_16, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 17
                        If dgvWingCl.Item(1, 17).Value = 1 Then gr.DrawLine(Pen_17, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 18
                        If dgvWingCl.Item(1, 18).Value = 1 Then gr.DrawLine(Pen_18, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 19
                        If dgvWingCl.Item(1, 19).Value = 1 Then gr.DrawLine(Pen_19, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 20
                        If dgvWingCl.Item(1, 20).Value = 1 Then gr.DrawLine(Pen_20, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 21
                        If dgvWingCl.Item(1, 21).Value = 1 Then gr.DrawLine(Pen_21, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 22
                        If dgvWingCl.Item(1, 22).Value = 1 Then gr.DrawLine(Pen_22, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 23
                        If dgvWingCl.Item(1, 23).Value = 1 Then gr.DrawLine(Pen_23, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 24
                        If dgvWingCl.Item(1, 24).Value = 1 Then gr.DrawLine(Pen_24, XCoord0, YCoord0, XCoord1, YCoord1)
                    Case 25
                        If dgvWingCl.Item(1, 25).Value = 1 Then gr.DrawLine(Pen_25, XCoord0, YCoord0, XCoord1, YCoord1)
                End Select
            Next
        Next

        'Text
        XCoord = (PlotRight - PlotLeft) / 2 + PlotLeft
        ' The centre x worked out just above is (700 - 100) / 2 + 100 = 400, and the two titles
        ' and the AOA caption all share it.
        s = lblAircraft.Text
        ' Names longer than 20 characters keep only their first 20, and this shortened text is
        ' also used later for the saved file name.
        If s.Length > 20 Then s = Mid(s, 1, 20)
        FlightModel = s
        sl = s.Length
        ' Half the text width is estimated by treating the 14 point size as the width of one
        ' character. For example, "CL vs AOA" has 9 characters, so it starts at 400 - 14 * 9 / 2 =
        ' 337.
        TextOffset = XCoord - FontTitle.Size * sl / 2
        ' With PlotTop at 60 these land at y = 10 and y = 30, above the plot.
        gr.DrawString(FlightModel, FontTitle, System.Drawing.Brushes.Black, TextOffset, PlotTop - 50)
        s = "CL vs AOA"
        sl = s.Length
        TextOffset = XCoord - FontTitle.Size * sl / 2
        gr.DrawString(s, FontTitle, System.Drawing.Brushes.Black, TextOffset, PlotTop - 30)
        s = "AOA"
        sl = s.Length
        TextOffset = XCoord - FontTitle.Size * sl / 2
        ' The AOA caption lands at y = 768, just below the angle labels at y = 755.
        gr.DrawString(s, FontTitle, System.Drawing.Brushes.Black, TextOffset, PlotBottom + 18)
        ' The CL caption sits at x = 40, left of the value labels, and at y = 750 - 20 - 690 / 2 =
        ' 385, near the vertical middle of the plot.
        gr.DrawString("CL", FontTitle, System.Drawing.Brushes.Black, PlotLeft - 60, PlotBottom - 20 - (PlotBottom - PlotTop) / 2)
        ' The legend heading goes at x = 720, 20 px right of the last grid line and level with the
        ' plot top.
        gr.DrawString("Mach", FontTitle, System.Drawing.Brushes.Black, PlotRight + 20, PlotTop)
        ' The footer sits at y = 780 in the bottom-left corner and includes the current date.
        gr.DrawString("Created by Flight Model Manager (" & DateTime.Today & ")", FontCopyright, System.Drawing.Brushes.Black, 5, ClBitmap.Height - 20)

        ' The legend lists every entry of WingMach whatever its flag in column 1 says, and it uses
        ' the same Pen_ index as the curves so the colours match. It runs over WingMach.Length,
        ' while the curves run over WingNrMach.
        For k As Integer = 0 To WingMach.Length - 1
            MachText = Format(WingMach(k), "0.00")
            ' Entry k's text goes at y = 80 + 20k, formatted to two decimals, so 0.8 shows as
            ' 0.80.
            gr.DrawString(MachText, FontTitle, System.Drawing.Brushes.Black, PlotRight + 20, PlotTop + 20 + k * 20)
            XCoord0 = PlotRight + 60
            XCoord1 = PlotRight + 100
            YCoord0 = PlotTop + 30 + k * 20
            YCoord1 = YCoord0
            Select Case k
                Case 0
                    gr.DrawLine(Pen_0, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_0, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 1
                    gr.DrawLine(Pen_1, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_1, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 2
                    gr.DrawLine(Pen_2, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_2, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 3
                    gr.DrawLine(Pen_3, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_3, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 4
                    gr.DrawLine(Pen_4, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_4, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 5
                    gr.DrawLine(Pen_5, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_5, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 6
                    gr.DrawLine(Pen_6, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_6, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 7
                    gr.DrawLine(Pen_7, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_7, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 8
                    gr.DrawLine(Pen_8, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_8, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 9
                    gr.DrawLine(Pen_9, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_9, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 10
                    gr.DrawLine(Pen_10, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_10, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 11
                    gr.DrawLine(Pen_11, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_11, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 12
                    gr.DrawLine(Pen_12, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_12, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 13
                    gr.DrawLine(Pen_13, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_13, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 14
                    gr.DrawLine(Pen_14, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_14, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 15
                    gr.DrawLine(Pen_15, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_15, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 16
                    gr.DrawLine(Pen_16, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_16, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 17
                    gr.DrawLine(Pen_17, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_17, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 18
                    gr.DrawLine(Pen_18, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_18, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 19
                    gr.DrawLine(Pen_19, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_19, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 20
                    gr.DrawLine(Pen_20, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_20, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 21
                    gr.DrawLine(Pen_21, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_21, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 22
                    gr.DrawLine(Pen_22, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_22, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 23
                    gr.DrawLine(Pen_23, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_23, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 24
                    gr.DrawLine(Pen_24, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_24, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
                Case 25
                    gr.DrawLine(Pen_25, XCoord0, YCoord0, XCoord1, YCoord1)
                    gr.DrawLine(Pen_25, XCoord0, YCoord0 + 2, XCoord1, YCoord1 + 2)
            End Select
        Next
        ' Drawing is finished at this point, so the Graphics and fonts are released before the
        ' bitmap is shown or saved.
        gr.Dispose()
        FontCopyright.Dispose()
        FontValues.Dispose()
        FontAlpha.Dispose()
        FontTitle.Dispose()
        FontMach.Dispose()
        ' SetChartImage receives the finished bitmap along with picCl and objGraphCL. The same
        ' bitmap object is saved afterwards, so it must still be usable after this call.
        SetChartImage(picCl, ClBitmap, objGraphCL)
        If SavePic Then
            ' ProgramFile builds the target path from the shortened aircraft name and the
            ' _CLvsAOA.jpg suffix, and Save writes the bitmap there in JPEG format.
            FlightModelPath = ProgramFile(FlightModel, "_CLvsAOA.jpg")
            ClBitmap.Save(FlightModelPath, System.Drawing.Imaging.ImageFormat.Jpeg)
        End If
    End Sub
End Class
