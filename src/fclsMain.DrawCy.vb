' Renders a chart of Cy against angle of attack into a 1200 by 800 bitmap, with one curve per Mach
' row of the dgvCyBeta grid, and shows it in picCy through SetChartImage. When SavePic is set, it
' also writes the chart to a JPEG file. DrawCy first builds pixel positions for a fixed grid
' spanning AOA -30 to 90 and Cy -0.06 to 0. It then records the dark-line positions in AoaMap and
' CyMap so the axis labels land on them, and maps each table value to pixels with scale factors
' taken from the same grid. A row's curve and its Mach legend swatch share one of the form's Pen_0
' to Pen_25 fields, chosen by row index; WingNrMach, WingNrAlpha, WingAlpha, WingMach,
' blnCLFineGrid and lblAircraft must be filled before the call.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SavePic only decides whether the finished bitmap is also written to disk; the on-screen
    ''' chart is produced either way.
    ''' </summary>
    Private Sub DrawCy(ByVal SavePic As Boolean)

        ' All five fonts are disposed together near the end, after all text has been drawn, so
        ' none may be used after that point.
        Dim fntCopyright As New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular)
        Dim fntValues As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Dim fntBold As New Font(FontFamily.GenericSerif, 10, FontStyle.Bold)
        Dim fntTitle As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)
        Dim fntLarge As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Regular)

        ' Every position below starts from this size: PlotBottom is 750 and PlotRight starts at
        ' 1150, though PlotTop and PlotRight are later reset from the grid arrays to 30 and 580.
        Dim bmp As New Bitmap(1200, 800, Drawing.Imaging.PixelFormat.Format32bppPArgb)
        Dim gfx As Graphics = Graphics.FromImage(bmp)
        ' A new 32-bit bitmap starts fully transparent, so it is filled white to give both the
        ' on-screen chart and the saved JPEG a white background.
        gfx.Clear(Color.White)
        gfx.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        ' StepDivisor only feeds GridStep, which sets the pixel size of one grid step; the scale
        ' factors further down are computed from the resulting PlotTop and PlotRight, so curves
        ' and labels stay aligned as long as the point counts stay the same.
        Dim StepDivisor As Integer = 300
        ' The value 50 is replaced by the top grid row once CyLines has been built, before
        ' anything uses it.
        Dim PlotTop As Integer = 50

        Dim PlotLeft As Integer = 100
        Dim PlotBottom As Integer = bmp.Height - 50
        Dim PlotRight As Integer = bmp.Width - 50

        Dim NrAOAPoints 'As Integer
        Dim NrCyPoints 'As Integer

        ' 121 columns give 120 one-degree intervals from AOA -30 to 90, and 181 rows give 180
        ' intervals over Cy -0.06 to 0; the hard-coded labels and the 120 and 0.06 spans in the
        ' scale factors rely on these counts.
        NrAOAPoints = 121
        NrCyPoints = 181

        ' Only indices 0 to 120 of AoaLines and 0 to 180 of CyLines are filled by the loops below;
        ' each entry holds the pixel coordinate of one grid line.
        Dim AoaLines(NrAOAPoints) As Integer
        Dim CyLines(NrCyPoints) As Integer

        ' GridStep ends up as a Double of (800 * 0.4 - 50) / 300 = 0.9, so each grid step of 4 * GridStep
        ' is 3.6 px before rounding.
        Dim GridStep As Object = (bmp.Height * 0.4 - 50) / StepDivisor

        ' Column 0 is pinned exactly to PlotLeft, and the rest are accumulated from it.
        AoaLines(0) = PlotLeft
        Dim i As Integer = 1
        ' LineX is an Integer, so every step rounds: 103.6 becomes 104, 107.6 becomes 108.
        ' AoaLines(i) therefore equals 100 + 4i, and AoaLines(120) = 580.
        Dim LineX As Integer = PlotLeft + (4 * GridStep)
        ' The loop starts at 1 because index 0 is already set, and stops before NrAOAPoints, so
        ' the last column written is 120.
        Do Until i = NrAOAPoints
            AoaLines(i) = LineX
            LineX = LineX + 4 * GridStep
            i = i + 1
        Loop

        ' LineY rounds the same way (746.4 to 746), so CyLines(i) = 750 - 4i, and CyLines(180) =
        ' 30.
        Dim LineY As Integer = PlotBottom
        ' Row 0 is the baseline at PlotBottom, and each later row is higher on screen because y
        ' grows downward in GDI+.
        i = 0
        Do Until i = NrCyPoints
            CyLines(i) = LineY
            LineY = LineY - 4 * GridStep

            i = i + 1
        Loop

        ' After the loop i is 181, so this takes CyLines(180) = 30 as the grid top; every gridline
        ' drawn below and CyPerPixel depend on PlotTop being set here first.
        PlotTop = CyLines(i - 1)

        'Set scales on plot
        Dim AoaMap(NrAOAPoints / 5 + 2) As Double
        ' Both bounds are worked out from Object values and rounded: 121 / 5 + 2 = 26.2 gives
        ' AoaMap 27 slots, and 181 / 5 + 2 = 38.2 gives this array 39. The loops below fill 25 and
        ' 30 of them.
        Dim CyMap(NrCyPoints / 5 + 2) As Double

        '------------------------------------------------
        'X-axis and grid
        Dim iSteps As Integer = 5
        ' iSteps starts at 5 so that column 0 (AOA -30) is a dark line. After that every 5th
        ' column, 20 px or 5 degrees, is dark, which gives AoaMap(0..24) = 100, 120, ... 580.
        Dim iCntr As Integer = 0
        i = 0
        Do Until i = NrAOAPoints
            If iSteps = 5 Then
                'Set a (dark) line
                AoaMap(iCntr) = AoaLines(i)
                ' Vertical lines run the full grid height, from PlotTop (30) to PlotBottom (750).
                gfx.DrawLine(BlackPen, AoaLines(i), PlotTop, AoaLines(i), PlotBottom)
                iCntr += 1
                iSteps = 0
            Else
                ' Grey lines depend on blnCLFineGrid, but dark lines and the AoaMap entries are
                ' recorded either way, so the axis labels never depend on this flag.
                If blnCLFineGrid Then
                    'set a grey line
                    gfx.DrawLine(GrayPen, AoaLines(i), PlotTop, AoaLines(i), PlotBottom)
                End If
            End If
            iSteps += 1
            i = i + 1
        Loop

        ' i is 121 here, so PlotRight becomes AoaLines(120) = 580; the horizontal gridlines then
        ' stop at the last vertical line, and the space to the right holds the aircraft name and
        ' the Mach legend.
        PlotRight = AoaLines(i - 1)

        '------------------------------------------------
        'Y-axis and grid
        iCntr = 0
        ' iSteps starts at 0 and a dark line is drawn at 6, so the first dark row is i = 6 (y =
        ' 726) and row 0 is never dark. CyMap(k) = 750 - 24 * (k + 1), which runs from 726 down
        ' to CyMap(29) = 30. The baseline below fills in the missing bottom line.
        iSteps = 0
        i = 0
        Do Until i = NrCyPoints
            If iSteps = 6 Then
                'Set a (dark) line
                CyMap(iCntr) = CyLines(i)
                ' Uses the narrowed PlotRight of 580, so the horizontal lines end exactly at the
                ' rightmost vertical line.
                gfx.DrawLine(BlackPen, PlotLeft, CyLines(i), PlotRight, CyLines(i))
                iCntr += 1
                iSteps = 0
            Else
                If blnCLFineGrid Then
                    'set a grey line
                    gfx.DrawLine(GrayPen, PlotLeft, CyLines(i), PlotRight, CyLines(i))
                End If
            End If
            iSteps += 1
            i = i + 1
        Loop
        'Now draw the baseline more prominent
        gfx.DrawLine(BlackPen, PlotLeft, PlotBottom, PlotRight, PlotBottom)

        'Draw line name in prominent black
        gfx.DrawString("-30", fntValues, Brushes.Black, PlotLeft - 10, PlotBottom + 5)
        ' The AOA labels assume exactly 25 dark columns, 5 degrees apart, starting at -30.
        ' AoaMap(0) is the same as PlotLeft, so "-30" uses that value. If the point count or
        ' the step of 5 changes, these labels must change with it.
        gfx.DrawString("-25", fntValues, Brushes.Black, AoaMap(1) - 10, PlotBottom + 5)
        gfx.DrawString("-20", fntValues, Brushes.Black, AoaMap(2) - 10, PlotBottom + 5)
        gfx.DrawString("-15", fntValues, Brushes.Black, AoaMap(3) - 10, PlotBottom + 5)
        gfx.DrawString("-10", fntValues, Brushes.Black, AoaMap(4) - 10, PlotBottom + 5)
        gfx.DrawString("-5", fntValues, Brushes.Black, AoaMap(5) - 10, PlotBottom + 5)
        ' From "0" onward the left offset drops from 10 to 5 px because the labels no longer carry
        ' a minus sign and are narrower, which keeps them roughly centred under their lines.
        gfx.DrawString("0", fntValues, Brushes.Black, AoaMap(6) - 5, PlotBottom + 5)
        gfx.DrawString("5", fntValues, Brushes.Black, AoaMap(7) - 5, PlotBottom + 5)
        gfx.DrawString("10", fntValues, Brushes.Black, AoaMap(8) - 5, PlotBottom + 5)
        gfx.DrawString("15", fntValues, Brushes.Black, AoaMap(9) - 5, PlotBottom + 5)
        gfx.DrawString("20", fntValues, Brushes.Black, AoaMap(10) - 5, PlotBottom + 5)
        gfx.DrawString("25", fntValues, Brushes.Black, AoaMap(11) - 5, PlotBottom + 5)
        gfx.DrawString("30", fntValues, Brushes.Black, AoaMap(12) - 5, PlotBottom + 5)
        gfx.DrawString("35", fntValues, Brushes.Black, AoaMap(13) - 5, PlotBottom + 5)
        gfx.DrawString("40", fntValues, Brushes.Black, AoaMap(14) - 5, PlotBottom + 5)
        gfx.DrawString("45", fntValues, Brushes.Black, AoaMap(15) - 5, PlotBottom + 5)
        gfx.DrawString("50", fntValues, Brushes.Black, AoaMap(16) - 5, PlotBottom + 5)
        gfx.DrawString("55", fntValues, Brushes.Black, AoaMap(17) - 5, PlotBottom + 5)
        gfx.DrawString("60", fntValues, Brushes.Black, AoaMap(18) - 5, PlotBottom + 5)
        gfx.DrawString("65", fntValues, Brushes.Black, AoaMap(19) - 5, PlotBottom + 5)
        gfx.DrawString("70", fntValues, Brushes.Black, AoaMap(20) - 5, PlotBottom + 5)
        gfx.DrawString("75", fntValues, Brushes.Black, AoaMap(21) - 5, PlotBottom + 5)
        gfx.DrawString("80", fntValues, Brushes.Black, AoaMap(22) - 5, PlotBottom + 5)
        gfx.DrawString("85", fntValues, Brushes.Black, AoaMap(23) - 5, PlotBottom + 5)
        gfx.DrawString("90", fntValues, Brushes.Black, AoaMap(24) - 5, PlotBottom + 5)

        ' "-0.060" sits on the baseline at y = 750. Each dark row adds 0.002 up to "0.000" at
        ' CyMap(29) = 30. This matches the 720 px span used in CyPerPixel below.
        gfx.DrawString("-0.060", fntValues, Brushes.Black, PlotLeft - 45, PlotBottom - 5)
        gfx.DrawString("-0.058", fntValues, Brushes.Black, PlotLeft - 45, CyMap(0) - 5)
        gfx.DrawString("-0.056", fntValues, Brushes.Black, PlotLeft - 45, CyMap(1) - 5)
        gfx.DrawString("-0.054", fntValues, Brushes.Black, PlotLeft - 45, CyMap(2) - 5)
        gfx.DrawString("-0.052", fntValues, Brushes.Black, PlotLeft - 45, CyMap(3) - 5)
        gfx.DrawString("-0.050", fntValues, Brushes.Black, PlotLeft - 45, CyMap(4) - 5)
        gfx.DrawString("-0.048", fntValues, Brushes.Black, PlotLeft - 45, CyMap(5) - 5)
        gfx.DrawString("-0.046", fntValues, Brushes.Black, PlotLeft - 45, CyMap(6) - 5)
        gfx.DrawString("-0.044", fntValues, Brushes.Black, PlotLeft - 45, CyMap(7) - 5)
        gfx.DrawString("-0.042", fntValues, Brushes.Black, PlotLeft - 45, CyMap(8) - 5)
        gfx.DrawString("-0.040", fntValues, Brushes.Black, PlotLeft - 45, CyMap(9) - 5)
        gfx.DrawString("-0.038", fntValues, Brushes.Black, PlotLeft - 45, CyMap(10) - 5)
        gfx.DrawString("-0.036", fntValues, Brushes.Black, PlotLeft - 45, CyMap(11) - 5)
        gfx.DrawString("-0.034", fntValues, Brushes.Black, PlotLeft - 45, CyMap(12) - 5)
        gfx.DrawString("-0.032", fntValues, Brushes.Black, PlotLeft - 45, CyMap(13) - 5)
        gfx.DrawString("-0.030", fntValues, Brushes.Black, PlotLeft - 45, CyMap(14) - 5)
        gfx.DrawString("-0.028", fntValues, Brushes.Black, PlotLeft - 45, CyMap(15) - 5)
        gfx.DrawString("-0.026", fntValues, Brushes.Black, PlotLeft - 45, CyMap(16) - 5)
        gfx.DrawString("-0.024", fntValues, Brushes.Black, PlotLeft - 45, CyMap(17) - 5)
        gfx.DrawString("-0.022", fntValues, Brushes.Black, PlotLeft - 45, CyMap(18) - 5)
        gfx.DrawString("-0.020", fntValues, Brushes.Black, PlotLeft - 45, CyMap(19) - 5)
        gfx.DrawString("-0.018", fntValues, Brushes.Black, PlotLeft - 45, CyMap(20) - 5)
        gfx.DrawString("-0.016", fntValues, Brushes.Black, PlotLeft - 45, CyMap(21) - 5)
        gfx.DrawString("-0.014", fntValues, Brushes.Black, PlotLeft - 45, CyMap(22) - 5)
        gfx.DrawString("-0.012", fntValues, Brushes.Black, PlotLeft - 45, CyMap(23) - 5)
        gfx.DrawString("-0.010", fntValues, Brushes.Black, PlotLeft - 45, CyMap(24) - 5)
        gfx.DrawString("-0.008", fntValues, Brushes.Black, PlotLeft - 45, CyMap(25) - 5)
        gfx.DrawString("-0.006", fntValues, Brushes.Black, PlotLeft - 45, CyMap(26) - 5)
        gfx.DrawString("-0.004", fntValues, Brushes.Black, PlotLeft - 45, CyMap(27) - 5)
        gfx.DrawString("-0.002", fntValues, Brushes.Black, PlotLeft - 45, CyMap(28) - 5)
        ' The offset is 40 instead of 45 because "0.000" has no minus sign.
        gfx.DrawString("0.000", fntValues, Brushes.Black, PlotLeft - 40, CyMap(29) - 5)

        ' The As clause applies to all four names, so every assignment of a Double expression
        ' below rounds to a whole pixel.
        Dim X1, Y1, X2, Y2 As Integer

        ' With PlotTop 30 and PlotBottom 750 this is 0.06 / 720, so one pixel is about 0.0000833
        ' of Cy and one 24 px dark row is 0.002.
        Dim CyPerPixel As Double = 0.06 / (PlotBottom - PlotTop)
        ' 120 degrees over 580 - 100 = 480 px gives 0.25 degree per pixel, that is 4 px per degree
        ' and 20 px per 5-degree dark column.
        Dim AoaPerPixel As Double = 120 / (PlotRight - PlotLeft)

        Dim sCy1 As String
        Dim sCy2 As String
        Dim Cy1 As Double
        Dim Cy2 As Double
        Dim Aoa1 As Double
        Dim Aoa2 As Double


        ' Each grid row j is one Mach curve, and each pass of i joins AOA points i and i + 1 with
        ' one segment, so i stops at WingNrAlpha - 2. Cy values start in cell 2, which means the
        ' value for WingAlpha(i) is read from cell i + 2.
        For j As Integer = 0 To WingNrMach - 1
            For i = 0 To WingNrAlpha - 2
                sCy1 = dgvCyBeta.Rows(j).Cells(i + 2).Value
                Cy1 = Convert.ToDouble(sCy1)
                sCy2 = dgvCyBeta.Rows(j).Cells(i + 3).Value
                Cy2 = Convert.ToDouble(sCy2)
                Aoa1 = WingAlpha(i)
                Aoa2 = WingAlpha(i + 1)

                ' Adding 0.06 to Cy and 30 to AOA moves the origin to the grid's bottom-left
                ' corner (Cy -0.06, AOA -30), so the offsets can be divided straight by the
                ' per-pixel scales.
                Cy1 = Cy1 + 0.06
                Cy2 = Cy2 + 0.06

                Aoa1 = Aoa1 + 30
                Aoa2 = Aoa2 + 30



                'For sakes on simplicity, just connect these lines no matter what the difference
                X1 = PlotLeft + Aoa1 / AoaPerPixel
                ' Example: AOA 0 and Cy -0.030 become offsets 30 and 0.03, so X1 = 100 + 30 / 0.25
                ' = 220, the "0" column AoaMap(6), and Y1 = 750 - 0.03 / (0.06 / 720) = 390, the
                ' "-0.030" row CyMap(14). Values outside the grid's range are not clipped and are
                ' drawn outside it.
                Y1 = PlotBottom - Cy1 / CyPerPixel


                'Second point
                X2 = PlotLeft + Aoa2 / AoaPerPixel
                Y2 = PlotBottom - Cy2 / CyPerPixel

                ' Only rows 0 to 25 have a case, so segments of any later row are skipped. Item(1,
                ' j) reads column 1 of row j, which works as a show flag: the segment is drawn
                ' only when that value compares equal to 1.
                Select Case j
                    Case 0
                        If dgvCyBeta.Item(1, 0).Value = 1 Then gfx.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    Case 1
                        If dgvCyBeta.Item(1, 1).Value = 1 Then gfx.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    Case 2
                        If dgvCyBeta.Item(1, 2).Value = 1 Then gfx.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    Case 3
                        If dgvCyBeta.Item(1, 3).Value = 1 Then gfx.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    Case 4
                        If dgvCyBeta.Item(1, 4).Value = 1 Then gfx.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    Case 5
                        If dgvCyBeta.Item(1, 5).Value = 1 Then gfx.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    Case 6
                        If dgvCyBeta.Item(1, 6).Value = 1 Then gfx.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    Case 7
                        If dgvCyBeta.Item(1, 7).Value = 1 Then gfx.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    Case 8
                        If dgvCyBeta.Item(1, 8).Value = 1 Then gfx.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    Case 9
                        If dgvCyBeta.Item(1, 9).Value = 1 Then gfx.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    Case 10
                        If dgvCyBeta.Item(1, 10).Value = 1 Then gfx.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    Case 11
                        If dgvCyBeta.Item(1, 11).Value = 1 Then gfx.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    Case 12
                        If dgvCyBeta.Item(1, 12).Value = 1 Then gfx.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    Case 13
                        If dgvCyBeta.Item(1, 13).Value = 1 Then gfx.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    Case 14
                        If dgvCyBeta.Item(1, 14).Value = 1 Then gfx.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    Case 15
                        If dgvCyBeta.Item(1, 15).Value = 1 Then gfx.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    Case 16
                        If dgvCyBeta.Item(1, 16).Value = 1 Then gfx.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    Case 17
                        If dgvCyBeta.Item(1, 17).Value = 1 Then gfx.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    Case 18
                        If dgvCyBeta.Item(1, 18).Value = 1 Then gfx.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    Case 19
                        If dgvCyBeta.Item(1, 19).Value = 1 Then gfx.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    Case 20
                        If dgvCyBeta.Item(1, 20).Value = 1 Then gfx.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    Case 21
                        If dgvCyBeta.Item(1, 21).Value = 1 Then gfx.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    Case 22
                        If dgvCyBeta.Item(1, 22).Value = 1 Then gfx.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    Case 23
                        If dgvCyBeta.Item(1, 23).Value = 1 Then gfx.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    Case 24
                        If dgvCyBeta.Item(1, 24).Value = 1 Then gfx.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    Case 25
                        If dgvCyBeta.Item(1, 25).Value = 1 Then gfx.DrawLine(Pen_25, X1, Y1, X2, Y2)

                End Select

            Next
        Next

        ' XLoc is the grid's horizontal centre, (580 - 100) / 2 + 100 = 340, used to centre the
        ' chart and axis titles.
        Dim XLoc As Integer = (PlotRight - PlotLeft) / 2 + PlotLeft
        Dim sTitle As String
        Dim TextLength As Integer
        Dim XPos As Integer
        sTitle = lblAircraft.Text
        ' A name longer than 20 characters is cut to its first 20. That keeps it inside the
        ' right-hand margin, and it also shortens the file name built from s when saving.
        If sTitle.Length > 20 Then
            sTitle = Mid(sTitle, 1, 20)
        End If

        Dim s As String = sTitle
        TextLength = sTitle.Length
        ' The grid top at 30 leaves room for one title line above the grid, so the name heads the
        ' Mach legend to the right of the grid instead.
        XPos = PlotRight + 20
        gfx.DrawString(s, fntTitle, Brushes.Black, XPos, PlotTop - 30)

        sTitle = "Cy vs AOA"
        TextLength = sTitle.Length
        ' Text width is estimated as font size times character count, so "Cy vs AOA" (9 characters
        ' at size 14) starts 63 px left of centre, at x 277 and y PlotTop - 30 = 0, the top edge
        ' of the bitmap.
        XPos = XLoc - (fntTitle.Size * TextLength / 2)
        gfx.DrawString(sTitle, fntTitle, Brushes.Black, XPos, PlotTop - 30)

        sTitle = "AOA"
        TextLength = sTitle.Length
        XPos = XLoc - (fntTitle.Size * TextLength / 2)
        ' For "AOA" the estimate gives x = 340 - 21 = 319, and y = 768 puts it below the tick
        ' labels drawn at PlotBottom + 5.
        gfx.DrawString(sTitle, fntTitle, Brushes.Black, XPos, PlotBottom + 18)

        ' The label sits 90 px left of the grid at about mid-height: 750 - 20 - 720 / 2 = 370.
        gfx.DrawString("Cy", fntTitle, Brushes.Black, PlotLeft - 90, PlotBottom - 20 - (PlotBottom - PlotTop) / 2)

        ' The legend heading sits level with the grid top, and each Mach entry below it takes a 20
        ' px row.
        gfx.DrawString("Mach", fntTitle, Brushes.Black, PlotRight + 20, PlotTop)

        ' Date.Today is turned into text with the current culture's date format.
        gfx.DrawString("Created by Flight Model Manager (" & Date.Today & ")", fntCopyright, Brushes.Black, 5, bmp.Height - 20)

        Dim sMach As String

        Dim iMach As Integer

        ' The legend lists every entry of WingMach, while curves come from the first WingNrMach
        ' grid rows. Entry iMach is tied to row iMach only through the shared pen index, and it is
        ' listed whether or not that row's show flag is set.
        For iMach = 0 To WingMach.Length - 1

            ' Each Mach value is written with two decimals, so 0.8 appears as "0.80".
            sMach = Format(WingMach(iMach), "0.00")

            gfx.DrawString(sMach, fntTitle, Brushes.Black, PlotRight + 20, PlotTop + 20 + iMach * 20)

            ' The swatch runs from x 640 to 680, to the right of the Mach text. Its y of 60 + 20 *
            ' iMach is 10 px below the text's top at 50 + 20 * iMach, so it lines up with the
            ' text.
            X1 = PlotRight + 60
            X2 = PlotRight + 100
            Y1 = PlotTop + 30 + iMach * 20

            Y2 = Y1

            ' Each swatch is drawn twice, 2 px apart, so it reads as a band. Entries past 25 get
            ' their text but no swatch.
            Select Case iMach
                Case 0
                    gfx.DrawLine(Pen_0, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_0, X1, Y1 + 2, X2, Y2 + 2)
                Case 1
                    gfx.DrawLine(Pen_1, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_1, X1, Y1 + 2, X2, Y2 + 2)
                Case 2
                    gfx.DrawLine(Pen_2, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_2, X1, Y1 + 2, X2, Y2 + 2)
                Case 3
                    gfx.DrawLine(Pen_3, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_3, X1, Y1 + 2, X2, Y2 + 2)
                Case 4
                    gfx.DrawLine(Pen_4, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_4, X1, Y1 + 2, X2, Y2 + 2)
                Case 5
                    gfx.DrawLine(Pen_5, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_5, X1, Y1 + 2, X2, Y2 + 2)
                Case 6
                    gfx.DrawLine(Pen_6, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_6, X1, Y1 + 2, X2, Y2 + 2)
                Case 7
                    gfx.DrawLine(Pen_7, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_7, X1, Y1 + 2, X2, Y2 + 2)
                Case 8
                    gfx.DrawLine(Pen_8, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_8, X1, Y1 + 2, X2, Y2 + 2)
                Case 9
                    gfx.DrawLine(Pen_9, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_9, X1, Y1 + 2, X2, Y2 + 2)
                Case 10
                    gfx.DrawLine(Pen_10, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_10, X1, Y1 + 2, X2, Y2 + 2)
                Case 11
                    gfx.DrawLine(Pen_11, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_11, X1, Y1 + 2, X2, Y2 + 2)
                Case 12
                    gfx.DrawLine(Pen_12, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_12, X1, Y1 + 2, X2, Y2 + 2)
                Case 13
                    gfx.DrawLine(Pen_13, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_13, X1, Y1 + 2, X2, Y2 + 2)
                Case 14
                    gfx.DrawLine(Pen_14, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_14, X1, Y1 + 2, X2, Y2 + 2)
                Case 15
                    gfx.DrawLine(Pen_15, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_15, X1, Y1 + 2, X2, Y2 + 2)
                Case 16
                    gfx.DrawLine(Pen_16, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_16, X1, Y1 + 2, X2, Y2 + 2)
                Case 17
                    gfx.DrawLine(Pen_17, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_17, X1, Y1 + 2, X2, Y2 + 2)
                Case 18
                    gfx.DrawLine(Pen_18, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_18, X1, Y1 + 2, X2, Y2 + 2)
                Case 19
                    gfx.DrawLine(Pen_19, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_19, X1, Y1 + 2, X2, Y2 + 2)
                Case 20
                    gfx.DrawLine(Pen_20, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_20, X1, Y1 + 2, X2, Y2 + 2)
                Case 21
                    gfx.DrawLine(Pen_21, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_21, X1, Y1 + 2, X2, Y2 + 2)
                Case 22
                    gfx.DrawLine(Pen_22, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_22, X1, Y1 + 2, X2, Y2 + 2)
                Case 23
                    gfx.DrawLine(Pen_23, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_23, X1, Y1 + 2, X2, Y2 + 2)
                Case 24
                    gfx.DrawLine(Pen_24, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_24, X1, Y1 + 2, X2, Y2 + 2)
                Case 25
                    gfx.DrawLine(Pen_25, X1, Y1, X2, Y2)
                    gfx.DrawLine(Pen_25, X1, Y1 + 2, X2, Y2 + 2)
            End Select


        Next

        ' gfx and the fonts are released here, but bmp is kept, because it is passed to
        ' SetChartImage and may then be saved.
        gfx.Dispose()
        fntCopyright.Dispose()
        fntValues.Dispose()
        fntBold.Dispose()
        fntTitle.Dispose()
        fntLarge.Dispose()

        ' bmp is saved after this call, so SetChartImage has to leave it usable.
        SetChartImage(picCy, bmp, objGraphCy)
        If SavePic = True Then
            ' The file name comes from ProgramFile, given the truncated aircraft name s and the
            ' suffix "_CYvsAOA.jpg"; the image is written in JPEG format, which is lossy.
            Dim filename As String = ProgramFile(s, "_CYvsAOA" & ".jpg")
            bmp.Save(filename, Drawing.Imaging.ImageFormat.Jpeg)
        End If

    End Sub

End Class
